Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.TabIndex = 640
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(151, 13)
        Me.Label18.TabIndex = 639
        Me.Label18.Text = "Power On Maps (0; 100; 1) [%]"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Location = New System.Drawing.Point(386, 50)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.TabIndex = 628
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Location = New System.Drawing.Point(329, 50)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.TabIndex = 627
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.Location = New System.Drawing.Point(287, 50)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock.TabIndex = 626
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.Location = New System.Drawing.Point(244, 55)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.TabIndex = 624
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 55)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 13)
        Me.Label46.TabIndex = 623
        Me.Label46.Text = "Lock (0; 100; 1) [%]"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(389, 28)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 13)
        Me.Label47.TabIndex = 592
        Me.Label47.Text = "Stop Bit"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(330, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(44, 13)
        Me.Label48.TabIndex = 590
        Me.Label48.Text = "Start Bit"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(291, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(32, 13)
        Me.Label49.TabIndex = 588
        Me.Label49.Text = "Mess"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(231, 28)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 559
        Me.Label51.Text = "Enable"
        '
        'PNL_Output
        '
        Me.PNL_Output.Controls.Add(Me.BTN_Output_Copy)
        Me.PNL_Output.Controls.Add(Me.LVW_Output)
        Me.PNL_Output.Controls.Add(Me.BTN_Output_Edit)
        Me.PNL_Output.Controls.Add(Me.BTN_Output_CanIdList)
        Me.PNL_Output.Controls.Add(Me.BTN_Output_Remove)
        Me.PNL_Output.Controls.Add(Me.BTN_Output_Add)
        Me.PNL_Output.Location = New System.Drawing.Point(1500, 1)
        Me.PNL_Output.Name = "PNL_Output"
        Me.PNL_Output.Size = New System.Drawing.Size(936, 567)
        Me.PNL_Output.TabIndex = 34
        '
        'BTN_Output_Copy
        '
        Me.BTN_Output_Copy.Location = New System.Drawing.Point(647, 538)
        Me.BTN_Output_Copy.Name = "BTN_Output_Copy"
        Me.BTN_Output_Copy.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Output_Copy.TabIndex = 529
        Me.BTN_Output_Copy.Text = "Copy"
        Me.BTN_Output_Copy.UseVisualStyleBackColor = True
        '
        'LVW_Output
        '
        Me.LVW_Output.CheckBoxes = True
        Me.LVW_Output.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.LVW_Output.FullRowSelect = True
        Me.LVW_Output.Location = New System.Drawing.Point(7, 7)
        Me.LVW_Output.MultiSelect = False
        Me.LVW_Output.Name = "LVW_Output"
        Me.LVW_Output.Size = New System.Drawing.Size(922, 526)
        Me.LVW_Output.TabIndex = 519
        Me.LVW_Output.UseCompatibleStateImageBehavior = False
        Me.LVW_Output.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Active"
        Me.ColumnHeader1.Width = 45
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 105
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Target"
        Me.ColumnHeader3.Width = 62
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Setting"
        Me.ColumnHeader4.Width = 410
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Data Conversion"
        Me.ColumnHeader5.Width = 280
        '
        'BTN_Output_Edit
        '
        Me.BTN_Output_Edit.Location = New System.Drawing.Point(743, 538)
        Me.BTN_Output_Edit.Name = "BTN_Output_Edit"
        Me.BTN_Output_Edit.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Output_Edit.TabIndex = 36
        Me.BTN_Output_Edit.Text = "Edit"
        Me.BTN_Output_Edit.UseVisualStyleBackColor = True
        '
        'BTN_Output_CanIdList
        '
        Me.BTN_Output_CanIdList.Location = New System.Drawing.Point(7, 538)
        Me.BTN_Output_CanIdList.Name = "BTN_Output_CanIdList"
        Me.BTN_Output_CanIdList.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Output_CanIdList.TabIndex = 33
        Me.BTN_Output_CanIdList.Text = "Can ID List"
        Me.BTN_Output_CanIdList.UseVisualStyleBackColor = True
        '
        'BTN_Output_Remove
        '
        Me.BTN_Output_Remove.Location = New System.Drawing.Point(839, 538)
        Me.BTN_Output_Remove.Name = "BTN_Output_Remove"
        Me.BTN_Output_Remove.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Output_Remove.TabIndex = 34
        Me.BTN_Output_Remove.Text = "Remove"
        Me.BTN_Output_Remove.UseVisualStyleBackColor = True
        '
        'BTN_Output_Add
        '
        Me.BTN_Output_Add.Location = New System.Drawing.Point(551, 538)
        Me.BTN_Output_Add.Name = "BTN_Output_Add"
        Me.BTN_Output_Add.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Output_Add.TabIndex = 35
        Me.BTN_Output_Add.Text = "Add"
        Me.BTN_Output_Add.UseVisualStyleBackColor = True
        '
        'TBP_Main_PwrOutput
        '
        Me.TBP_Main_PwrOutput.Controls.Add(Me.PNL_PwrOutput)
        Me.TBP_Main_PwrOutput.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_PwrOutput.Name = "TBP_Main_PwrOutput"
        Me.TBP_Main_PwrOutput.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_PwrOutput.TabIndex = 10
        Me.TBP_Main_PwrOutput.Text = "PWR Output"
        Me.TBP_Main_PwrOutput.UseVisualStyleBackColor = True
        '
        'PNL_PwrOutput
        '
        Me.PNL_PwrOutput.Controls.Add(Me.BTN_PwrOutput_Copy)
        Me.PNL_PwrOutput.Controls.Add(Me.LVW_PwrOutput)
        Me.PNL_PwrOutput.Controls.Add(Me.BTN_PwrOutput_Edit)
        Me.PNL_PwrOutput.Controls.Add(Me.BTN_PwrOutput_Remove)
        Me.PNL_PwrOutput.Controls.Add(Me.BTN_PwrOutput_Add)
        Me.PNL_PwrOutput.Location = New System.Drawing.Point(1, 1)
        Me.PNL_PwrOutput.Name = "PNL_PwrOutput"
        Me.PNL_PwrOutput.Size = New System.Drawing.Size(936, 567)
        Me.PNL_PwrOutput.TabIndex = 34
        '
        'BTN_PwrOutput_Copy
        '
        Me.BTN_PwrOutput_Copy.Location = New System.Drawing.Point(647, 538)
        Me.BTN_PwrOutput_Copy.Name = "BTN_PwrOutput_Copy"
        Me.BTN_PwrOutput_Copy.Size = New System.Drawing.Size(90, 23)
        Me.BTN_PwrOutput_Copy.TabIndex = 529
        Me.BTN_PwrOutput_Copy.Text = "Copy"
        Me.BTN_PwrOutput_Copy.UseVisualStyleBackColor = True
        '
        'LVW_PwrOutput
        '
        Me.LVW_PwrOutput.CheckBoxes = True
        Me.LVW_PwrOutput.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CHR_PwrOutput_Active, Me.CHR_PwrOutput_Name, Me.CHR_PwrOutput_Target, Me.CHR_PwrOutput_Setting})
        Me.LVW_PwrOutput.FullRowSelect = True
        Me.LVW_PwrOutput.Location = New System.Drawing.Point(7, 7)
        Me.LVW_PwrOutput.MultiSelect = False
        Me.LVW_PwrOutput.Name = "LVW_PwrOutput"
        Me.LVW_PwrOutput.Size = New System.Drawing.Size(922, 526)
        Me.LVW_PwrOutput.TabIndex = 519
        Me.LVW_PwrOutput.UseCompatibleStateImageBehavior = False
        Me.LVW_PwrOutput.View = System.Windows.Forms.View.Details
        '
        'CHR_PwrOutput_Active
        '
        Me.CHR_PwrOutput_Active.Text = "Active"
        Me.CHR_PwrOutput_Active.Width = 45
        '
        'CHR_PwrOutput_Name
        '
        Me.CHR_PwrOutput_Name.Text = "Name"
        Me.CHR_PwrOutput_Name.Width = 105
        '
        'CHR_PwrOutput_Target
        '
        Me.CHR_PwrOutput_Target.Text = "Target"
        Me.CHR_PwrOutput_Target.Width = 62
        '
        'CHR_PwrOutput_Setting
        '
        Me.CHR_PwrOutput_Setting.Text = "Setting"
        Me.CHR_PwrOutput_Setting.Width = 690
        '
        'BTN_PwrOutput_Edit
        '
        Me.BTN_PwrOutput_Edit.Location = New System.Drawing.Point(743, 538)
        Me.BTN_PwrOutput_Edit.Name = "BTN_PwrOutput_Edit"
        Me.BTN_PwrOutput_Edit.Size = New System.Drawing.Size(90, 23)
        Me.BTN_PwrOutput_Edit.TabIndex = 36
        Me.BTN_PwrOutput_Edit.Text = "Edit"
        Me.BTN_PwrOutput_Edit.UseVisualStyleBackColor = True
        '
        'BTN_PwrOutput_Remove
        '
        Me.BTN_PwrOutput_Remove.Location = New System.Drawing.Point(839, 538)
        Me.BTN_PwrOutput_Remove.Name = "BTN_PwrOutput_Remove"
        Me.BTN_PwrOutput_Remove.Size = New System.Drawing.Size(90, 23)
        Me.BTN_PwrOutput_Remove.TabIndex = 34
        Me.BTN_PwrOutput_Remove.Text = "Remove"
        Me.BTN_PwrOutput_Remove.UseVisualStyleBackColor = True
        '
        'BTN_PwrOutput_Add
        '
        Me.BTN_PwrOutput_Add.Location = New System.Drawing.Point(551, 538)
        Me.BTN_PwrOutput_Add.Name = "BTN_PwrOutput_Add"
        Me.BTN_PwrOutput_Add.Size = New System.Drawing.Size(90, 23)
        Me.BTN_PwrOutput_Add.TabIndex = 35
        Me.BTN_PwrOutput_Add.Text = "Add"
        Me.BTN_PwrOutput_Add.UseVisualStyleBackColor = True
        '
        'TBP_Main_Can
        '
        Me.TBP_Main_Can.Controls.Add(Me.PNL_Can)
        Me.TBP_Main_Can.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Can.Name = "TBP_Main_Can"
        Me.TBP_Main_Can.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Can.TabIndex = 5
        Me.TBP_Main_Can.Text = " CAN"
        Me.TBP_Main_Can.UseVisualStyleBackColor = True
        '
        'PNL_Can
        '
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_Can4)
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_Can3)
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_Can2)
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_Can1)
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_MemTransmitMess)
        Me.PNL_Can.Controls.Add(Me.GBX_Tbc1_Can1_MemReceiveMess)
        Me.PNL_Can.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Can.Name = "PNL_Can"
        Me.PNL_Can.Size = New System.Drawing.Size(936, 568)
        Me.PNL_Can.TabIndex = 0
        '
        'GBX_Tbc1_Can1_Can4
        '
        Me.GBX_Tbc1_Can1_Can4.Controls.Add(Me.BTN_Tbc1_Can1_Can4_IDT)
        Me.GBX_Tbc1_Can1_Can4.Controls.Add(Me.CMB_Tbc1_Can1_Can4_Speed)
        Me.GBX_Tbc1_Can1_Can4.Controls.Add(Me.LBL_Tbc1_Can1_Can4_Speed)
        Me.GBX_Tbc1_Can1_Can4.Controls.Add(Me.CBX_Tbc1_Can1_Can4_Active)
        Me.GBX_Tbc1_Can1_Can4.Location = New System.Drawing.Point(701, 8)
        Me.GBX_Tbc1_Can1_Can4.Name = "GBX_Tbc1_Can1_Can4"
        Me.GBX_Tbc1_Can1_Can4.Size = New System.Drawing.Size(229, 50)
        Me.GBX_Tbc1_Can1_Can4.TabIndex = 16
        Me.GBX_Tbc1_Can1_Can4.TabStop = False
        Me.GBX_Tbc1_Can1_Can4.Text = "CAN4"
        '
        'BTN_Tbc1_Can1_Can4_IDT
        '
        Me.BTN_Tbc1_Can1_Can4_IDT.Enabled = False
        Me.BTN_Tbc1_Can1_Can4_IDT.Location = New System.Drawing.Point(183, 17)
        Me.BTN_Tbc1_Can1_Can4_IDT.Name = "BTN_Tbc1_Can1_Can4_IDT"
        Me.BTN_Tbc1_Can1_Can4_IDT.Size = New System.Drawing.Size(33, 23)
        Me.BTN_Tbc1_Can1_Can4_IDT.TabIndex = 88
        Me.BTN_Tbc1_Can1_Can4_IDT.Text = "IDT"
        Me.BTN_Tbc1_Can1_Can4_IDT.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Can1_Can4_Speed
        '
        Me.CMB_Tbc1_Can1_Can4_Speed.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_Can4_Speed.Items.AddRange(New Object() {"1 Mbit", "500 kBit", "250 kBit", "200kBit", "125 kBit", "100 kBit"})
        Me.CMB_Tbc1_Can1_Can4_Speed.Location = New System.Drawing.Point(69, 17)
        Me.CMB_Tbc1_Can1_Can4_Speed.Name = "CMB_Tbc1_Can1_Can4_Speed"
        Me.CMB_Tbc1_Can1_Can4_Speed.Size = New System.Drawing.Size(68, 21)
        Me.CMB_Tbc1_Can1_Can4_Speed.TabIndex = 7
        '
        'LBL_Tbc1_Can1_Can4_Speed
        '
        Me.LBL_Tbc1_Can1_Can4_Speed.AutoSize = True
        Me.LBL_Tbc1_Can1_Can4_Speed.Location = New System.Drawing.Point(140, 22)
        Me.LBL_Tbc1_Can1_Can4_Speed.Name = "LBL_Tbc1_Can1_Can4_Speed"
        Me.LBL_Tbc1_Can1_Can4_Speed.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Tbc1_Can1_Can4_Speed.TabIndex = 8
        Me.LBL_Tbc1_Can1_Can4_Speed.Text = "Speed"
        Me.LBL_Tbc1_Can1_Can4_Speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBX_Tbc1_Can1_Can4_Active
        '
        Me.CBX_Tbc1_Can1_Can4_Active.AutoSize = True
        Me.CBX_Tbc1_Can1_Can4_Active.Location = New System.Drawing.Point(10, 21)
        Me.CBX_Tbc1_Can1_Can4_Active.Name = "CBX_Tbc1_Can1_Can4_Active"
        Me.CBX_Tbc1_Can1_Can4_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Can1_Can4_Active.TabIndex = 6
        Me.CBX_Tbc1_Can1_Can4_Active.Text = "Active"
        Me.CBX_Tbc1_Can1_Can4_Active.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Can1_Can3
        '
        Me.GBX_Tbc1_Can1_Can3.Controls.Add(Me.BTN_Tbc1_Can1_Can3_IDT)
        Me.GBX_Tbc1_Can1_Can3.Controls.Add(Me.CMB_Tbc1_Can1_Can3_Speed)
        Me.GBX_Tbc1_Can1_Can3.Controls.Add(Me.LBL_Tbc1_Can1_Can3_Speed)
        Me.GBX_Tbc1_Can1_Can3.Controls.Add(Me.CBX_Tbc1_Can1_Can3_Active)
        Me.GBX_Tbc1_Can1_Can3.Location = New System.Drawing.Point(469, 8)
        Me.GBX_Tbc1_Can1_Can3.Name = "GBX_Tbc1_Can1_Can3"
        Me.GBX_Tbc1_Can1_Can3.Size = New System.Drawing.Size(226, 50)
        Me.GBX_Tbc1_Can1_Can3.TabIndex = 15
        Me.GBX_Tbc1_Can1_Can3.TabStop = False
        Me.GBX_Tbc1_Can1_Can3.Text = "CAN3"
        '
        'BTN_Tbc1_Can1_Can3_IDT
        '
        Me.BTN_Tbc1_Can1_Can3_IDT.Enabled = False
        Me.BTN_Tbc1_Can1_Can3_IDT.Location = New System.Drawing.Point(183, 17)
        Me.BTN_Tbc1_Can1_Can3_IDT.Name = "BTN_Tbc1_Can1_Can3_IDT"
        Me.BTN_Tbc1_Can1_Can3_IDT.Size = New System.Drawing.Size(33, 23)
        Me.BTN_Tbc1_Can1_Can3_IDT.TabIndex = 88
        Me.BTN_Tbc1_Can1_Can3_IDT.Text = "IDT"
        Me.BTN_Tbc1_Can1_Can3_IDT.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Can1_Can3_Speed
        '
        Me.CMB_Tbc1_Can1_Can3_Speed.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_Can3_Speed.Items.AddRange(New Object() {"1 Mbit", "500 kBit", "250 kBit", "200kBit", "125 kBit", "100 kBit"})
        Me.CMB_Tbc1_Can1_Can3_Speed.Location = New System.Drawing.Point(69, 17)
        Me.CMB_Tbc1_Can1_Can3_Speed.Name = "CMB_Tbc1_Can1_Can3_Speed"
        Me.CMB_Tbc1_Can1_Can3_Speed.Size = New System.Drawing.Size(68, 21)
        Me.CMB_Tbc1_Can1_Can3_Speed.TabIndex = 7
        '
        'LBL_Tbc1_Can1_Can3_Speed
        '
        Me.LBL_Tbc1_Can1_Can3_Speed.AutoSize = True
        Me.LBL_Tbc1_Can1_Can3_Speed.Location = New System.Drawing.Point(140, 22)
        Me.LBL_Tbc1_Can1_Can3_Speed.Name = "LBL_Tbc1_Can1_Can3_Speed"
        Me.LBL_Tbc1_Can1_Can3_Speed.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Tbc1_Can1_Can3_Speed.TabIndex = 8
        Me.LBL_Tbc1_Can1_Can3_Speed.Text = "Speed"
        Me.LBL_Tbc1_Can1_Can3_Speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBX_Tbc1_Can1_Can3_Active
        '
        Me.CBX_Tbc1_Can1_Can3_Active.AutoSize = True
        Me.CBX_Tbc1_Can1_Can3_Active.Location = New System.Drawing.Point(10, 21)
        Me.CBX_Tbc1_Can1_Can3_Active.Name = "CBX_Tbc1_Can1_Can3_Active"
        Me.CBX_Tbc1_Can1_Can3_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Can1_Can3_Active.TabIndex = 6
        Me.CBX_Tbc1_Can1_Can3_Active.Text = "Active"
        Me.CBX_Tbc1_Can1_Can3_Active.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Can1_Can2
        '
        Me.GBX_Tbc1_Can1_Can2.Controls.Add(Me.BTN_Tbc1_Can1_Can2_IDT)
        Me.GBX_Tbc1_Can1_Can2.Controls.Add(Me.CMB_Tbc1_Can1_Can2_Speed)
        Me.GBX_Tbc1_Can1_Can2.Controls.Add(Me.LBL_Tbc1_Can1_Can2_Speed)
        Me.GBX_Tbc1_Can1_Can2.Controls.Add(Me.CBX_Tbc1_Can1_Can2_Active)
        Me.GBX_Tbc1_Can1_Can2.Location = New System.Drawing.Point(237, 8)
        Me.GBX_Tbc1_Can1_Can2.Name = "GBX_Tbc1_Can1_Can2"
        Me.GBX_Tbc1_Can1_Can2.Size = New System.Drawing.Size(226, 50)
        Me.GBX_Tbc1_Can1_Can2.TabIndex = 14
        Me.GBX_Tbc1_Can1_Can2.TabStop = False
        Me.GBX_Tbc1_Can1_Can2.Text = "CAN2"
        '
        'BTN_Tbc1_Can1_Can2_IDT
        '
        Me.BTN_Tbc1_Can1_Can2_IDT.Enabled = False
        Me.BTN_Tbc1_Can1_Can2_IDT.Location = New System.Drawing.Point(183, 17)
        Me.BTN_Tbc1_Can1_Can2_IDT.Name = "BTN_Tbc1_Can1_Can2_IDT"
        Me.BTN_Tbc1_Can1_Can2_IDT.Size = New System.Drawing.Size(33, 23)
        Me.BTN_Tbc1_Can1_Can2_IDT.TabIndex = 88
        Me.BTN_Tbc1_Can1_Can2_IDT.Text = "IDT"
        Me.BTN_Tbc1_Can1_Can2_IDT.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Can1_Can2_Speed
        '
        Me.CMB_Tbc1_Can1_Can2_Speed.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_Can2_Speed.Items.AddRange(New Object() {"1 Mbit", "500 kBit", "250 kBit", "200kBit", "125 kBit", "100 kBit"})
        Me.CMB_Tbc1_Can1_Can2_Speed.Location = New System.Drawing.Point(69, 17)
        Me.CMB_Tbc1_Can1_Can2_Speed.Name = "CMB_Tbc1_Can1_Can2_Speed"
        Me.CMB_Tbc1_Can1_Can2_Speed.Size = New System.Drawing.Size(68, 21)
        Me.CMB_Tbc1_Can1_Can2_Speed.TabIndex = 7
        '
        'LBL_Tbc1_Can1_Can2_Speed
        '
        Me.LBL_Tbc1_Can1_Can2_Speed.AutoSize = True
        Me.LBL_Tbc1_Can1_Can2_Speed.Location = New System.Drawing.Point(140, 22)
        Me.LBL_Tbc1_Can1_Can2_Speed.Name = "LBL_Tbc1_Can1_Can2_Speed"
        Me.LBL_Tbc1_Can1_Can2_Speed.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Tbc1_Can1_Can2_Speed.TabIndex = 8
        Me.LBL_Tbc1_Can1_Can2_Speed.Text = "Speed"
        Me.LBL_Tbc1_Can1_Can2_Speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBX_Tbc1_Can1_Can2_Active
        '
        Me.CBX_Tbc1_Can1_Can2_Active.AutoSize = True
        Me.CBX_Tbc1_Can1_Can2_Active.Location = New System.Drawing.Point(10, 21)
        Me.CBX_Tbc1_Can1_Can2_Active.Name = "CBX_Tbc1_Can1_Can2_Active"
        Me.CBX_Tbc1_Can1_Can2_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Can1_Can2_Active.TabIndex = 6
        Me.CBX_Tbc1_Can1_Can2_Active.Text = "Active"
        Me.CBX_Tbc1_Can1_Can2_Active.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Can1_Can1
        '
        Me.GBX_Tbc1_Can1_Can1.Controls.Add(Me.BTN_Tbc1_Can1_Can1_IDT)
        Me.GBX_Tbc1_Can1_Can1.Controls.Add(Me.CMB_Tbc1_Can1_Can1_Speed)
        Me.GBX_Tbc1_Can1_Can1.Controls.Add(Me.LBL_Tbc1_Can1_Can1_Speed)
        Me.GBX_Tbc1_Can1_Can1.Controls.Add(Me.CBX_Tbc1_Can1_Can1_Active)
        Me.GBX_Tbc1_Can1_Can1.Location = New System.Drawing.Point(5, 8)
        Me.GBX_Tbc1_Can1_Can1.Name = "GBX_Tbc1_Can1_Can1"
        Me.GBX_Tbc1_Can1_Can1.Size = New System.Drawing.Size(226, 50)
        Me.GBX_Tbc1_Can1_Can1.TabIndex = 11
        Me.GBX_Tbc1_Can1_Can1.TabStop = False
        Me.GBX_Tbc1_Can1_Can1.Text = "CAN1"
        '
        'BTN_Tbc1_Can1_Can1_IDT
        '
        Me.BTN_Tbc1_Can1_Can1_IDT.Enabled = False
        Me.BTN_Tbc1_Can1_Can1_IDT.Location = New System.Drawing.Point(183, 17)
        Me.BTN_Tbc1_Can1_Can1_IDT.Name = "BTN_Tbc1_Can1_Can1_IDT"
        Me.BTN_Tbc1_Can1_Can1_IDT.Size = New System.Drawing.Size(33, 23)
        Me.BTN_Tbc1_Can1_Can1_IDT.TabIndex = 88
        Me.BTN_Tbc1_Can1_Can1_IDT.Text = "IDT"
        Me.BTN_Tbc1_Can1_Can1_IDT.UseVisualStyleBackColor = True
        Me.BTN_Tbc1_Can1_Can1_IDT.Visible = False
        '
        'CMB_Tbc1_Can1_Can1_Speed
        '
        Me.CMB_Tbc1_Can1_Can1_Speed.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_Can1_Speed.Items.AddRange(New Object() {"1 Mbit", "500 kBit", "250 kBit", "200kBit", "125 kBit", "100 kBit"})
        Me.CMB_Tbc1_Can1_Can1_Speed.Location = New System.Drawing.Point(69, 17)
        Me.CMB_Tbc1_Can1_Can1_Speed.Name = "CMB_Tbc1_Can1_Can1_Speed"
        Me.CMB_Tbc1_Can1_Can1_Speed.Size = New System.Drawing.Size(68, 21)
        Me.CMB_Tbc1_Can1_Can1_Speed.TabIndex = 7
        '
        'LBL_Tbc1_Can1_Can1_Speed
        '
        Me.LBL_Tbc1_Can1_Can1_Speed.AutoSize = True
        Me.LBL_Tbc1_Can1_Can1_Speed.Location = New System.Drawing.Point(140, 22)
        Me.LBL_Tbc1_Can1_Can1_Speed.Name = "LBL_Tbc1_Can1_Can1_Speed"
        Me.LBL_Tbc1_Can1_Can1_Speed.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Tbc1_Can1_Can1_Speed.TabIndex = 8
        Me.LBL_Tbc1_Can1_Can1_Speed.Text = "Speed"
        Me.LBL_Tbc1_Can1_Can1_Speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBX_Tbc1_Can1_Can1_Active
        '
        Me.CBX_Tbc1_Can1_Can1_Active.AutoSize = True
        Me.CBX_Tbc1_Can1_Can1_Active.Location = New System.Drawing.Point(10, 21)
        Me.CBX_Tbc1_Can1_Can1_Active.Name = "CBX_Tbc1_Can1_Can1_Active"
        Me.CBX_Tbc1_Can1_Can1_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Can1_Can1_Active.TabIndex = 6
        Me.CBX_Tbc1_Can1_Can1_Active.Text = "Active"
        Me.CBX_Tbc1_Can1_Can1_Active.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Can1_MemTransmitMess
        '
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Label15)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Delay)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Panel6)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Label10)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Label14)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Label1)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.Panel5)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Active)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_Page1)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_Page)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Freq)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Can)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Ext)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_Length)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_ID)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Location = New System.Drawing.Point(369, 64)
        Me.GBX_Tbc1_Can1_MemTransmitMess.Name = "GBX_Tbc1_Can1_MemTransmitMess"
        Me.GBX_Tbc1_Can1_MemTransmitMess.Size = New System.Drawing.Size(563, 499)
        Me.GBX_Tbc1_Can1_MemTransmitMess.TabIndex = 10
        Me.GBX_Tbc1_Can1_MemTransmitMess.TabStop = False
        Me.GBX_Tbc1_Can1_MemTransmitMess.Text = "Memory Transmit Message"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(509, 481)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 224
        Me.Label15.Text = "Offline"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Delay
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.Location = New System.Drawing.Point(319, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.Name = "LBL_Tbc1_Can1_MemTransmitMess_Delay"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.Size = New System.Drawing.Size(34, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.TabIndex = 462
        Me.LBL_Tbc1_Can1_MemTransmitMess_Delay.Text = "Delay"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(494, 481)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(12, 12)
        Me.Panel6.TabIndex = 223
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(389, 474)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 461
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(509, 465)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 222
        Me.Label14.Text = "Online"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(440, 475)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 460
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Lime
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(494, 465)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(12, 12)
        Me.Panel5.TabIndex = 221
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Active
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.Location = New System.Drawing.Point(515, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.Name = "LBL_Tbc1_Can1_MemTransmitMess_Active"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.Size = New System.Drawing.Size(37, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.TabIndex = 213
        Me.LBL_Tbc1_Can1_MemTransmitMess_Active.Text = "Active"
        '
        'PNL_Tbc1_Can1_MemTransmitMess_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemTransmitMess_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Location = New System.Drawing.Point(3, 38)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Size = New System.Drawing.Size(546, 425)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.TabIndex = 203
        '
        'PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Location = New System.Drawing.Point(414, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Size = New System.Drawing.Size(95, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.TabIndex = 263
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.Location = New System.Drawing.Point(3, 393)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.TabIndex = 15
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.Location = New System.Drawing.Point(3, 367)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.TabIndex = 14
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.Location = New System.Drawing.Point(3, 341)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.TabIndex = 13
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.Location = New System.Drawing.Point(3, 315)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.TabIndex = 12
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.Location = New System.Drawing.Point(3, 289)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.TabIndex = 11
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.Location = New System.Drawing.Point(3, 263)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.TabIndex = 10
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.Location = New System.Drawing.Point(3, 237)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.TabIndex = 9
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.Location = New System.Drawing.Point(3, 211)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.TabIndex = 8
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.Location = New System.Drawing.Point(3, 185)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.TabIndex = 7
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.Location = New System.Drawing.Point(3, 159)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.TabIndex = 6
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.Visible = False
    End Sub

End Class
