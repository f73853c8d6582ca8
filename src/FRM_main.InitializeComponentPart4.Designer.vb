Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'PNL_Setup
        '
        Me.PNL_Setup.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Setup.Name = "PNL_Setup"
        Me.PNL_Setup.Size = New System.Drawing.Size(936, 566)
        Me.PNL_Setup.TabIndex = 26
        '
        'BTN_Setup_Test
        '
        Me.BTN_Setup_Test.Location = New System.Drawing.Point(776, 539)
        Me.BTN_Setup_Test.Name = "BTN_Setup_Test"
        Me.BTN_Setup_Test.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Setup_Test.TabIndex = 445
        Me.BTN_Setup_Test.Text = "Test"
        Me.BTN_Setup_Test.UseVisualStyleBackColor = True
        Me.BTN_Setup_Test.Visible = False
        '
        'LBL_Setup_EcuUserName
        '
        Me.LBL_Setup_EcuUserName.AutoSize = True
        Me.LBL_Setup_EcuUserName.Location = New System.Drawing.Point(9, 522)
        Me.LBL_Setup_EcuUserName.Name = "LBL_Setup_EcuUserName"
        Me.LBL_Setup_EcuUserName.Size = New System.Drawing.Size(183, 13)
        Me.LBL_Setup_EcuUserName.TabIndex = 444
        Me.LBL_Setup_EcuUserName.Text = "ECU User Name (Max 32 Characters)"
        '
        'TXB_Setup_EcuUserName
        '
        Me.TXB_Setup_EcuUserName.Location = New System.Drawing.Point(9, 539)
        Me.TXB_Setup_EcuUserName.Name = "TXB_Setup_EcuUserName"
        Me.TXB_Setup_EcuUserName.Size = New System.Drawing.Size(250, 20)
        Me.TXB_Setup_EcuUserName.TabIndex = 443
        '
        'PNL_Setup_AWD
        '
        Me.PNL_Setup_AWD.Controls.Add(Me.Panel1)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_Testing)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_InputPullup)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_PowerModulation)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_LimpMode)
        Me.PNL_Setup_AWD.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_BurnOutMode)
        Me.PNL_Setup_AWD.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Setup_AWD.Name = "PNL_Setup_AWD"
        Me.PNL_Setup_AWD.Size = New System.Drawing.Size(931, 515)
        Me.PNL_Setup_AWD.TabIndex = 27
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(782, 471)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(129, 27)
        Me.Panel1.TabIndex = 633
        '
        'GBX_Tbc1_Setup1_AWD_Testing
        '
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.Label34)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_Testing_Test3)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.Label22)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.Label27)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_Testing_Test2)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_Testing_Test1)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Location = New System.Drawing.Point(782, 4)
        Me.GBX_Tbc1_Setup1_AWD_Testing.Name = "GBX_Tbc1_Setup1_AWD_Testing"
        Me.GBX_Tbc1_Setup1_AWD_Testing.Size = New System.Drawing.Size(141, 112)
        Me.GBX_Tbc1_Setup1_AWD_Testing.TabIndex = 30
        Me.GBX_Tbc1_Setup1_AWD_Testing.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_Testing.Text = "Testing"
        Me.GBX_Tbc1_Setup1_AWD_Testing.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(83, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Test 3"
        '
        'NUD_Tbc1_Setup1_AWD_Testing_Test3
        '
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.Location = New System.Drawing.Point(11, 76)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.Name = "NUD_Tbc1_Setup1_AWD_Testing_Test3"
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.TabIndex = 5
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(83, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Test 2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(83, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Test 1"
        '
        'NUD_Tbc1_Setup1_AWD_Testing_Test2
        '
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.Location = New System.Drawing.Point(11, 50)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.Name = "NUD_Tbc1_Setup1_AWD_Testing_Test2"
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.TabIndex = 2
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_Testing_Test1
        '
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.Location = New System.Drawing.Point(11, 24)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.Name = "NUD_Tbc1_Setup1_AWD_Testing_Test1"
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.TabIndex = 1
        Me.NUD_Tbc1_Setup1_AWD_Testing_Test1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_Tbc1_Setup1_AWD_InputPullup
        '
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Controls.Add(Me.PNL_Tbc1_Setup1_AWD_InputPullup_2)
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Controls.Add(Me.PNL_Tbc1_Setup1_AWD_InputPullup_1)
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Location = New System.Drawing.Point(303, 3)
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Name = "GBX_Tbc1_Setup1_AWD_InputPullup"
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Size = New System.Drawing.Size(325, 190)
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.TabIndex = 29
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_InputPullup.Text = "Input Pullup"
        '
        'PNL_Tbc1_Setup1_AWD_InputPullup_2
        '
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Location = New System.Drawing.Point(169, 19)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Name = "PNL_Tbc1_Setup1_AWD_InputPullup_2"
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.Size = New System.Drawing.Size(139, 166)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_2.TabIndex = 634
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin42
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.Location = New System.Drawing.Point(5, 74)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin42"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.Size = New System.Drawing.Size(118, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.TabIndex = 9
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.Text = "Pin 42 - Park Brake"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin39
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.Location = New System.Drawing.Point(6, 5)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin39"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.TabIndex = 7
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.Text = "Pin 39"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin41
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.Location = New System.Drawing.Point(6, 51)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin41"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.TabIndex = 8
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.Text = "Pin 41"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin40
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.Location = New System.Drawing.Point(6, 28)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin40"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.Size = New System.Drawing.Size(128, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.TabIndex = 6
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.Text = "Pin 40 - Map Selector"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40.UseVisualStyleBackColor = True
        '
        'PNL_Tbc1_Setup1_AWD_InputPullup_1
        '
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Location = New System.Drawing.Point(11, 19)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Name = "PNL_Tbc1_Setup1_AWD_InputPullup_1"
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.Size = New System.Drawing.Size(141, 166)
        Me.PNL_Tbc1_Setup1_AWD_InputPullup_1.TabIndex = 634
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin25
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.Location = New System.Drawing.Point(5, 143)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin25"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.TabIndex = 492
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.Text = "Pin 25"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin12
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.Location = New System.Drawing.Point(5, 5)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin12"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.TabIndex = 10
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.Text = "Pin 12"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin23
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.Location = New System.Drawing.Point(5, 120)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin23"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.TabIndex = 15
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.Text = "Pin 23"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin15
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.Location = New System.Drawing.Point(5, 28)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin15"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.TabIndex = 11
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.Text = "Pin 15"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin21
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.Location = New System.Drawing.Point(5, 97)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin21"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.TabIndex = 14
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.Text = "Pin 21"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin18
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.Location = New System.Drawing.Point(5, 51)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin18"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.Size = New System.Drawing.Size(117, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.TabIndex = 12
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.Text = "Pin 18 - Foot Brake"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputPullup_Pin19
        '
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.Location = New System.Drawing.Point(5, 74)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.Name = "CBX_Tbc1_Setup1_AWD_InputPullup_Pin19"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.TabIndex = 13
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.Text = "Pin 19"
        Me.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Setup1_AWD_FirmwareSelection
        '
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection)
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.Location = New System.Drawing.Point(8, 4)
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.Name = "GBX_Tbc1_Setup1_AWD_FirmwareSelection"
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.Size = New System.Drawing.Size(289, 55)
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.TabIndex = 28
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_FirmwareSelection.Text = "Firmware Selection"
        '
        'CMB_Tbc1_Setup1_AWD_FirmwareSelection
        '
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.Items.AddRange(New Object() {"Customer Settings", "Toyota Yaris GR Model Year 2020", "Toyota Yaris GR Model Year 2025", "Toyota Corolla Gen 2"})
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.Location = New System.Drawing.Point(10, 22)
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.Name = "CMB_Tbc1_Setup1_AWD_FirmwareSelection"
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.Size = New System.Drawing.Size(268, 21)
        Me.CMB_Tbc1_Setup1_AWD_FirmwareSelection.TabIndex = 627
        '
        'GBX_Tbc1_Setup1_AWD_PowerModulation
        '
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Location = New System.Drawing.Point(7, 65)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Name = "GBX_Tbc1_Setup1_AWD_PowerModulation"
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Size = New System.Drawing.Size(290, 80)
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.TabIndex = 0
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_PowerModulation.Text = "Power Modulation"
        '
        'LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart
        '
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.AutoSize = True
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Location = New System.Drawing.Point(83, 54)
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Name = "LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart"
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Size = New System.Drawing.Size(158, 13)
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.TabIndex = 4
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Text = "Coil Power On Start Program [%]"
        '
        'LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps
        '
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.AutoSize = True
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Location = New System.Drawing.Point(83, 26)
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Name = "LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps"
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Size = New System.Drawing.Size(120, 13)
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.TabIndex = 3
        Me.LBL_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Text = "Coil Power On Maps [%]"
        '
        'NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart
        '
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Location = New System.Drawing.Point(11, 50)
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Name = "NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart"
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.TabIndex = 2
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps
        '
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Location = New System.Drawing.Point(11, 24)
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Name = "NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps"
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.TabIndex = 1
        Me.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_Tbc1_Setup1_AWD_LimpMode
        '
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Location = New System.Drawing.Point(7, 151)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Name = "GBX_Tbc1_Setup1_AWD_LimpMode"
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Size = New System.Drawing.Size(289, 80)
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.TabIndex = 20
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_LimpMode.Text = "Limp Mode"
        '
        'CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps
        '
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Location = New System.Drawing.Point(213, 27)
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Name = "CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps"
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Size = New System.Drawing.Size(66, 17)
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.TabIndex = 5
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Text = "All Maps"
        Me.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp
        '
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.AutoSize = True
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Location = New System.Drawing.Point(81, 54)
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Name = "LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp"
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Size = New System.Drawing.Size(111, 13)
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.TabIndex = 4
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Text = "Min Restart Temp [°C]"
        '
        'LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp
        '
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.AutoSize = True
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Location = New System.Drawing.Point(82, 28)
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Name = "LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp"
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Size = New System.Drawing.Size(110, 13)
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.TabIndex = 3
        Me.LBL_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Text = "Max Clutch Temp [°C]"
        '
        'NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Location = New System.Drawing.Point(10, 50)
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Name = "NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp"
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.TabIndex = 2
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp
        '
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Location = New System.Drawing.Point(10, 24)
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Name = "NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp"
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.TabIndex = 1
        Me.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_Tbc1_Setup1_AWD_BurnOutMode
        '
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Controls.Add(Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Controls.Add(Me.LBL_Awd_Tbc1_Setup_BurnMode_Time)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Controls.Add(Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Location = New System.Drawing.Point(782, 151)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Name = "GBX_Tbc1_Setup1_AWD_BurnOutMode"
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Size = New System.Drawing.Size(135, 80)
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.TabIndex = 1
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Text = "Burn Out Mode"
        Me.GBX_Tbc1_Setup1_AWD_BurnOutMode.Visible = False
        '
        'CBX_Awd_Tbc1_Setup_BurnOutMode_Active
        '
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Location = New System.Drawing.Point(11, 27)
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Name = "CBX_Awd_Tbc1_Setup_BurnOutMode_Active"
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.TabIndex = 6
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Setup_BurnOutMode_Active.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Setup_BurnMode_Time
        '
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.AutoSize = True
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.Location = New System.Drawing.Point(83, 54)
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.Name = "LBL_Awd_Tbc1_Setup_BurnMode_Time"
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.Size = New System.Drawing.Size(44, 13)
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.TabIndex = 5
        Me.LBL_Awd_Tbc1_Setup_BurnMode_Time.Text = "Time [s]"
        '
        'NUD_Awd_Tbc1_Setup_BurnOutMode_Time
        '
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Location = New System.Drawing.Point(11, 50)
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Name = "NUD_Awd_Tbc1_Setup_BurnOutMode_Time"
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.TabIndex = 2
        Me.NUD_Awd_Tbc1_Setup_BurnOutMode_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BTN_Setup_Uploader
        '
        Me.BTN_Setup_Uploader.Location = New System.Drawing.Point(857, 539)
        Me.BTN_Setup_Uploader.Name = "BTN_Setup_Uploader"
        Me.BTN_Setup_Uploader.Size = New System.Drawing.Size(75, 23)
        Me.BTN_Setup_Uploader.TabIndex = 0
        Me.BTN_Setup_Uploader.Text = "Uploader"
        Me.BTN_Setup_Uploader.UseVisualStyleBackColor = True
        '
        'TBP_Main_Input
        '
        Me.TBP_Main_Input.Controls.Add(Me.PNL_Input)
        Me.TBP_Main_Input.Controls.Add(Me.GBX_Tbc1_Setup1_AWD_InputDataConversion)
        Me.TBP_Main_Input.Controls.Add(Me.PNL_Tbc1_Input1_AWD)
        Me.TBP_Main_Input.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Input.Name = "TBP_Main_Input"
        Me.TBP_Main_Input.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Input.TabIndex = 3
        Me.TBP_Main_Input.Text = "Input"
        Me.TBP_Main_Input.UseVisualStyleBackColor = True
        '
        'PNL_Input
        '
        Me.PNL_Input.Controls.Add(Me.BTN_Input_Copy)
        Me.PNL_Input.Controls.Add(Me.LVW_Input)
        Me.PNL_Input.Controls.Add(Me.BTN_Input_Edit)
        Me.PNL_Input.Controls.Add(Me.BTN_Input_CanIdList)
        Me.PNL_Input.Controls.Add(Me.BTN_Input_Remove)
        Me.PNL_Input.Controls.Add(Me.BTN_Input_Add)
        Me.PNL_Input.Location = New System.Drawing.Point(1500, 1)
        Me.PNL_Input.Name = "PNL_Input"
        Me.PNL_Input.Size = New System.Drawing.Size(936, 567)
        Me.PNL_Input.TabIndex = 33
        '
        'BTN_Input_Copy
        '
        Me.BTN_Input_Copy.Location = New System.Drawing.Point(647, 538)
        Me.BTN_Input_Copy.Name = "BTN_Input_Copy"
        Me.BTN_Input_Copy.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Input_Copy.TabIndex = 529
        Me.BTN_Input_Copy.Text = "Copy"
        Me.BTN_Input_Copy.UseVisualStyleBackColor = True
        '
        'LVW_Input
        '
        Me.LVW_Input.CheckBoxes = True
        Me.LVW_Input.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CHR_Input_Active, Me.CHR_Input_Name, Me.CHR_Input_Source, Me.CHR_Input_Setting, Me.CHR_Input_DataConversion})
        Me.LVW_Input.FullRowSelect = True
        Me.LVW_Input.Location = New System.Drawing.Point(7, 7)
        Me.LVW_Input.MultiSelect = False
        Me.LVW_Input.Name = "LVW_Input"
        Me.LVW_Input.Size = New System.Drawing.Size(922, 526)
        Me.LVW_Input.TabIndex = 519
        Me.LVW_Input.UseCompatibleStateImageBehavior = False
        Me.LVW_Input.View = System.Windows.Forms.View.Details
        '
        'CHR_Input_Active
        '
        Me.CHR_Input_Active.Text = "Active"
        Me.CHR_Input_Active.Width = 45
        '
        'CHR_Input_Name
        '
        Me.CHR_Input_Name.Text = "Name"
        Me.CHR_Input_Name.Width = 105
        '
        'CHR_Input_Source
        '
        Me.CHR_Input_Source.Text = "Source"
        Me.CHR_Input_Source.Width = 62
        '
        'CHR_Input_Setting
        '
        Me.CHR_Input_Setting.Text = "Setting"
        Me.CHR_Input_Setting.Width = 410
        '
        'CHR_Input_DataConversion
        '
        Me.CHR_Input_DataConversion.Text = "Data Conversion"
        Me.CHR_Input_DataConversion.Width = 280
        '
        'BTN_Input_Edit
        '
        Me.BTN_Input_Edit.Location = New System.Drawing.Point(743, 538)
        Me.BTN_Input_Edit.Name = "BTN_Input_Edit"
        Me.BTN_Input_Edit.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Input_Edit.TabIndex = 36
        Me.BTN_Input_Edit.Text = "Edit"
        Me.BTN_Input_Edit.UseVisualStyleBackColor = True
        '
        'BTN_Input_CanIdList
        '
        Me.BTN_Input_CanIdList.Location = New System.Drawing.Point(7, 538)
        Me.BTN_Input_CanIdList.Name = "BTN_Input_CanIdList"
        Me.BTN_Input_CanIdList.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Input_CanIdList.TabIndex = 33
        Me.BTN_Input_CanIdList.Text = "Can ID List"
        Me.BTN_Input_CanIdList.UseVisualStyleBackColor = True
        '
        'BTN_Input_Remove
        '
        Me.BTN_Input_Remove.Location = New System.Drawing.Point(839, 538)
        Me.BTN_Input_Remove.Name = "BTN_Input_Remove"
        Me.BTN_Input_Remove.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Input_Remove.TabIndex = 34
        Me.BTN_Input_Remove.Text = "Remove"
        Me.BTN_Input_Remove.UseVisualStyleBackColor = True
        '
        'BTN_Input_Add
        '
        Me.BTN_Input_Add.Location = New System.Drawing.Point(551, 538)
        Me.BTN_Input_Add.Name = "BTN_Input_Add"
        Me.BTN_Input_Add.Size = New System.Drawing.Size(90, 23)
        Me.BTN_Input_Add.TabIndex = 35
        Me.BTN_Input_Add.Text = "Add"
        Me.BTN_Input_Add.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Setup1_AWD_InputDataConversion
        '
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label45)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label44)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label26)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label43)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label20)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.PNL_Tbc1_Setup1_AWD_InputDataConversion)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label39)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label38)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label21)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label8)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label2)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label25)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label24)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label23)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConv_Tps)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label16)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label9)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label33)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label32)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label31)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.Label30)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Location = New System.Drawing.Point(5, 8)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Name = "GBX_Tbc1_Setup1_AWD_InputDataConversion"
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Size = New System.Drawing.Size(928, 556)
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.TabIndex = 27
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.TabStop = False
        Me.GBX_Tbc1_Setup1_AWD_InputDataConversion.Text = "Input Data Conversion"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(619, 37)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 13)
        Me.Label45.TabIndex = 674
        Me.Label45.Text = "Reverse"
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.Location = New System.Drawing.Point(633, 68)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.TabIndex = 673
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector
        '
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.AutoSize = True
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.Location = New System.Drawing.Point(395, 68)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.Name = "CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector"
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.TabIndex = 626
        Me.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(390, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 13)
        Me.Label44.TabIndex = 638
        Me.Label44.Text = "First"
        '
        'BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector
        '
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.Location = New System.Drawing.Point(872, 64)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.Name = "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.Size = New System.Drawing.Size(41, 20)
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.TabIndex = 636
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.Text = "Set"
        Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 37)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 13)
        Me.Label26.TabIndex = 635
        Me.Label26.Text = "Name (min; max; step)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(378, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 637
        Me.Label43.Text = "Offset as"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(306, 37)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 634
        Me.Label20.Text = "Type"
        '
        'CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector
        '
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.FormattingEnabled = True
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.Items.AddRange(New Object() {"Unsigned", "Signed"})
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.Location = New System.Drawing.Point(286, 64)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.Name = "CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector"
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.Size = New System.Drawing.Size(89, 21)
        Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector.TabIndex = 633
        '
        'PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake
        '
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.Label17)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.Add(Me.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake)
        Me.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Location = New System.Drawing.Point(4, 371)
    End Sub

End Class
