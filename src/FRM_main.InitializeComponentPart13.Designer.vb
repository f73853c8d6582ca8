Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.TabIndex = 13
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_12
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Location = New System.Drawing.Point(254, 318)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_12"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.TabIndex = 12
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_12.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_11
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Location = New System.Drawing.Point(254, 292)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_11"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.TabIndex = 11
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_11.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_10
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Location = New System.Drawing.Point(254, 266)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_10"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.TabIndex = 10
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_10.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_09
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Location = New System.Drawing.Point(254, 240)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_09"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.TabIndex = 9
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_09.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_08
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Location = New System.Drawing.Point(254, 214)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_08"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.TabIndex = 8
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_08.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_07
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.Location = New System.Drawing.Point(254, 188)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_07"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.TabIndex = 7
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_06
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.Location = New System.Drawing.Point(254, 162)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_06"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.TabIndex = 6
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_05
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.Location = New System.Drawing.Point(254, 136)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_05"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.TabIndex = 5
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_04
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.Location = New System.Drawing.Point(254, 110)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_04"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.TabIndex = 4
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_03
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.Location = New System.Drawing.Point(254, 84)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_03"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.TabIndex = 3
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_02
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.Location = New System.Drawing.Point(254, 58)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_02"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.TabIndex = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_01
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.Location = New System.Drawing.Point(254, 32)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_01"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.TabIndex = 1
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_00
        '
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.AutoSize = True
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.DecimalPlaces = 2
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.Location = New System.Drawing.Point(254, 6)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_00"
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.Size = New System.Drawing.Size(53, 20)
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.TabIndex = 0
        NUD_Tbc1_Can1_MemReceiveMess_Timeout_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PNL_Tbc1_Can1_MemReceiveMess_Can_Page1
        '
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_15)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_14)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_13)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_12)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_11)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_10)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_09)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_08)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_07)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_06)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_05)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_04)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_03)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_02)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_01)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.Add(CMB_Tbc1_Can1_MemReceiveMess_Can_00)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Location = New System.Drawing.Point(25, 3)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Name = "PNL_Tbc1_Can1_MemReceiveMess_Can_Page1"
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Size = New System.Drawing.Size(58, 418)
        PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.TabIndex = 16
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_15
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.Location = New System.Drawing.Point(4, 393)
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_15"
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.TabIndex = 15
        CMB_Tbc1_Can1_MemReceiveMess_Can_15.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_14
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.Location = New System.Drawing.Point(4, 367)
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_14"
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.TabIndex = 14
        CMB_Tbc1_Can1_MemReceiveMess_Can_14.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_13
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.Location = New System.Drawing.Point(4, 341)
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_13"
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.TabIndex = 13
        CMB_Tbc1_Can1_MemReceiveMess_Can_13.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_12
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.Location = New System.Drawing.Point(4, 315)
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_12"
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.TabIndex = 12
        CMB_Tbc1_Can1_MemReceiveMess_Can_12.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_11
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.Location = New System.Drawing.Point(4, 289)
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_11"
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.TabIndex = 11
        CMB_Tbc1_Can1_MemReceiveMess_Can_11.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_10
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.Location = New System.Drawing.Point(4, 263)
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_10"
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.TabIndex = 10
        CMB_Tbc1_Can1_MemReceiveMess_Can_10.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_09
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.Location = New System.Drawing.Point(4, 237)
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_09"
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.TabIndex = 9
        CMB_Tbc1_Can1_MemReceiveMess_Can_09.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_08
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.Location = New System.Drawing.Point(4, 211)
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_08"
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.TabIndex = 8
        CMB_Tbc1_Can1_MemReceiveMess_Can_08.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_07
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_07.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_07.Location = New System.Drawing.Point(4, 185)
        CMB_Tbc1_Can1_MemReceiveMess_Can_07.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_07"
        CMB_Tbc1_Can1_MemReceiveMess_Can_07.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_07.TabIndex = 7
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_06
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_06.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_06.Location = New System.Drawing.Point(4, 159)
        CMB_Tbc1_Can1_MemReceiveMess_Can_06.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_06"
        CMB_Tbc1_Can1_MemReceiveMess_Can_06.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_06.TabIndex = 6
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_05
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_05.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_05.Location = New System.Drawing.Point(4, 133)
        CMB_Tbc1_Can1_MemReceiveMess_Can_05.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_05"
        CMB_Tbc1_Can1_MemReceiveMess_Can_05.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_05.TabIndex = 5
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_04
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_04.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_04.Location = New System.Drawing.Point(4, 107)
        CMB_Tbc1_Can1_MemReceiveMess_Can_04.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_04"
        CMB_Tbc1_Can1_MemReceiveMess_Can_04.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_04.TabIndex = 4
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_03
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_03.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_03.Location = New System.Drawing.Point(4, 81)
        CMB_Tbc1_Can1_MemReceiveMess_Can_03.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_03"
        CMB_Tbc1_Can1_MemReceiveMess_Can_03.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_03.TabIndex = 3
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_02
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_02.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_02.Location = New System.Drawing.Point(4, 55)
        CMB_Tbc1_Can1_MemReceiveMess_Can_02.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_02"
        CMB_Tbc1_Can1_MemReceiveMess_Can_02.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_02.TabIndex = 2
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_01
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_01.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_01.Location = New System.Drawing.Point(4, 29)
        CMB_Tbc1_Can1_MemReceiveMess_Can_01.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_01"
        CMB_Tbc1_Can1_MemReceiveMess_Can_01.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_01.TabIndex = 1
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Can_00
        '
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.FormattingEnabled = True
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.Location = New System.Drawing.Point(4, 3)
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.Name = "CMB_Tbc1_Can1_MemReceiveMess_Can_00"
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.RightToLeft = System.Windows.Forms.RightToLeft.No
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.Size = New System.Drawing.Size(52, 21)
        CMB_Tbc1_Can1_MemReceiveMess_Can_00.TabIndex = 0
        '
        'PNL_Tbc1_Can1_MemReceiveMess_ID_Page1
        '
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_15)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_14)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_13)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_12)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_11)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_10)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_09)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_08)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_15)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_14)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_13)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_12)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_11)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_10)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_09)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_08)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_07)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_07)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_06)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_06)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_05)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_05)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_04)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_04)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_03)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_03)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_02)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_02)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_01)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_01)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(CBX_Tbc1_Can1_MemReceiveMess_Ext_00)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.Add(TXB_Tbc1_Can1_MemReceiveMess_ID_00)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Location = New System.Drawing.Point(89, 3)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Name = "PNL_Tbc1_Can1_MemReceiveMess_ID_Page1"
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Size = New System.Drawing.Size(112, 418)
        PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.TabIndex = 0
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_15
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.Location = New System.Drawing.Point(82, 396)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_15"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.TabIndex = 15
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_15.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_14
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.Location = New System.Drawing.Point(82, 370)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_14"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.TabIndex = 14
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_14.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_13
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.Location = New System.Drawing.Point(82, 344)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_13"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.TabIndex = 13
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_13.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_12
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.Location = New System.Drawing.Point(82, 318)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_12"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.TabIndex = 12
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_12.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_11
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.Location = New System.Drawing.Point(82, 292)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_11"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.TabIndex = 11
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_11.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_10
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.Location = New System.Drawing.Point(82, 266)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_10"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.TabIndex = 10
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_10.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_09
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.Location = New System.Drawing.Point(82, 240)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_09"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.TabIndex = 9
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_09.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_08
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.Location = New System.Drawing.Point(82, 214)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_08"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.TabIndex = 8
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.UseVisualStyleBackColor = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_08.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_15
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.Location = New System.Drawing.Point(3, 393)
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_15"
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.TabIndex = 15
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_15.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_14
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.Location = New System.Drawing.Point(3, 367)
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_14"
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.TabIndex = 14
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_14.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_13
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.Location = New System.Drawing.Point(3, 341)
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_13"
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.TabIndex = 13
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_13.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_12
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.Location = New System.Drawing.Point(3, 315)
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_12"
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.TabIndex = 12
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_12.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_11
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.Location = New System.Drawing.Point(3, 289)
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_11"
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.TabIndex = 11
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_11.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_10
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.Location = New System.Drawing.Point(3, 263)
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_10"
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.TabIndex = 10
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_10.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_09
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.Location = New System.Drawing.Point(3, 237)
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_09"
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.TabIndex = 9
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_09.Visible = False
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_08
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.Location = New System.Drawing.Point(3, 211)
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_08"
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.TabIndex = 8
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TXB_Tbc1_Can1_MemReceiveMess_ID_08.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_07
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.Location = New System.Drawing.Point(82, 188)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_07"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.TabIndex = 7
        CBX_Tbc1_Can1_MemReceiveMess_Ext_07.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_07
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.Location = New System.Drawing.Point(3, 185)
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_07"
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.TabIndex = 7
        TXB_Tbc1_Can1_MemReceiveMess_ID_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_06
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.Location = New System.Drawing.Point(82, 162)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_06"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.TabIndex = 6
        CBX_Tbc1_Can1_MemReceiveMess_Ext_06.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_06
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.Location = New System.Drawing.Point(3, 159)
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_06"
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.TabIndex = 6
        TXB_Tbc1_Can1_MemReceiveMess_ID_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_05
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.Location = New System.Drawing.Point(82, 136)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_05"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.TabIndex = 5
        CBX_Tbc1_Can1_MemReceiveMess_Ext_05.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_05
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.Location = New System.Drawing.Point(3, 133)
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_05"
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.TabIndex = 5
        TXB_Tbc1_Can1_MemReceiveMess_ID_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_04
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.Location = New System.Drawing.Point(82, 110)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_04"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.TabIndex = 4
        CBX_Tbc1_Can1_MemReceiveMess_Ext_04.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_04
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.Location = New System.Drawing.Point(3, 107)
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_04"
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.TabIndex = 4
        TXB_Tbc1_Can1_MemReceiveMess_ID_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_03
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.Location = New System.Drawing.Point(82, 84)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_03"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.TabIndex = 3
        CBX_Tbc1_Can1_MemReceiveMess_Ext_03.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_03
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.Location = New System.Drawing.Point(3, 81)
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_03"
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.Size = New System.Drawing.Size(55, 20)
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.TabIndex = 3
        TXB_Tbc1_Can1_MemReceiveMess_ID_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_02
        '
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.AutoSize = True
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.Location = New System.Drawing.Point(82, 58)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_02"
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.Size = New System.Drawing.Size(15, 14)
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.TabIndex = 2
        CBX_Tbc1_Can1_MemReceiveMess_Ext_02.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_02
        '
        TXB_Tbc1_Can1_MemReceiveMess_ID_02.BackColor = System.Drawing.SystemColors.Window
        TXB_Tbc1_Can1_MemReceiveMess_ID_02.Location = New System.Drawing.Point(3, 55)
        TXB_Tbc1_Can1_MemReceiveMess_ID_02.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_02"
    End Sub

End Class
