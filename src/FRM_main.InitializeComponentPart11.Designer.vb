Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_05
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.Location = New System.Drawing.Point(4, 133)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_05"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.TabIndex = 5
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_04
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.Location = New System.Drawing.Point(4, 107)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_04"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04.TabIndex = 4
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_03
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.Location = New System.Drawing.Point(4, 81)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_03"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03.TabIndex = 3
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_02
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.Location = New System.Drawing.Point(4, 55)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_02"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02.TabIndex = 2
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_01
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.Location = New System.Drawing.Point(4, 29)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_01"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01.TabIndex = 1
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_00
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.Location = New System.Drawing.Point(4, 3)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_00"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00.TabIndex = 0
        '
        'PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Location = New System.Drawing.Point(248, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Size = New System.Drawing.Size(64, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.TabIndex = 260
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_15
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.Location = New System.Drawing.Point(3, 393)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_15"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_15.TabIndex = 15
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_14
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.Location = New System.Drawing.Point(3, 367)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_14"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_14.TabIndex = 14
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_13
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.Location = New System.Drawing.Point(3, 341)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_13"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_13.TabIndex = 13
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_12
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.Location = New System.Drawing.Point(3, 315)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_12"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_12.TabIndex = 12
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_11
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.Location = New System.Drawing.Point(3, 289)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_11"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_11.TabIndex = 11
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_10
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.Location = New System.Drawing.Point(3, 263)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_10"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_10.TabIndex = 10
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_09
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.Location = New System.Drawing.Point(3, 237)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_09"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_09.TabIndex = 9
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_08
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.Location = New System.Drawing.Point(3, 211)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_08"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_08.TabIndex = 8
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_07
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.Location = New System.Drawing.Point(3, 185)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_07"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_07.TabIndex = 7
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_06
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.Location = New System.Drawing.Point(3, 159)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_06"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_06.TabIndex = 6
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_05
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.Location = New System.Drawing.Point(3, 133)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_05"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_05.TabIndex = 5
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_04
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.Location = New System.Drawing.Point(3, 107)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_04"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_04.TabIndex = 4
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_03
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.Location = New System.Drawing.Point(3, 81)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_03"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_03.TabIndex = 3
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_02
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.Location = New System.Drawing.Point(3, 55)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_02"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_02.TabIndex = 2
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_01
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.Location = New System.Drawing.Point(3, 29)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_01"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_01.TabIndex = 1
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Freq_00
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.Location = New System.Drawing.Point(3, 3)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.Name = "CMB_Tbc1_Can1_MemTransmitMess_Freq_00"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.Size = New System.Drawing.Size(58, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.TabIndex = 0
        '
        'PNL_Tbc1_Can1_MemTransmitMess_Can_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Location = New System.Drawing.Point(25, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_Can_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Size = New System.Drawing.Size(58, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.TabIndex = 259
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_15
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.Location = New System.Drawing.Point(4, 393)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_15"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.TabIndex = 15
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_15.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_14
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.Location = New System.Drawing.Point(4, 367)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_14"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.TabIndex = 14
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_14.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_13
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.Location = New System.Drawing.Point(4, 341)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_13"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.TabIndex = 13
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_13.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_12
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.Location = New System.Drawing.Point(4, 315)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_12"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.TabIndex = 12
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_12.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_11
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.Location = New System.Drawing.Point(4, 289)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_11"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.TabIndex = 11
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_11.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_10
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.Location = New System.Drawing.Point(4, 263)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_10"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.TabIndex = 10
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_10.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_09
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.Location = New System.Drawing.Point(4, 237)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_09"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.TabIndex = 9
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_09.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_08
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.Location = New System.Drawing.Point(4, 211)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_08"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.TabIndex = 8
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_08.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_07
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07.Location = New System.Drawing.Point(4, 185)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_07"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_07.TabIndex = 7
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_06
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06.Location = New System.Drawing.Point(4, 159)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_06"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_06.TabIndex = 6
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_05
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05.Location = New System.Drawing.Point(4, 133)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_05"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_05.TabIndex = 5
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_04
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04.Location = New System.Drawing.Point(4, 107)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_04"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_04.TabIndex = 4
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_03
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03.Location = New System.Drawing.Point(4, 81)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_03"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_03.TabIndex = 3
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_02
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02.Location = New System.Drawing.Point(4, 55)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_02"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_02.TabIndex = 2
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_01
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01.Location = New System.Drawing.Point(4, 29)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_01"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_01.TabIndex = 1
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Can_00
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00.Location = New System.Drawing.Point(4, 3)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00.Name = "CMB_Tbc1_Can1_MemTransmitMess_Can_00"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00.Size = New System.Drawing.Size(52, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Can_00.TabIndex = 0
        '
        'PNL_Tbc1_Can1_MemTransmitMess_ID_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.Add(Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Location = New System.Drawing.Point(87, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_ID_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Size = New System.Drawing.Size(111, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.TabIndex = 258
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_15
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.Location = New System.Drawing.Point(82, 396)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_15"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.TabIndex = 15
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_15.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_15
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.Location = New System.Drawing.Point(4, 393)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_15"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.TabIndex = 15
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_15.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_14
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.Location = New System.Drawing.Point(82, 370)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_14"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.TabIndex = 14
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_14.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_14
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.Location = New System.Drawing.Point(4, 367)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_14"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.TabIndex = 14
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_14.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_13
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.Location = New System.Drawing.Point(82, 344)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_13"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.TabIndex = 13
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_13.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_13
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.Location = New System.Drawing.Point(4, 341)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_13"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.TabIndex = 13
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_13.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_12
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.Location = New System.Drawing.Point(82, 318)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_12"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.TabIndex = 12
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_12.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_12
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.Location = New System.Drawing.Point(4, 315)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_12"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.TabIndex = 12
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_12.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_11
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.Location = New System.Drawing.Point(82, 292)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_11"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.TabIndex = 11
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_11.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_11
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.Location = New System.Drawing.Point(4, 289)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_11"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.TabIndex = 11
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_11.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_10
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.Location = New System.Drawing.Point(82, 266)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_10"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.TabIndex = 10
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_10.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_10
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.Location = New System.Drawing.Point(4, 263)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_10"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.TabIndex = 10
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_10.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_09
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.Location = New System.Drawing.Point(82, 240)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_09"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.TabIndex = 9
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_09.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_09
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.Location = New System.Drawing.Point(4, 237)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_09"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.TabIndex = 9
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_09.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_08
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.Location = New System.Drawing.Point(82, 214)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_08"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.TabIndex = 8
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_08.Visible = False
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_08
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.Location = New System.Drawing.Point(4, 211)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_08"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.TabIndex = 8
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_08.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_07
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.Location = New System.Drawing.Point(82, 188)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_07"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.TabIndex = 7
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_07.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_07
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07.Location = New System.Drawing.Point(4, 185)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_07"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07.TabIndex = 7
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_06
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.Location = New System.Drawing.Point(82, 162)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_06"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.TabIndex = 6
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_06.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_06
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06.Location = New System.Drawing.Point(4, 159)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_06"

    End Sub

End Class
