Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.TabIndex = 606
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.Location = New System.Drawing.Point(431, 158)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL.TabIndex = 605
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Location = New System.Drawing.Point(530, 132)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.TabIndex = 604
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Location = New System.Drawing.Point(473, 132)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.TabIndex = 603
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.Location = New System.Drawing.Point(404, 266)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.TabIndex = 554
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.Location = New System.Drawing.Point(431, 132)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle.TabIndex = 602
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Location = New System.Drawing.Point(530, 106)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.TabIndex = 601
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Location = New System.Drawing.Point(473, 106)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.TabIndex = 600
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.Location = New System.Drawing.Point(431, 106)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat.TabIndex = 599
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Location = New System.Drawing.Point(149, 184)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.TabIndex = 570
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Location = New System.Drawing.Point(530, 80)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.TabIndex = 598
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.Location = New System.Drawing.Point(277, 184)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.TabIndex = 572
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Location = New System.Drawing.Point(473, 80)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.TabIndex = 597
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Location = New System.Drawing.Point(213, 184)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.TabIndex = 571
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.Location = New System.Drawing.Point(431, 80)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong.TabIndex = 596
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.Location = New System.Drawing.Point(404, 188)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.TabIndex = 573
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Location = New System.Drawing.Point(530, 28)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.TabIndex = 595
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Location = New System.Drawing.Point(473, 28)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.TabIndex = 594
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.Location = New System.Drawing.Point(431, 28)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower.TabIndex = 593
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Location = New System.Drawing.Point(149, 210)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.TabIndex = 576
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.Location = New System.Drawing.Point(277, 210)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.TabIndex = 578
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Location = New System.Drawing.Point(530, 2)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.TabIndex = 591
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Location = New System.Drawing.Point(213, 210)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.TabIndex = 577
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.Location = New System.Drawing.Point(404, 214)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.TabIndex = 579
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Location = New System.Drawing.Point(473, 2)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.TabIndex = 589
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.Location = New System.Drawing.Point(431, 3)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps.TabIndex = 587
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Location = New System.Drawing.Point(149, 236)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.TabIndex = 582
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.Location = New System.Drawing.Point(277, 236)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.TabIndex = 584
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.Location = New System.Drawing.Point(404, 240)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.TabIndex = 585
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR.UseVisualStyleBackColor = True
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Location = New System.Drawing.Point(213, 236)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.TabIndex = 583
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Location = New System.Drawing.Point(496, 64)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.TabIndex = 630
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.Location = New System.Drawing.Point(560, 64)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.TabIndex = 631
        NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Location = New System.Drawing.Point(432, 64)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Size = New System.Drawing.Size(56, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.TabIndex = 629
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Location = New System.Drawing.Point(813, 64)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.TabIndex = 628
        NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector
        '
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Location = New System.Drawing.Point(756, 64)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Name = "NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector"
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Size = New System.Drawing.Size(51, 20)
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.TabIndex = 627
        NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector
        '
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.FormattingEnabled = True
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Location = New System.Drawing.Point(714, 64)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector"
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Size = New System.Drawing.Size(37, 21)
        CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.TabIndex = 626
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.Location = New System.Drawing.Point(687, 68)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.TabIndex = 625
        CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.Location = New System.Drawing.Point(244, 68)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.TabIndex = 624
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel
        '
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Location = New System.Drawing.Point(10, 68)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Name = "LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel"
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Size = New System.Drawing.Size(115, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.TabIndex = 623
        LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Text = "Map Selector (1; 15; 1)"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(816, 37)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(44, 13)
        Label39.TabIndex = 592
        Label39.Text = "Stop Bit"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(757, 37)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(44, 13)
        Label38.TabIndex = 590
        Label38.Text = "Start Bit"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(718, 37)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(32, 13)
        Label21.TabIndex = 588
        Label21.Text = "Mess"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(680, 37)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(26, 13)
        Label8.TabIndex = 560
        Label8.Text = "Can"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(231, 37)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 13)
        Label2.TabIndex = 559
        Label2.Text = "Enable"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(569, 37)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(35, 13)
        Label25.TabIndex = 7
        Label25.Text = "Offset"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(503, 37)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(40, 13)
        Label24.TabIndex = 6
        Label24.Text = "Divider"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(436, 37)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(48, 13)
        Label23.TabIndex = 5
        Label23.Text = "Multiplier"
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConv_Tps
        '
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.Location = New System.Drawing.Point(10, 92)
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.Name = "LBL_Tbc1_Setup1_AWD_InputDataConv_Tps"
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.Size = New System.Drawing.Size(96, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.TabIndex = 8
        LBL_Tbc1_Setup1_AWD_InputDataConv_Tps.Text = "TPS (0; 100, 1) [%]"
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR
        '
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Location = New System.Drawing.Point(10, 324)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Name = "LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR"
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Size = New System.Drawing.Size(157, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.TabIndex = 581
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Text = "Speed RR (0; 511; 0.01) [km/h]"
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL
        '
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Location = New System.Drawing.Point(10, 298)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Name = "LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL"
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Size = New System.Drawing.Size(155, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.TabIndex = 575
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Text = "Speed RL (0; 511; 0.01) [km/h]"
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR
        '
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Location = New System.Drawing.Point(10, 272)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Name = "LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR"
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Size = New System.Drawing.Size(155, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.TabIndex = 569
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Text = "Speed FR (0; 511; 0.01) [km/h]"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(11, 350)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(98, 13)
        Label16.TabIndex = 567
        Label16.Text = "Foot Brake (0; 1; 1)"
        '
        'LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL
        '
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.AutoSize = True
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Location = New System.Drawing.Point(10, 246)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Name = "LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL"
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Size = New System.Drawing.Size(153, 13)
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.TabIndex = 537
        LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Text = "Speed FL (0; 511; 0.01) [km/h]"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(10, 142)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(189, 13)
        Label9.TabIndex = 632
        Label9.Text = "Clutch Temperature (+20; +120; 1) [°C]"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(10, 220)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(120, 13)
        Label33.TabIndex = 15
        Label33.Text = "St Angle (-32; +32; 1) [°]"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(10, 168)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(147, 13)
        Label32.TabIndex = 14
        Label32.Text = "G Longitudinal (-100; +100; 1)"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(10, 194)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(122, 13)
        Label31.TabIndex = 13
        Label31.Text = "G Lateral (-100; +100; 1)"
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Location = New System.Drawing.Point(244, 143)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.TabIndex = 637
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(10, 116)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(136, 13)
        Label30.TabIndex = 12
        Label30.Text = "Brake Power (0; 100; 1) [%]"
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.Location = New System.Drawing.Point(244, 93)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.TabIndex = 561
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.AutoSize = True
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.Location = New System.Drawing.Point(244, 325)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR"
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.TabIndex = 586
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL
        '
        CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.AutoSize = True

    End Sub
End Class
