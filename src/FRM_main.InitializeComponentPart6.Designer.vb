Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.Location = New System.Drawing.Point(3, 28)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower.TabIndex = 642
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.Location = New System.Drawing.Point(3, 3)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps.TabIndex = 641
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Location = New System.Drawing.Point(530, 54)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.TabIndex = 640
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Location = New System.Drawing.Point(149, 4)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.TabIndex = 1
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Location = New System.Drawing.Point(473, 54)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.TabIndex = 639
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.Location = New System.Drawing.Point(431, 54)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp.TabIndex = 638
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.Location = New System.Drawing.Point(277, 4)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.TabIndex = 3
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Location = New System.Drawing.Point(213, 4)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.TabIndex = 2
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.Location = New System.Drawing.Point(404, 58)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.TabIndex = 636
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Location = New System.Drawing.Point(213, 54)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.TabIndex = 634
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.Location = New System.Drawing.Point(277, 54)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.TabIndex = 635
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Location = New System.Drawing.Point(149, 54)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.TabIndex = 633
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Location = New System.Drawing.Point(149, 28)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.TabIndex = 538
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.Location = New System.Drawing.Point(277, 28)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.TabIndex = 540
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Location = New System.Drawing.Point(213, 28)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.TabIndex = 539
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Location = New System.Drawing.Point(149, 80)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.TabIndex = 541
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.Location = New System.Drawing.Point(277, 80)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.TabIndex = 543
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Location = New System.Drawing.Point(213, 80)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.TabIndex = 542
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Location = New System.Drawing.Point(149, 106)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.TabIndex = 544
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.Location = New System.Drawing.Point(277, 106)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.TabIndex = 546
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Location = New System.Drawing.Point(213, 106)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.TabIndex = 545
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Location = New System.Drawing.Point(149, 132)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.TabIndex = 547
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.Location = New System.Drawing.Point(277, 132)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.TabIndex = 549
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Location = New System.Drawing.Point(213, 132)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.TabIndex = 548
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Location = New System.Drawing.Point(530, 262)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.TabIndex = 619
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Location = New System.Drawing.Point(149, 158)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.TabIndex = 550
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Location = New System.Drawing.Point(473, 262)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.TabIndex = 618
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.Location = New System.Drawing.Point(277, 158)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.TabIndex = 552
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.Location = New System.Drawing.Point(431, 262)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake.TabIndex = 617
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Location = New System.Drawing.Point(213, 158)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Size = New System.Drawing.Size(56, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.TabIndex = 551
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Location = New System.Drawing.Point(530, 236)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.TabIndex = 616
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.Location = New System.Drawing.Point(404, 7)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.TabIndex = 553
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Location = New System.Drawing.Point(473, 236)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.TabIndex = 615
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.Location = New System.Drawing.Point(404, 32)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.TabIndex = 554
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.Location = New System.Drawing.Point(431, 236)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR.TabIndex = 614
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.Location = New System.Drawing.Point(404, 84)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.TabIndex = 555
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Location = New System.Drawing.Point(530, 210)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.TabIndex = 613
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.Location = New System.Drawing.Point(404, 110)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.TabIndex = 556
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Location = New System.Drawing.Point(473, 210)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.TabIndex = 612
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.Location = New System.Drawing.Point(404, 136)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.TabIndex = 557
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.Location = New System.Drawing.Point(431, 210)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL.TabIndex = 611
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.Location = New System.Drawing.Point(404, 162)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.TabIndex = 558
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Location = New System.Drawing.Point(530, 184)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.TabIndex = 610
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Location = New System.Drawing.Point(473, 184)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.TabIndex = 609
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.Location = New System.Drawing.Point(431, 184)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR.TabIndex = 608
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.Location = New System.Drawing.Point(350, 264)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.TabIndex = 5
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Location = New System.Drawing.Point(530, 158)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL"
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Size = New System.Drawing.Size(51, 20)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.TabIndex = 607
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL
        '
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Location = New System.Drawing.Point(473, 158)
        Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
    End Sub

End Class
