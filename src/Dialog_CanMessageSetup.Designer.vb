<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_CanMessageSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit = New System.Windows.Forms.TrackBar()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NUD_CanMessSet_Identifier_DLC = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.NUD_CanMessSet_MessageData_StartBit = New System.Windows.Forms.NumericUpDown()
        Me.NUD_CanMessSet_MessageData_NumberOfBits = New System.Windows.Forms.NumericUpDown()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CBX_CanMessSet_MessageData_HighToLow = New System.Windows.Forms.CheckBox()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PNL_CanMessSet_bits = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit = New System.Windows.Forms.TrackBar()
        Me.TMR_Main = New System.Windows.Forms.Timer(Me.components)
        Me.CBX_CanMessSet_Identifier_Extended = New System.Windows.Forms.CheckBox()
        Me.NUD_CanMessSet_MessageData_StartByte = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CBX_CanMessSet_MessageData_Multiplaxer = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CBX_CanMessSet_MultiplexerData_HighToLow = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GBX_CanMessSet_Identifier = New System.Windows.Forms.GroupBox()
        Me.TXB_CanMessSet_Identifier_ID = New System.Windows.Forms.TextBox()
        Me.GBX_CanMessSet_MessageData = New System.Windows.Forms.GroupBox()
        Me.GBX_CanMessSet_MultiplexerData = New System.Windows.Forms.GroupBox()
        Me.GBX_CanMessSet_MessageDataBitSetting = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GBX_CanMessSet_DataConversion = New System.Windows.Forms.GroupBox()
        Me.CMB_CanMessSet_DataConversion_Type = New System.Windows.Forms.ComboBox()
        Me.NUD_CanMessSet_DataConversion_Multiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NUD_CanMessSet_DataConversion_Divider = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NUD_CanMessSet_DataConversion_Adder = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TRB_CanMessSet_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_Identifier_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_MessageData_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel66.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.PNL_CanMessSet_bits.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TRB_CanMessSet_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_MessageData_StartByte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBX_CanMessSet_Identifier.SuspendLayout()
        Me.GBX_CanMessSet_MessageData.SuspendLayout()
        Me.GBX_CanMessSet_MultiplexerData.SuspendLayout()
        Me.GBX_CanMessSet_MessageDataBitSetting.SuspendLayout()
        Me.GBX_CanMessSet_DataConversion.SuspendLayout()
        CType(Me.NUD_CanMessSet_DataConversion_Multiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_DataConversion_Divider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CanMessSet_DataConversion_Adder, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1084, 400)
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
        'TRB_CanMessSet_MessageDataBitSetting_StartBit
        '
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.LargeChange = 1
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Location = New System.Drawing.Point(3, 26)
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Maximum = 64
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Minimum = 1
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Name = "TRB_CanMessSet_MessageDataBitSetting_StartBit"
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Size = New System.Drawing.Size(1223, 45)
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.TabIndex = 74
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = 1
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(589, 10)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 13)
        Me.Label65.TabIndex = 75
        Me.Label65.Text = "Start Bit"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(589, 63)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(44, 13)
        Me.Label66.TabIndex = 76
        Me.Label66.Text = "Stop Bit"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 13)
        Me.Label67.TabIndex = 78
        Me.Label67.Text = "ID (hex)"
        '
        'NUD_CanMessSet_Identifier_DLC
        '
        Me.NUD_CanMessSet_Identifier_DLC.Location = New System.Drawing.Point(168, 37)
        Me.NUD_CanMessSet_Identifier_DLC.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUD_CanMessSet_Identifier_DLC.Name = "NUD_CanMessSet_Identifier_DLC"
        Me.NUD_CanMessSet_Identifier_DLC.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_Identifier_DLC.TabIndex = 79
        Me.NUD_CanMessSet_Identifier_DLC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CanMessSet_Identifier_DLC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(165, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(52, 13)
        Me.Label68.TabIndex = 80
        Me.Label68.Text = "DLC (0-8)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(92, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(68, 13)
        Me.Label69.TabIndex = 81
        Me.Label69.Text = "Start Bit (0-7)"
        '
        'NUD_CanMessSet_MessageData_StartBit
        '
        Me.NUD_CanMessSet_MessageData_StartBit.Location = New System.Drawing.Point(95, 40)
        Me.NUD_CanMessSet_MessageData_StartBit.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_CanMessSet_MessageData_StartBit.Name = "NUD_CanMessSet_MessageData_StartBit"
        Me.NUD_CanMessSet_MessageData_StartBit.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_MessageData_StartBit.TabIndex = 82
        Me.NUD_CanMessSet_MessageData_StartBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_CanMessSet_MessageData_NumberOfBits
        '
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Location = New System.Drawing.Point(189, 40)
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Name = "NUD_CanMessSet_MessageData_NumberOfBits"
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_MessageData_NumberOfBits.TabIndex = 84
        Me.NUD_CanMessSet_MessageData_NumberOfBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CanMessSet_MessageData_NumberOfBits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(186, 18)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(108, 13)
        Me.Label70.TabIndex = 83
        Me.Label70.Text = "Number Of Bits (0-63)"
        '
        'CBX_CanMessSet_MessageData_HighToLow
        '
        Me.CBX_CanMessSet_MessageData_HighToLow.AutoSize = True
        Me.CBX_CanMessSet_MessageData_HighToLow.Location = New System.Drawing.Point(306, 41)
        Me.CBX_CanMessSet_MessageData_HighToLow.Name = "CBX_CanMessSet_MessageData_HighToLow"
        Me.CBX_CanMessSet_MessageData_HighToLow.Size = New System.Drawing.Size(87, 17)
        Me.CBX_CanMessSet_MessageData_HighToLow.TabIndex = 85
        Me.CBX_CanMessSet_MessageData_HighToLow.Text = "High To Low"
        Me.CBX_CanMessSet_MessageData_HighToLow.UseVisualStyleBackColor = True
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label71)
        Me.Panel66.Location = New System.Drawing.Point(3, 3)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(153, 24)
        Me.Panel66.TabIndex = 88
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(57, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 13)
        Me.Label71.TabIndex = 9
        Me.Label71.Text = "BYTE 0"
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label72)
        Me.Panel65.Location = New System.Drawing.Point(155, 3)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(153, 24)
        Me.Panel65.TabIndex = 89
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(57, 4)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(44, 13)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "BYTE 1"
        '
        'PNL_CanMessSet_bits
        '
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel6)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel5)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel4)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel3)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel2)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel1)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel66)
        Me.PNL_CanMessSet_bits.Controls.Add(Me.Panel65)
        Me.PNL_CanMessSet_bits.Location = New System.Drawing.Point(9, 216)
        Me.PNL_CanMessSet_bits.Name = "PNL_CanMessSet_bits"
        Me.PNL_CanMessSet_bits.Size = New System.Drawing.Size(1223, 59)
        Me.PNL_CanMessSet_bits.TabIndex = 90
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Location = New System.Drawing.Point(1067, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(153, 24)
        Me.Panel6.TabIndex = 95
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(57, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "BYTE 7"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(915, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(153, 24)
        Me.Panel5.TabIndex = 94
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(57, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "BYTE 6"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(763, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(153, 24)
        Me.Panel4.TabIndex = 93
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "BYTE 5"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(611, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 24)
        Me.Panel3.TabIndex = 92
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(57, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "BYTE 4"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(459, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(153, 24)
        Me.Panel2.TabIndex = 91
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(57, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "BYTE 3"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(307, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 24)
        Me.Panel1.TabIndex = 90
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(57, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "BYTE 2"
        '
        'TRB_CanMessSet_MessageDataBitSetting_StopBit
        '
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.LargeChange = 1
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Location = New System.Drawing.Point(3, 82)
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Maximum = 64
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Minimum = 1
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Name = "TRB_CanMessSet_MessageDataBitSetting_StopBit"
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Size = New System.Drawing.Size(1223, 45)
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.TabIndex = 73
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = 1
        '
        'TMR_Main
        '
        '
        'CBX_CanMessSet_Identifier_Extended
        '
        Me.CBX_CanMessSet_Identifier_Extended.AutoSize = True
        Me.CBX_CanMessSet_Identifier_Extended.Location = New System.Drawing.Point(91, 41)
        Me.CBX_CanMessSet_Identifier_Extended.Name = "CBX_CanMessSet_Identifier_Extended"
        Me.CBX_CanMessSet_Identifier_Extended.Size = New System.Drawing.Size(71, 17)
        Me.CBX_CanMessSet_Identifier_Extended.TabIndex = 91
        Me.CBX_CanMessSet_Identifier_Extended.Text = "Extended"
        Me.CBX_CanMessSet_Identifier_Extended.UseVisualStyleBackColor = True
        '
        'NUD_CanMessSet_MessageData_StartByte
        '
        Me.NUD_CanMessSet_MessageData_StartByte.Location = New System.Drawing.Point(6, 40)
        Me.NUD_CanMessSet_MessageData_StartByte.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_CanMessSet_MessageData_StartByte.Name = "NUD_CanMessSet_MessageData_StartByte"
        Me.NUD_CanMessSet_MessageData_StartByte.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_MessageData_StartByte.TabIndex = 93
        Me.NUD_CanMessSet_MessageData_StartByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "Start Byte (0-7)"
        '
        'CBX_CanMessSet_MessageData_Multiplaxer
        '
        Me.CBX_CanMessSet_MessageData_Multiplaxer.AutoSize = True
        Me.CBX_CanMessSet_MessageData_Multiplaxer.Location = New System.Drawing.Point(399, 39)
        Me.CBX_CanMessSet_MessageData_Multiplaxer.Name = "CBX_CanMessSet_MessageData_Multiplaxer"
        Me.CBX_CanMessSet_MessageData_Multiplaxer.Size = New System.Drawing.Size(76, 17)
        Me.CBX_CanMessSet_MessageData_Multiplaxer.TabIndex = 94
        Me.CBX_CanMessSet_MessageData_Multiplaxer.Text = "Multiplexer"
        Me.CBX_CanMessSet_MessageData_Multiplaxer.UseVisualStyleBackColor = True
        Me.CBX_CanMessSet_MessageData_Multiplaxer.Visible = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(9, 38)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown4.TabIndex = 101
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "Start Byte (0-7)"
        '
        'CBX_CanMessSet_MultiplexerData_HighToLow
        '
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.AutoSize = True
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.Location = New System.Drawing.Point(311, 41)
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.Name = "CBX_CanMessSet_MultiplexerData_HighToLow"
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.Size = New System.Drawing.Size(87, 17)
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.TabIndex = 99
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.Text = "High To Low"
        Me.CBX_CanMessSet_MultiplexerData_HighToLow.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(193, 38)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown6.TabIndex = 98
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(190, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 13)
        Me.Label9.TabIndex = 97
        Me.Label9.Text = "Number Of Bits (0-63)"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(98, 38)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown7.TabIndex = 96
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(95, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Start Bit (0-7)"
        '
        'GBX_CanMessSet_Identifier
        '
        Me.GBX_CanMessSet_Identifier.Controls.Add(Me.TXB_CanMessSet_Identifier_ID)
        Me.GBX_CanMessSet_Identifier.Controls.Add(Me.CBX_CanMessSet_Identifier_Extended)
        Me.GBX_CanMessSet_Identifier.Controls.Add(Me.NUD_CanMessSet_Identifier_DLC)
        Me.GBX_CanMessSet_Identifier.Controls.Add(Me.Label68)
        Me.GBX_CanMessSet_Identifier.Controls.Add(Me.Label67)
        Me.GBX_CanMessSet_Identifier.Location = New System.Drawing.Point(7, 6)
        Me.GBX_CanMessSet_Identifier.Name = "GBX_CanMessSet_Identifier"
        Me.GBX_CanMessSet_Identifier.Size = New System.Drawing.Size(249, 72)
        Me.GBX_CanMessSet_Identifier.TabIndex = 102
        Me.GBX_CanMessSet_Identifier.TabStop = False
        Me.GBX_CanMessSet_Identifier.Text = "Identifier"
        '
        'TXB_CanMessSet_Identifier_ID
        '
        Me.TXB_CanMessSet_Identifier_ID.Location = New System.Drawing.Point(9, 37)
        Me.TXB_CanMessSet_Identifier_ID.Name = "TXB_CanMessSet_Identifier_ID"
        Me.TXB_CanMessSet_Identifier_ID.Size = New System.Drawing.Size(76, 20)
        Me.TXB_CanMessSet_Identifier_ID.TabIndex = 108
        Me.TXB_CanMessSet_Identifier_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_CanMessSet_MessageData
        '
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.NUD_CanMessSet_MessageData_StartByte)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.Label69)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.NUD_CanMessSet_MessageData_StartBit)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.CBX_CanMessSet_MessageData_Multiplaxer)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.Label70)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.NUD_CanMessSet_MessageData_NumberOfBits)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.Label7)
        Me.GBX_CanMessSet_MessageData.Controls.Add(Me.CBX_CanMessSet_MessageData_HighToLow)
        Me.GBX_CanMessSet_MessageData.Location = New System.Drawing.Point(262, 6)
        Me.GBX_CanMessSet_MessageData.Name = "GBX_CanMessSet_MessageData"
        Me.GBX_CanMessSet_MessageData.Size = New System.Drawing.Size(482, 72)
        Me.GBX_CanMessSet_MessageData.TabIndex = 103
        Me.GBX_CanMessSet_MessageData.TabStop = False
        Me.GBX_CanMessSet_MessageData.Text = "Message data"
        '
        'GBX_CanMessSet_MultiplexerData
        '
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.Label8)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.Label10)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.NumericUpDown7)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.NumericUpDown4)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.Label9)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.NumericUpDown6)
        Me.GBX_CanMessSet_MultiplexerData.Controls.Add(Me.CBX_CanMessSet_MultiplexerData_HighToLow)
        Me.GBX_CanMessSet_MultiplexerData.Location = New System.Drawing.Point(750, 6)
        Me.GBX_CanMessSet_MultiplexerData.Name = "GBX_CanMessSet_MultiplexerData"
        Me.GBX_CanMessSet_MultiplexerData.Size = New System.Drawing.Size(485, 72)
        Me.GBX_CanMessSet_MultiplexerData.TabIndex = 104
        Me.GBX_CanMessSet_MultiplexerData.TabStop = False
        Me.GBX_CanMessSet_MultiplexerData.Text = "Multiplexer Data"
        Me.GBX_CanMessSet_MultiplexerData.Visible = False
        '
        'GBX_CanMessSet_MessageDataBitSetting
        '
        Me.GBX_CanMessSet_MessageDataBitSetting.Controls.Add(Me.Label66)
        Me.GBX_CanMessSet_MessageDataBitSetting.Controls.Add(Me.Label65)
        Me.GBX_CanMessSet_MessageDataBitSetting.Controls.Add(Me.TRB_CanMessSet_MessageDataBitSetting_StopBit)
        Me.GBX_CanMessSet_MessageDataBitSetting.Controls.Add(Me.TRB_CanMessSet_MessageDataBitSetting_StartBit)
        Me.GBX_CanMessSet_MessageDataBitSetting.Location = New System.Drawing.Point(7, 84)
        Me.GBX_CanMessSet_MessageDataBitSetting.Name = "GBX_CanMessSet_MessageDataBitSetting"
        Me.GBX_CanMessSet_MessageDataBitSetting.Size = New System.Drawing.Size(1228, 130)
        Me.GBX_CanMessSet_MessageDataBitSetting.TabIndex = 105
        Me.GBX_CanMessSet_MessageDataBitSetting.TabStop = False
        Me.GBX_CanMessSet_MessageDataBitSetting.Text = "Message Data Bit Seting"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1074, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "Label11"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1150, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'GBX_CanMessSet_DataConversion
        '
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.NUD_CanMessSet_DataConversion_Adder)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label12)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label11)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label16)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.NUD_CanMessSet_DataConversion_Divider)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label15)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label14)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.CMB_CanMessSet_DataConversion_Type)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.NUD_CanMessSet_DataConversion_Multiplier)
        Me.GBX_CanMessSet_DataConversion.Controls.Add(Me.Label13)
        Me.GBX_CanMessSet_DataConversion.Location = New System.Drawing.Point(7, 290)
        Me.GBX_CanMessSet_DataConversion.Name = "GBX_CanMessSet_DataConversion"
        Me.GBX_CanMessSet_DataConversion.Size = New System.Drawing.Size(1225, 87)
        Me.GBX_CanMessSet_DataConversion.TabIndex = 108
        Me.GBX_CanMessSet_DataConversion.TabStop = False
        Me.GBX_CanMessSet_DataConversion.Text = "Data Conversion"
        '
        'CMB_CanMessSet_DataConversion_Type
        '
        Me.CMB_CanMessSet_DataConversion_Type.FormattingEnabled = True
        Me.CMB_CanMessSet_DataConversion_Type.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_CanMessSet_DataConversion_Type.Location = New System.Drawing.Point(9, 41)
        Me.CMB_CanMessSet_DataConversion_Type.Name = "CMB_CanMessSet_DataConversion_Type"
        Me.CMB_CanMessSet_DataConversion_Type.Size = New System.Drawing.Size(121, 21)
        Me.CMB_CanMessSet_DataConversion_Type.TabIndex = 109
        '
        'NUD_CanMessSet_DataConversion_Multiplier
        '
        Me.NUD_CanMessSet_DataConversion_Multiplier.Location = New System.Drawing.Point(165, 42)
        Me.NUD_CanMessSet_DataConversion_Multiplier.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_CanMessSet_DataConversion_Multiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_CanMessSet_DataConversion_Multiplier.Name = "NUD_CanMessSet_DataConversion_Multiplier"
        Me.NUD_CanMessSet_DataConversion_Multiplier.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_DataConversion_Multiplier.TabIndex = 108
        Me.NUD_CanMessSet_DataConversion_Multiplier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CanMessSet_DataConversion_Multiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(162, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 107
        Me.Label13.Text = "Multiplier"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 110
        Me.Label14.Text = "Data Type"
        '
        'NUD_CanMessSet_DataConversion_Divider
        '
        Me.NUD_CanMessSet_DataConversion_Divider.Location = New System.Drawing.Point(265, 41)
        Me.NUD_CanMessSet_DataConversion_Divider.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_CanMessSet_DataConversion_Divider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_CanMessSet_DataConversion_Divider.Name = "NUD_CanMessSet_DataConversion_Divider"
        Me.NUD_CanMessSet_DataConversion_Divider.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_DataConversion_Divider.TabIndex = 112
        Me.NUD_CanMessSet_DataConversion_Divider.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CanMessSet_DataConversion_Divider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(262, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 111
        Me.Label15.Text = "Divider"
        '
        'NUD_CanMessSet_DataConversion_Adder
        '
        Me.NUD_CanMessSet_DataConversion_Adder.Location = New System.Drawing.Point(370, 41)
        Me.NUD_CanMessSet_DataConversion_Adder.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_CanMessSet_DataConversion_Adder.Name = "NUD_CanMessSet_DataConversion_Adder"
        Me.NUD_CanMessSet_DataConversion_Adder.Size = New System.Drawing.Size(70, 20)
        Me.NUD_CanMessSet_DataConversion_Adder.TabIndex = 114
        Me.NUD_CanMessSet_DataConversion_Adder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(367, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 113
        Me.Label16.Text = "Adder"
        '
        'Dialog_CanMessageSetup
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1242, 441)
        Me.Controls.Add(Me.GBX_CanMessSet_DataConversion)
        Me.Controls.Add(Me.GBX_CanMessSet_MessageDataBitSetting)
        Me.Controls.Add(Me.GBX_CanMessSet_MultiplexerData)
        Me.Controls.Add(Me.GBX_CanMessSet_MessageData)
        Me.Controls.Add(Me.GBX_CanMessSet_Identifier)
        Me.Controls.Add(Me.PNL_CanMessSet_bits)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_CanMessageSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CAN Message Setup"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.TRB_CanMessSet_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_Identifier_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_MessageData_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.PNL_CanMessSet_bits.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TRB_CanMessSet_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_MessageData_StartByte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_CanMessSet_Identifier.ResumeLayout(False)
        Me.GBX_CanMessSet_Identifier.PerformLayout()
        Me.GBX_CanMessSet_MessageData.ResumeLayout(False)
        Me.GBX_CanMessSet_MessageData.PerformLayout()
        Me.GBX_CanMessSet_MultiplexerData.ResumeLayout(False)
        Me.GBX_CanMessSet_MultiplexerData.PerformLayout()
        Me.GBX_CanMessSet_MessageDataBitSetting.ResumeLayout(False)
        Me.GBX_CanMessSet_MessageDataBitSetting.PerformLayout()
        Me.GBX_CanMessSet_DataConversion.ResumeLayout(False)
        Me.GBX_CanMessSet_DataConversion.PerformLayout()
        CType(Me.NUD_CanMessSet_DataConversion_Multiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_DataConversion_Divider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CanMessSet_DataConversion_Adder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TRB_CanMessSet_MessageDataBitSetting_StartBit As System.Windows.Forms.TrackBar
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents NUD_CanMessSet_Identifier_DLC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents NUD_CanMessSet_MessageData_StartBit As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_CanMessSet_MessageData_NumberOfBits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CBX_CanMessSet_MessageData_HighToLow As System.Windows.Forms.CheckBox
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PNL_CanMessSet_bits As System.Windows.Forms.Panel
    Friend WithEvents TRB_CanMessSet_MessageDataBitSetting_StopBit As System.Windows.Forms.TrackBar
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TMR_Main As System.Windows.Forms.Timer
    Friend WithEvents CBX_CanMessSet_Identifier_Extended As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_CanMessSet_MessageData_StartByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CBX_CanMessSet_MessageData_Multiplaxer As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CBX_CanMessSet_MultiplexerData_HighToLow As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GBX_CanMessSet_Identifier As System.Windows.Forms.GroupBox
    Friend WithEvents GBX_CanMessSet_MessageData As System.Windows.Forms.GroupBox
    Friend WithEvents GBX_CanMessSet_MultiplexerData As System.Windows.Forms.GroupBox
    Friend WithEvents GBX_CanMessSet_MessageDataBitSetting As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TXB_CanMessSet_Identifier_ID As System.Windows.Forms.TextBox
    Friend WithEvents GBX_CanMessSet_DataConversion As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_CanMessSet_DataConversion_Multiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMB_CanMessSet_DataConversion_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NUD_CanMessSet_DataConversion_Adder As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NUD_CanMessSet_DataConversion_Divider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
