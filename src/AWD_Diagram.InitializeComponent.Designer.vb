Partial Class AWD_Diagram
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LBL_HandBrake = New System.Windows.Forms.Label()
        Me.LBL_LeftFootBrakingTable = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CBX_LeftFootBraking_Active_1_Check = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LBL_BurnOutMode = New System.Windows.Forms.Label()
        Me.LBL_LimpMode = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LBL_Ignition = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LBL_StartProgram = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LBL_FootBrake = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.LBL_TpsSpeedTable = New System.Windows.Forms.Label()
        Me.LBL_ActiveAlways = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.CBX_Brake_Active_Check = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.LBL_TPSLeftFootBrakingTPS = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ShapeContainer11 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ShapeContainer12 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CBX_AsCompensation_NoCheck = New System.Windows.Forms.CheckBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CBX_LeftFootBraking_Active_2_Check = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CBX_AsCompensation_Check = New System.Windows.Forms.CheckBox()
        Me.CBX_SlipAxle_Active_1_Check = New System.Windows.Forms.CheckBox()
        Me.CBX_Brake_Active_NoCheck = New System.Windows.Forms.CheckBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.ShapeContainer14 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.CBX_LeftFootBraking_Active_1_NoCheck = New System.Windows.Forms.CheckBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.ShapeContainer15 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.ShapeContainer16 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.LBL_SlipAxle_1 = New System.Windows.Forms.Label()
        Me.CBX_SlipAxle_SteeringPriority_Check = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CBX_Brake_SteeringAngleComp_Check = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ShapeContainer20 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.LBL_HighSpeedPriority_2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CBX_SteeringAngle2_Check = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.LBL_SlipAxle_2 = New System.Windows.Forms.Label()
        Me.CBX_SlipAxle_SteeringPriority_NoCheck = New System.Windows.Forms.CheckBox()
        Me.CBX_SlipAxle_Active_2_Check = New System.Windows.Forms.CheckBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ShapeContainer19 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ShapeContainer21 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CBX_Brake_SlipRearComp_Check = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.LBL_HighSpeedPriority_1 = New System.Windows.Forms.Label()
        Me.LBL_SteeringAngle = New System.Windows.Forms.Label()
        Me.CBX_SteeringAngle1_Check = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.LBL_HandLock = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ShapeContainer17 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.ShapeContainer13 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ShapeContainer18 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LBL_SpeedPriority5 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ShapeContainer22 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1042, 727)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Visible = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'LBL_HandBrake
        '
        Me.LBL_HandBrake.AutoSize = True
        Me.LBL_HandBrake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_HandBrake.Location = New System.Drawing.Point(6, 7)
        Me.LBL_HandBrake.Name = "LBL_HandBrake"
        Me.LBL_HandBrake.Size = New System.Drawing.Size(72, 15)
        Me.LBL_HandBrake.TabIndex = 2
        Me.LBL_HandBrake.Text = "Hand Brake"
        '
        'LBL_LeftFootBrakingTable
        '
        Me.LBL_LeftFootBrakingTable.AutoSize = True
        Me.LBL_LeftFootBrakingTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_LeftFootBrakingTable.Location = New System.Drawing.Point(8, 4)
        Me.LBL_LeftFootBrakingTable.Name = "LBL_LeftFootBrakingTable"
        Me.LBL_LeftFootBrakingTable.Size = New System.Drawing.Size(187, 15)
        Me.LBL_LeftFootBrakingTable.TabIndex = 5
        Me.LBL_LeftFootBrakingTable.Text = "Left Foot Braking Table (0-100%)"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LBL_HandBrake)
        Me.Panel1.Location = New System.Drawing.Point(395, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 35)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CBX_LeftFootBraking_Active_1_Check)
        Me.Panel2.Controls.Add(Me.LBL_LeftFootBrakingTable)
        Me.Panel2.Location = New System.Drawing.Point(933, 338)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(211, 50)
        Me.Panel2.TabIndex = 7
        '
        'CBX_LeftFootBraking_Active_1_Check
        '
        Me.CBX_LeftFootBraking_Active_1_Check.AutoSize = True
        Me.CBX_LeftFootBraking_Active_1_Check.Checked = True
        Me.CBX_LeftFootBraking_Active_1_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_LeftFootBraking_Active_1_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_LeftFootBraking_Active_1_Check.Location = New System.Drawing.Point(79, 25)
        Me.CBX_LeftFootBraking_Active_1_Check.Name = "CBX_LeftFootBraking_Active_1_Check"
        Me.CBX_LeftFootBraking_Active_1_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_LeftFootBraking_Active_1_Check.TabIndex = 460
        Me.CBX_LeftFootBraking_Active_1_Check.Text = "Active"
        Me.CBX_LeftFootBraking_Active_1_Check.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LBL_BurnOutMode)
        Me.Panel3.Controls.Add(Me.LBL_LimpMode)
        Me.Panel3.Location = New System.Drawing.Point(129, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(102, 50)
        Me.Panel3.TabIndex = 8
        '
        'LBL_BurnOutMode
        '
        Me.LBL_BurnOutMode.AutoSize = True
        Me.LBL_BurnOutMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_BurnOutMode.Location = New System.Drawing.Point(5, 26)
        Me.LBL_BurnOutMode.Name = "LBL_BurnOutMode"
        Me.LBL_BurnOutMode.Size = New System.Drawing.Size(90, 15)
        Me.LBL_BurnOutMode.TabIndex = 3
        Me.LBL_BurnOutMode.Text = "Burn Out Mode"
        '
        'LBL_LimpMode
        '
        Me.LBL_LimpMode.AutoSize = True
        Me.LBL_LimpMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_LimpMode.Location = New System.Drawing.Point(14, 4)
        Me.LBL_LimpMode.Name = "LBL_LimpMode"
        Me.LBL_LimpMode.Size = New System.Drawing.Size(70, 15)
        Me.LBL_LimpMode.TabIndex = 2
        Me.LBL_LimpMode.Text = "Limp Mode"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.LBL_Ignition)
        Me.Panel4.Location = New System.Drawing.Point(27, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(60, 35)
        Me.Panel4.TabIndex = 9
        '
        'LBL_Ignition
        '
        Me.LBL_Ignition.AutoSize = True
        Me.LBL_Ignition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Ignition.Location = New System.Drawing.Point(5, 7)
        Me.LBL_Ignition.Name = "LBL_Ignition"
        Me.LBL_Ignition.Size = New System.Drawing.Size(47, 15)
        Me.LBL_Ignition.TabIndex = 2
        Me.LBL_Ignition.Text = "Ignition"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "0% AWD Lock"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(143, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 15)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "0% AWD Lock"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(383, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 15)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "0% AWD Lock"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(383, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 15)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "If Speed > 5 km/h Then"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(383, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 15)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Start Program OFF"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.ShapeContainer1)
        Me.Panel9.Location = New System.Drawing.Point(43, 68)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(53, 77)
        Me.Panel9.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(17, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 15)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "No"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape56, Me.LineShape55, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(53, 77)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape56
        '
        Me.LineShape56.Name = "LineShape56"
        Me.LineShape56.X1 = 5
        Me.LineShape56.X2 = 12
        Me.LineShape56.Y1 = 62
        Me.LineShape56.Y2 = 72
        '
        'LineShape55
        '
        Me.LineShape55.Name = "LineShape55"
        Me.LineShape55.X1 = 21
        Me.LineShape55.X2 = 12
        Me.LineShape55.Y1 = 62
        Me.LineShape55.Y2 = 72
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape5"
        Me.LineShape1.X1 = 12
        Me.LineShape1.X2 = 12
        Me.LineShape1.Y1 = -3
        Me.LineShape1.Y2 = 72
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.ShapeContainer5)
        Me.Panel8.Location = New System.Drawing.Point(167, 83)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(53, 62)
        Me.Panel8.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 15)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Yes"
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape58, Me.LineShape57, Me.LineShape2})
        Me.ShapeContainer5.Size = New System.Drawing.Size(53, 62)
        Me.ShapeContainer5.TabIndex = 0
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape58
        '
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 6
        Me.LineShape58.X2 = 13
        Me.LineShape58.Y1 = 46
        Me.LineShape58.Y2 = 56
        '
        'LineShape57
        '
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 22
        Me.LineShape57.X2 = 13
        Me.LineShape57.Y1 = 46
        Me.LineShape57.Y2 = 56
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape5"
        Me.LineShape2.X1 = 13
        Me.LineShape2.X2 = 13
        Me.LineShape2.Y1 = -3
        Me.LineShape2.Y2 = 57
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.ShapeContainer2)
        Me.Panel5.Location = New System.Drawing.Point(426, 68)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(48, 34)
        Me.Panel5.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 15)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Yes"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape64, Me.LineShape62, Me.LineShape5})
        Me.ShapeContainer2.Size = New System.Drawing.Size(48, 34)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape64
        '
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 4
        Me.LineShape64.X2 = 11
        Me.LineShape64.Y1 = 22
        Me.LineShape64.Y2 = 32
        '
        'LineShape62
        '
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 20
        Me.LineShape62.X2 = 11
        Me.LineShape62.Y1 = 22
        Me.LineShape62.Y2 = 32
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 11
        Me.LineShape5.X2 = 11
        Me.LineShape5.Y1 = -3
        Me.LineShape5.Y2 = 52
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.LBL_StartProgram)
        Me.Panel10.Location = New System.Drawing.Point(525, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(98, 35)
        Me.Panel10.TabIndex = 24
        '
        'LBL_StartProgram
        '
        Me.LBL_StartProgram.AutoSize = True
        Me.LBL_StartProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_StartProgram.Location = New System.Drawing.Point(6, 7)
        Me.LBL_StartProgram.Name = "LBL_StartProgram"
        Me.LBL_StartProgram.Size = New System.Drawing.Size(83, 15)
        Me.LBL_StartProgram.TabIndex = 2
        Me.LBL_StartProgram.Text = "Start Program"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(712, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(449, 15)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "If Speed < 7 km/h For > 3 sec  And TPS > 85 % For 0.5 sec And Active = True Then"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(713, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 15)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Start Program ON"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(713, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 15)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "% AWD = Start Program - Lock"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(713, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(421, 15)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "(Start Program Automatically OFF After Rich Speed = Start Program - Speed)"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.LBL_FootBrake)
        Me.Panel16.Location = New System.Drawing.Point(533, 248)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(88, 35)
        Me.Panel16.TabIndex = 35
        '
        'LBL_FootBrake
        '
        Me.LBL_FootBrake.AutoSize = True
        Me.LBL_FootBrake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_FootBrake.Location = New System.Drawing.Point(7, 7)
        Me.LBL_FootBrake.Name = "LBL_FootBrake"
        Me.LBL_FootBrake.Size = New System.Drawing.Size(66, 15)
        Me.LBL_FootBrake.TabIndex = 2
        Me.LBL_FootBrake.Text = "Foot Brake"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.LBL_TpsSpeedTable)
        Me.Panel17.Controls.Add(Me.LBL_ActiveAlways)
        Me.Panel17.Location = New System.Drawing.Point(43, 338)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(253, 50)
        Me.Panel17.TabIndex = 36
        '
        'LBL_TpsSpeedTable
        '
        Me.LBL_TpsSpeedTable.AutoSize = True
        Me.LBL_TpsSpeedTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_TpsSpeedTable.Location = New System.Drawing.Point(47, 4)
        Me.LBL_TpsSpeedTable.Name = "LBL_TpsSpeedTable"
        Me.LBL_TpsSpeedTable.Size = New System.Drawing.Size(157, 15)
        Me.LBL_TpsSpeedTable.TabIndex = 5
        Me.LBL_TpsSpeedTable.Text = "TPS/Speed Table (0-100%)"
        '
        'LBL_ActiveAlways
        '
        Me.LBL_ActiveAlways.AutoSize = True
        Me.LBL_ActiveAlways.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_ActiveAlways.Location = New System.Drawing.Point(82, 25)
        Me.LBL_ActiveAlways.Name = "LBL_ActiveAlways"
        Me.LBL_ActiveAlways.Size = New System.Drawing.Size(86, 15)
        Me.LBL_ActiveAlways.TabIndex = 49
        Me.LBL_ActiveAlways.Text = "(Active Always)"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.CBX_Brake_Active_Check)
        Me.Panel19.Controls.Add(Me.Label28)
        Me.Panel19.Location = New System.Drawing.Point(663, 338)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(170, 50)
        Me.Panel19.TabIndex = 37
        '
        'CBX_Brake_Active_Check
        '
        Me.CBX_Brake_Active_Check.AutoSize = True
        Me.CBX_Brake_Active_Check.Checked = True
        Me.CBX_Brake_Active_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Brake_Active_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_Brake_Active_Check.Location = New System.Drawing.Point(56, 25)
        Me.CBX_Brake_Active_Check.Name = "CBX_Brake_Active_Check"
        Me.CBX_Brake_Active_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_Brake_Active_Check.TabIndex = 459
        Me.CBX_Brake_Active_Check.Text = "Active"
        Me.CBX_Brake_Active_Check.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(47, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(73, 15)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Brake Table"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.LBL_TPSLeftFootBrakingTPS)
        Me.Panel13.Location = New System.Drawing.Point(663, 248)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(170, 35)
        Me.Panel13.TabIndex = 38
        '
        'LBL_TPSLeftFootBrakingTPS
        '
        Me.LBL_TPSLeftFootBrakingTPS.AutoSize = True
        Me.LBL_TPSLeftFootBrakingTPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_TPSLeftFootBrakingTPS.Location = New System.Drawing.Point(3, 8)
        Me.LBL_TPSLeftFootBrakingTPS.Name = "LBL_TPSLeftFootBrakingTPS"
        Me.LBL_TPSLeftFootBrakingTPS.Size = New System.Drawing.Size(161, 15)
        Me.LBL_TPSLeftFootBrakingTPS.TabIndex = 5
        Me.LBL_TPSLeftFootBrakingTPS.Text = "TPS > Left Foot Braking TPS"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(23, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 15)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "No"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.ShapeContainer11)
        Me.Panel20.Location = New System.Drawing.Point(101, 248)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(430, 89)
        Me.Panel20.TabIndex = 41
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(401, 1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 15)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "No"
        '
        'ShapeContainer11
        '
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape50, Me.LineShape49, Me.LineShape12, Me.LineShape11})
        Me.ShapeContainer11.Size = New System.Drawing.Size(430, 89)
        Me.ShapeContainer11.TabIndex = 0
        Me.ShapeContainer11.TabStop = False
        '
        'LineShape50
        '
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 57
        Me.LineShape50.X2 = 64
        Me.LineShape50.Y1 = 75
        Me.LineShape50.Y2 = 85
        '
        'LineShape49
        '
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 75
        Me.LineShape49.X2 = 66
        Me.LineShape49.Y1 = 75
        Me.LineShape49.Y2 = 85
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 65
        Me.LineShape12.X2 = 65
        Me.LineShape12.Y1 = 17
        Me.LineShape12.Y2 = 90
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 450
        Me.LineShape11.X2 = 65
        Me.LineShape11.Y1 = 17
        Me.LineShape11.Y2 = 17
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label29)
        Me.Panel21.Controls.Add(Me.ShapeContainer12)
        Me.Panel21.Location = New System.Drawing.Point(560, 68)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(50, 107)
        Me.Panel21.TabIndex = 43
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(18, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 15)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "No"
        '
        'ShapeContainer12
        '
        Me.ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape54, Me.LineShape53, Me.LineShape13})
        Me.ShapeContainer12.Size = New System.Drawing.Size(50, 107)
        Me.ShapeContainer12.TabIndex = 0
        Me.ShapeContainer12.TabStop = False
        '
        'LineShape54
        '
        Me.LineShape54.Name = "LineShape54"
        Me.LineShape54.X1 = 5
        Me.LineShape54.X2 = 12
        Me.LineShape54.Y1 = 93
        Me.LineShape54.Y2 = 103
        '
        'LineShape53
        '
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 22
        Me.LineShape53.X2 = 13
        Me.LineShape53.Y1 = 93
        Me.LineShape53.Y2 = 103
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape5"
        Me.LineShape13.X1 = 12
        Me.LineShape13.X2 = 12
        Me.LineShape13.Y1 = -3
        Me.LineShape13.Y2 = 120
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ShapeContainer8)
        Me.Panel14.Location = New System.Drawing.Point(618, 126)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(359, 33)
        Me.Panel14.TabIndex = 45
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14})
        Me.ShapeContainer8.Size = New System.Drawing.Size(359, 33)
        Me.ShapeContainer8.TabIndex = 0
        Me.ShapeContainer8.TabStop = False
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 273
        Me.LineShape17.X2 = 273
        Me.LineShape17.Y1 = 23
        Me.LineShape17.Y2 = 3
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 1
        Me.LineShape16.X2 = 10
        Me.LineShape16.Y1 = 23
        Me.LineShape16.Y2 = 28
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 1
        Me.LineShape15.X2 = 10
        Me.LineShape15.Y1 = 23
        Me.LineShape15.Y2 = 18
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 1
        Me.LineShape14.X2 = 273
        Me.LineShape14.Y1 = 23
        Me.LineShape14.Y2 = 23
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label38)
        Me.Panel24.Controls.Add(Me.CBX_AsCompensation_NoCheck)
        Me.Panel24.Location = New System.Drawing.Point(923, 248)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(234, 35)
        Me.Panel24.TabIndex = 53
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(3, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(99, 15)
        Me.Label38.TabIndex = 459
        Me.Label38.Text = "Left Foot Braking"
        '
        'CBX_AsCompensation_NoCheck
        '
        Me.CBX_AsCompensation_NoCheck.AutoSize = True
        Me.CBX_AsCompensation_NoCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_AsCompensation_NoCheck.Location = New System.Drawing.Point(108, 7)
        Me.CBX_AsCompensation_NoCheck.Name = "CBX_AsCompensation_NoCheck"
        Me.CBX_AsCompensation_NoCheck.Size = New System.Drawing.Size(122, 19)
        Me.CBX_AsCompensation_NoCheck.TabIndex = 458
        Me.CBX_AsCompensation_NoCheck.Text = "As Compensation"
        Me.CBX_AsCompensation_NoCheck.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label57)
        Me.Panel22.Controls.Add(Me.CBX_LeftFootBraking_Active_2_Check)
        Me.Panel22.Controls.Add(Me.Label30)
        Me.Panel22.Controls.Add(Me.CBX_AsCompensation_Check)
        Me.Panel22.Location = New System.Drawing.Point(43, 415)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(253, 78)
        Me.Panel22.TabIndex = 54
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.Location = New System.Drawing.Point(41, 51)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(161, 15)
        Me.Label57.TabIndex = 487
        Me.Label57.Text = "TPS > Left Foot Braking TPS"
        '
        'CBX_LeftFootBraking_Active_2_Check
        '
        Me.CBX_LeftFootBraking_Active_2_Check.AutoSize = True
        Me.CBX_LeftFootBraking_Active_2_Check.Checked = True
        Me.CBX_LeftFootBraking_Active_2_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_LeftFootBraking_Active_2_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_LeftFootBraking_Active_2_Check.Location = New System.Drawing.Point(161, 26)
        Me.CBX_LeftFootBraking_Active_2_Check.Name = "CBX_LeftFootBraking_Active_2_Check"
        Me.CBX_LeftFootBraking_Active_2_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_LeftFootBraking_Active_2_Check.TabIndex = 460
        Me.CBX_LeftFootBraking_Active_2_Check.Text = "Active"
        Me.CBX_LeftFootBraking_Active_2_Check.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(245, 15)
        Me.Label30.TabIndex = 459
        Me.Label30.Text = "Left Foot Braking (-100% min, + 100% max)"
        '
        'CBX_AsCompensation_Check
        '
        Me.CBX_AsCompensation_Check.AutoSize = True
        Me.CBX_AsCompensation_Check.Checked = True
        Me.CBX_AsCompensation_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_AsCompensation_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_AsCompensation_Check.Location = New System.Drawing.Point(29, 26)
        Me.CBX_AsCompensation_Check.Name = "CBX_AsCompensation_Check"
        Me.CBX_AsCompensation_Check.Size = New System.Drawing.Size(122, 19)
        Me.CBX_AsCompensation_Check.TabIndex = 458
        Me.CBX_AsCompensation_Check.Text = "As Compensation"
        Me.CBX_AsCompensation_Check.UseVisualStyleBackColor = True
        '
        'CBX_SlipAxle_Active_1_Check
        '
        Me.CBX_SlipAxle_Active_1_Check.AutoSize = True
        Me.CBX_SlipAxle_Active_1_Check.Checked = True
        Me.CBX_SlipAxle_Active_1_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SlipAxle_Active_1_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_SlipAxle_Active_1_Check.Location = New System.Drawing.Point(161, 26)
        Me.CBX_SlipAxle_Active_1_Check.Name = "CBX_SlipAxle_Active_1_Check"
        Me.CBX_SlipAxle_Active_1_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_SlipAxle_Active_1_Check.TabIndex = 459
        Me.CBX_SlipAxle_Active_1_Check.Text = "Active"
        Me.CBX_SlipAxle_Active_1_Check.UseVisualStyleBackColor = True
        '
        'CBX_Brake_Active_NoCheck
        '
        Me.CBX_Brake_Active_NoCheck.AutoSize = True
        Me.CBX_Brake_Active_NoCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_Brake_Active_NoCheck.Location = New System.Drawing.Point(601, 332)
        Me.CBX_Brake_Active_NoCheck.Name = "CBX_Brake_Active_NoCheck"
        Me.CBX_Brake_Active_NoCheck.Size = New System.Drawing.Size(57, 19)
        Me.CBX_Brake_Active_NoCheck.TabIndex = 460
        Me.CBX_Brake_Active_NoCheck.Text = "Active"
        Me.CBX_Brake_Active_NoCheck.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.ShapeContainer14)
        Me.Panel26.Location = New System.Drawing.Point(1017, 284)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(67, 52)
        Me.Panel26.TabIndex = 462
        '
        'ShapeContainer14
        '
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape30, Me.LineShape26, Me.LineShape18})
        Me.ShapeContainer14.Size = New System.Drawing.Size(67, 52)
        Me.ShapeContainer14.TabIndex = 0
        Me.ShapeContainer14.TabStop = False
        '
        'LineShape30
        '
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 12
        Me.LineShape30.X2 = 19
        Me.LineShape30.Y1 = 40
        Me.LineShape30.Y2 = 50
        '
        'LineShape26
        '
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 28
        Me.LineShape26.X2 = 19
        Me.LineShape26.Y1 = 40
        Me.LineShape26.Y2 = 50
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape5"
        Me.LineShape18.X1 = 19
        Me.LineShape18.X2 = 19
        Me.LineShape18.Y1 = -3
        Me.LineShape18.Y2 = 50
        '
        'CBX_LeftFootBraking_Active_1_NoCheck
        '
        Me.CBX_LeftFootBraking_Active_1_NoCheck.AutoSize = True
        Me.CBX_LeftFootBraking_Active_1_NoCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_LeftFootBraking_Active_1_NoCheck.Location = New System.Drawing.Point(872, 332)
        Me.CBX_LeftFootBraking_Active_1_NoCheck.Name = "CBX_LeftFootBraking_Active_1_NoCheck"
        Me.CBX_LeftFootBraking_Active_1_NoCheck.Size = New System.Drawing.Size(57, 19)
        Me.CBX_LeftFootBraking_Active_1_NoCheck.TabIndex = 463
        Me.CBX_LeftFootBraking_Active_1_NoCheck.Text = "Active"
        Me.CBX_LeftFootBraking_Active_1_NoCheck.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.ShapeContainer15)
        Me.Panel27.Location = New System.Drawing.Point(298, 354)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(364, 19)
        Me.Panel27.TabIndex = 46
        '
        'ShapeContainer15
        '
        Me.ShapeContainer15.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape19, Me.LineShape20, Me.LineShape21})
        Me.ShapeContainer15.Size = New System.Drawing.Size(364, 19)
        Me.ShapeContainer15.TabIndex = 0
        Me.ShapeContainer15.TabStop = False
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape16"
        Me.LineShape19.X1 = 1
        Me.LineShape19.X2 = 10
        Me.LineShape19.Y1 = 8
        Me.LineShape19.Y2 = 13
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape15"
        Me.LineShape20.X1 = 1
        Me.LineShape20.X2 = 10
        Me.LineShape20.Y1 = 8
        Me.LineShape20.Y2 = 3
        '
        'LineShape21
        '
        Me.LineShape21.Name = "LineShape14"
        Me.LineShape21.X1 = 1
        Me.LineShape21.X2 = 410
        Me.LineShape21.Y1 = 8
        Me.LineShape21.Y2 = 8
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.ShapeContainer16)
        Me.Panel28.Location = New System.Drawing.Point(837, 354)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(95, 19)
        Me.Panel28.TabIndex = 464
        '
        'ShapeContainer16
        '
        Me.ShapeContainer16.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer16.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer16.Name = "ShapeContainer16"
        Me.ShapeContainer16.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape22, Me.LineShape23, Me.LineShape24})
        Me.ShapeContainer16.Size = New System.Drawing.Size(95, 19)
        Me.ShapeContainer16.TabIndex = 0
        Me.ShapeContainer16.TabStop = False
        '
        'LineShape22
        '
        Me.LineShape22.Name = "LineShape16"
        Me.LineShape22.X1 = 1
        Me.LineShape22.X2 = 10
        Me.LineShape22.Y1 = 8
        Me.LineShape22.Y2 = 13
        '
        'LineShape23
        '
        Me.LineShape23.Name = "LineShape15"
        Me.LineShape23.X1 = 1
        Me.LineShape23.X2 = 10
        Me.LineShape23.Y1 = 8
        Me.LineShape23.Y2 = 3
        '
        'LineShape24
        '
        Me.LineShape24.Name = "LineShape14"
        Me.LineShape24.X1 = 1
        Me.LineShape24.X2 = 320
        Me.LineShape24.Y1 = 8
        Me.LineShape24.Y2 = 8
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.LBL_SlipAxle_1)
        Me.Panel23.Controls.Add(Me.CBX_SlipAxle_SteeringPriority_Check)
        Me.Panel23.Controls.Add(Me.CBX_SlipAxle_Active_1_Check)
        Me.Panel23.Location = New System.Drawing.Point(43, 520)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(253, 50)
        Me.Panel23.TabIndex = 465
        '
        'LBL_SlipAxle_1
        '
        Me.LBL_SlipAxle_1.AutoSize = True
        Me.LBL_SlipAxle_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_SlipAxle_1.Location = New System.Drawing.Point(24, 4)
        Me.LBL_SlipAxle_1.Name = "LBL_SlipAxle_1"
        Me.LBL_SlipAxle_1.Size = New System.Drawing.Size(200, 15)
        Me.LBL_SlipAxle_1.TabIndex = 5
        Me.LBL_SlipAxle_1.Text = "Slip Axle (-100% min, + 100% max)"
        Me.LBL_SlipAxle_1.UseMnemonic = False
        '
        'CBX_SlipAxle_SteeringPriority_Check
        '
        Me.CBX_SlipAxle_SteeringPriority_Check.AutoSize = True
        Me.CBX_SlipAxle_SteeringPriority_Check.Checked = True
        Me.CBX_SlipAxle_SteeringPriority_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SlipAxle_SteeringPriority_Check.Location = New System.Drawing.Point(29, 26)
        Me.CBX_SlipAxle_SteeringPriority_Check.Name = "CBX_SlipAxle_SteeringPriority_Check"
        Me.CBX_SlipAxle_SteeringPriority_Check.Size = New System.Drawing.Size(99, 17)
        Me.CBX_SlipAxle_SteeringPriority_Check.TabIndex = 478
        Me.CBX_SlipAxle_SteeringPriority_Check.Text = "Steering Priority"
        Me.CBX_SlipAxle_SteeringPriority_Check.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(712, 393)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(83, 15)
        Me.Label34.TabIndex = 468
        Me.Label34.Text = "Brake % AWD"
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label43)
        Me.Panel31.Controls.Add(Me.CBX_Brake_SteeringAngleComp_Check)
        Me.Panel31.Location = New System.Drawing.Point(625, 475)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(254, 27)
        Me.Panel31.TabIndex = 470
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 15)
        Me.Label43.TabIndex = 460
        Me.Label43.Text = "Brake"
        '
        'CBX_Brake_SteeringAngleComp_Check
        '
        Me.CBX_Brake_SteeringAngleComp_Check.AutoSize = True
        Me.CBX_Brake_SteeringAngleComp_Check.Checked = True
        Me.CBX_Brake_SteeringAngleComp_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Brake_SteeringAngleComp_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_Brake_SteeringAngleComp_Check.Location = New System.Drawing.Point(51, 2)
        Me.CBX_Brake_SteeringAngleComp_Check.Name = "CBX_Brake_SteeringAngleComp_Check"
        Me.CBX_Brake_SteeringAngleComp_Check.Size = New System.Drawing.Size(172, 19)
        Me.CBX_Brake_SteeringAngleComp_Check.TabIndex = 459
        Me.CBX_Brake_SteeringAngleComp_Check.Text = "Steer Angle Compensation"
        Me.CBX_Brake_SteeringAngleComp_Check.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(117, 393)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(113, 15)
        Me.Label39.TabIndex = 473
        Me.Label39.Text = "TPS/Speed % AWD"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(96, 497)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(156, 15)
        Me.Label41.TabIndex = 474
        Me.Label41.Text = " + Left Foot Braking % AWD"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label31)
        Me.Panel33.Controls.Add(Me.ShapeContainer20)
        Me.Panel33.Location = New System.Drawing.Point(624, 32)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(81, 35)
        Me.Panel33.TabIndex = 476
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 1)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 15)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Yes"
        '
        'ShapeContainer20
        '
        Me.ShapeContainer20.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer20.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer20.Name = "ShapeContainer20"
        Me.ShapeContainer20.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape52, Me.LineShape51, Me.LineShape28})
        Me.ShapeContainer20.Size = New System.Drawing.Size(81, 35)
        Me.ShapeContainer20.TabIndex = 0
        Me.ShapeContainer20.TabStop = False
        '
        'LineShape52
        '
        Me.LineShape52.Name = "LineShape52"
        Me.LineShape52.X1 = 78
        Me.LineShape52.X2 = 71
        Me.LineShape52.Y1 = 17
        Me.LineShape52.Y2 = 24
        '
        'LineShape51
        '
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 71
        Me.LineShape51.X2 = 78
        Me.LineShape51.Y1 = 10
        Me.LineShape51.Y2 = 17
        '
        'LineShape28
        '
        Me.LineShape28.Name = "LineShape3"
        Me.LineShape28.X1 = 0
        Me.LineShape28.X2 = 80
        Me.LineShape28.Y1 = 17
        Me.LineShape28.Y2 = 17
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(67, 574)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(210, 15)
        Me.Label45.TabIndex = 480
        Me.Label45.Text = "+ (Or * As Multiplier) Slip Axle % AWD"
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.LBL_HighSpeedPriority_2)
        Me.Panel32.Controls.Add(Me.Label35)
        Me.Panel32.Controls.Add(Me.CBX_SteeringAngle2_Check)
        Me.Panel32.Location = New System.Drawing.Point(42, 597)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(254, 50)
        Me.Panel32.TabIndex = 481
        '
        'LBL_HighSpeedPriority_2
        '
        Me.LBL_HighSpeedPriority_2.AutoSize = True
        Me.LBL_HighSpeedPriority_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_HighSpeedPriority_2.Location = New System.Drawing.Point(9, 27)
        Me.LBL_HighSpeedPriority_2.Name = "LBL_HighSpeedPriority_2"
        Me.LBL_HighSpeedPriority_2.Size = New System.Drawing.Size(120, 15)
        Me.LBL_HighSpeedPriority_2.TabIndex = 460
        Me.LBL_HighSpeedPriority_2.Text = "(High Speed Priority)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(233, 15)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Steering Angle (-100% min, + 100% max)"
        Me.Label35.UseMnemonic = False
        '
        'CBX_SteeringAngle2_Check
        '
        Me.CBX_SteeringAngle2_Check.AutoSize = True
        Me.CBX_SteeringAngle2_Check.Checked = True
        Me.CBX_SteeringAngle2_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SteeringAngle2_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_SteeringAngle2_Check.Location = New System.Drawing.Point(161, 27)
        Me.CBX_SteeringAngle2_Check.Name = "CBX_SteeringAngle2_Check"
        Me.CBX_SteeringAngle2_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_SteeringAngle2_Check.TabIndex = 459
        Me.CBX_SteeringAngle2_Check.Text = "Active"
        Me.CBX_SteeringAngle2_Check.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(52, 708)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(243, 15)
        Me.Label44.TabIndex = 482
        Me.Label44.Text = "+ (Or * As Multiplier) Steering Angle % AWD"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(355, 708)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(210, 15)
        Me.Label46.TabIndex = 484
        Me.Label46.Text = "+ (Or * As Multiplier) Slip Axle % AWD"
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.LBL_SlipAxle_2)
        Me.Panel34.Controls.Add(Me.CBX_SlipAxle_SteeringPriority_NoCheck)
        Me.Panel34.Controls.Add(Me.CBX_SlipAxle_Active_2_Check)
        Me.Panel34.Location = New System.Drawing.Point(354, 653)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(211, 50)
        Me.Panel34.TabIndex = 483
        '
        'LBL_SlipAxle_2
        '
        Me.LBL_SlipAxle_2.AutoSize = True
        Me.LBL_SlipAxle_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_SlipAxle_2.Location = New System.Drawing.Point(6, 4)
        Me.LBL_SlipAxle_2.Name = "LBL_SlipAxle_2"
        Me.LBL_SlipAxle_2.Size = New System.Drawing.Size(200, 15)
        Me.LBL_SlipAxle_2.TabIndex = 5
        Me.LBL_SlipAxle_2.Text = "Slip Axle (-100% min, + 100% max)"
        Me.LBL_SlipAxle_2.UseMnemonic = False
        '
        'CBX_SlipAxle_SteeringPriority_NoCheck
        '
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.AutoSize = True
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.Location = New System.Drawing.Point(7, 27)
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.Name = "CBX_SlipAxle_SteeringPriority_NoCheck"
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.Size = New System.Drawing.Size(99, 17)
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.TabIndex = 478
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.Text = "Steering Priority"
        Me.CBX_SlipAxle_SteeringPriority_NoCheck.UseVisualStyleBackColor = True
        '
        'CBX_SlipAxle_Active_2_Check
        '
        Me.CBX_SlipAxle_Active_2_Check.AutoSize = True
        Me.CBX_SlipAxle_Active_2_Check.Checked = True
        Me.CBX_SlipAxle_Active_2_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SlipAxle_Active_2_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_SlipAxle_Active_2_Check.Location = New System.Drawing.Point(138, 27)
        Me.CBX_SlipAxle_Active_2_Check.Name = "CBX_SlipAxle_Active_2_Check"
        Me.CBX_SlipAxle_Active_2_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_SlipAxle_Active_2_Check.TabIndex = 459
        Me.CBX_SlipAxle_Active_2_Check.Text = "Active"
        Me.CBX_SlipAxle_Active_2_Check.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label48)
        Me.Panel35.Controls.Add(Me.ShapeContainer19)
        Me.Panel35.Location = New System.Drawing.Point(296, 604)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(256, 42)
        Me.Panel35.TabIndex = 485
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 1)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(78, 15)
        Me.Label48.TabIndex = 3
        Me.Label48.Text = "Condition No"
        '
        'ShapeContainer19
        '
        Me.ShapeContainer19.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer19.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer19.Name = "ShapeContainer19"
        Me.ShapeContainer19.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape69, Me.LineShape68, Me.LineShape67, Me.LineShape27})
        Me.ShapeContainer19.Size = New System.Drawing.Size(256, 42)
        Me.ShapeContainer19.TabIndex = 0
        Me.ShapeContainer19.TabStop = False
        '
        'LineShape69
        '
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 159
        Me.LineShape69.X2 = 159
        Me.LineShape69.Y1 = 17
        Me.LineShape69.Y2 = 60
        '
        'LineShape68
        '
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 168
        Me.LineShape68.X2 = 159
        Me.LineShape68.Y1 = 31
        Me.LineShape68.Y2 = 41
        '
        'LineShape67
        '
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 152
        Me.LineShape67.X2 = 159
        Me.LineShape67.Y1 = 31
        Me.LineShape67.Y2 = 41
        '
        'LineShape27
        '
        Me.LineShape27.Name = "LineShape3"
        Me.LineShape27.X1 = 0
        Me.LineShape27.X2 = 159
        Me.LineShape27.Y1 = 17
        Me.LineShape27.Y2 = 17
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.Label50)
        Me.Panel36.Controls.Add(Me.ShapeContainer21)
        Me.Panel36.Location = New System.Drawing.Point(151, 650)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(123, 57)
        Me.Panel36.TabIndex = 488
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(20, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(82, 15)
        Me.Label50.TabIndex = 15
        Me.Label50.Text = "Condition Yes"
        '
        'ShapeContainer21
        '
        Me.ShapeContainer21.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer21.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer21.Name = "ShapeContainer21"
        Me.ShapeContainer21.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape66, Me.LineShape65, Me.LineShape29})
        Me.ShapeContainer21.Size = New System.Drawing.Size(123, 57)
        Me.ShapeContainer21.TabIndex = 0
        Me.ShapeContainer21.TabStop = False
        '
        'LineShape66
        '
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 6
        Me.LineShape66.X2 = 13
        Me.LineShape66.Y1 = 41
        Me.LineShape66.Y2 = 51
        '
        'LineShape65
        '
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 22
        Me.LineShape65.X2 = 13
        Me.LineShape65.Y1 = 41
        Me.LineShape65.Y2 = 51
        '
        'LineShape29
        '
        Me.LineShape29.Name = "LineShape5"
        Me.LineShape29.X1 = 13
        Me.LineShape29.X2 = 13
        Me.LineShape29.Y1 = -3
        Me.LineShape29.Y2 = 52
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(968, 393)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(143, 15)
        Me.Label53.TabIndex = 490
        Me.Label53.Text = "Left Foot Braking % AWD"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label21)
        Me.Panel12.Controls.Add(Me.CBX_Brake_SlipRearComp_Check)
        Me.Panel12.Location = New System.Drawing.Point(624, 416)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(255, 27)
        Me.Panel12.TabIndex = 492
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 15)
        Me.Label21.TabIndex = 460
        Me.Label21.Text = "Brake"
        '
        'CBX_Brake_SlipRearComp_Check
        '
        Me.CBX_Brake_SlipRearComp_Check.AutoSize = True
        Me.CBX_Brake_SlipRearComp_Check.Checked = True
        Me.CBX_Brake_SlipRearComp_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Brake_SlipRearComp_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_Brake_SlipRearComp_Check.Location = New System.Drawing.Point(51, 2)
        Me.CBX_Brake_SlipRearComp_Check.Name = "CBX_Brake_SlipRearComp_Check"
        Me.CBX_Brake_SlipRearComp_Check.Size = New System.Drawing.Size(160, 19)
        Me.CBX_Brake_SlipRearComp_Check.TabIndex = 459
        Me.CBX_Brake_SlipRearComp_Check.Text = "Slip Rear Compensation"
        Me.CBX_Brake_SlipRearComp_Check.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(633, 449)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(240, 15)
        Me.Label42.TabIndex = 493
        Me.Label42.Text = "+ (Or * As Multiplier) Slip Rear Axle % AWD"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.LBL_HighSpeedPriority_1)
        Me.Panel29.Controls.Add(Me.LBL_SteeringAngle)
        Me.Panel29.Controls.Add(Me.CBX_SteeringAngle1_Check)
        Me.Panel29.Location = New System.Drawing.Point(625, 513)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(254, 50)
        Me.Panel29.TabIndex = 494
        '
        'LBL_HighSpeedPriority_1
        '
        Me.LBL_HighSpeedPriority_1.AutoSize = True
        Me.LBL_HighSpeedPriority_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_HighSpeedPriority_1.Location = New System.Drawing.Point(10, 27)
        Me.LBL_HighSpeedPriority_1.Name = "LBL_HighSpeedPriority_1"
        Me.LBL_HighSpeedPriority_1.Size = New System.Drawing.Size(120, 15)
        Me.LBL_HighSpeedPriority_1.TabIndex = 461
        Me.LBL_HighSpeedPriority_1.Text = "(High Speed Priority)"
        '
        'LBL_SteeringAngle
        '
        Me.LBL_SteeringAngle.AutoSize = True
        Me.LBL_SteeringAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_SteeringAngle.Location = New System.Drawing.Point(8, 4)
        Me.LBL_SteeringAngle.Name = "LBL_SteeringAngle"
        Me.LBL_SteeringAngle.Size = New System.Drawing.Size(233, 15)
        Me.LBL_SteeringAngle.TabIndex = 5
        Me.LBL_SteeringAngle.Text = "Steering Angle (-100% min, + 100% max)"
        Me.LBL_SteeringAngle.UseMnemonic = False
        '
        'CBX_SteeringAngle1_Check
        '
        Me.CBX_SteeringAngle1_Check.AutoSize = True
        Me.CBX_SteeringAngle1_Check.Checked = True
        Me.CBX_SteeringAngle1_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_SteeringAngle1_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CBX_SteeringAngle1_Check.Location = New System.Drawing.Point(165, 26)
        Me.CBX_SteeringAngle1_Check.Name = "CBX_SteeringAngle1_Check"
        Me.CBX_SteeringAngle1_Check.Size = New System.Drawing.Size(57, 19)
        Me.CBX_SteeringAngle1_Check.TabIndex = 459
        Me.CBX_SteeringAngle1_Check.Text = "Active"
        Me.CBX_SteeringAngle1_Check.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(632, 568)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(243, 15)
        Me.Label55.TabIndex = 495
        Me.Label55.Text = "+ (Or * As Multiplier) Steering Angle % AWD"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(139, 731)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 15)
        Me.Label51.TabIndex = 497
        Me.Label51.Text = "AWD Lock"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(440, 731)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(63, 15)
        Me.Label52.TabIndex = 498
        Me.Label52.Text = "AWD Lock"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(723, 593)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 15)
        Me.Label56.TabIndex = 499
        Me.Label56.Text = "AWD Lock"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(1007, 415)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 15)
        Me.Label40.TabIndex = 500
        Me.Label40.Text = "AWD Lock"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.LBL_HandLock)
        Me.Panel30.Location = New System.Drawing.Point(273, 32)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(80, 35)
        Me.Panel30.TabIndex = 501
        '
        'LBL_HandLock
        '
        Me.LBL_HandLock.AutoSize = True
        Me.LBL_HandLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_HandLock.Location = New System.Drawing.Point(6, 8)
        Me.LBL_HandLock.Name = "LBL_HandLock"
        Me.LBL_HandLock.Size = New System.Drawing.Size(66, 15)
        Me.LBL_HandLock.TabIndex = 2
        Me.LBL_HandLock.Text = "Hand Lock"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label61)
        Me.Panel38.Controls.Add(Me.ShapeContainer17)
        Me.Panel38.Location = New System.Drawing.Point(296, 68)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(51, 77)
        Me.Panel38.TabIndex = 504
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(17, 4)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 15)
        Me.Label61.TabIndex = 15
        Me.Label61.Text = "Yes"
        '
        'ShapeContainer17
        '
        Me.ShapeContainer17.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer17.Name = "ShapeContainer17"
        Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape63, Me.LineShape61, Me.LineShape8})
        Me.ShapeContainer17.Size = New System.Drawing.Size(51, 77)
        Me.ShapeContainer17.TabIndex = 0
        Me.ShapeContainer17.TabStop = False
        '
        'LineShape63
        '
        Me.LineShape63.Name = "LineShape63"
        Me.LineShape63.X1 = 5
        Me.LineShape63.X2 = 12
        Me.LineShape63.Y1 = 59
        Me.LineShape63.Y2 = 69
        '
        'LineShape61
        '
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 22
        Me.LineShape61.X2 = 13
        Me.LineShape61.Y1 = 59
        Me.LineShape61.Y2 = 69
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape5"
        Me.LineShape8.X1 = 12
        Me.LineShape8.X2 = 12
        Me.LineShape8.Y1 = -3
        Me.LineShape8.Y2 = 70
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(268, 145)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(98, 15)
        Me.Label62.TabIndex = 503
        Me.Label62.Text = "100% AWD Lock"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label18)
        Me.Panel15.Controls.Add(Me.ShapeContainer9)
        Me.Panel15.Location = New System.Drawing.Point(836, 248)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(85, 35)
        Me.Panel15.TabIndex = 506
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 15)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Yes"
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape60, Me.LineShape59, Me.LineShape9})
        Me.ShapeContainer9.Size = New System.Drawing.Size(85, 35)
        Me.ShapeContainer9.TabIndex = 0
        Me.ShapeContainer9.TabStop = False
        '
        'LineShape60
        '
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 83
        Me.LineShape60.X2 = 76
        Me.LineShape60.Y1 = 17
        Me.LineShape60.Y2 = 24
        '
        'LineShape59
        '
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 76
        Me.LineShape59.X2 = 83
        Me.LineShape59.Y1 = 10
        Me.LineShape59.Y2 = 17
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape3"
        Me.LineShape9.X1 = 0
        Me.LineShape9.X2 = 100
        Me.LineShape9.Y1 = 17
        Me.LineShape9.Y2 = 17
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label24)
        Me.Panel25.Controls.Add(Me.ShapeContainer13)
        Me.Panel25.Location = New System.Drawing.Point(724, 285)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(50, 52)
        Me.Panel25.TabIndex = 507
        '
        'ShapeContainer13
        '
        Me.ShapeContainer13.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape31, Me.LineShape32, Me.LineShape33})
        Me.ShapeContainer13.Size = New System.Drawing.Size(50, 52)
        Me.ShapeContainer13.TabIndex = 0
        Me.ShapeContainer13.TabStop = False
        '
        'LineShape31
        '
        Me.LineShape31.Name = "LineShape30"
        Me.LineShape31.X1 = 12
        Me.LineShape31.X2 = 19
        Me.LineShape31.Y1 = 40
        Me.LineShape31.Y2 = 50
        '
        'LineShape32
        '
        Me.LineShape32.Name = "LineShape26"
        Me.LineShape32.X1 = 28
        Me.LineShape32.X2 = 19
        Me.LineShape32.Y1 = 40
        Me.LineShape32.Y2 = 50
        '
        'LineShape33
        '
        Me.LineShape33.Name = "LineShape5"
        Me.LineShape33.X1 = 19
        Me.LineShape33.X2 = 19
        Me.LineShape33.Y1 = -3
        Me.LineShape33.Y2 = 50
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label36)
        Me.Panel18.Controls.Add(Me.ShapeContainer10)
        Me.Panel18.Location = New System.Drawing.Point(88, 32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(40, 35)
        Me.Panel18.TabIndex = 508
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 15)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Yes"
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape35, Me.LineShape36, Me.LineShape37})
        Me.ShapeContainer10.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer10.TabIndex = 0
        Me.ShapeContainer10.TabStop = False
        '
        'LineShape35
        '
        Me.LineShape35.Name = "LineShape34"
        Me.LineShape35.X1 = 39
        Me.LineShape35.X2 = 32
        Me.LineShape35.Y1 = 17
        Me.LineShape35.Y2 = 24
        '
        'LineShape36
        '
        Me.LineShape36.Name = "LineShape10"
        Me.LineShape36.X1 = 32
        Me.LineShape36.X2 = 39
        Me.LineShape36.Y1 = 10
        Me.LineShape36.Y2 = 17
        '
        'LineShape37
        '
        Me.LineShape37.Name = "LineShape3"
        Me.LineShape37.X1 = 0
        Me.LineShape37.X2 = 39
        Me.LineShape37.Y1 = 17
        Me.LineShape37.Y2 = 17
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label60)
        Me.Panel37.Controls.Add(Me.ShapeContainer7)
        Me.Panel37.Location = New System.Drawing.Point(232, 32)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(40, 35)
        Me.Panel37.TabIndex = 510
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(4, 1)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 15)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "No"
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape41, Me.LineShape42})
        Me.ShapeContainer7.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer7.TabIndex = 0
        Me.ShapeContainer7.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape34"
        Me.LineShape7.X1 = 39
        Me.LineShape7.X2 = 32
        Me.LineShape7.Y1 = 17
        Me.LineShape7.Y2 = 24
        '
        'LineShape41
        '
        Me.LineShape41.Name = "LineShape10"
        Me.LineShape41.X1 = 32
        Me.LineShape41.X2 = 39
        Me.LineShape41.Y1 = 10
        Me.LineShape41.Y2 = 17
        '
        'LineShape42
        '
        Me.LineShape42.Name = "LineShape3"
        Me.LineShape42.X1 = 0
        Me.LineShape42.X2 = 39
        Me.LineShape42.Y1 = 17
        Me.LineShape42.Y2 = 17
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.ShapeContainer4)
        Me.Panel7.Location = New System.Drawing.Point(354, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(40, 35)
        Me.Panel7.TabIndex = 511
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 15)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "No"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape43, Me.LineShape44})
        Me.ShapeContainer4.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape34"
        Me.LineShape4.X1 = 39
        Me.LineShape4.X2 = 32
        Me.LineShape4.Y1 = 17
        Me.LineShape4.Y2 = 24
        '
        'LineShape43
        '
        Me.LineShape43.Name = "LineShape10"
        Me.LineShape43.X1 = 32
        Me.LineShape43.X2 = 39
        Me.LineShape43.Y1 = 10
        Me.LineShape43.Y2 = 17
        '
        'LineShape44
        '
        Me.LineShape44.Name = "LineShape3"
        Me.LineShape44.X1 = 0
        Me.LineShape44.X2 = 39
        Me.LineShape44.Y1 = 17
        Me.LineShape44.Y2 = 17
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.ShapeContainer6)
        Me.Panel11.Location = New System.Drawing.Point(484, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(40, 35)
        Me.Panel11.TabIndex = 511
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "No"
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape45, Me.LineShape46})
        Me.ShapeContainer6.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer6.TabIndex = 0
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape34"
        Me.LineShape6.X1 = 39
        Me.LineShape6.X2 = 32
        Me.LineShape6.Y1 = 17
        Me.LineShape6.Y2 = 24
        '
        'LineShape45
        '
        Me.LineShape45.Name = "LineShape10"
        Me.LineShape45.X1 = 32
        Me.LineShape45.X2 = 39
        Me.LineShape45.Y1 = 10
        Me.LineShape45.Y2 = 17
        '
        'LineShape46
        '
        Me.LineShape46.Name = "LineShape3"
        Me.LineShape46.X1 = 0
        Me.LineShape46.X2 = 39
        Me.LineShape46.Y1 = 17
        Me.LineShape46.Y2 = 17
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Label58)
        Me.Panel39.Controls.Add(Me.ShapeContainer18)
        Me.Panel39.Location = New System.Drawing.Point(622, 248)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(40, 35)
        Me.Panel39.TabIndex = 512
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 1)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 15)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "Yes"
        '
        'ShapeContainer18
        '
        Me.ShapeContainer18.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer18.Name = "ShapeContainer18"
        Me.ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape25, Me.LineShape47, Me.LineShape48})
        Me.ShapeContainer18.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer18.TabIndex = 0
        Me.ShapeContainer18.TabStop = False
        '
        'LineShape25
        '
        Me.LineShape25.Name = "LineShape34"
        Me.LineShape25.X1 = 39
        Me.LineShape25.X2 = 32
        Me.LineShape25.Y1 = 17
        Me.LineShape25.Y2 = 24
        '
        'LineShape47
        '
        Me.LineShape47.Name = "LineShape10"
        Me.LineShape47.X1 = 32
        Me.LineShape47.X2 = 39
        Me.LineShape47.Y1 = 10
        Me.LineShape47.Y2 = 17
        '
        'LineShape48
        '
        Me.LineShape48.Name = "LineShape3"
        Me.LineShape48.X1 = 0
        Me.LineShape48.X2 = 39
        Me.LineShape48.Y1 = 17
        Me.LineShape48.Y2 = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(713, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 15)
        Me.Label2.TabIndex = 513
        Me.Label2.Text = "(Start Program Automatically OFF If Speed < 5 km/h For > 10 sec)"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.LBL_SpeedPriority5)
        Me.Panel6.Location = New System.Drawing.Point(498, 177)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(165, 35)
        Me.Panel6.TabIndex = 514
        '
        'LBL_SpeedPriority5
        '
        Me.LBL_SpeedPriority5.AutoSize = True
        Me.LBL_SpeedPriority5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_SpeedPriority5.Location = New System.Drawing.Point(3, 7)
        Me.LBL_SpeedPriority5.Name = "LBL_SpeedPriority5"
        Me.LBL_SpeedPriority5.Size = New System.Drawing.Size(156, 15)
        Me.LBL_SpeedPriority5.TabIndex = 459
        Me.LBL_SpeedPriority5.Text = "Speed < 7 km/h For > 3 sec"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(712, 185)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(239, 15)
        Me.Label63.TabIndex = 515
        Me.Label63.Text = "0% AWD Lock - For Driving Car In Paddock"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Label65)
        Me.Panel41.Controls.Add(Me.ShapeContainer22)
        Me.Panel41.Location = New System.Drawing.Point(561, 213)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(48, 34)
        Me.Panel41.TabIndex = 517
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(16, 4)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(23, 15)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "No"
        '
        'ShapeContainer22
        '
        Me.ShapeContainer22.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer22.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer22.Name = "ShapeContainer22"
        Me.ShapeContainer22.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape38, Me.LineShape39, Me.LineShape40})
        Me.ShapeContainer22.Size = New System.Drawing.Size(48, 34)
        Me.ShapeContainer22.TabIndex = 0
        Me.ShapeContainer22.TabStop = False
        '
        'LineShape38
        '
        Me.LineShape38.Name = "LineShape64"
        Me.LineShape38.X1 = 4
        Me.LineShape38.X2 = 11
        Me.LineShape38.Y1 = 22
        Me.LineShape38.Y2 = 32
        '
        'LineShape39
        '
        Me.LineShape39.Name = "LineShape62"
        Me.LineShape39.X1 = 20
        Me.LineShape39.X2 = 11
        Me.LineShape39.Y1 = 22
        Me.LineShape39.Y2 = 32
        '
        'LineShape40
        '
        Me.LineShape40.Name = "LineShape5"
        Me.LineShape40.X1 = 11
        Me.LineShape40.X2 = 11
        Me.LineShape40.Y1 = -3
        Me.LineShape40.Y2 = 52
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Label64)
        Me.Panel40.Controls.Add(Me.ShapeContainer3)
        Me.Panel40.Location = New System.Drawing.Point(665, 177)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(40, 35)
        Me.Panel40.TabIndex = 518
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(4, 1)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 15)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Yes"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape10, Me.LineShape34})
        Me.ShapeContainer3.Size = New System.Drawing.Size(40, 35)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape34"
        Me.LineShape3.X1 = 39
        Me.LineShape3.X2 = 32
        Me.LineShape3.Y1 = 17
        Me.LineShape3.Y2 = 24
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 32
        Me.LineShape10.X2 = 39
        Me.LineShape10.Y1 = 10
        Me.LineShape10.Y2 = 17
        '
        'LineShape34
        '
        Me.LineShape34.Name = "LineShape3"
        Me.LineShape34.X1 = 0
        Me.LineShape34.X2 = 39
        Me.LineShape34.Y1 = 17
        Me.LineShape34.Y2 = 17
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(152, 14)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(54, 15)
        Me.Label68.TabIndex = 519
        Me.Label68.Text = "Priority 1"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(286, 14)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(54, 15)
        Me.Label69.TabIndex = 520
        Me.Label69.Text = "Priority 2"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Blue
        Me.Label70.Location = New System.Drawing.Point(411, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(54, 15)
        Me.Label70.TabIndex = 521
        Me.Label70.Text = "Priority 3"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Blue
        Me.Label71.Location = New System.Drawing.Point(547, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(54, 15)
        Me.Label71.TabIndex = 522
        Me.Label71.Text = "Priority 4"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(440, 186)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(54, 15)
        Me.Label72.TabIndex = 523
        Me.Label72.Text = "Priority 5"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(1090, 320)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(54, 15)
        Me.Label73.TabIndex = 524
        Me.Label73.Text = "Priority 6"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(777, 321)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(54, 15)
        Me.Label74.TabIndex = 525
        Me.Label74.Text = "Priority 7"
        '
        'AWD_Diagram
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1200, 768)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.CBX_LeftFootBraking_Active_1_NoCheck)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.CBX_Brake_Active_NoCheck)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AWD_Diagram"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AWD Functional Diagram"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
