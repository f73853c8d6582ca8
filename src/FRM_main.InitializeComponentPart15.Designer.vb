Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts
        '
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.TabIndex = 634
        '
        'CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts
        '
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.Location = New System.Drawing.Point(5, 5)
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.Name = "CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts"
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.Size = New System.Drawing.Size(112, 17)
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.TabIndex = 2
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.Text = "Checking All Ports"
        Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect
        '
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.Location = New System.Drawing.Point(11, 23)
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.Name = "CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect"
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.Size = New System.Drawing.Size(118, 17)
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.TabIndex = 1
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.Text = "ECU Reconnecting"
        Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Appl1_AWD_MonitorView
        '
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Controls.Add(Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Controls.Add(Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Location = New System.Drawing.Point(265, 4)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Name = "GBX_Tbc1_Appl1_AWD_MonitorView"
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Size = New System.Drawing.Size(242, 115)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.TabIndex = 6
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.TabStop = False
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.Text = "Monitor View"
        '
        'LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh
        '
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.AutoSize = True
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Location = New System.Drawing.Point(95, 73)
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Name = "LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh"
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Size = New System.Drawing.Size(135, 13)
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.TabIndex = 480
        Me.LBL_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Text = "Monitor Frequency Refresh"
        '
        'CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh
        '
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.FormattingEnabled = True
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Items.AddRange(New Object() {"5 Hz", "10 Hz", "20 Hz"})
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Location = New System.Drawing.Point(11, 70)
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Name = "CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh"
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Size = New System.Drawing.Size(78, 21)
        Me.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.TabIndex = 479
        '
        'CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed
        '
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Location = New System.Drawing.Point(11, 23)
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Name = "CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed"
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Size = New System.Drawing.Size(119, 17)
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.TabIndex = 1
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Text = "Each Wheel Speed"
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip
        '
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Checked = True
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Location = New System.Drawing.Point(11, 46)
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Name = "CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip"
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Size = New System.Drawing.Size(65, 17)
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.TabIndex = 478
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Text = "Axis Slip"
        Me.CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Appl1_AWD_TablesView
        '
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Location = New System.Drawing.Point(7, 4)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Name = "GBX_Tbc1_Appl1_AWD_TablesView"
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Size = New System.Drawing.Size(252, 115)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.TabIndex = 5
        Me.GBX_Tbc1_Appl1_AWD_TablesView.TabStop = False
        Me.GBX_Tbc1_Appl1_AWD_TablesView.Text = "Tables View"
        '
        'CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH
        '
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Location = New System.Drawing.Point(11, 69)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Name = "CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Size = New System.Drawing.Size(125, 17)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.TabIndex = 3
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Text = "Show Miles Per Hour"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed
        '
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Location = New System.Drawing.Point(11, 46)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Name = "CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Size = New System.Drawing.Size(146, 17)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.TabIndex = 2
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Text = "Lock Map Header Speed"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint
        '
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.Location = New System.Drawing.Point(11, 23)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.Name = "CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.Size = New System.Drawing.Size(162, 17)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.TabIndex = 1
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.Text = "Blocation Pointers From ECU"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_AWD_TablesView_PermVerif
        '
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.Location = New System.Drawing.Point(11, 92)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.Name = "CBX_Tbc1_Appl1_AWD_TablesView_PermVerif"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.Size = New System.Drawing.Size(132, 17)
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.TabIndex = 0
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.Text = "Permanent Verification"
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Appl1_AWD_TablesView_PermVerif.Visible = False
        '
        'GBX_Tbc1_Appl1_LoggerFilesDir
        '
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Controls.Add(Me.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir)
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Controls.Add(Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir)
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Location = New System.Drawing.Point(4, 501)
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Name = "GBX_Tbc1_Appl1_LoggerFilesDir"
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Size = New System.Drawing.Size(625, 64)
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.TabIndex = 11
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.TabStop = False
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Text = "Logger Files Directory"
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.Visible = False
        '
        'TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir
        '
        Me.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Location = New System.Drawing.Point(20, 25)
        Me.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Name = "TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir"
        Me.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Size = New System.Drawing.Size(548, 20)
        Me.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.TabIndex = 10
        '
        'BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir
        '
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Location = New System.Drawing.Point(574, 25)
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Name = "BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir"
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Size = New System.Drawing.Size(34, 20)
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.TabIndex = 9
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text = ". . ."
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.UseVisualStyleBackColor = True
        '
        'TBP_Main_Monitor
        '
        Me.TBP_Main_Monitor.Controls.Add(Me.PNL_Monitor_AWD)
        Me.TBP_Main_Monitor.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Monitor.Name = "TBP_Main_Monitor"
        Me.TBP_Main_Monitor.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Monitor.TabIndex = 7
        Me.TBP_Main_Monitor.Text = "Monitor"
        Me.TBP_Main_Monitor.UseVisualStyleBackColor = True
        '
        'PNL_Monitor_AWD
        '
        Me.PNL_Monitor_AWD.Controls.Add(Me.Panel2)
        Me.PNL_Monitor_AWD.Controls.Add(Me.GroupBox2)
        Me.PNL_Monitor_AWD.Controls.Add(Me.GroupBox1)
        Me.PNL_Monitor_AWD.Controls.Add(Me.Label50)
        Me.PNL_Monitor_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware)
        Me.PNL_Monitor_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest)
        Me.PNL_Monitor_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp)
        Me.PNL_Monitor_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW)
        Me.PNL_Monitor_AWD.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Monitor_AWD.Name = "PNL_Monitor_AWD"
        Me.PNL_Monitor_AWD.Size = New System.Drawing.Size(936, 568)
        Me.PNL_Monitor_AWD.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(624, 527)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(58, 27)
        Me.Panel2.TabIndex = 633
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode)
        Me.GroupBox2.Controls.Add(Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode)
        Me.GroupBox2.Controls.Add(Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount)
        Me.GroupBox2.Controls.Add(Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount)
        Me.GroupBox2.Controls.Add(Me.PNL_Awd_Tbc1_Setup_Monitor2_Park)
        Me.GroupBox2.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_Park)
        Me.GroupBox2.Location = New System.Drawing.Point(262, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 259)
        Me.GroupBox2.TabIndex = 550
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Digital"
        '
        'PNL_Awd_Tbc1_Setup_Monitor2_Ignition
        '
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition.Location = New System.Drawing.Point(17, 27)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition.Name = "PNL_Awd_Tbc1_Setup_Monitor2_Ignition"
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition.Size = New System.Drawing.Size(15, 15)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Ignition.TabIndex = 0
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_Ignition
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.Location = New System.Drawing.Point(38, 28)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.Name = "LBL_Awd_Tbc1_Setup_Monitor2_Ignition"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.TabIndex = 482
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Ignition.Text = "Ignition"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Location = New System.Drawing.Point(38, 50)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Name = "LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Size = New System.Drawing.Size(79, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.TabIndex = 486
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Text = "Burn Out Mode"
        '
        'PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode
        '
        Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Location = New System.Drawing.Point(17, 49)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Name = "PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode"
        Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Size = New System.Drawing.Size(15, 15)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.TabIndex = 485
        '
        'PNL_Awd_Tbc1_Setup_Monitor2_Pin19
        '
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19.Location = New System.Drawing.Point(17, 103)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19.Name = "PNL_Awd_Tbc1_Setup_Monitor2_Pin19"
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19.Size = New System.Drawing.Size(15, 15)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Pin19.TabIndex = 546
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.Location = New System.Drawing.Point(14, 164)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.Name = "LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.Size = New System.Drawing.Size(110, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.TabIndex = 536
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.Text = "FL Wheel Counting: 0"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_Pin19
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.Location = New System.Drawing.Point(38, 104)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.Name = "LBL_Awd_Tbc1_Setup_Monitor2_Pin19"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.Size = New System.Drawing.Size(37, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.TabIndex = 547
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin19.Text = "Pin 19"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.Location = New System.Drawing.Point(14, 186)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.Name = "LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.Size = New System.Drawing.Size(112, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.TabIndex = 537
        Me.LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.Text = "FR Wheel Counting: 0"
        '
        'PNL_Awd_Tbc1_Setup_Monitor2_Foot
        '
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot.Location = New System.Drawing.Point(17, 82)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot.Name = "PNL_Awd_Tbc1_Setup_Monitor2_Foot"
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot.Size = New System.Drawing.Size(15, 15)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Foot.TabIndex = 542
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.AllowDrop = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.Location = New System.Drawing.Point(14, 208)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.Name = "LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.Size = New System.Drawing.Size(112, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.TabIndex = 538
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.Text = "RL Wheel Counting: 0"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_Foot
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.Location = New System.Drawing.Point(38, 83)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.Name = "LBL_Awd_Tbc1_Setup_Monitor2_Foot"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.Size = New System.Drawing.Size(94, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.TabIndex = 543
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Foot.Text = "Pin 18 - Foot Input"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.AllowDrop = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.Location = New System.Drawing.Point(14, 230)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.Name = "LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.Size = New System.Drawing.Size(114, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.TabIndex = 539
        Me.LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.Text = "RR Wheel Counting: 0"
        '
        'PNL_Awd_Tbc1_Setup_Monitor2_Park
        '
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Park.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Park.Location = New System.Drawing.Point(17, 124)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Park.Name = "PNL_Awd_Tbc1_Setup_Monitor2_Park"
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Park.Size = New System.Drawing.Size(15, 15)
        Me.PNL_Awd_Tbc1_Setup_Monitor2_Park.TabIndex = 540
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_Park
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.Location = New System.Drawing.Point(38, 125)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.Name = "LBL_Awd_Tbc1_Setup_Monitor2_Park"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.Size = New System.Drawing.Size(95, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.TabIndex = 541
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Park.Text = "Pin 42 - Park Input"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage)
        Me.GroupBox1.Controls.Add(Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 259)
        Me.GroupBox1.TabIndex = 549
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analog"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.Location = New System.Drawing.Point(16, 29)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.Name = "LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.Size = New System.Drawing.Size(116, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.TabIndex = 491
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.Text = "Battery Voltage = 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.Location = New System.Drawing.Point(16, 95)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.Name = "LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.Size = New System.Drawing.Size(140, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.TabIndex = 484
        Me.LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.Text = "Map Selector Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.Location = New System.Drawing.Point(16, 51)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.Name = "LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.Size = New System.Drawing.Size(107, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.TabIndex = 484
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.Text = "Coil Current : 0,000 A"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.Location = New System.Drawing.Point(16, 117)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.Name = "LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.Size = New System.Drawing.Size(98, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.TabIndex = 489
        Me.LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.Text = "TPS Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.Location = New System.Drawing.Point(16, 139)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.Name = "LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.Size = New System.Drawing.Size(149, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.TabIndex = 532
        Me.LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.Text = "Brake Pressure Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.Location = New System.Drawing.Point(16, 227)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.Name = "LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.Size = New System.Drawing.Size(107, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.TabIndex = 545
        Me.LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.Text = "Pin 41 Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.Location = New System.Drawing.Point(16, 161)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.Name = "LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.Size = New System.Drawing.Size(145, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.TabIndex = 533
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.Text = "G Longitudinal Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Location = New System.Drawing.Point(16, 73)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Name = "LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Size = New System.Drawing.Size(157, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.TabIndex = 544
        Me.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Text = "Coil Temperature Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.Location = New System.Drawing.Point(16, 183)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.Name = "LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.Size = New System.Drawing.Size(120, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.TabIndex = 534
        Me.LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.Text = "G Lateral Voltage: 0,0 V"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.Location = New System.Drawing.Point(16, 205)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.Name = "LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.Size = New System.Drawing.Size(150, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.TabIndex = 535
        Me.LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.Text = "Steering Wheel Voltage: 0,0 V"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(770, 154)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 13)
        Me.Label50.TabIndex = 491
        Me.Label50.Text = "test"
        Me.Label50.Visible = False
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.Location = New System.Drawing.Point(788, 538)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.Name = "LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.Size = New System.Drawing.Size(101, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.TabIndex = 548
        Me.LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.Text = "At814 Firmware: 0.0"
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_UTest
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.Location = New System.Drawing.Point(770, 72)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.Name = "LBL_Awd_Tbc1_Setup_Monitor2_UTest"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.TabIndex = 492
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.Text = "U test: 0,00 V"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_UTest.Visible = False
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Location = New System.Drawing.Point(770, 41)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Name = "LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Size = New System.Drawing.Size(109, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.TabIndex = 487
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Text = "Gearbox Temp: 20 °C"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Visible = False
        '
        'LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW
        '
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Location = New System.Drawing.Point(770, 19)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Name = "LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Size = New System.Drawing.Size(80, 13)
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.TabIndex = 488
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Text = "Gearbox SW: 0"
        Me.LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Visible = False
        '
        'TBP_Main_Boot
        '
        Me.TBP_Main_Boot.Controls.Add(Me.PNL_Boot)
        Me.TBP_Main_Boot.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Boot.Name = "TBP_Main_Boot"
        Me.TBP_Main_Boot.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Boot.TabIndex = 11
        Me.TBP_Main_Boot.Text = "Boot"
        Me.TBP_Main_Boot.UseVisualStyleBackColor = True
        '
        'PNL_Boot
        '
        Me.PNL_Boot.Controls.Add(Me.LBL_Boot_PCBVersion)
        Me.PNL_Boot.Controls.Add(Me.PNL_Boot_Current)
        Me.PNL_Boot.Controls.Add(Me.PNL_Boot_Select)
        Me.PNL_Boot.Controls.Add(Me.BTN_Boot_Uploader)
        Me.PNL_Boot.Controls.Add(Me.PNL_Boot_HScroll)
        Me.PNL_Boot.Enabled = False
        Me.PNL_Boot.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Boot.Name = "PNL_Boot"
        Me.PNL_Boot.Size = New System.Drawing.Size(936, 568)
        Me.PNL_Boot.TabIndex = 520
        '
        'LBL_Boot_PCBVersion
        '
        Me.LBL_Boot_PCBVersion.AutoSize = True
        Me.LBL_Boot_PCBVersion.Location = New System.Drawing.Point(789, 417)
        Me.LBL_Boot_PCBVersion.Name = "LBL_Boot_PCBVersion"
        Me.LBL_Boot_PCBVersion.Size = New System.Drawing.Size(69, 13)
        Me.LBL_Boot_PCBVersion.TabIndex = 549
        Me.LBL_Boot_PCBVersion.Text = "PCB Version:"
        '
        'PNL_Boot_Current
        '
        Me.PNL_Boot_Current.Controls.Add(Me.LBL_Boot_Sim2)
        Me.PNL_Boot_Current.Controls.Add(Me.LBL_Boot_Sim)
        Me.PNL_Boot_Current.Controls.Add(Me.TRB_Boot_Sim)
        Me.PNL_Boot_Current.Controls.Add(Me.Button1)
        Me.PNL_Boot_Current.Controls.Add(Me.TRB_Boot_Current)
        Me.PNL_Boot_Current.Location = New System.Drawing.Point(12, 380)
        Me.PNL_Boot_Current.Name = "PNL_Boot_Current"
        Me.PNL_Boot_Current.Size = New System.Drawing.Size(690, 162)
        Me.PNL_Boot_Current.TabIndex = 528
        '
        'LBL_Boot_Sim2
        '
        Me.LBL_Boot_Sim2.AutoSize = True
        Me.LBL_Boot_Sim2.Location = New System.Drawing.Point(553, 134)
        Me.LBL_Boot_Sim2.Name = "LBL_Boot_Sim2"
        Me.LBL_Boot_Sim2.Size = New System.Drawing.Size(27, 13)
        Me.LBL_Boot_Sim2.TabIndex = 551
        Me.LBL_Boot_Sim2.Text = "Sim:"
        '
        'LBL_Boot_Sim
        '
        Me.LBL_Boot_Sim.AutoSize = True
        Me.LBL_Boot_Sim.Location = New System.Drawing.Point(553, 100)
        Me.LBL_Boot_Sim.Name = "LBL_Boot_Sim"
        Me.LBL_Boot_Sim.Size = New System.Drawing.Size(27, 13)
        Me.LBL_Boot_Sim.TabIndex = 550
        Me.LBL_Boot_Sim.Text = "Sim:"
        '
        'TRB_Boot_Sim
        '
        Me.TRB_Boot_Sim.AutoSize = False
        Me.TRB_Boot_Sim.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TRB_Boot_Sim.LargeChange = 1
        Me.TRB_Boot_Sim.Location = New System.Drawing.Point(3, 92)
        Me.TRB_Boot_Sim.Maximum = 500
        Me.TRB_Boot_Sim.Name = "TRB_Boot_Sim"
        Me.TRB_Boot_Sim.Size = New System.Drawing.Size(544, 34)
        Me.TRB_Boot_Sim.TabIndex = 490
        Me.TRB_Boot_Sim.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(105, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 489
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TRB_Boot_Current
        '
        Me.TRB_Boot_Current.AutoSize = False
        Me.TRB_Boot_Current.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TRB_Boot_Current.Enabled = False
        Me.TRB_Boot_Current.LargeChange = 1
        Me.TRB_Boot_Current.Location = New System.Drawing.Point(3, 16)
        Me.TRB_Boot_Current.Maximum = 200
        Me.TRB_Boot_Current.Name = "TRB_Boot_Current"
        Me.TRB_Boot_Current.Size = New System.Drawing.Size(544, 34)
        Me.TRB_Boot_Current.TabIndex = 488
        Me.TRB_Boot_Current.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'PNL_Boot_Select
        '
        Me.PNL_Boot_Select.Controls.Add(Me.RBN_Boot_Select_Atn818)
        Me.PNL_Boot_Select.Controls.Add(Me.RBN_Boot_Select_Main)
        Me.PNL_Boot_Select.Location = New System.Drawing.Point(792, 376)
        Me.PNL_Boot_Select.Name = "PNL_Boot_Select"
        Me.PNL_Boot_Select.Size = New System.Drawing.Size(135, 30)
        Me.PNL_Boot_Select.TabIndex = 527
        '
        'RBN_Boot_Select_Atn818
        '
        Me.RBN_Boot_Select_Atn818.AutoSize = True
        Me.RBN_Boot_Select_Atn818.Location = New System.Drawing.Point(61, 4)
        Me.RBN_Boot_Select_Atn818.Name = "RBN_Boot_Select_Atn818"
        Me.RBN_Boot_Select_Atn818.Size = New System.Drawing.Size(59, 17)
        Me.RBN_Boot_Select_Atn818.TabIndex = 2
        Me.RBN_Boot_Select_Atn818.Text = "Atn818"
        Me.RBN_Boot_Select_Atn818.UseVisualStyleBackColor = True
        '
        'RBN_Boot_Select_Main
        '
        Me.RBN_Boot_Select_Main.AutoSize = True
        Me.RBN_Boot_Select_Main.Location = New System.Drawing.Point(7, 4)
        Me.RBN_Boot_Select_Main.Name = "RBN_Boot_Select_Main"
        Me.RBN_Boot_Select_Main.Size = New System.Drawing.Size(48, 17)
        Me.RBN_Boot_Select_Main.TabIndex = 1
        Me.RBN_Boot_Select_Main.Text = "Main"
        Me.RBN_Boot_Select_Main.UseVisualStyleBackColor = True
        '
        'BTN_Boot_Uploader
        '
        Me.BTN_Boot_Uploader.Location = New System.Drawing.Point(852, 537)
        Me.BTN_Boot_Uploader.Name = "BTN_Boot_Uploader"
        Me.BTN_Boot_Uploader.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Boot_Uploader.TabIndex = 524
        Me.BTN_Boot_Uploader.Text = "Uploader"
        Me.BTN_Boot_Uploader.UseVisualStyleBackColor = True
        '
        'PNL_Boot_HScroll
        '
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_15)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_14)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_13)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_12)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_11)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_10)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_09)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_08)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_07)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_06)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_05)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_04)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_03)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_02)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_01)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info_00)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info31)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info30)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info29)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info28)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info27)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info26)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info25)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info24)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info23)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info22)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info21)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info20)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info19)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info18)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info17)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Info16)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_31)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_31)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_30)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_30)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_29)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_29)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_28)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_28)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_27)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_27)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_26)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_26)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_25)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_25)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_24)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_24)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_16)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_20)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_16)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_20)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_19)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_21)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_23)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_19)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_17)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_21)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_23)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_18)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_17)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_22)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_18)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_22)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_08)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_12)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_08)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_12)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_11)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_13)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_15)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_11)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_09)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_13)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_15)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_10)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_09)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_14)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_10)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_14)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_00)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_04)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_00)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_04)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_03)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_05)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_07)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_03)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_01)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_05)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_07)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_02)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_01)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_06)
        Me.PNL_Boot_HScroll.Controls.Add(Me.HSB_Boot_02)
        Me.PNL_Boot_HScroll.Controls.Add(Me.LBL_Boot_Value_HSB_06)
        Me.PNL_Boot_HScroll.Location = New System.Drawing.Point(4, 5)
        Me.PNL_Boot_HScroll.Name = "PNL_Boot_HScroll"
        Me.PNL_Boot_HScroll.Size = New System.Drawing.Size(929, 358)
        Me.PNL_Boot_HScroll.TabIndex = 1
    End Sub

End Class
