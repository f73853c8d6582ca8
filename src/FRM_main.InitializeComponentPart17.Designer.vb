Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_main))
        '
        'LBL_Main_Logger_Paket
        '
        Me.LBL_Main_Logger_Paket.Name = "LBL_Main_Logger_Paket"
        Me.LBL_Main_Logger_Paket.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Main_Logger_Paket.TabIndex = 452
        Me.LBL_Main_Logger_Paket.Text = "Paket :"
        Me.LBL_Main_Logger_Paket.Visible = False
        '
        'SST_Main
        '
        Me.SST_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSLB_Main_ECU, Me.SSLB_Main_Model, Me.SSLB_Main_Firmware, Me.SSPB_Main_ReadWrite, Me.SSLB_Main_ReadWrite, Me.SSLB_Main_Reserve, Me.SSLB_Main_Monitor})
        Me.SST_Main.Location = New System.Drawing.Point(0, 687)
        Me.SST_Main.Name = "SST_Main"
        Me.SST_Main.Size = New System.Drawing.Size(1240, 24)
        Me.SST_Main.TabIndex = 6
        Me.SST_Main.Text = "StatusStrip1"
        '
        'SSLB_Main_ECU
        '
        Me.SSLB_Main_ECU.ActiveLinkColor = System.Drawing.SystemColors.ControlLight
        Me.SSLB_Main_ECU.AutoSize = False
        Me.SSLB_Main_ECU.BackColor = System.Drawing.Color.Red
        Me.SSLB_Main_ECU.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.SSLB_Main_ECU.Name = "SSLB_Main_ECU"
        Me.SSLB_Main_ECU.Size = New System.Drawing.Size(100, 19)
        Me.SSLB_Main_ECU.Text = "ECU Disconnected"
        '
        'SSLB_Main_Model
        '
        Me.SSLB_Main_Model.AutoSize = False
        Me.SSLB_Main_Model.BackColor = System.Drawing.SystemColors.Control
        Me.SSLB_Main_Model.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.SSLB_Main_Model.Name = "SSLB_Main_Model"
        Me.SSLB_Main_Model.Size = New System.Drawing.Size(160, 19)
        Me.SSLB_Main_Model.Text = "Model: "
        '
        'SSLB_Main_Firmware
        '
        Me.SSLB_Main_Firmware.AutoSize = False
        Me.SSLB_Main_Firmware.BackColor = System.Drawing.SystemColors.Control
        Me.SSLB_Main_Firmware.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.SSLB_Main_Firmware.Name = "SSLB_Main_Firmware"
        Me.SSLB_Main_Firmware.Size = New System.Drawing.Size(110, 19)
        Me.SSLB_Main_Firmware.Text = "Firmware : "
        '
        'SSPB_Main_ReadWrite
        '
        Me.SSPB_Main_ReadWrite.BackColor = System.Drawing.SystemColors.Control
        Me.SSPB_Main_ReadWrite.ForeColor = System.Drawing.Color.Bisque
        Me.SSPB_Main_ReadWrite.Name = "SSPB_Main_ReadWrite"
        Me.SSPB_Main_ReadWrite.Size = New System.Drawing.Size(100, 18)
        Me.SSPB_Main_ReadWrite.Visible = False
        '
        'SSLB_Main_ReadWrite
        '
        Me.SSLB_Main_ReadWrite.AutoSize = False
        Me.SSLB_Main_ReadWrite.BackColor = System.Drawing.SystemColors.Control
        Me.SSLB_Main_ReadWrite.Name = "SSLB_Main_ReadWrite"
        Me.SSLB_Main_ReadWrite.Size = New System.Drawing.Size(85, 19)
        Me.SSLB_Main_ReadWrite.Text = "  Waiting ..."
        Me.SSLB_Main_ReadWrite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSLB_Main_Reserve
        '
        Me.SSLB_Main_Reserve.AutoSize = False
        Me.SSLB_Main_Reserve.BackColor = System.Drawing.SystemColors.Control
        Me.SSLB_Main_Reserve.Name = "SSLB_Main_Reserve"
        Me.SSLB_Main_Reserve.Size = New System.Drawing.Size(325, 19)
        '
        'SSLB_Main_Monitor
        '
        Me.SSLB_Main_Monitor.BackColor = System.Drawing.SystemColors.Control
        Me.SSLB_Main_Monitor.Name = "SSLB_Main_Monitor"
        Me.SSLB_Main_Monitor.Size = New System.Drawing.Size(34, 19)
        Me.SSLB_Main_Monitor.Text = "         "
        '
        'BTN_Main_Logger
        '
        Me.BTN_Main_Logger.Enabled = False
        Me.BTN_Main_Logger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BTN_Main_Logger.ForeColor = System.Drawing.Color.Red
        Me.BTN_Main_Logger.Location = New System.Drawing.Point(1138, 9)
        Me.BTN_Main_Logger.Name = "BTN_Main_Logger"
        Me.BTN_Main_Logger.Size = New System.Drawing.Size(91, 23)
        Me.BTN_Main_Logger.TabIndex = 447
        Me.BTN_Main_Logger.Text = "Logger"
        Me.BTN_Main_Logger.UseVisualStyleBackColor = True
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 57600
        '
        'LBL_Awd_Monitor01_MapNum
        '
        Me.LBL_Awd_Monitor01_MapNum.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Awd_Monitor01_MapNum.Location = New System.Drawing.Point(134, 1)
        Me.LBL_Awd_Monitor01_MapNum.Name = "LBL_Awd_Monitor01_MapNum"
        Me.LBL_Awd_Monitor01_MapNum.Size = New System.Drawing.Size(136, 35)
        Me.LBL_Awd_Monitor01_MapNum.TabIndex = 448
        Me.LBL_Awd_Monitor01_MapNum.Text = "---"
        Me.LBL_Awd_Monitor01_MapNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNL_Awd_Monitor01_TpsB
        '
        Me.PNL_Awd_Monitor01_TpsB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_TpsB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_TpsB.Controls.Add(Me.PNL_Awd_Monitor01_Tps)
        Me.PNL_Awd_Monitor01_TpsB.Location = New System.Drawing.Point(12, 46)
        Me.PNL_Awd_Monitor01_TpsB.Name = "PNL_Awd_Monitor01_TpsB"
        Me.PNL_Awd_Monitor01_TpsB.Size = New System.Drawing.Size(252, 14)
        Me.PNL_Awd_Monitor01_TpsB.TabIndex = 449
        '
        'PNL_Awd_Monitor01_Tps
        '
        Me.PNL_Awd_Monitor01_Tps.BackColor = System.Drawing.Color.Green
        Me.PNL_Awd_Monitor01_Tps.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_Tps.Name = "PNL_Awd_Monitor01_Tps"
        Me.PNL_Awd_Monitor01_Tps.Size = New System.Drawing.Size(100, 15)
        Me.PNL_Awd_Monitor01_Tps.TabIndex = 451
        Me.PNL_Awd_Monitor01_Tps.Visible = False
        '
        'LBL_Awd_Monitor01_Tps
        '
        Me.LBL_Awd_Monitor01_Tps.AutoSize = True
        Me.LBL_Awd_Monitor01_Tps.Location = New System.Drawing.Point(11, 30)
        Me.LBL_Awd_Monitor01_Tps.Name = "LBL_Awd_Monitor01_Tps"
        Me.LBL_Awd_Monitor01_Tps.Size = New System.Drawing.Size(66, 13)
        Me.LBL_Awd_Monitor01_Tps.TabIndex = 450
        Me.LBL_Awd_Monitor01_Tps.Text = "TPS = --- [%]"
        '
        'LBL_Awd_Monitor01_Speed
        '
        Me.LBL_Awd_Monitor01_Speed.AutoSize = True
        Me.LBL_Awd_Monitor01_Speed.Location = New System.Drawing.Point(11, 64)
        Me.LBL_Awd_Monitor01_Speed.Name = "LBL_Awd_Monitor01_Speed"
        Me.LBL_Awd_Monitor01_Speed.Size = New System.Drawing.Size(93, 13)
        Me.LBL_Awd_Monitor01_Speed.TabIndex = 452
        Me.LBL_Awd_Monitor01_Speed.Text = "Speed = --- [km/h]"
        '
        'PNL_Awd_Monitor01_SpeedB
        '
        Me.PNL_Awd_Monitor01_SpeedB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_SpeedB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_SpeedB.Controls.Add(Me.PNL_Awd_Monitor01_Speed)
        Me.PNL_Awd_Monitor01_SpeedB.Location = New System.Drawing.Point(12, 80)
        Me.PNL_Awd_Monitor01_SpeedB.Name = "PNL_Awd_Monitor01_SpeedB"
        Me.PNL_Awd_Monitor01_SpeedB.Size = New System.Drawing.Size(252, 14)
        Me.PNL_Awd_Monitor01_SpeedB.TabIndex = 451
        '
        'PNL_Awd_Monitor01_Speed
        '
        Me.PNL_Awd_Monitor01_Speed.BackColor = System.Drawing.Color.Blue
        Me.PNL_Awd_Monitor01_Speed.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_Speed.Name = "PNL_Awd_Monitor01_Speed"
        Me.PNL_Awd_Monitor01_Speed.Size = New System.Drawing.Size(50, 14)
        Me.PNL_Awd_Monitor01_Speed.TabIndex = 451
        Me.PNL_Awd_Monitor01_Speed.Visible = False
        '
        'LBL_Awd_Monitor01_Brake
        '
        Me.LBL_Awd_Monitor01_Brake.AutoSize = True
        Me.LBL_Awd_Monitor01_Brake.Location = New System.Drawing.Point(11, 98)
        Me.LBL_Awd_Monitor01_Brake.Name = "LBL_Awd_Monitor01_Brake"
        Me.LBL_Awd_Monitor01_Brake.Size = New System.Drawing.Size(106, 13)
        Me.LBL_Awd_Monitor01_Brake.TabIndex = 454
        Me.LBL_Awd_Monitor01_Brake.Text = "Brake Power = --- [%]"
        '
        'PNL_Awd_Monitor01_BrakeB
        '
        Me.PNL_Awd_Monitor01_BrakeB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_BrakeB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_BrakeB.Controls.Add(Me.PNL_Awd_Monitor01_Brake)
        Me.PNL_Awd_Monitor01_BrakeB.Location = New System.Drawing.Point(12, 114)
        Me.PNL_Awd_Monitor01_BrakeB.Name = "PNL_Awd_Monitor01_BrakeB"
        Me.PNL_Awd_Monitor01_BrakeB.Size = New System.Drawing.Size(252, 14)
        Me.PNL_Awd_Monitor01_BrakeB.TabIndex = 453
        '
        'PNL_Awd_Monitor01_Brake
        '
        Me.PNL_Awd_Monitor01_Brake.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PNL_Awd_Monitor01_Brake.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_Brake.Name = "PNL_Awd_Monitor01_Brake"
        Me.PNL_Awd_Monitor01_Brake.Size = New System.Drawing.Size(20, 14)
        Me.PNL_Awd_Monitor01_Brake.TabIndex = 451
        Me.PNL_Awd_Monitor01_Brake.Visible = False
        '
        'PNL_Awd_Monitor01_Park
        '
        Me.PNL_Awd_Monitor01_Park.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_Park.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_Park.Controls.Add(Me.LBL_Awd_Monitor01_Park)
        Me.PNL_Awd_Monitor01_Park.Location = New System.Drawing.Point(57, 194)
        Me.PNL_Awd_Monitor01_Park.Name = "PNL_Awd_Monitor01_Park"
        Me.PNL_Awd_Monitor01_Park.Size = New System.Drawing.Size(40, 30)
        Me.PNL_Awd_Monitor01_Park.TabIndex = 455
        '
        'LBL_Awd_Monitor01_Park
        '
        Me.LBL_Awd_Monitor01_Park.AutoSize = True
        Me.LBL_Awd_Monitor01_Park.Location = New System.Drawing.Point(5, 8)
        Me.LBL_Awd_Monitor01_Park.Name = "LBL_Awd_Monitor01_Park"
        Me.LBL_Awd_Monitor01_Park.Size = New System.Drawing.Size(29, 13)
        Me.LBL_Awd_Monitor01_Park.TabIndex = 0
        Me.LBL_Awd_Monitor01_Park.Text = "Park"
        '
        'PNL_Awd_Monitor01_Foot
        '
        Me.PNL_Awd_Monitor01_Foot.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_Foot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_Foot.Controls.Add(Me.LBL_Awd_Monitor01_Foot)
        Me.PNL_Awd_Monitor01_Foot.Location = New System.Drawing.Point(177, 194)
        Me.PNL_Awd_Monitor01_Foot.Name = "PNL_Awd_Monitor01_Foot"
        Me.PNL_Awd_Monitor01_Foot.Size = New System.Drawing.Size(40, 30)
        Me.PNL_Awd_Monitor01_Foot.TabIndex = 456
        '
        'LBL_Awd_Monitor01_Foot
        '
        Me.LBL_Awd_Monitor01_Foot.AutoSize = True
        Me.LBL_Awd_Monitor01_Foot.Location = New System.Drawing.Point(5, 8)
        Me.LBL_Awd_Monitor01_Foot.Name = "LBL_Awd_Monitor01_Foot"
        Me.LBL_Awd_Monitor01_Foot.Size = New System.Drawing.Size(28, 13)
        Me.LBL_Awd_Monitor01_Foot.TabIndex = 0
        Me.LBL_Awd_Monitor01_Foot.Text = "Foot"
        '
        'PNL_Awd_Monitor01_GBrakeB
        '
        Me.PNL_Awd_Monitor01_GBrakeB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_GBrakeB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_GBrakeB.Controls.Add(Me.PNL_Awd_Monitor01_GBrake)
        Me.PNL_Awd_Monitor01_GBrakeB.Location = New System.Drawing.Point(130, 194)
        Me.PNL_Awd_Monitor01_GBrakeB.Name = "PNL_Awd_Monitor01_GBrakeB"
        Me.PNL_Awd_Monitor01_GBrakeB.Size = New System.Drawing.Size(15, 65)
        Me.PNL_Awd_Monitor01_GBrakeB.TabIndex = 457
        '
        'PNL_Awd_Monitor01_GBrake
        '
        Me.PNL_Awd_Monitor01_GBrake.BackColor = System.Drawing.Color.Yellow
        Me.PNL_Awd_Monitor01_GBrake.Location = New System.Drawing.Point(0, 33)
        Me.PNL_Awd_Monitor01_GBrake.Name = "PNL_Awd_Monitor01_GBrake"
        Me.PNL_Awd_Monitor01_GBrake.Size = New System.Drawing.Size(15, 30)
        Me.PNL_Awd_Monitor01_GBrake.TabIndex = 1
        Me.PNL_Awd_Monitor01_GBrake.Visible = False
        '
        'PNL_Awd_Monitor01_Shaft4
        '
        Me.PNL_Awd_Monitor01_Shaft4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PNL_Awd_Monitor01_Shaft4.Location = New System.Drawing.Point(87, 538)
        Me.PNL_Awd_Monitor01_Shaft4.Name = "PNL_Awd_Monitor01_Shaft4"
        Me.PNL_Awd_Monitor01_Shaft4.Size = New System.Drawing.Size(100, 10)
        Me.PNL_Awd_Monitor01_Shaft4.TabIndex = 460
        '
        'PNL_Awd_Monitor01_Shaft3
        '
        Me.PNL_Awd_Monitor01_Shaft3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PNL_Awd_Monitor01_Shaft3.Location = New System.Drawing.Point(132, 501)
        Me.PNL_Awd_Monitor01_Shaft3.Name = "PNL_Awd_Monitor01_Shaft3"
        Me.PNL_Awd_Monitor01_Shaft3.Size = New System.Drawing.Size(10, 37)
        Me.PNL_Awd_Monitor01_Shaft3.TabIndex = 461
        '
        'PNL_Awd_Monitor01_Shaft2
        '
        Me.PNL_Awd_Monitor01_Shaft2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PNL_Awd_Monitor01_Shaft2.Location = New System.Drawing.Point(131, 397)
        Me.PNL_Awd_Monitor01_Shaft2.Name = "PNL_Awd_Monitor01_Shaft2"
        Me.PNL_Awd_Monitor01_Shaft2.Size = New System.Drawing.Size(10, 52)
        Me.PNL_Awd_Monitor01_Shaft2.TabIndex = 462
        '
        'PNL_Awd_Monitor01_Shaft1
        '
        Me.PNL_Awd_Monitor01_Shaft1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PNL_Awd_Monitor01_Shaft1.Location = New System.Drawing.Point(102, 390)
        Me.PNL_Awd_Monitor01_Shaft1.Name = "PNL_Awd_Monitor01_Shaft1"
        Me.PNL_Awd_Monitor01_Shaft1.Size = New System.Drawing.Size(69, 10)
        Me.PNL_Awd_Monitor01_Shaft1.TabIndex = 461
        '
        'PNL_Awd_Monitor01_SlipRLB
        '
        Me.PNL_Awd_Monitor01_SlipRLB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_SlipRLB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_SlipRLB.Controls.Add(Me.PNL_Awd_Monitor01_SlipRL)
        Me.PNL_Awd_Monitor01_SlipRLB.Location = New System.Drawing.Point(57, 508)
        Me.PNL_Awd_Monitor01_SlipRLB.Name = "PNL_Awd_Monitor01_SlipRLB"
        Me.PNL_Awd_Monitor01_SlipRLB.Size = New System.Drawing.Size(35, 70)
        Me.PNL_Awd_Monitor01_SlipRLB.TabIndex = 463
        '
        'PNL_Awd_Monitor01_SlipRL
        '
        Me.PNL_Awd_Monitor01_SlipRL.BackColor = System.Drawing.Color.Red
        Me.PNL_Awd_Monitor01_SlipRL.Location = New System.Drawing.Point(0, 29)
        Me.PNL_Awd_Monitor01_SlipRL.Name = "PNL_Awd_Monitor01_SlipRL"
        Me.PNL_Awd_Monitor01_SlipRL.Size = New System.Drawing.Size(33, 40)
        Me.PNL_Awd_Monitor01_SlipRL.TabIndex = 1
        Me.PNL_Awd_Monitor01_SlipRL.Visible = False
        '
        'PNL_Awd_Monitor01_SlipRRB
        '
        Me.PNL_Awd_Monitor01_SlipRRB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_SlipRRB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_SlipRRB.Controls.Add(Me.PNL_Awd_Monitor01_SlipRR)
        Me.PNL_Awd_Monitor01_SlipRRB.Location = New System.Drawing.Point(182, 508)
        Me.PNL_Awd_Monitor01_SlipRRB.Name = "PNL_Awd_Monitor01_SlipRRB"
        Me.PNL_Awd_Monitor01_SlipRRB.Size = New System.Drawing.Size(35, 70)
        Me.PNL_Awd_Monitor01_SlipRRB.TabIndex = 464
        '
        'PNL_Awd_Monitor01_SlipRR
        '
        Me.PNL_Awd_Monitor01_SlipRR.BackColor = System.Drawing.Color.Red
        Me.PNL_Awd_Monitor01_SlipRR.Location = New System.Drawing.Point(0, 29)
        Me.PNL_Awd_Monitor01_SlipRR.Name = "PNL_Awd_Monitor01_SlipRR"
        Me.PNL_Awd_Monitor01_SlipRR.Size = New System.Drawing.Size(35, 40)
        Me.PNL_Awd_Monitor01_SlipRR.TabIndex = 0
        Me.PNL_Awd_Monitor01_SlipRR.Visible = False
        '
        'PNL_Awd_Monitor01_LockB
        '
        Me.PNL_Awd_Monitor01_LockB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_LockB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_LockB.Controls.Add(Me.PNL_Awd_Monitor01_Lock)
        Me.PNL_Awd_Monitor01_LockB.Location = New System.Drawing.Point(119, 439)
        Me.PNL_Awd_Monitor01_LockB.Name = "PNL_Awd_Monitor01_LockB"
        Me.PNL_Awd_Monitor01_LockB.Size = New System.Drawing.Size(35, 65)
        Me.PNL_Awd_Monitor01_LockB.TabIndex = 465
        '
        'PNL_Awd_Monitor01_Lock
        '
        Me.PNL_Awd_Monitor01_Lock.BackColor = System.Drawing.Color.Black
        Me.PNL_Awd_Monitor01_Lock.Location = New System.Drawing.Point(0, 29)
        Me.PNL_Awd_Monitor01_Lock.Name = "PNL_Awd_Monitor01_Lock"
        Me.PNL_Awd_Monitor01_Lock.Size = New System.Drawing.Size(35, 35)
        Me.PNL_Awd_Monitor01_Lock.TabIndex = 0
        Me.PNL_Awd_Monitor01_Lock.Visible = False
        '
        'OVS_Awd_Monitor01_Gcenter
        '
        Me.OVS_Awd_Monitor01_Gcenter.BackColor = System.Drawing.SystemColors.Control
        Me.OVS_Awd_Monitor01_Gcenter.FillColor = System.Drawing.Color.White
        Me.OVS_Awd_Monitor01_Gcenter.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OVS_Awd_Monitor01_Gcenter.Location = New System.Drawing.Point(127, 263)
        Me.OVS_Awd_Monitor01_Gcenter.Name = "OVS_Awd_Monitor01_Gcenter"
        Me.OVS_Awd_Monitor01_Gcenter.Size = New System.Drawing.Size(20, 20)
        '
        'PNL_Awd_Monitor01_GAccelB
        '
        Me.PNL_Awd_Monitor01_GAccelB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_GAccelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_GAccelB.Controls.Add(Me.PNL_Awd_Monitor01_GAccel)
        Me.PNL_Awd_Monitor01_GAccelB.Location = New System.Drawing.Point(130, 288)
        Me.PNL_Awd_Monitor01_GAccelB.Name = "PNL_Awd_Monitor01_GAccelB"
        Me.PNL_Awd_Monitor01_GAccelB.Size = New System.Drawing.Size(15, 65)
        Me.PNL_Awd_Monitor01_GAccelB.TabIndex = 467
        '
        'PNL_Awd_Monitor01_GAccel
        '
        Me.PNL_Awd_Monitor01_GAccel.BackColor = System.Drawing.Color.Yellow
        Me.PNL_Awd_Monitor01_GAccel.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_GAccel.Name = "PNL_Awd_Monitor01_GAccel"
        Me.PNL_Awd_Monitor01_GAccel.Size = New System.Drawing.Size(15, 30)
        Me.PNL_Awd_Monitor01_GAccel.TabIndex = 2
        Me.PNL_Awd_Monitor01_GAccel.Visible = False
        '
        'PNL_Awd_Monitor01_GLeftB
        '
        Me.PNL_Awd_Monitor01_GLeftB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_GLeftB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_GLeftB.Controls.Add(Me.PNL_Awd_Monitor01_GLeft)
        Me.PNL_Awd_Monitor01_GLeftB.Location = New System.Drawing.Point(58, 266)
        Me.PNL_Awd_Monitor01_GLeftB.Name = "PNL_Awd_Monitor01_GLeftB"
        Me.PNL_Awd_Monitor01_GLeftB.Size = New System.Drawing.Size(65, 15)
        Me.PNL_Awd_Monitor01_GLeftB.TabIndex = 468
        '
        'PNL_Awd_Monitor01_GLeft
        '
        Me.PNL_Awd_Monitor01_GLeft.BackColor = System.Drawing.Color.Yellow
        Me.PNL_Awd_Monitor01_GLeft.Location = New System.Drawing.Point(33, 0)
        Me.PNL_Awd_Monitor01_GLeft.Name = "PNL_Awd_Monitor01_GLeft"
        Me.PNL_Awd_Monitor01_GLeft.Size = New System.Drawing.Size(30, 15)
        Me.PNL_Awd_Monitor01_GLeft.TabIndex = 1
        Me.PNL_Awd_Monitor01_GLeft.Visible = False
        '
        'PNL_Awd_Monitor01_GRightB
        '
        Me.PNL_Awd_Monitor01_GRightB.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_GRightB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_GRightB.Controls.Add(Me.PNL_Awd_Monitor01_GRight)
        Me.PNL_Awd_Monitor01_GRightB.Location = New System.Drawing.Point(152, 266)
        Me.PNL_Awd_Monitor01_GRightB.Name = "PNL_Awd_Monitor01_GRightB"
        Me.PNL_Awd_Monitor01_GRightB.Size = New System.Drawing.Size(65, 15)
        Me.PNL_Awd_Monitor01_GRightB.TabIndex = 469
        '
        'PNL_Awd_Monitor01_GRight
        '
        Me.PNL_Awd_Monitor01_GRight.BackColor = System.Drawing.Color.Yellow
        Me.PNL_Awd_Monitor01_GRight.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_GRight.Name = "PNL_Awd_Monitor01_GRight"
        Me.PNL_Awd_Monitor01_GRight.Size = New System.Drawing.Size(30, 15)
        Me.PNL_Awd_Monitor01_GRight.TabIndex = 0
        Me.PNL_Awd_Monitor01_GRight.Visible = False
        '
        'LBL_Awd_Monitor01_GSensor
        '
        Me.LBL_Awd_Monitor01_GSensor.AutoSize = True
        Me.LBL_Awd_Monitor01_GSensor.Location = New System.Drawing.Point(151, 289)
        Me.LBL_Awd_Monitor01_GSensor.Name = "LBL_Awd_Monitor01_GSensor"
        Me.LBL_Awd_Monitor01_GSensor.Size = New System.Drawing.Size(51, 13)
        Me.LBL_Awd_Monitor01_GSensor.TabIndex = 470
        Me.LBL_Awd_Monitor01_GSensor.Text = "G-Sensor"
        '
        'LBL_Awd_Monitor01_SlipFL
        '
        Me.LBL_Awd_Monitor01_SlipFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_SlipFL.Location = New System.Drawing.Point(9, 387)
        Me.LBL_Awd_Monitor01_SlipFL.Name = "LBL_Awd_Monitor01_SlipFL"
        Me.LBL_Awd_Monitor01_SlipFL.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_SlipFL.TabIndex = 473
        Me.LBL_Awd_Monitor01_SlipFL.Text = "0%"
        Me.LBL_Awd_Monitor01_SlipFL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_SlipFR
        '
        Me.LBL_Awd_Monitor01_SlipFR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_SlipFR.Location = New System.Drawing.Point(231, 387)
        Me.LBL_Awd_Monitor01_SlipFR.Name = "LBL_Awd_Monitor01_SlipFR"
        Me.LBL_Awd_Monitor01_SlipFR.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_SlipFR.TabIndex = 474
        Me.LBL_Awd_Monitor01_SlipFR.Text = "0%"
        Me.LBL_Awd_Monitor01_SlipFR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_SlipRR
        '
        Me.LBL_Awd_Monitor01_SlipRR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_SlipRR.Location = New System.Drawing.Point(231, 538)
        Me.LBL_Awd_Monitor01_SlipRR.Name = "LBL_Awd_Monitor01_SlipRR"
        Me.LBL_Awd_Monitor01_SlipRR.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_SlipRR.TabIndex = 475
        Me.LBL_Awd_Monitor01_SlipRR.Text = "0%"
        Me.LBL_Awd_Monitor01_SlipRR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_Lock
        '
        Me.LBL_Awd_Monitor01_Lock.AutoSize = True
        Me.LBL_Awd_Monitor01_Lock.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_Lock.Location = New System.Drawing.Point(163, 465)
        Me.LBL_Awd_Monitor01_Lock.Name = "LBL_Awd_Monitor01_Lock"
        Me.LBL_Awd_Monitor01_Lock.Size = New System.Drawing.Size(51, 13)
        Me.LBL_Awd_Monitor01_Lock.TabIndex = 476
        Me.LBL_Awd_Monitor01_Lock.Text = "Lock: 0%"
        Me.LBL_Awd_Monitor01_Lock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Awd_Monitor01_SteerAngle
        '
        Me.LBL_Awd_Monitor01_SteerAngle.AutoSize = True
        Me.LBL_Awd_Monitor01_SteerAngle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_SteerAngle.Location = New System.Drawing.Point(9, 465)
        Me.LBL_Awd_Monitor01_SteerAngle.Name = "LBL_Awd_Monitor01_SteerAngle"
        Me.LBL_Awd_Monitor01_SteerAngle.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Awd_Monitor01_SteerAngle.TabIndex = 477
        Me.LBL_Awd_Monitor01_SteerAngle.Text = "St Angle: 0 [°]"
        Me.LBL_Awd_Monitor01_SteerAngle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TMR_MainLoop
        '
        Me.TMR_MainLoop.Enabled = True
        Me.TMR_MainLoop.Interval = 5
        '
        'LBL_Awd_Monitor01_GAccel
        '
        Me.LBL_Awd_Monitor01_GAccel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_GAccel.Location = New System.Drawing.Point(121, 359)
        Me.LBL_Awd_Monitor01_GAccel.Name = "LBL_Awd_Monitor01_GAccel"
        Me.LBL_Awd_Monitor01_GAccel.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_GAccel.TabIndex = 479
        Me.LBL_Awd_Monitor01_GAccel.Text = "A0"
        Me.LBL_Awd_Monitor01_GAccel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_GBrake
        '
        Me.LBL_Awd_Monitor01_GBrake.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_GBrake.Location = New System.Drawing.Point(121, 172)
        Me.LBL_Awd_Monitor01_GBrake.Name = "LBL_Awd_Monitor01_GBrake"
        Me.LBL_Awd_Monitor01_GBrake.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_GBrake.TabIndex = 480
        Me.LBL_Awd_Monitor01_GBrake.Text = "B0"
        Me.LBL_Awd_Monitor01_GBrake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_GLeft
        '
        Me.LBL_Awd_Monitor01_GLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_GLeft.Location = New System.Drawing.Point(22, 266)
        Me.LBL_Awd_Monitor01_GLeft.Name = "LBL_Awd_Monitor01_GLeft"
        Me.LBL_Awd_Monitor01_GLeft.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_GLeft.TabIndex = 481
        Me.LBL_Awd_Monitor01_GLeft.Text = "L0"
        Me.LBL_Awd_Monitor01_GLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Awd_Monitor01_GRight
        '
        Me.LBL_Awd_Monitor01_GRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_GRight.Location = New System.Drawing.Point(218, 266)
        Me.LBL_Awd_Monitor01_GRight.Name = "LBL_Awd_Monitor01_GRight"
        Me.LBL_Awd_Monitor01_GRight.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_GRight.TabIndex = 482
        Me.LBL_Awd_Monitor01_GRight.Text = "R0"
        Me.LBL_Awd_Monitor01_GRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TMR_Logger
        '
        Me.TMR_Logger.Enabled = True
        Me.TMR_Logger.Interval = 5
        '
        'TMR_LoggerPlay
        '
        Me.TMR_LoggerPlay.Interval = 500
        '
        'CMB_Main_Logger_PlayTime
        '
        Me.CMB_Main_Logger_PlayTime.FormattingEnabled = True
        Me.CMB_Main_Logger_PlayTime.Items.AddRange(New Object() {"0,25 x", "0,5 x", "1 x", "2 x", "max"})
        Me.CMB_Main_Logger_PlayTime.Location = New System.Drawing.Point(1075, 10)
        Me.CMB_Main_Logger_PlayTime.Name = "CMB_Main_Logger_PlayTime"
        Me.CMB_Main_Logger_PlayTime.Size = New System.Drawing.Size(57, 21)
        Me.CMB_Main_Logger_PlayTime.TabIndex = 486
        Me.CMB_Main_Logger_PlayTime.Visible = False
        '
        'TRB_Main_Logger_PlayLogger
        '
        Me.TRB_Main_Logger_PlayLogger.AutoSize = False
        Me.TRB_Main_Logger_PlayLogger.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TRB_Main_Logger_PlayLogger.Enabled = False
        Me.TRB_Main_Logger_PlayLogger.LargeChange = 1
        Me.TRB_Main_Logger_PlayLogger.Location = New System.Drawing.Point(4, 3)
        Me.TRB_Main_Logger_PlayLogger.Maximum = 200
        Me.TRB_Main_Logger_PlayLogger.Name = "TRB_Main_Logger_PlayLogger"
        Me.TRB_Main_Logger_PlayLogger.Size = New System.Drawing.Size(944, 34)
        Me.TRB_Main_Logger_PlayLogger.TabIndex = 487
        Me.TRB_Main_Logger_PlayLogger.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'PNL_RightMonitor_AWD
        '
        Me.PNL_RightMonitor_AWD.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.Label52)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.Label36)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_SlipFR)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_SlipFL)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.DBPNL_Awd_Monitor01_FR)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.DBPNL_Awd_Monitor01_FL)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_BurnOutActive)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Uni4B)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_Uni4)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_SlipRL)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_MapNum)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Shaft1)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_TpsB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_Tps)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_SpeedB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_GRight)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_Speed)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_GLeft)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_BrakeB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_GBrake)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_Brake)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_GAccel)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Park)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_SteerAngle)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Foot)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_Lock)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_GBrakeB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_SlipRR)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_SlipRLB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_SlipRRB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.LBL_Awd_Monitor01_GSensor)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_LockB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_GRightB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_GLeftB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_GAccelB)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.ShapeContainer2)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Shaft3)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Shaft4)
        Me.PNL_RightMonitor_AWD.Controls.Add(Me.PNL_Awd_Monitor01_Shaft2)
        Me.PNL_RightMonitor_AWD.Location = New System.Drawing.Point(960, 50)
        Me.PNL_RightMonitor_AWD.Name = "PNL_RightMonitor_AWD"
        Me.PNL_RightMonitor_AWD.Size = New System.Drawing.Size(275, 586)
        Me.PNL_RightMonitor_AWD.TabIndex = 489
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(47, 306)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 13)
        Me.Label52.TabIndex = 491
        Me.Label52.Text = "Test"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(11, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 13)
        Me.Label36.TabIndex = 490
        Me.Label36.Text = "test"
        Me.Label36.Visible = False
        '
        'LBL_Awd_Monitor01_BurnOutActive
        '
        Me.LBL_Awd_Monitor01_BurnOutActive.AutoSize = True
        Me.LBL_Awd_Monitor01_BurnOutActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_BurnOutActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Awd_Monitor01_BurnOutActive.ForeColor = System.Drawing.Color.Red
        Me.LBL_Awd_Monitor01_BurnOutActive.Location = New System.Drawing.Point(163, 483)
        Me.LBL_Awd_Monitor01_BurnOutActive.Name = "LBL_Awd_Monitor01_BurnOutActive"
        Me.LBL_Awd_Monitor01_BurnOutActive.Size = New System.Drawing.Size(105, 13)
        Me.LBL_Awd_Monitor01_BurnOutActive.TabIndex = 487
        Me.LBL_Awd_Monitor01_BurnOutActive.Text = "Burn Out Active !"
        Me.LBL_Awd_Monitor01_BurnOutActive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Awd_Monitor01_BurnOutActive.Visible = False
        '
        'PNL_Awd_Monitor01_Uni4B
        '
        Me.PNL_Awd_Monitor01_Uni4B.BackColor = System.Drawing.Color.White
        Me.PNL_Awd_Monitor01_Uni4B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Monitor01_Uni4B.Controls.Add(Me.PNL_Awd_Monitor01_Uni4)
        Me.PNL_Awd_Monitor01_Uni4B.Location = New System.Drawing.Point(12, 148)
        Me.PNL_Awd_Monitor01_Uni4B.Name = "PNL_Awd_Monitor01_Uni4B"
        Me.PNL_Awd_Monitor01_Uni4B.Size = New System.Drawing.Size(252, 14)
        Me.PNL_Awd_Monitor01_Uni4B.TabIndex = 485
        Me.PNL_Awd_Monitor01_Uni4B.Visible = False
        '
        'PNL_Awd_Monitor01_Uni4
        '
        Me.PNL_Awd_Monitor01_Uni4.BackColor = System.Drawing.Color.Lime
        Me.PNL_Awd_Monitor01_Uni4.Location = New System.Drawing.Point(0, 0)
        Me.PNL_Awd_Monitor01_Uni4.Name = "PNL_Awd_Monitor01_Uni4"
        Me.PNL_Awd_Monitor01_Uni4.Size = New System.Drawing.Size(20, 14)
        Me.PNL_Awd_Monitor01_Uni4.TabIndex = 451
        Me.PNL_Awd_Monitor01_Uni4.Visible = False
        '
        'LBL_Awd_Monitor01_Uni4
        '
        Me.LBL_Awd_Monitor01_Uni4.AutoSize = True
        Me.LBL_Awd_Monitor01_Uni4.Location = New System.Drawing.Point(11, 132)
        Me.LBL_Awd_Monitor01_Uni4.Name = "LBL_Awd_Monitor01_Uni4"
        Me.LBL_Awd_Monitor01_Uni4.Size = New System.Drawing.Size(104, 13)
        Me.LBL_Awd_Monitor01_Uni4.TabIndex = 486
        Me.LBL_Awd_Monitor01_Uni4.Text = "Accumulator = --- [%]"
        Me.LBL_Awd_Monitor01_Uni4.Visible = False
        '
        'LBL_Awd_Monitor01_SlipRL
        '
        Me.LBL_Awd_Monitor01_SlipRL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBL_Awd_Monitor01_SlipRL.Location = New System.Drawing.Point(9, 538)
        Me.LBL_Awd_Monitor01_SlipRL.Name = "LBL_Awd_Monitor01_SlipRL"
        Me.LBL_Awd_Monitor01_SlipRL.Size = New System.Drawing.Size(33, 15)
        Me.LBL_Awd_Monitor01_SlipRL.TabIndex = 0
        Me.LBL_Awd_Monitor01_SlipRL.Text = "0%"
        Me.LBL_Awd_Monitor01_SlipRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OVS_Awd_Monitor01_Gcenter})
        Me.ShapeContainer2.Size = New System.Drawing.Size(275, 586)
        Me.ShapeContainer2.TabIndex = 484
        Me.ShapeContainer2.TabStop = False
        '
        'PNL_Logger
        '
        Me.PNL_Logger.Controls.Add(Me.TRB_Main_Logger_PlayLogger)
        Me.PNL_Logger.Controls.Add(Me.BTN_Main_Logger)
        Me.PNL_Logger.Controls.Add(Me.LBL_Main_Logger_Paket)
        Me.PNL_Logger.Controls.Add(Me.CMB_Main_Logger_PlayTime)
        Me.PNL_Logger.Location = New System.Drawing.Point(0, 640)
        Me.PNL_Logger.Name = "PNL_Logger"
        Me.PNL_Logger.Size = New System.Drawing.Size(1235, 41)
        Me.PNL_Logger.TabIndex = 492
        '
        'TMR_SerialPort1
        '
        Me.TMR_SerialPort1.Enabled = True
        Me.TMR_SerialPort1.Interval = 5
        '
        'LSB_Main_Debug_RxD
        '
        Me.LSB_Main_Debug_RxD.FormattingEnabled = True
        Me.LSB_Main_Debug_RxD.Location = New System.Drawing.Point(1361, 41)
        Me.LSB_Main_Debug_RxD.Name = "LSB_Main_Debug_RxD"
        Me.LSB_Main_Debug_RxD.Size = New System.Drawing.Size(132, 472)
        Me.LSB_Main_Debug_RxD.TabIndex = 6
        Me.LSB_Main_Debug_RxD.Visible = False
        '
        'TMR_AwdSelectCells
        '
        Me.TMR_AwdSelectCells.Interval = 5
        '
        'OpenFileLogger
        '
        Me.OpenFileLogger.CheckPathExists = False
        '
        'PNL_Test
        '
        Me.PNL_Test.Enabled = False
        Me.PNL_Test.Location = New System.Drawing.Point(1247, 60)
        Me.PNL_Test.Name = "PNL_Test"
        Me.PNL_Test.Size = New System.Drawing.Size(86, 355)
        Me.PNL_Test.TabIndex = 527
        '
        'TSE_Main
        '
        Me.TSE_Main.ClickThrough = False
        Me.TSE_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSB_Exit, Me.ToolStripSeparator1, Me.TSB_Open, Me.TSB_Save, Me.TSB_New, Me.ToolStripSeparator2, Me.TSB_Read, Me.TSB_Verify, Me.TSB_Program, Me.TSB_Clear, Me.TSB_Simulator, Me.ToolStripSeparator3, Me.TSB_Logger, Me.TSB_Port, Me.TSB_Type, Me.ToolStripSeparator4, Me.TSB_Info, Me.ToolStripSeparator5, Me.TSB_Distance, Me.TSL_LoggerMode})
        Me.TSE_Main.Location = New System.Drawing.Point(0, 0)
        Me.TSE_Main.Name = "TSE_Main"
        Me.TSE_Main.Size = New System.Drawing.Size(1240, 38)
        Me.TSE_Main.TabIndex = 494
        Me.TSE_Main.Text = "ToolStripEx1"
        '
        'TSB_Exit
        '
        Me.TSB_Exit.AutoSize = False
        Me.TSB_Exit.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Exit.Image = CType(resources.GetObject("TSB_Exit.Image"), System.Drawing.Image)
        Me.TSB_Exit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Exit.Name = "TSB_Exit"
        Me.TSB_Exit.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Exit.Text = "Exit"
        Me.TSB_Exit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Exit.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.TSB_Exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Exit.ToolTipText = "Application Exit (Alt+X)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(15, 38)
        '
        'TSB_Open
        '
        Me.TSB_Open.AutoSize = False
        Me.TSB_Open.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Open.Image = CType(resources.GetObject("TSB_Open.Image"), System.Drawing.Image)
        Me.TSB_Open.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Open.Name = "TSB_Open"
        Me.TSB_Open.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Open.Text = "Open"
        Me.TSB_Open.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Open.ToolTipText = "Open File (F3)"
        '
        'TSB_Save
        '
        Me.TSB_Save.AutoSize = False
        Me.TSB_Save.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Save.Image = CType(resources.GetObject("TSB_Save.Image"), System.Drawing.Image)
        Me.TSB_Save.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Save.Name = "TSB_Save"
        Me.TSB_Save.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Save.Text = "Save"
        Me.TSB_Save.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Save.ToolTipText = "Save File (F4)"
        '
        'TSB_New
        '
        Me.TSB_New.AutoSize = False
        Me.TSB_New.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_New.Image = CType(resources.GetObject("TSB_New.Image"), System.Drawing.Image)
        Me.TSB_New.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_New.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_New.Name = "TSB_New"
        Me.TSB_New.Size = New System.Drawing.Size(50, 35)
        Me.TSB_New.Text = "New"
        Me.TSB_New.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_New.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_New.ToolTipText = "Create A New Map"
        Me.TSB_New.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AutoSize = False
        Me.ToolStripSeparator2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(15, 38)
        '
        'TSB_Read
        '
        Me.TSB_Read.AutoSize = False
        Me.TSB_Read.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Read.Enabled = False
        Me.TSB_Read.Image = CType(resources.GetObject("TSB_Read.Image"), System.Drawing.Image)
        Me.TSB_Read.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Read.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Read.Name = "TSB_Read"
        Me.TSB_Read.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Read.Text = "Read"
        Me.TSB_Read.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Read.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Read.ToolTipText = "Read Data From ECU (F5)"
        '
        'TSB_Verify
        '
        Me.TSB_Verify.AutoSize = False
        Me.TSB_Verify.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Verify.Enabled = False
        Me.TSB_Verify.Image = CType(resources.GetObject("TSB_Verify.Image"), System.Drawing.Image)
        Me.TSB_Verify.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Verify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Verify.Name = "TSB_Verify"
        Me.TSB_Verify.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Verify.Text = "Verify"
        Me.TSB_Verify.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Verify.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Verify.ToolTipText = "Verify Data In ECU (F6)"
        '
        'TSB_Program
        '
        Me.TSB_Program.AutoSize = False
        Me.TSB_Program.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Program.Enabled = False
        Me.TSB_Program.Image = CType(resources.GetObject("TSB_Program.Image"), System.Drawing.Image)
        Me.TSB_Program.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Program.ImageTransparentColor = System.Drawing.Color.Magenta
    End Sub

End Class
