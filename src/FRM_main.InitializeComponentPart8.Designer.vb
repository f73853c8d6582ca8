Partial Class FRM_main
    Inherits System.Windows.Forms.Form


    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.Location = New System.Drawing.Point(244, 299)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.TabIndex = 580
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.Location = New System.Drawing.Point(244, 273)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.TabIndex = 574
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.Location = New System.Drawing.Point(244, 247)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.TabIndex = 566
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.Location = New System.Drawing.Point(244, 221)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.TabIndex = 565
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.Location = New System.Drawing.Point(244, 195)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.TabIndex = 564
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.Location = New System.Drawing.Point(244, 351)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.TabIndex = 6
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.Location = New System.Drawing.Point(244, 169)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.TabIndex = 563
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.Location = New System.Drawing.Point(244, 117)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.TabIndex = 562
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.UseVisualStyleBackColor = True
        '
        'PNL_Tbc1_Input1_AWD
        '
        Me.PNL_Tbc1_Input1_AWD.Controls.Add(Me.Button7)
        Me.PNL_Tbc1_Input1_AWD.Controls.Add(Me.BTN_Awd_Tbc1_Input_IDList)
        Me.PNL_Tbc1_Input1_AWD.Controls.Add(Me.Button5)
        Me.PNL_Tbc1_Input1_AWD.Controls.Add(Me.Button4)
        Me.PNL_Tbc1_Input1_AWD.Location = New System.Drawing.Point(1500, 1)
        Me.PNL_Tbc1_Input1_AWD.Name = "PNL_Tbc1_Input1_AWD"
        Me.PNL_Tbc1_Input1_AWD.Size = New System.Drawing.Size(935, 569)
        Me.PNL_Tbc1_Input1_AWD.TabIndex = 32
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(645, 540)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 32
        Me.Button7.Text = "Edit"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'BTN_Awd_Tbc1_Input_IDList
        '
        Me.BTN_Awd_Tbc1_Input_IDList.Location = New System.Drawing.Point(837, 540)
        Me.BTN_Awd_Tbc1_Input_IDList.Name = "BTN_Awd_Tbc1_Input_IDList"
        Me.BTN_Awd_Tbc1_Input_IDList.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Awd_Tbc1_Input_IDList.TabIndex = 12
        Me.BTN_Awd_Tbc1_Input_IDList.Text = "Can ID List"
        Me.BTN_Awd_Tbc1_Input_IDList.UseVisualStyleBackColor = True
        Me.BTN_Awd_Tbc1_Input_IDList.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(741, 540)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "Remove"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(549, 540)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 23)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'TBP_Main_Output
        '
        Me.TBP_Main_Output.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_OutputData)
        Me.TBP_Main_Output.Controls.Add(Me.PNL_Output)
        Me.TBP_Main_Output.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Output.Name = "TBP_Main_Output"
        Me.TBP_Main_Output.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Output.TabIndex = 4
        Me.TBP_Main_Output.Text = "Output "
        Me.TBP_Main_Output.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Setup1_AWD_OutputData
        '
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label40)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label37)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label35)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label42)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label41)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label29)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label28)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label19)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label18)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label46)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label47)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label48)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label49)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Controls.Add(Me.Label51)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Location = New System.Drawing.Point(5, 8)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Name = "GBX_Tbc1_Setup1_AWD_OutputData"
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Size = New System.Drawing.Size(928, 556)
        Me.GBX_Tbc1_Setup1_AWD_OutputData.TabIndex = 35
        Me.GBX_Tbc1_Setup1_AWD_OutputData.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_OutputData.Text = "Output Data To CAN"
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.Location = New System.Drawing.Point(244, 326)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.TabIndex = 687
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 326)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(172, 13)
        Me.Label40.TabIndex = 686
        Me.Label40.Text = "Limp Mode To AWD Testing Mode"
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.Location = New System.Drawing.Point(244, 302)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.TabIndex = 685
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 302)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(173, 13)
        Me.Label37.TabIndex = 684
        Me.Label37.Text = "Park Brake To AWD Testing Mode"
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.Location = New System.Drawing.Point(448, 239)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.TabIndex = 683
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.Location = New System.Drawing.Point(448, 212)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.TabIndex = 682
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.Location = New System.Drawing.Point(448, 186)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.TabIndex = 681
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.Location = New System.Drawing.Point(448, 159)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.TabIndex = 680
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.Location = New System.Drawing.Point(448, 132)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.TabIndex = 679
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.Location = New System.Drawing.Point(448, 104)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.TabIndex = 678
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.Location = New System.Drawing.Point(448, 78)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.TabIndex = 677
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock
        '
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.Location = New System.Drawing.Point(448, 51)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.Name = "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.TabIndex = 676
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(111, 13)
        Me.Label35.TabIndex = 674
        Me.Label35.Text = "Name (min; max; step)"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Location = New System.Drawing.Point(386, 238)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.TabIndex = 673
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Location = New System.Drawing.Point(329, 238)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.TabIndex = 672
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.Location = New System.Drawing.Point(287, 238)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode.TabIndex = 671
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.Location = New System.Drawing.Point(244, 243)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.TabIndex = 670
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 243)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(98, 13)
        Me.Label42.TabIndex = 669
        Me.Label42.Text = "Limp Mode (0; 1; 1)"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Location = New System.Drawing.Point(386, 211)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.TabIndex = 668
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Location = New System.Drawing.Point(329, 211)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.TabIndex = 667
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.Location = New System.Drawing.Point(287, 211)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip.TabIndex = 666
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.Location = New System.Drawing.Point(244, 216)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.TabIndex = 665
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 216)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(140, 13)
        Me.Label41.TabIndex = 664
        Me.Label41.Text = "Rear Axis Slip (0; 100; 1) [%]"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Location = New System.Drawing.Point(386, 184)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.TabIndex = 663
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Location = New System.Drawing.Point(329, 184)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.TabIndex = 662
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.Location = New System.Drawing.Point(287, 184)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip.TabIndex = 661
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.Location = New System.Drawing.Point(244, 189)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.TabIndex = 660
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 189)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(141, 13)
        Me.Label29.TabIndex = 659
        Me.Label29.Text = "Front Axis Slip (0; 100; 1) [%]"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Location = New System.Drawing.Point(386, 157)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.TabIndex = 658
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Location = New System.Drawing.Point(329, 157)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.TabIndex = 657
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.Location = New System.Drawing.Point(287, 157)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp.TabIndex = 656
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.Location = New System.Drawing.Point(244, 162)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.TabIndex = 655
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 162)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(189, 13)
        Me.Label28.TabIndex = 654
        Me.Label28.Text = "Clutch Temperature (+20; +120; 1) [°C]"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Location = New System.Drawing.Point(386, 130)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.TabIndex = 653
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Location = New System.Drawing.Point(329, 130)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.TabIndex = 652
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.Location = New System.Drawing.Point(287, 130)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection.TabIndex = 651
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.Location = New System.Drawing.Point(244, 135)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.TabIndex = 650
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel
        '
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.AutoSize = True
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.Location = New System.Drawing.Point(10, 135)
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.Name = "LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel"
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.Size = New System.Drawing.Size(120, 13)
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.TabIndex = 649
        Me.LBL_Tbc1_Setup1_AWD_OutputDataToCan_MapSel.Text = "Map Selection (1; 16; 1)"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Location = New System.Drawing.Point(386, 103)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.TabIndex = 648
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Location = New System.Drawing.Point(329, 103)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.TabIndex = 647
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.Location = New System.Drawing.Point(287, 103)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent.TabIndex = 646
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.Location = New System.Drawing.Point(244, 108)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent"
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.TabIndex = 645
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 13)
        Me.Label19.TabIndex = 644
        Me.Label19.Text = "Coil Current (0; 6; 0,001) [A]"
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Location = New System.Drawing.Point(386, 76)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.TabIndex = 643
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps
        '
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Location = New System.Drawing.Point(329, 76)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Name = "NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps"
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.TabIndex = 642
        Me.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps
        '
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.Location = New System.Drawing.Point(287, 76)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.Name = "CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps"
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps.TabIndex = 641
        '
        'CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps
        '
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.Location = New System.Drawing.Point(244, 81)
        Me.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps.Name = "CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps"
    End Sub

End Class
