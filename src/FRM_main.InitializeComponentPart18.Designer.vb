Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'Das folgende Verfahren ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_main))
        '
        'TSB_Program
        '
        Me.TSB_Program.Name = "TSB_Program"
        Me.TSB_Program.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Program.Text = "Program"
        Me.TSB_Program.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Program.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Program.ToolTipText = "Write Data To ECU (F7)"
        '
        'TSB_Clear
        '
        Me.TSB_Clear.AutoSize = False
        Me.TSB_Clear.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TSB_Clear.Enabled = False
        Me.TSB_Clear.Image = CType(resources.GetObject("TSB_Clear.Image"), System.Drawing.Image)
        Me.TSB_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Clear.Name = "TSB_Clear"
        Me.TSB_Clear.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Clear.Text = "Clear"
        Me.TSB_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Clear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Clear.ToolTipText = "Clear Diagnostics In ECU"
        '
        'TSB_Simulator
        '
        Me.TSB_Simulator.AutoSize = False
        Me.TSB_Simulator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSB_Simulator.Enabled = False
        Me.TSB_Simulator.Image = CType(resources.GetObject("TSB_Simulator.Image"), System.Drawing.Image)
        Me.TSB_Simulator.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Simulator.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Simulator.Name = "TSB_Simulator"
        Me.TSB_Simulator.Size = New System.Drawing.Size(65, 35)
        Me.TSB_Simulator.Text = "Simulator"
        Me.TSB_Simulator.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Simulator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Simulator.ToolTipText = "ECU Simulator"
        Me.TSB_Simulator.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AutoSize = False
        Me.ToolStripSeparator3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(15, 38)
        '
        'TSB_Logger
        '
        Me.TSB_Logger.AutoSize = False
        Me.TSB_Logger.DropDownButtonWidth = 15
        Me.TSB_Logger.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM_StartLoggerFromFile, Me.TSM_EndLoggerFromFile, Me.ToolStripSeparatorLoger1, Me.TSM_ShowGraphs})
        Me.TSB_Logger.Image = CType(resources.GetObject("TSB_Logger.Image"), System.Drawing.Image)
        Me.TSB_Logger.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Logger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Logger.Name = "TSB_Logger"
        Me.TSB_Logger.Size = New System.Drawing.Size(57, 35)
        Me.TSB_Logger.Text = "Logger"
        Me.TSB_Logger.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Logger.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Logger.ToolTipText = "Data Logger"
        Me.TSB_Logger.Visible = False
        '
        'TSM_StartLoggerFromFile
        '
        Me.TSM_StartLoggerFromFile.Name = "TSM_StartLoggerFromFile"
        Me.TSM_StartLoggerFromFile.Size = New System.Drawing.Size(180, 22)
        Me.TSM_StartLoggerFromFile.Text = "Start Logger From File"
        '
        'TSM_EndLoggerFromFile
        '
        Me.TSM_EndLoggerFromFile.Enabled = False
        Me.TSM_EndLoggerFromFile.Name = "TSM_EndLoggerFromFile"
        Me.TSM_EndLoggerFromFile.Size = New System.Drawing.Size(180, 22)
        Me.TSM_EndLoggerFromFile.Text = "End Logger From File"
        '
        'ToolStripSeparatorLoger1
        '
        Me.ToolStripSeparatorLoger1.Name = "ToolStripSeparatorLoger1"
        Me.ToolStripSeparatorLoger1.Size = New System.Drawing.Size(177, 6)
        '
        'TSM_ShowGraphs
        '
        Me.TSM_ShowGraphs.Enabled = False
        Me.TSM_ShowGraphs.Name = "TSM_ShowGraphs"
        Me.TSM_ShowGraphs.Size = New System.Drawing.Size(180, 22)
        Me.TSM_ShowGraphs.Text = "Show Graphs"
        '
        'TSB_Port
        '
        Me.TSB_Port.AutoSize = False
        Me.TSB_Port.DropDownButtonWidth = 15
        Me.TSB_Port.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM_ComPort})
        Me.TSB_Port.Image = CType(resources.GetObject("TSB_Port.Image"), System.Drawing.Image)
        Me.TSB_Port.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Port.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Port.Name = "TSB_Port"
        Me.TSB_Port.Size = New System.Drawing.Size(57, 35)
        Me.TSB_Port.Text = "Port"
        Me.TSB_Port.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Port.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Port.ToolTipText = "Com Port Setting"
        '
        'TSM_ComPort
        '
        Me.TSM_ComPort.CheckOnClick = True
        Me.TSM_ComPort.Name = "TSM_ComPort"
        Me.TSM_ComPort.Size = New System.Drawing.Size(120, 22)
        Me.TSM_ComPort.Text = "COM Port"
        '
        'TSB_Type
        '
        Me.TSB_Type.AutoSize = False
        Me.TSB_Type.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSB_Type.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AWDToolStripMenuItem, Me.CANMODToolStripMenuItem, Me.ShiftBoxToolStripMenuItem})
        Me.TSB_Type.Image = CType(resources.GetObject("TSB_Type.Image"), System.Drawing.Image)
        Me.TSB_Type.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Type.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Type.Name = "TSB_Type"
        Me.TSB_Type.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Type.Text = "Type"
        Me.TSB_Type.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Type.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Type.ToolTipText = "ECU Type"
        Me.TSB_Type.Visible = False
        '
        'AWDToolStripMenuItem
        '
        Me.AWDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NGTRToolStripMenuItem})
        Me.AWDToolStripMenuItem.Name = "AWDToolStripMenuItem"
        Me.AWDToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.AWDToolStripMenuItem.Text = "AWD"
        '
        'NGTRToolStripMenuItem
        '
        Me.NGTRToolStripMenuItem.Name = "NGTRToolStripMenuItem"
        Me.NGTRToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.NGTRToolStripMenuItem.Text = "je v kodu"
        '
        'CANMODToolStripMenuItem
        '
        Me.CANMODToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JeVKoduToolStripMenuItem})
        Me.CANMODToolStripMenuItem.Name = "CANMODToolStripMenuItem"
        Me.CANMODToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CANMODToolStripMenuItem.Text = "CANMod"
        '
        'JeVKoduToolStripMenuItem
        '
        Me.JeVKoduToolStripMenuItem.Name = "JeVKoduToolStripMenuItem"
        Me.JeVKoduToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.JeVKoduToolStripMenuItem.Text = "je v kodu"
        '
        'ShiftBoxToolStripMenuItem
        '
        Me.ShiftBoxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JeVKoduToolStripMenuItem1})
        Me.ShiftBoxToolStripMenuItem.Name = "ShiftBoxToolStripMenuItem"
        Me.ShiftBoxToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ShiftBoxToolStripMenuItem.Text = "ShiftBox"
        '
        'JeVKoduToolStripMenuItem1
        '
        Me.JeVKoduToolStripMenuItem1.Name = "JeVKoduToolStripMenuItem1"
        Me.JeVKoduToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.JeVKoduToolStripMenuItem1.Text = "je v kodu"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AutoSize = False
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(15, 38)
        '
        'TSB_Info
        '
        Me.TSB_Info.AutoSize = False
        Me.TSB_Info.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TSB_Info.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM_AboutApplication, Me.TSM_FunctionalDiagram})
        Me.TSB_Info.Image = CType(resources.GetObject("TSB_Info.Image"), System.Drawing.Image)
        Me.TSB_Info.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TSB_Info.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Info.Name = "TSB_Info"
        Me.TSB_Info.Size = New System.Drawing.Size(50, 35)
        Me.TSB_Info.Text = "Info"
        Me.TSB_Info.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TSB_Info.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TSB_Info.ToolTipText = "Application Info"
        '
        'TSM_AboutApplication
        '
        Me.TSM_AboutApplication.Name = "TSM_AboutApplication"
        Me.TSM_AboutApplication.Size = New System.Drawing.Size(192, 22)
        Me.TSM_AboutApplication.Text = "About Application"
        '
        'TSM_FunctionalDiagram
        '
        Me.TSM_FunctionalDiagram.Name = "TSM_FunctionalDiagram"
        Me.TSM_FunctionalDiagram.Size = New System.Drawing.Size(192, 22)
        Me.TSM_FunctionalDiagram.Text = "AWD Functional Diagram"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AutoSize = False
        Me.ToolStripSeparator5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(15, 38)
        '
        'TSB_Distance
        '
        Me.TSB_Distance.AutoSize = False
        Me.TSB_Distance.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.TSB_Distance.Enabled = False
        Me.TSB_Distance.Image = CType(resources.GetObject("TSB_Distance.Image"), System.Drawing.Image)
        Me.TSB_Distance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Distance.Name = "TSB_Distance"
        Me.TSB_Distance.Size = New System.Drawing.Size(190, 35)
        '
        'TSL_LoggerMode
        '
        Me.TSL_LoggerMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TSL_LoggerMode.ForeColor = System.Drawing.Color.Red
        Me.TSL_LoggerMode.Name = "TSL_LoggerMode"
        Me.TSL_LoggerMode.Size = New System.Drawing.Size(172, 35)
        Me.TSL_LoggerMode.Text = "Logger Recording ..."
        Me.TSL_LoggerMode.Visible = False
        '
        'DBPNL_Awd_Monitor01_FR
        '
        Me.DBPNL_Awd_Monitor01_FR.Location = New System.Drawing.Point(159, 348)
        Me.DBPNL_Awd_Monitor01_FR.Name = "DBPNL_Awd_Monitor01_FR"
        Me.DBPNL_Awd_Monitor01_FR.Size = New System.Drawing.Size(80, 93)
        Me.DBPNL_Awd_Monitor01_FR.TabIndex = 489
        '
        'DBPNL_Awd_Monitor01_FL
        '
        Me.DBPNL_Awd_Monitor01_FL.Location = New System.Drawing.Point(34, 348)
        Me.DBPNL_Awd_Monitor01_FL.Name = "DBPNL_Awd_Monitor01_FL"
        Me.DBPNL_Awd_Monitor01_FL.Size = New System.Drawing.Size(80, 93)
        Me.DBPNL_Awd_Monitor01_FL.TabIndex = 488
        '
        'FRM_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1240, 711)
        Me.Controls.Add(Me.PNL_Test)
        Me.Controls.Add(Me.TBC_Main)
        Me.Controls.Add(Me.TSE_Main)
        Me.Controls.Add(Me.PNL_RightMonitor_AWD)
        Me.Controls.Add(Me.LSB_Main_Debug_RxD)
        Me.Controls.Add(Me.PNL_Logger)
        Me.Controls.Add(Me.SST_Main)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.TBC_Main.ResumeLayout(False)
        Me.TBP_Main_Map.ResumeLayout(False)
        Me.PNL_Map_AWD.ResumeLayout(False)
        Me.PNL_Map_AWD.PerformLayout()
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.ResumeLayout(False)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.PerformLayout()
        CType(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_Lfb_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_Awd_Tbc1_Maps_StartProgram.ResumeLayout(False)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.PerformLayout()
        CType(Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Awd_Tbc1_Maps_BrakeSens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.ResumeLayout(False)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.PerformLayout()
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.ResumeLayout(False)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.PerformLayout()
        Me.TBP_Main_Setup.ResumeLayout(False)
        Me.PNL_Setup.ResumeLayout(False)
        Me.PNL_Setup.PerformLayout()
        Me.PNL_Setup_AWD.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_Testing.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_Testing.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_Testing_Test3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_Testing_Test2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_Testing_Test1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.ResumeLayout(False)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.ResumeLayout(False)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.PerformLayout()
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.ResumeLayout(False)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.PerformLayout()
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.PerformLayout()
        CType(Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBP_Main_Input.ResumeLayout(False)
        Me.PNL_Input.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.PerformLayout()
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.ResumeLayout(False)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.ResumeLayout(False)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Tbc1_Input1_AWD.ResumeLayout(False)
        Me.TBP_Main_Output.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.ResumeLayout(False)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.PerformLayout()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Output.ResumeLayout(False)
        Me.TBP_Main_PwrOutput.ResumeLayout(False)
        Me.PNL_PwrOutput.ResumeLayout(False)
        Me.TBP_Main_Can.ResumeLayout(False)
        Me.PNL_Can.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_Can4.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_Can4.PerformLayout()
        Me.GBX_Tbc1_Can1_Can3.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_Can3.PerformLayout()
        Me.GBX_Tbc1_Can1_Can2.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_Can2.PerformLayout()
        Me.GBX_Tbc1_Can1_Can1.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_Can1.PerformLayout()
        Me.GBX_Tbc1_Can1_MemTransmitMess.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_MemTransmitMess.PerformLayout()
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.PerformLayout()
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.PerformLayout()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.PerformLayout()
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.PerformLayout()
        Me.GBX_Tbc1_Can1_MemReceiveMess.ResumeLayout(False)
        Me.GBX_Tbc1_Can1_MemReceiveMess.PerformLayout()
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.PerformLayout()
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.PerformLayout()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.ResumeLayout(False)
        Me.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.PerformLayout()
        Me.TBP_Main_Appl.ResumeLayout(False)
        Me.PNL_Tbc1_Appl1.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_Show.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_Show.PerformLayout()
        Me.PNL_Application_AWD.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_AWD_Input.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_AWD_Input.PerformLayout()
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.PerformLayout()
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.ResumeLayout(False)
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.PerformLayout()
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_AWD_MonitorView.PerformLayout()
        Me.GBX_Tbc1_Appl1_AWD_TablesView.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_AWD_TablesView.PerformLayout()
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.ResumeLayout(False)
        Me.GBX_Tbc1_Appl1_LoggerFilesDir.PerformLayout()
        Me.TBP_Main_Monitor.ResumeLayout(False)
        Me.PNL_Monitor_AWD.ResumeLayout(False)
        Me.PNL_Monitor_AWD.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TBP_Main_Boot.ResumeLayout(False)
        Me.PNL_Boot.ResumeLayout(False)
        Me.PNL_Boot.PerformLayout()
        Me.PNL_Boot_Current.ResumeLayout(False)
        Me.PNL_Boot_Current.PerformLayout()
        CType(Me.TRB_Boot_Sim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRB_Boot_Current, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Boot_Select.ResumeLayout(False)
        Me.PNL_Boot_Select.PerformLayout()
        Me.PNL_Boot_HScroll.ResumeLayout(False)
        Me.PNL_Boot_HScroll.PerformLayout()
        Me.SST_Main.ResumeLayout(False)
        Me.SST_Main.PerformLayout()
        Me.PNL_Awd_Monitor01_TpsB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_SpeedB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_BrakeB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_Park.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_Park.PerformLayout()
        Me.PNL_Awd_Monitor01_Foot.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_Foot.PerformLayout()
        Me.PNL_Awd_Monitor01_GBrakeB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_SlipRLB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_SlipRRB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_LockB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_GAccelB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_GLeftB.ResumeLayout(False)
        Me.PNL_Awd_Monitor01_GRightB.ResumeLayout(False)
        CType(Me.TRB_Main_Logger_PlayLogger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_RightMonitor_AWD.ResumeLayout(False)
        Me.PNL_RightMonitor_AWD.PerformLayout()
        Me.PNL_Awd_Monitor01_Uni4B.ResumeLayout(False)
        Me.PNL_Logger.ResumeLayout(False)
        Me.PNL_Logger.PerformLayout()
        Me.TSE_Main.ResumeLayout(False)
        Me.TSE_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
