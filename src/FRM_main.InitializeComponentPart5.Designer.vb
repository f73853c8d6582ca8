Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake
        '
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Name = "PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake"
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Size = New System.Drawing.Size(918, 27)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.TabIndex = 632
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.Location = New System.Drawing.Point(868, 2)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.TabIndex = 662
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.Location = New System.Drawing.Point(629, 7)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.TabIndex = 3
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.Location = New System.Drawing.Point(240, 6)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.TabIndex = 4
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.Location = New System.Drawing.Point(683, 7)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.TabIndex = 555
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 568
        Me.Label17.Text = "Park Brake (0; 1; 1)"
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Location = New System.Drawing.Point(710, 3)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.TabIndex = 620
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Location = New System.Drawing.Point(752, 3)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.TabIndex = 621
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Location = New System.Drawing.Point(809, 3)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.TabIndex = 622
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PNL_Tbc1_Setup1_AWD_InputDataConversion
        '
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Location = New System.Drawing.Point(283, 86)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Name = "PNL_Tbc1_Setup1_AWD_InputDataConversion"
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.Size = New System.Drawing.Size(639, 286)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion.TabIndex = 203
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.Location = New System.Drawing.Point(350, 58)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.TabIndex = 682
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.Location = New System.Drawing.Point(350, 7)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.TabIndex = 672
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.Location = New System.Drawing.Point(350, 32)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.TabIndex = 674
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.Location = New System.Drawing.Point(350, 84)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.TabIndex = 675
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.Location = New System.Drawing.Point(350, 110)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.TabIndex = 676
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.Location = New System.Drawing.Point(350, 136)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.TabIndex = 677
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.Location = New System.Drawing.Point(350, 162)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.TabIndex = 678
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.Location = New System.Drawing.Point(350, 188)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.TabIndex = 679
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.Location = New System.Drawing.Point(350, 214)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.TabIndex = 680
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.Location = New System.Drawing.Point(350, 240)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.TabIndex = 681
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.Location = New System.Drawing.Point(112, 240)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.TabIndex = 671
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.Location = New System.Drawing.Point(112, 214)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.TabIndex = 670
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.Location = New System.Drawing.Point(112, 188)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.TabIndex = 669
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.Location = New System.Drawing.Point(112, 162)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.TabIndex = 668
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.Location = New System.Drawing.Point(112, 136)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.TabIndex = 667
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.Location = New System.Drawing.Point(112, 110)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.TabIndex = 666
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.Location = New System.Drawing.Point(112, 84)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.TabIndex = 665
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.Location = New System.Drawing.Point(112, 58)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.TabIndex = 664
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.Location = New System.Drawing.Point(112, 32)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.TabIndex = 663
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.Location = New System.Drawing.Point(112, 7)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.TabIndex = 662
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.Location = New System.Drawing.Point(589, 261)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.TabIndex = 661
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.Location = New System.Drawing.Point(589, 235)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.TabIndex = 660
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.Location = New System.Drawing.Point(589, 209)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.TabIndex = 659
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.Location = New System.Drawing.Point(589, 183)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.TabIndex = 658
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.Location = New System.Drawing.Point(589, 157)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.TabIndex = 657
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.Location = New System.Drawing.Point(589, 131)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.TabIndex = 656
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.Location = New System.Drawing.Point(589, 105)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.TabIndex = 655
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.Location = New System.Drawing.Point(589, 79)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.TabIndex = 654
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.Location = New System.Drawing.Point(589, 52)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.TabIndex = 653
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.Location = New System.Drawing.Point(589, 27)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.TabIndex = 652
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.UseVisualStyleBackColor = True
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.Location = New System.Drawing.Point(589, 2)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.TabIndex = 651
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.Location = New System.Drawing.Point(3, 235)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR.TabIndex = 650
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.Location = New System.Drawing.Point(3, 210)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL.TabIndex = 649
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.Location = New System.Drawing.Point(3, 185)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR.TabIndex = 648
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.Location = New System.Drawing.Point(3, 158)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL.TabIndex = 647
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.Location = New System.Drawing.Point(3, 132)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle.TabIndex = 646
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.Location = New System.Drawing.Point(3, 106)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat.TabIndex = 645
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.Location = New System.Drawing.Point(3, 79)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong.TabIndex = 644
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.Location = New System.Drawing.Point(3, 54)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp.TabIndex = 643
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.Items.AddRange(New Object() {"Unsigned", "Signed"})
    End Sub
End Class
