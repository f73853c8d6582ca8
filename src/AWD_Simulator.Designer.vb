<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AWD_Simulator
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
        Me.LBL_Testing_TPS = New System.Windows.Forms.Label()
        Me.LBL_Testing_TPS_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_TPS = New System.Windows.Forms.HScrollBar()
        Me.HSB_Testing_Speed = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_Speed_Name = New System.Windows.Forms.Label()
        Me.LBL_Testing_Brake_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_Brake = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_GLong = New System.Windows.Forms.Label()
        Me.LBL_Testing_GLong_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_GLong = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_GLater = New System.Windows.Forms.Label()
        Me.LBL_Testing_GLater_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_GLater = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_Steer = New System.Windows.Forms.Label()
        Me.LBL_Testing_Steer_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_Steer = New System.Windows.Forms.HScrollBar()
        Me.CBX_Testing_Park = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_Foot = New System.Windows.Forms.CheckBox()
        Me.LBL_Testing_SpeedRR = New System.Windows.Forms.Label()
        Me.LBL_Testing_SpeedRR_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_SpeedRR = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_SpeedRL = New System.Windows.Forms.Label()
        Me.LBL_Testing_SpeedRL_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_SpeedRL = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_SpeedFR = New System.Windows.Forms.Label()
        Me.LBL_Testing_SpeedFR_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_SpeedFR = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_SpeedFL = New System.Windows.Forms.Label()
        Me.LBL_Testing_SpeedFL_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_SpeedFL = New System.Windows.Forms.HScrollBar()
        Me.LBL_Testing_Brake = New System.Windows.Forms.Label()
        Me.NUD_Testing_Map = New System.Windows.Forms.NumericUpDown()
        Me.LBL_Testing_Name_Map = New System.Windows.Forms.Label()
        Me.BTN_Testing_GZero = New System.Windows.Forms.Button()
        Me.BTN_Testing_SteerZero = New System.Windows.Forms.Button()
        Me.BTN_Testing_SlipZero = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CBX_Testing_Ign = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_BurnOut = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverTPS = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverMap = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverBrk = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverBits = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverGBrk = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverGLR = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverStr = New System.Windows.Forms.CheckBox()
        Me.CBX_Testing_OverSpeed = New System.Windows.Forms.CheckBox()
        Me.PNL_Testing_AWD = New System.Windows.Forms.Panel()
        Me.BTN_Testing_AllOverrideCancel = New System.Windows.Forms.Button()
        Me.LBL_Testing_Temp = New System.Windows.Forms.Label()
        Me.LBL_Testing_Temp_Name = New System.Windows.Forms.Label()
        Me.HSB_Testing_Temp = New System.Windows.Forms.HScrollBar()
        Me.CBX_Testing_OverTemp = New System.Windows.Forms.CheckBox()
        Me.PNL_Testing1 = New System.Windows.Forms.Panel()
        Me.CBX_Testing_OverLock = New System.Windows.Forms.CheckBox()
        Me.LBL_Testing_AWDLock_Level = New System.Windows.Forms.Label()
        Me.LBL_Testing_AWDLock_Name = New System.Windows.Forms.Label()
        Me.TBR_Testing_AWDLock = New System.Windows.Forms.TrackBar()
        CType(Me.NUD_Testing_Map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_Testing_AWD.SuspendLayout()
        CType(Me.TBR_Testing_AWDLock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LBL_Testing_TPS
        '
        Me.LBL_Testing_TPS.AutoSize = True
        Me.LBL_Testing_TPS.Location = New System.Drawing.Point(297, 66)
        Me.LBL_Testing_TPS.Name = "LBL_Testing_TPS"
        Me.LBL_Testing_TPS.Size = New System.Drawing.Size(30, 13)
        Me.LBL_Testing_TPS.TabIndex = 2
        Me.LBL_Testing_TPS.Text = "0 [%]"
        '
        'LBL_Testing_TPS_Name
        '
        Me.LBL_Testing_TPS_Name.AutoSize = True
        Me.LBL_Testing_TPS_Name.Location = New System.Drawing.Point(6, 49)
        Me.LBL_Testing_TPS_Name.Name = "LBL_Testing_TPS_Name"
        Me.LBL_Testing_TPS_Name.Size = New System.Drawing.Size(28, 13)
        Me.LBL_Testing_TPS_Name.TabIndex = 3
        Me.LBL_Testing_TPS_Name.Text = "TPS"
        '
        'HSB_Testing_TPS
        '
        Me.HSB_Testing_TPS.Location = New System.Drawing.Point(9, 65)
        Me.HSB_Testing_TPS.Maximum = 109
        Me.HSB_Testing_TPS.Name = "HSB_Testing_TPS"
        Me.HSB_Testing_TPS.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_TPS.TabIndex = 4
        '
        'HSB_Testing_Speed
        '
        Me.HSB_Testing_Speed.Location = New System.Drawing.Point(9, 105)
        Me.HSB_Testing_Speed.Maximum = 350
        Me.HSB_Testing_Speed.Name = "HSB_Testing_Speed"
        Me.HSB_Testing_Speed.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_Speed.TabIndex = 5
        '
        'LBL_Testing_Speed_Name
        '
        Me.LBL_Testing_Speed_Name.AutoSize = True
        Me.LBL_Testing_Speed_Name.Location = New System.Drawing.Point(6, 89)
        Me.LBL_Testing_Speed_Name.Name = "LBL_Testing_Speed_Name"
        Me.LBL_Testing_Speed_Name.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Testing_Speed_Name.TabIndex = 6
        Me.LBL_Testing_Speed_Name.Text = "Speed"
        '
        'LBL_Testing_Brake_Name
        '
        Me.LBL_Testing_Brake_Name.AutoSize = True
        Me.LBL_Testing_Brake_Name.Location = New System.Drawing.Point(9, 129)
        Me.LBL_Testing_Brake_Name.Name = "LBL_Testing_Brake_Name"
        Me.LBL_Testing_Brake_Name.Size = New System.Drawing.Size(35, 13)
        Me.LBL_Testing_Brake_Name.TabIndex = 9
        Me.LBL_Testing_Brake_Name.Text = "Brake"
        '
        'HSB_Testing_Brake
        '
        Me.HSB_Testing_Brake.Location = New System.Drawing.Point(9, 145)
        Me.HSB_Testing_Brake.Maximum = 109
        Me.HSB_Testing_Brake.Name = "HSB_Testing_Brake"
        Me.HSB_Testing_Brake.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_Brake.TabIndex = 8
        '
        'LBL_Testing_GLong
        '
        Me.LBL_Testing_GLong.AutoSize = True
        Me.LBL_Testing_GLong.Location = New System.Drawing.Point(297, 275)
        Me.LBL_Testing_GLong.Name = "LBL_Testing_GLong"
        Me.LBL_Testing_GLong.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Testing_GLong.TabIndex = 13
        Me.LBL_Testing_GLong.Text = "0"
        '
        'LBL_Testing_GLong_Name
        '
        Me.LBL_Testing_GLong_Name.AutoSize = True
        Me.LBL_Testing_GLong_Name.Location = New System.Drawing.Point(10, 255)
        Me.LBL_Testing_GLong_Name.Name = "LBL_Testing_GLong_Name"
        Me.LBL_Testing_GLong_Name.Size = New System.Drawing.Size(42, 13)
        Me.LBL_Testing_GLong_Name.TabIndex = 12
        Me.LBL_Testing_GLong_Name.Text = "G-Long"
        '
        'HSB_Testing_GLong
        '
        Me.HSB_Testing_GLong.Location = New System.Drawing.Point(9, 274)
        Me.HSB_Testing_GLong.Maximum = 109
        Me.HSB_Testing_GLong.Minimum = -100
        Me.HSB_Testing_GLong.Name = "HSB_Testing_GLong"
        Me.HSB_Testing_GLong.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_GLong.TabIndex = 11
        '
        'LBL_Testing_GLater
        '
        Me.LBL_Testing_GLater.AutoSize = True
        Me.LBL_Testing_GLater.Location = New System.Drawing.Point(297, 315)
        Me.LBL_Testing_GLater.Name = "LBL_Testing_GLater"
        Me.LBL_Testing_GLater.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Testing_GLater.TabIndex = 16
        Me.LBL_Testing_GLater.Text = "0"
        '
        'LBL_Testing_GLater_Name
        '
        Me.LBL_Testing_GLater_Name.AutoSize = True
        Me.LBL_Testing_GLater_Name.Location = New System.Drawing.Point(10, 298)
        Me.LBL_Testing_GLater_Name.Name = "LBL_Testing_GLater_Name"
        Me.LBL_Testing_GLater_Name.Size = New System.Drawing.Size(42, 13)
        Me.LBL_Testing_GLater_Name.TabIndex = 15
        Me.LBL_Testing_GLater_Name.Text = "G-Later"
        '
        'HSB_Testing_GLater
        '
        Me.HSB_Testing_GLater.Location = New System.Drawing.Point(9, 314)
        Me.HSB_Testing_GLater.Maximum = 109
        Me.HSB_Testing_GLater.Minimum = -100
        Me.HSB_Testing_GLater.Name = "HSB_Testing_GLater"
        Me.HSB_Testing_GLater.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_GLater.TabIndex = 14
        '
        'LBL_Testing_Steer
        '
        Me.LBL_Testing_Steer.AutoSize = True
        Me.LBL_Testing_Steer.Location = New System.Drawing.Point(297, 380)
        Me.LBL_Testing_Steer.Name = "LBL_Testing_Steer"
        Me.LBL_Testing_Steer.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Testing_Steer.TabIndex = 25
        Me.LBL_Testing_Steer.Text = "0"
        '
        'LBL_Testing_Steer_Name
        '
        Me.LBL_Testing_Steer_Name.AutoSize = True
        Me.LBL_Testing_Steer_Name.Location = New System.Drawing.Point(10, 360)
        Me.LBL_Testing_Steer_Name.Name = "LBL_Testing_Steer_Name"
        Me.LBL_Testing_Steer_Name.Size = New System.Drawing.Size(50, 13)
        Me.LBL_Testing_Steer_Name.TabIndex = 24
        Me.LBL_Testing_Steer_Name.Text = "St. Angle"
        '
        'HSB_Testing_Steer
        '
        Me.HSB_Testing_Steer.Location = New System.Drawing.Point(9, 379)
        Me.HSB_Testing_Steer.Maximum = 41
        Me.HSB_Testing_Steer.Minimum = -32
        Me.HSB_Testing_Steer.Name = "HSB_Testing_Steer"
        Me.HSB_Testing_Steer.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_Steer.TabIndex = 23
        '
        'CBX_Testing_Park
        '
        Me.CBX_Testing_Park.AutoSize = True
        Me.CBX_Testing_Park.Location = New System.Drawing.Point(128, 215)
        Me.CBX_Testing_Park.Name = "CBX_Testing_Park"
        Me.CBX_Testing_Park.Size = New System.Drawing.Size(48, 17)
        Me.CBX_Testing_Park.TabIndex = 26
        Me.CBX_Testing_Park.Text = "Park"
        Me.CBX_Testing_Park.UseVisualStyleBackColor = True
        '
        'CBX_Testing_Foot
        '
        Me.CBX_Testing_Foot.AutoSize = True
        Me.CBX_Testing_Foot.Location = New System.Drawing.Point(182, 215)
        Me.CBX_Testing_Foot.Name = "CBX_Testing_Foot"
        Me.CBX_Testing_Foot.Size = New System.Drawing.Size(47, 17)
        Me.CBX_Testing_Foot.TabIndex = 27
        Me.CBX_Testing_Foot.Text = "Foot"
        Me.CBX_Testing_Foot.UseVisualStyleBackColor = True
        '
        'LBL_Testing_SpeedRR
        '
        Me.LBL_Testing_SpeedRR.AutoSize = True
        Me.LBL_Testing_SpeedRR.Location = New System.Drawing.Point(297, 559)
        Me.LBL_Testing_SpeedRR.Name = "LBL_Testing_SpeedRR"
        Me.LBL_Testing_SpeedRR.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Testing_SpeedRR.TabIndex = 39
        Me.LBL_Testing_SpeedRR.Text = "0 [km/h]"
        '
        'LBL_Testing_SpeedRR_Name
        '
        Me.LBL_Testing_SpeedRR_Name.AutoSize = True
        Me.LBL_Testing_SpeedRR_Name.Location = New System.Drawing.Point(10, 542)
        Me.LBL_Testing_SpeedRR_Name.Name = "LBL_Testing_SpeedRR_Name"
        Me.LBL_Testing_SpeedRR_Name.Size = New System.Drawing.Size(57, 13)
        Me.LBL_Testing_SpeedRR_Name.TabIndex = 38
        Me.LBL_Testing_SpeedRR_Name.Text = "Speed-RR"
        '
        'HSB_Testing_SpeedRR
        '
        Me.HSB_Testing_SpeedRR.Location = New System.Drawing.Point(9, 558)
        Me.HSB_Testing_SpeedRR.Maximum = 350
        Me.HSB_Testing_SpeedRR.Name = "HSB_Testing_SpeedRR"
        Me.HSB_Testing_SpeedRR.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_SpeedRR.TabIndex = 37
        '
        'LBL_Testing_SpeedRL
        '
        Me.LBL_Testing_SpeedRL.AutoSize = True
        Me.LBL_Testing_SpeedRL.Location = New System.Drawing.Point(297, 522)
        Me.LBL_Testing_SpeedRL.Name = "LBL_Testing_SpeedRL"
        Me.LBL_Testing_SpeedRL.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Testing_SpeedRL.TabIndex = 36
        Me.LBL_Testing_SpeedRL.Text = "0 [km/h]"
        '
        'LBL_Testing_SpeedRL_Name
        '
        Me.LBL_Testing_SpeedRL_Name.AutoSize = True
        Me.LBL_Testing_SpeedRL_Name.Location = New System.Drawing.Point(10, 504)
        Me.LBL_Testing_SpeedRL_Name.Name = "LBL_Testing_SpeedRL_Name"
        Me.LBL_Testing_SpeedRL_Name.Size = New System.Drawing.Size(55, 13)
        Me.LBL_Testing_SpeedRL_Name.TabIndex = 35
        Me.LBL_Testing_SpeedRL_Name.Text = "Speed-RL"
        '
        'HSB_Testing_SpeedRL
        '
        Me.HSB_Testing_SpeedRL.Location = New System.Drawing.Point(9, 521)
        Me.HSB_Testing_SpeedRL.Maximum = 350
        Me.HSB_Testing_SpeedRL.Name = "HSB_Testing_SpeedRL"
        Me.HSB_Testing_SpeedRL.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_SpeedRL.TabIndex = 34
        '
        'LBL_Testing_SpeedFR
        '
        Me.LBL_Testing_SpeedFR.AutoSize = True
        Me.LBL_Testing_SpeedFR.Location = New System.Drawing.Point(297, 484)
        Me.LBL_Testing_SpeedFR.Name = "LBL_Testing_SpeedFR"
        Me.LBL_Testing_SpeedFR.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Testing_SpeedFR.TabIndex = 33
        Me.LBL_Testing_SpeedFR.Text = "0 [km/h]"
        '
        'LBL_Testing_SpeedFR_Name
        '
        Me.LBL_Testing_SpeedFR_Name.AutoSize = True
        Me.LBL_Testing_SpeedFR_Name.Location = New System.Drawing.Point(10, 466)
        Me.LBL_Testing_SpeedFR_Name.Name = "LBL_Testing_SpeedFR_Name"
        Me.LBL_Testing_SpeedFR_Name.Size = New System.Drawing.Size(55, 13)
        Me.LBL_Testing_SpeedFR_Name.TabIndex = 32
        Me.LBL_Testing_SpeedFR_Name.Text = "Speed-FR"
        '
        'HSB_Testing_SpeedFR
        '
        Me.HSB_Testing_SpeedFR.Location = New System.Drawing.Point(9, 483)
        Me.HSB_Testing_SpeedFR.Maximum = 350
        Me.HSB_Testing_SpeedFR.Name = "HSB_Testing_SpeedFR"
        Me.HSB_Testing_SpeedFR.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_SpeedFR.TabIndex = 31
        '
        'LBL_Testing_SpeedFL
        '
        Me.LBL_Testing_SpeedFL.AutoSize = True
        Me.LBL_Testing_SpeedFL.Location = New System.Drawing.Point(297, 447)
        Me.LBL_Testing_SpeedFL.Name = "LBL_Testing_SpeedFL"
        Me.LBL_Testing_SpeedFL.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Testing_SpeedFL.TabIndex = 30
        Me.LBL_Testing_SpeedFL.Text = "0 [km/h]"
        '
        'LBL_Testing_SpeedFL_Name
        '
        Me.LBL_Testing_SpeedFL_Name.AutoSize = True
        Me.LBL_Testing_SpeedFL_Name.Location = New System.Drawing.Point(10, 427)
        Me.LBL_Testing_SpeedFL_Name.Name = "LBL_Testing_SpeedFL_Name"
        Me.LBL_Testing_SpeedFL_Name.Size = New System.Drawing.Size(53, 13)
        Me.LBL_Testing_SpeedFL_Name.TabIndex = 29
        Me.LBL_Testing_SpeedFL_Name.Text = "Speed-FL"
        '
        'HSB_Testing_SpeedFL
        '
        Me.HSB_Testing_SpeedFL.Location = New System.Drawing.Point(9, 446)
        Me.HSB_Testing_SpeedFL.Maximum = 350
        Me.HSB_Testing_SpeedFL.Name = "HSB_Testing_SpeedFL"
        Me.HSB_Testing_SpeedFL.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_SpeedFL.TabIndex = 28
        '
        'LBL_Testing_Brake
        '
        Me.LBL_Testing_Brake.AutoSize = True
        Me.LBL_Testing_Brake.Location = New System.Drawing.Point(297, 148)
        Me.LBL_Testing_Brake.Name = "LBL_Testing_Brake"
        Me.LBL_Testing_Brake.Size = New System.Drawing.Size(30, 13)
        Me.LBL_Testing_Brake.TabIndex = 40
        Me.LBL_Testing_Brake.Text = "0 [%]"
        '
        'NUD_Testing_Map
        '
        Me.NUD_Testing_Map.Location = New System.Drawing.Point(115, 12)
        Me.NUD_Testing_Map.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NUD_Testing_Map.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Testing_Map.Name = "NUD_Testing_Map"
        Me.NUD_Testing_Map.Size = New System.Drawing.Size(75, 20)
        Me.NUD_Testing_Map.TabIndex = 41
        Me.NUD_Testing_Map.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Testing_Map.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LBL_Testing_Name_Map
        '
        Me.LBL_Testing_Name_Map.AutoSize = True
        Me.LBL_Testing_Name_Map.Location = New System.Drawing.Point(81, 15)
        Me.LBL_Testing_Name_Map.Name = "LBL_Testing_Name_Map"
        Me.LBL_Testing_Name_Map.Size = New System.Drawing.Size(28, 13)
        Me.LBL_Testing_Name_Map.TabIndex = 42
        Me.LBL_Testing_Name_Map.Text = "Map"
        '
        'BTN_Testing_GZero
        '
        Me.BTN_Testing_GZero.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BTN_Testing_GZero.Location = New System.Drawing.Point(115, 343)
        Me.BTN_Testing_GZero.Name = "BTN_Testing_GZero"
        Me.BTN_Testing_GZero.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Testing_GZero.TabIndex = 43
        Me.BTN_Testing_GZero.Text = "G-Zero"
        Me.BTN_Testing_GZero.UseVisualStyleBackColor = False
        '
        'BTN_Testing_SteerZero
        '
        Me.BTN_Testing_SteerZero.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BTN_Testing_SteerZero.Location = New System.Drawing.Point(115, 409)
        Me.BTN_Testing_SteerZero.Name = "BTN_Testing_SteerZero"
        Me.BTN_Testing_SteerZero.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Testing_SteerZero.TabIndex = 44
        Me.BTN_Testing_SteerZero.Text = "St-Zero"
        Me.BTN_Testing_SteerZero.UseVisualStyleBackColor = False
        '
        'BTN_Testing_SlipZero
        '
        Me.BTN_Testing_SlipZero.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BTN_Testing_SlipZero.Location = New System.Drawing.Point(115, 588)
        Me.BTN_Testing_SlipZero.Name = "BTN_Testing_SlipZero"
        Me.BTN_Testing_SlipZero.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Testing_SlipZero.TabIndex = 45
        Me.BTN_Testing_SlipZero.Text = "Slip-Zero"
        Me.BTN_Testing_SlipZero.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'CBX_Testing_Ign
        '
        Me.CBX_Testing_Ign.AutoSize = True
        Me.CBX_Testing_Ign.Location = New System.Drawing.Point(9, 215)
        Me.CBX_Testing_Ign.Name = "CBX_Testing_Ign"
        Me.CBX_Testing_Ign.Size = New System.Drawing.Size(41, 17)
        Me.CBX_Testing_Ign.TabIndex = 46
        Me.CBX_Testing_Ign.Text = "Ign"
        Me.CBX_Testing_Ign.UseVisualStyleBackColor = True
        '
        'CBX_Testing_BurnOut
        '
        Me.CBX_Testing_BurnOut.AutoSize = True
        Me.CBX_Testing_BurnOut.Location = New System.Drawing.Point(56, 215)
        Me.CBX_Testing_BurnOut.Name = "CBX_Testing_BurnOut"
        Me.CBX_Testing_BurnOut.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_BurnOut.TabIndex = 47
        Me.CBX_Testing_BurnOut.Text = "Burn out"
        Me.CBX_Testing_BurnOut.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverTPS
        '
        Me.CBX_Testing_OverTPS.AutoSize = True
        Me.CBX_Testing_OverTPS.Location = New System.Drawing.Point(225, 45)
        Me.CBX_Testing_OverTPS.Name = "CBX_Testing_OverTPS"
        Me.CBX_Testing_OverTPS.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverTPS.TabIndex = 48
        Me.CBX_Testing_OverTPS.Text = "Override"
        Me.CBX_Testing_OverTPS.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverMap
        '
        Me.CBX_Testing_OverMap.AutoSize = True
        Me.CBX_Testing_OverMap.Location = New System.Drawing.Point(225, 15)
        Me.CBX_Testing_OverMap.Name = "CBX_Testing_OverMap"
        Me.CBX_Testing_OverMap.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverMap.TabIndex = 49
        Me.CBX_Testing_OverMap.Text = "Override"
        Me.CBX_Testing_OverMap.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverBrk
        '
        Me.CBX_Testing_OverBrk.AutoSize = True
        Me.CBX_Testing_OverBrk.Location = New System.Drawing.Point(225, 125)
        Me.CBX_Testing_OverBrk.Name = "CBX_Testing_OverBrk"
        Me.CBX_Testing_OverBrk.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverBrk.TabIndex = 50
        Me.CBX_Testing_OverBrk.Text = "Override"
        Me.CBX_Testing_OverBrk.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverBits
        '
        Me.CBX_Testing_OverBits.AutoSize = True
        Me.CBX_Testing_OverBits.Location = New System.Drawing.Point(264, 215)
        Me.CBX_Testing_OverBits.Name = "CBX_Testing_OverBits"
        Me.CBX_Testing_OverBits.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverBits.TabIndex = 51
        Me.CBX_Testing_OverBits.Text = "Override"
        Me.CBX_Testing_OverBits.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverGBrk
        '
        Me.CBX_Testing_OverGBrk.AutoSize = True
        Me.CBX_Testing_OverGBrk.Location = New System.Drawing.Point(225, 254)
        Me.CBX_Testing_OverGBrk.Name = "CBX_Testing_OverGBrk"
        Me.CBX_Testing_OverGBrk.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverGBrk.TabIndex = 52
        Me.CBX_Testing_OverGBrk.Text = "Override"
        Me.CBX_Testing_OverGBrk.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverGLR
        '
        Me.CBX_Testing_OverGLR.AutoSize = True
        Me.CBX_Testing_OverGLR.Location = New System.Drawing.Point(225, 294)
        Me.CBX_Testing_OverGLR.Name = "CBX_Testing_OverGLR"
        Me.CBX_Testing_OverGLR.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverGLR.TabIndex = 53
        Me.CBX_Testing_OverGLR.Text = "Override"
        Me.CBX_Testing_OverGLR.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverStr
        '
        Me.CBX_Testing_OverStr.AutoSize = True
        Me.CBX_Testing_OverStr.Location = New System.Drawing.Point(225, 359)
        Me.CBX_Testing_OverStr.Name = "CBX_Testing_OverStr"
        Me.CBX_Testing_OverStr.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverStr.TabIndex = 54
        Me.CBX_Testing_OverStr.Text = "Override"
        Me.CBX_Testing_OverStr.UseVisualStyleBackColor = True
        '
        'CBX_Testing_OverSpeed
        '
        Me.CBX_Testing_OverSpeed.AutoSize = True
        Me.CBX_Testing_OverSpeed.Location = New System.Drawing.Point(225, 85)
        Me.CBX_Testing_OverSpeed.Name = "CBX_Testing_OverSpeed"
        Me.CBX_Testing_OverSpeed.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverSpeed.TabIndex = 55
        Me.CBX_Testing_OverSpeed.Text = "Override"
        Me.CBX_Testing_OverSpeed.UseVisualStyleBackColor = True
        '
        'PNL_Testing_AWD
        '
        Me.PNL_Testing_AWD.Controls.Add(Me.BTN_Testing_AllOverrideCancel)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Temp)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Temp_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_Temp)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverTemp)
        Me.PNL_Testing_AWD.Controls.Add(Me.PNL_Testing1)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverLock)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_AWDLock_Level)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_AWDLock_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.TBR_Testing_AWDLock)
        Me.PNL_Testing_AWD.Controls.Add(Me.NUD_Testing_Map)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_TPS)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverSpeed)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_TPS_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverStr)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_TPS)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverGLR)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_Speed)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverGBrk)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Speed_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverBits)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_Brake)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverBrk)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Brake_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverMap)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_GLong)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_OverTPS)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_GLong_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_BurnOut)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_GLong)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_Ign)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_GLater)
        Me.PNL_Testing_AWD.Controls.Add(Me.BTN_Testing_SlipZero)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_GLater_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.BTN_Testing_SteerZero)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_GLater)
        Me.PNL_Testing_AWD.Controls.Add(Me.BTN_Testing_GZero)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_Steer)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Name_Map)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Steer_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Steer)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_Brake)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_Park)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedRR)
        Me.PNL_Testing_AWD.Controls.Add(Me.CBX_Testing_Foot)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedRR_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_SpeedFL)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_SpeedRR)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedFL_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedRL)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedFL)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedRL_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_SpeedFR)
        Me.PNL_Testing_AWD.Controls.Add(Me.HSB_Testing_SpeedRL)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedFR_Name)
        Me.PNL_Testing_AWD.Controls.Add(Me.LBL_Testing_SpeedFR)
        Me.PNL_Testing_AWD.Location = New System.Drawing.Point(2, 2)
        Me.PNL_Testing_AWD.Name = "PNL_Testing_AWD"
        Me.PNL_Testing_AWD.Size = New System.Drawing.Size(365, 733)
        Me.PNL_Testing_AWD.TabIndex = 60
        '
        'BTN_Testing_AllOverrideCancel
        '
        Me.BTN_Testing_AllOverrideCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BTN_Testing_AllOverrideCancel.Location = New System.Drawing.Point(248, 610)
        Me.BTN_Testing_AllOverrideCancel.Name = "BTN_Testing_AllOverrideCancel"
        Me.BTN_Testing_AllOverrideCancel.Size = New System.Drawing.Size(106, 23)
        Me.BTN_Testing_AllOverrideCancel.TabIndex = 70
        Me.BTN_Testing_AllOverrideCancel.Text = "All Override Cancel"
        Me.BTN_Testing_AllOverrideCancel.UseVisualStyleBackColor = False
        '
        'LBL_Testing_Temp
        '
        Me.LBL_Testing_Temp.AutoSize = True
        Me.LBL_Testing_Temp.Location = New System.Drawing.Point(297, 188)
        Me.LBL_Testing_Temp.Name = "LBL_Testing_Temp"
        Me.LBL_Testing_Temp.Size = New System.Drawing.Size(33, 13)
        Me.LBL_Testing_Temp.TabIndex = 69
        Me.LBL_Testing_Temp.Text = "0 [°C]"
        '
        'LBL_Testing_Temp_Name
        '
        Me.LBL_Testing_Temp_Name.AutoSize = True
        Me.LBL_Testing_Temp_Name.Location = New System.Drawing.Point(10, 166)
        Me.LBL_Testing_Temp_Name.Name = "LBL_Testing_Temp_Name"
        Me.LBL_Testing_Temp_Name.Size = New System.Drawing.Size(34, 13)
        Me.LBL_Testing_Temp_Name.TabIndex = 68
        Me.LBL_Testing_Temp_Name.Text = "Temp"
        '
        'HSB_Testing_Temp
        '
        Me.HSB_Testing_Temp.Location = New System.Drawing.Point(9, 185)
        Me.HSB_Testing_Temp.Maximum = 139
        Me.HSB_Testing_Temp.Name = "HSB_Testing_Temp"
        Me.HSB_Testing_Temp.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Testing_Temp.TabIndex = 64
        '
        'CBX_Testing_OverTemp
        '
        Me.CBX_Testing_OverTemp.AutoSize = True
        Me.CBX_Testing_OverTemp.Location = New System.Drawing.Point(225, 165)
        Me.CBX_Testing_OverTemp.Name = "CBX_Testing_OverTemp"
        Me.CBX_Testing_OverTemp.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverTemp.TabIndex = 67
        Me.CBX_Testing_OverTemp.Text = "Override"
        Me.CBX_Testing_OverTemp.UseVisualStyleBackColor = True
        '
        'PNL_Testing1
        '
        Me.PNL_Testing1.BackColor = System.Drawing.Color.Black
        Me.PNL_Testing1.Location = New System.Drawing.Point(0, 642)
        Me.PNL_Testing1.Name = "PNL_Testing1"
        Me.PNL_Testing1.Size = New System.Drawing.Size(371, 2)
        Me.PNL_Testing1.TabIndex = 63
        '
        'CBX_Testing_OverLock
        '
        Me.CBX_Testing_OverLock.AutoSize = True
        Me.CBX_Testing_OverLock.Location = New System.Drawing.Point(219, 655)
        Me.CBX_Testing_OverLock.Name = "CBX_Testing_OverLock"
        Me.CBX_Testing_OverLock.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Testing_OverLock.TabIndex = 62
        Me.CBX_Testing_OverLock.Text = "Override"
        Me.CBX_Testing_OverLock.UseVisualStyleBackColor = True
        '
        'LBL_Testing_AWDLock_Level
        '
        Me.LBL_Testing_AWDLock_Level.AutoSize = True
        Me.LBL_Testing_AWDLock_Level.Location = New System.Drawing.Point(295, 684)
        Me.LBL_Testing_AWDLock_Level.Name = "LBL_Testing_AWDLock_Level"
        Me.LBL_Testing_AWDLock_Level.Size = New System.Drawing.Size(30, 13)
        Me.LBL_Testing_AWDLock_Level.TabIndex = 61
        Me.LBL_Testing_AWDLock_Level.Text = "0 [%]"
        '
        'LBL_Testing_AWDLock_Name
        '
        Me.LBL_Testing_AWDLock_Name.AutoSize = True
        Me.LBL_Testing_AWDLock_Name.Location = New System.Drawing.Point(9, 656)
        Me.LBL_Testing_AWDLock_Name.Name = "LBL_Testing_AWDLock_Name"
        Me.LBL_Testing_AWDLock_Name.Size = New System.Drawing.Size(60, 13)
        Me.LBL_Testing_AWDLock_Name.TabIndex = 60
        Me.LBL_Testing_AWDLock_Name.Text = "AWD Lock"
        '
        'TBR_Testing_AWDLock
        '
        Me.TBR_Testing_AWDLock.LargeChange = 1
        Me.TBR_Testing_AWDLock.Location = New System.Drawing.Point(7, 679)
        Me.TBR_Testing_AWDLock.Maximum = 100
        Me.TBR_Testing_AWDLock.Name = "TBR_Testing_AWDLock"
        Me.TBR_Testing_AWDLock.Size = New System.Drawing.Size(284, 42)
        Me.TBR_Testing_AWDLock.TabIndex = 12
        Me.TBR_Testing_AWDLock.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'AWD_Simulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkTurquoise
        Me.ClientSize = New System.Drawing.Size(371, 736)
        Me.Controls.Add(Me.PNL_Testing_AWD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AWD_Simulator"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AWD Simulator"
        CType(Me.NUD_Testing_Map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Testing_AWD.ResumeLayout(False)
        Me.PNL_Testing_AWD.PerformLayout()
        CType(Me.TBR_Testing_AWDLock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Testing_TPS As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_TPS_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_TPS As System.Windows.Forms.HScrollBar
    Friend WithEvents HSB_Testing_Speed As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_Speed_Name As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_Brake_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_Brake As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_GLong As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_GLong_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_GLong As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_GLater As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_GLater_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_GLater As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_Steer As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_Steer_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_Steer As System.Windows.Forms.HScrollBar
    Friend WithEvents CBX_Testing_Park As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_Foot As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_Testing_SpeedRR As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_SpeedRR_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_SpeedRR As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_SpeedRL As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_SpeedRL_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_SpeedRL As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_SpeedFR As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_SpeedFR_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_SpeedFR As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_SpeedFL As System.Windows.Forms.Label
    Friend WithEvents LBL_Testing_SpeedFL_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_SpeedFL As System.Windows.Forms.HScrollBar
    Friend WithEvents LBL_Testing_Brake As System.Windows.Forms.Label
    Friend WithEvents NUD_Testing_Map As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_Testing_Name_Map As System.Windows.Forms.Label
    Friend WithEvents BTN_Testing_GZero As System.Windows.Forms.Button
    Friend WithEvents BTN_Testing_SteerZero As System.Windows.Forms.Button
    Friend WithEvents BTN_Testing_SlipZero As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CBX_Testing_Ign As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_BurnOut As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverTPS As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverMap As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverBrk As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverBits As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverGBrk As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverGLR As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverStr As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_Testing_OverSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_Testing_AWD As System.Windows.Forms.Panel
    Friend WithEvents LBL_Testing_AWDLock_Name As System.Windows.Forms.Label
    Friend WithEvents TBR_Testing_AWDLock As System.Windows.Forms.TrackBar
    Friend WithEvents LBL_Testing_AWDLock_Level As System.Windows.Forms.Label
    Friend WithEvents PNL_Testing1 As System.Windows.Forms.Panel
    Friend WithEvents CBX_Testing_OverLock As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_Testing_Temp_Name As System.Windows.Forms.Label
    Friend WithEvents HSB_Testing_Temp As System.Windows.Forms.HScrollBar
    Friend WithEvents CBX_Testing_OverTemp As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_Testing_Temp As System.Windows.Forms.Label
    Friend WithEvents BTN_Testing_AllOverrideCancel As System.Windows.Forms.Button
End Class
