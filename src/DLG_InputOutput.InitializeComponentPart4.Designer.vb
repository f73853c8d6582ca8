Partial Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    'NOTE: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CBX_A_DataConversion_UnsigSig_OffsetFirst
        '
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.Location = New System.Drawing.Point(7, 95)
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.Name = "CBX_A_DataConversion_UnsigSig_OffsetFirst"
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.Size = New System.Drawing.Size(76, 17)
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.TabIndex = 117
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.Text = "Offset First"
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.UseVisualStyleBackColor = True
        '
        'LBL_A_DataConversion_UnsigSig_DecimalPlaces
        '
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.AutoSize = True
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.Location = New System.Drawing.Point(129, 47)
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.Name = "LBL_A_DataConversion_UnsigSig_DecimalPlaces"
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.Size = New System.Drawing.Size(62, 13)
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.TabIndex = 116
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces.Text = "Dec Places"
        '
        'LBL_A_DataConversion_UnsigSig_Multiplier
        '
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.AutoSize = True
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.Location = New System.Drawing.Point(4, 6)
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.Name = "LBL_A_DataConversion_UnsigSig_Multiplier"
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.Size = New System.Drawing.Size(48, 13)
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.TabIndex = 107
        Me.LBL_A_DataConversion_UnsigSig_Multiplier.Text = "Multiplier"
        '
        'LBL_A_DataConversion_UnsigSig_Divider
        '
        Me.LBL_A_DataConversion_UnsigSig_Divider.AutoSize = True
        Me.LBL_A_DataConversion_UnsigSig_Divider.Location = New System.Drawing.Point(129, 6)
        Me.LBL_A_DataConversion_UnsigSig_Divider.Name = "LBL_A_DataConversion_UnsigSig_Divider"
        Me.LBL_A_DataConversion_UnsigSig_Divider.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_DataConversion_UnsigSig_Divider.TabIndex = 111
        Me.LBL_A_DataConversion_UnsigSig_Divider.Text = "Divider"
        '
        'NUD_A_DataConversion_UnsigSig_Offset
        '
        Me.NUD_A_DataConversion_UnsigSig_Offset.Location = New System.Drawing.Point(7, 64)
        Me.NUD_A_DataConversion_UnsigSig_Offset.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_Offset.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NUD_A_DataConversion_UnsigSig_Offset.Name = "NUD_A_DataConversion_UnsigSig_Offset"
        Me.NUD_A_DataConversion_UnsigSig_Offset.Size = New System.Drawing.Size(116, 20)
        Me.NUD_A_DataConversion_UnsigSig_Offset.TabIndex = 114
        Me.NUD_A_DataConversion_UnsigSig_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_UnsigSig_DecimalPlaces
        '
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.Location = New System.Drawing.Point(129, 64)
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.Name = "NUD_A_DataConversion_UnsigSig_DecimalPlaces"
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.Size = New System.Drawing.Size(116, 20)
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.TabIndex = 115
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_UnsigSig_Divider
        '
        Me.NUD_A_DataConversion_UnsigSig_Divider.Location = New System.Drawing.Point(129, 23)
        Me.NUD_A_DataConversion_UnsigSig_Divider.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_Divider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_Divider.Name = "NUD_A_DataConversion_UnsigSig_Divider"
        Me.NUD_A_DataConversion_UnsigSig_Divider.Size = New System.Drawing.Size(116, 20)
        Me.NUD_A_DataConversion_UnsigSig_Divider.TabIndex = 112
        Me.NUD_A_DataConversion_UnsigSig_Divider.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_DataConversion_UnsigSig_Divider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LBL_A_DataConversion_UnsigSig_Offset
        '
        Me.LBL_A_DataConversion_UnsigSig_Offset.AutoSize = True
        Me.LBL_A_DataConversion_UnsigSig_Offset.Location = New System.Drawing.Point(2, 47)
        Me.LBL_A_DataConversion_UnsigSig_Offset.Name = "LBL_A_DataConversion_UnsigSig_Offset"
        Me.LBL_A_DataConversion_UnsigSig_Offset.Size = New System.Drawing.Size(35, 13)
        Me.LBL_A_DataConversion_UnsigSig_Offset.TabIndex = 113
        Me.LBL_A_DataConversion_UnsigSig_Offset.Text = "Offset"
        '
        'LBL_A_DataConversion_DataType
        '
        Me.LBL_A_DataConversion_DataType.AutoSize = True
        Me.LBL_A_DataConversion_DataType.Location = New System.Drawing.Point(9, 22)
        Me.LBL_A_DataConversion_DataType.Name = "LBL_A_DataConversion_DataType"
        Me.LBL_A_DataConversion_DataType.Size = New System.Drawing.Size(57, 13)
        Me.LBL_A_DataConversion_DataType.TabIndex = 137
        Me.LBL_A_DataConversion_DataType.Text = "Data Type"
        '
        'CMB_A_DataConversion_DataType
        '
        Me.CMB_A_DataConversion_DataType.FormattingEnabled = True
        Me.CMB_A_DataConversion_DataType.Location = New System.Drawing.Point(12, 39)
        Me.CMB_A_DataConversion_DataType.Name = "CMB_A_DataConversion_DataType"
        Me.CMB_A_DataConversion_DataType.Size = New System.Drawing.Size(238, 21)
        Me.CMB_A_DataConversion_DataType.TabIndex = 136
        '
        'PNL_A_Can_Message
        '
        Me.PNL_A_Can_Message.Controls.Add(Me.GBX_A_Can_MessageMonitor)
        Me.PNL_A_Can_Message.Controls.Add(Me.GBX_A_Can_MessageData)
        Me.PNL_A_Can_Message.Controls.Add(Me.GBX_A_Can_MessageDataBitSetting)
        Me.PNL_A_Can_Message.Controls.Add(Me.Label2)
        Me.PNL_A_Can_Message.Controls.Add(Me.GBX_A_Can_MultiplexerData)
        Me.PNL_A_Can_Message.Controls.Add(Me.Label1)
        Me.PNL_A_Can_Message.Location = New System.Drawing.Point(65, 174)
        Me.PNL_A_Can_Message.Name = "PNL_A_Can_Message"
        Me.PNL_A_Can_Message.Size = New System.Drawing.Size(1232, 334)
        Me.PNL_A_Can_Message.TabIndex = 222
        Me.PNL_A_Can_Message.Visible = False
        '
        'CBX_A_Test
        '
        Me.CBX_A_Test.AutoSize = True
        Me.CBX_A_Test.Enabled = False
        Me.CBX_A_Test.Location = New System.Drawing.Point(14, 702)
        Me.CBX_A_Test.Name = "CBX_A_Test"
        Me.CBX_A_Test.Size = New System.Drawing.Size(47, 17)
        Me.CBX_A_Test.TabIndex = 216
        Me.CBX_A_Test.Text = "Test"
        Me.CBX_A_Test.UseVisualStyleBackColor = True
        '
        'GBX_A_Pin_Setting
        '
        Me.GBX_A_Pin_Setting.Controls.Add(Me.RBN_A_Pin_Seting_ActiveLow)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.RBN_A_Pin_Seting_ActiveHigh)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.LBL_A_Pin_Seting_LowValidTime)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.NUD_A_Pin_Seting_LowValidTime)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.LBL_A_Pin_Seting_HighValidTime)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.NUD_A_Pin_Seting_HighValidTime)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.LBL_A_Pin_Seting_LowTreshold)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.NUD_A_Pin_Seting_LowTreshold)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.LBL_A_Pin_Seting_HighTreshold)
        Me.GBX_A_Pin_Setting.Controls.Add(Me.NUD_A_Pin_Seting_HighTreshold)
        Me.GBX_A_Pin_Setting.Location = New System.Drawing.Point(1371, 492)
        Me.GBX_A_Pin_Setting.Name = "GBX_A_Pin_Setting"
        Me.GBX_A_Pin_Setting.Size = New System.Drawing.Size(262, 275)
        Me.GBX_A_Pin_Setting.TabIndex = 10
        Me.GBX_A_Pin_Setting.TabStop = False
        Me.GBX_A_Pin_Setting.Text = "Setting"
        Me.GBX_A_Pin_Setting.Visible = False
        '
        'RBN_A_Pin_Seting_ActiveLow
        '
        Me.RBN_A_Pin_Seting_ActiveLow.AutoSize = True
        Me.RBN_A_Pin_Seting_ActiveLow.Location = New System.Drawing.Point(159, 117)
        Me.RBN_A_Pin_Seting_ActiveLow.Name = "RBN_A_Pin_Seting_ActiveLow"
        Me.RBN_A_Pin_Seting_ActiveLow.Size = New System.Drawing.Size(78, 17)
        Me.RBN_A_Pin_Seting_ActiveLow.TabIndex = 108
        Me.RBN_A_Pin_Seting_ActiveLow.Text = "Active Low"
        Me.RBN_A_Pin_Seting_ActiveLow.UseVisualStyleBackColor = True
        '
        'RBN_A_Pin_Seting_ActiveHigh
        '
        Me.RBN_A_Pin_Seting_ActiveHigh.AutoSize = True
        Me.RBN_A_Pin_Seting_ActiveHigh.Location = New System.Drawing.Point(23, 117)
        Me.RBN_A_Pin_Seting_ActiveHigh.Name = "RBN_A_Pin_Seting_ActiveHigh"
        Me.RBN_A_Pin_Seting_ActiveHigh.Size = New System.Drawing.Size(80, 17)
        Me.RBN_A_Pin_Seting_ActiveHigh.TabIndex = 107
        Me.RBN_A_Pin_Seting_ActiveHigh.Text = "Active High"
        Me.RBN_A_Pin_Seting_ActiveHigh.UseVisualStyleBackColor = True
        '
        'LBL_A_Pin_Seting_LowValidTime
        '
        Me.LBL_A_Pin_Seting_LowValidTime.AutoSize = True
        Me.LBL_A_Pin_Seting_LowValidTime.Location = New System.Drawing.Point(147, 69)
        Me.LBL_A_Pin_Seting_LowValidTime.Name = "LBL_A_Pin_Seting_LowValidTime"
        Me.LBL_A_Pin_Seting_LowValidTime.Size = New System.Drawing.Size(93, 13)
        Me.LBL_A_Pin_Seting_LowValidTime.TabIndex = 18
        Me.LBL_A_Pin_Seting_LowValidTime.Text = "Low Valid Time [s]"
        '
        'NUD_A_Pin_Seting_LowValidTime
        '
        Me.NUD_A_Pin_Seting_LowValidTime.DecimalPlaces = 2
        Me.NUD_A_Pin_Seting_LowValidTime.Location = New System.Drawing.Point(149, 86)
        Me.NUD_A_Pin_Seting_LowValidTime.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.NUD_A_Pin_Seting_LowValidTime.Name = "NUD_A_Pin_Seting_LowValidTime"
        Me.NUD_A_Pin_Seting_LowValidTime.Size = New System.Drawing.Size(100, 20)
        Me.NUD_A_Pin_Seting_LowValidTime.TabIndex = 17
        Me.NUD_A_Pin_Seting_LowValidTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Pin_Seting_HighValidTime
        '
        Me.LBL_A_Pin_Seting_HighValidTime.AutoSize = True
        Me.LBL_A_Pin_Seting_HighValidTime.Location = New System.Drawing.Point(13, 69)
        Me.LBL_A_Pin_Seting_HighValidTime.Name = "LBL_A_Pin_Seting_HighValidTime"
        Me.LBL_A_Pin_Seting_HighValidTime.Size = New System.Drawing.Size(95, 13)
        Me.LBL_A_Pin_Seting_HighValidTime.TabIndex = 16
        Me.LBL_A_Pin_Seting_HighValidTime.Text = "High Valid Time [s]"
        '
        'NUD_A_Pin_Seting_HighValidTime
        '
        Me.NUD_A_Pin_Seting_HighValidTime.DecimalPlaces = 2
        Me.NUD_A_Pin_Seting_HighValidTime.Location = New System.Drawing.Point(13, 86)
        Me.NUD_A_Pin_Seting_HighValidTime.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.NUD_A_Pin_Seting_HighValidTime.Name = "NUD_A_Pin_Seting_HighValidTime"
        Me.NUD_A_Pin_Seting_HighValidTime.Size = New System.Drawing.Size(100, 20)
        Me.NUD_A_Pin_Seting_HighValidTime.TabIndex = 15
        Me.NUD_A_Pin_Seting_HighValidTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Pin_Seting_LowTreshold
        '
        Me.LBL_A_Pin_Seting_LowTreshold.AutoSize = True
        Me.LBL_A_Pin_Seting_LowTreshold.Location = New System.Drawing.Point(147, 26)
        Me.LBL_A_Pin_Seting_LowTreshold.Name = "LBL_A_Pin_Seting_LowTreshold"
        Me.LBL_A_Pin_Seting_LowTreshold.Size = New System.Drawing.Size(87, 13)
        Me.LBL_A_Pin_Seting_LowTreshold.TabIndex = 14
        Me.LBL_A_Pin_Seting_LowTreshold.Text = "Low Treshold [V]"
        '
        'NUD_A_Pin_Seting_LowTreshold
        '
        Me.NUD_A_Pin_Seting_LowTreshold.DecimalPlaces = 1
        Me.NUD_A_Pin_Seting_LowTreshold.Location = New System.Drawing.Point(149, 43)
        Me.NUD_A_Pin_Seting_LowTreshold.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_A_Pin_Seting_LowTreshold.Name = "NUD_A_Pin_Seting_LowTreshold"
        Me.NUD_A_Pin_Seting_LowTreshold.Size = New System.Drawing.Size(100, 20)
        Me.NUD_A_Pin_Seting_LowTreshold.TabIndex = 14
        Me.NUD_A_Pin_Seting_LowTreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Pin_Seting_HighTreshold
        '
        Me.LBL_A_Pin_Seting_HighTreshold.AutoSize = True
        Me.LBL_A_Pin_Seting_HighTreshold.Location = New System.Drawing.Point(13, 26)
        Me.LBL_A_Pin_Seting_HighTreshold.Name = "LBL_A_Pin_Seting_HighTreshold"
        Me.LBL_A_Pin_Seting_HighTreshold.Size = New System.Drawing.Size(89, 13)
        Me.LBL_A_Pin_Seting_HighTreshold.TabIndex = 13
        Me.LBL_A_Pin_Seting_HighTreshold.Text = "High Treshold [V]"
        '
        'NUD_A_Pin_Seting_HighTreshold
        '
        Me.NUD_A_Pin_Seting_HighTreshold.DecimalPlaces = 1
        Me.NUD_A_Pin_Seting_HighTreshold.Location = New System.Drawing.Point(13, 43)
        Me.NUD_A_Pin_Seting_HighTreshold.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_A_Pin_Seting_HighTreshold.Name = "NUD_A_Pin_Seting_HighTreshold"
        Me.NUD_A_Pin_Seting_HighTreshold.Size = New System.Drawing.Size(100, 20)
        Me.NUD_A_Pin_Seting_HighTreshold.TabIndex = 11
        Me.NUD_A_Pin_Seting_HighTreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PNL_A_Test
        '
        Me.PNL_A_Test.Controls.Add(Me.VSB_A_Test)
        Me.PNL_A_Test.Controls.Add(Me.LBL_A_Test_Min)
        Me.PNL_A_Test.Controls.Add(Me.LBL_A_Test_Max)
        Me.PNL_A_Test.Enabled = False
        Me.PNL_A_Test.Location = New System.Drawing.Point(9, 124)
        Me.PNL_A_Test.Name = "PNL_A_Test"
        Me.PNL_A_Test.Size = New System.Drawing.Size(48, 570)
        Me.PNL_A_Test.TabIndex = 216
        '
        'VSB_A_Test
        '
        Me.VSB_A_Test.Location = New System.Drawing.Point(6, 27)
        Me.VSB_A_Test.Maximum = 511
        Me.VSB_A_Test.Name = "VSB_A_Test"
        Me.VSB_A_Test.Size = New System.Drawing.Size(35, 520)
        Me.VSB_A_Test.TabIndex = 2
        Me.VSB_A_Test.Value = 511
        '
        'LBL_A_Test_Min
        '
        Me.LBL_A_Test_Min.AutoSize = True
        Me.LBL_A_Test_Min.Location = New System.Drawing.Point(11, 553)
        Me.LBL_A_Test_Min.Name = "LBL_A_Test_Min"
        Me.LBL_A_Test_Min.Size = New System.Drawing.Size(24, 13)
        Me.LBL_A_Test_Min.TabIndex = 214
        Me.LBL_A_Test_Min.Text = "Min"
        '
        'LBL_A_Test_Max
        '
        Me.LBL_A_Test_Max.AutoSize = True
        Me.LBL_A_Test_Max.Location = New System.Drawing.Point(10, 5)
        Me.LBL_A_Test_Max.Name = "LBL_A_Test_Max"
        Me.LBL_A_Test_Max.Size = New System.Drawing.Size(27, 13)
        Me.LBL_A_Test_Max.TabIndex = 215
        Me.LBL_A_Test_Max.Text = "Max"
        '
        'PNL_A_Pin
        '
        Me.PNL_A_Pin.Controls.Add(Me.GBX_A_Pin_Pin)
        Me.PNL_A_Pin.Controls.Add(Me.GBX_A_Pin_DataOutput)
        Me.PNL_A_Pin.Controls.Add(Me.GBX_A_Pin_DataInput)
        Me.PNL_A_Pin.Controls.Add(Me.GBX_A_Pin_Type)
        Me.PNL_A_Pin.Controls.Add(Me.GBX_A_Pin_Pulling)
        Me.PNL_A_Pin.Location = New System.Drawing.Point(1366, 174)
        Me.PNL_A_Pin.Name = "PNL_A_Pin"
        Me.PNL_A_Pin.Size = New System.Drawing.Size(271, 316)
        Me.PNL_A_Pin.TabIndex = 212
        Me.PNL_A_Pin.Visible = False
        '
        'GBX_A_Pin_Pin
        '
        Me.GBX_A_Pin_Pin.Controls.Add(Me.CMB_A_Pin_Pin)
        Me.GBX_A_Pin_Pin.Location = New System.Drawing.Point(5, 3)
        Me.GBX_A_Pin_Pin.Name = "GBX_A_Pin_Pin"
        Me.GBX_A_Pin_Pin.Size = New System.Drawing.Size(262, 45)
        Me.GBX_A_Pin_Pin.TabIndex = 217
        Me.GBX_A_Pin_Pin.TabStop = False
        Me.GBX_A_Pin_Pin.Text = "Pin"
        '
        'CMB_A_Pin_Pin
        '
        Me.CMB_A_Pin_Pin.FormattingEnabled = True
        Me.CMB_A_Pin_Pin.Location = New System.Drawing.Point(51, 14)
        Me.CMB_A_Pin_Pin.Name = "CMB_A_Pin_Pin"
        Me.CMB_A_Pin_Pin.Size = New System.Drawing.Size(198, 21)
        Me.CMB_A_Pin_Pin.TabIndex = 3
        '
        'GBX_A_Pin_DataOutput
        '
        Me.GBX_A_Pin_DataOutput.Controls.Add(Me.LBL_A_Pin_DataOutput)
        Me.GBX_A_Pin_DataOutput.Controls.Add(Me.LBL_A_Pin_DataOutputLimit)
        Me.GBX_A_Pin_DataOutput.Location = New System.Drawing.Point(5, 225)
        Me.GBX_A_Pin_DataOutput.Name = "GBX_A_Pin_DataOutput"
        Me.GBX_A_Pin_DataOutput.Size = New System.Drawing.Size(262, 87)
        Me.GBX_A_Pin_DataOutput.TabIndex = 209
        Me.GBX_A_Pin_DataOutput.TabStop = False
        Me.GBX_A_Pin_DataOutput.Text = "Data Output"
        '
        'LBL_A_Pin_DataOutput
        '
        Me.LBL_A_Pin_DataOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Pin_DataOutput.Location = New System.Drawing.Point(7, 19)
        Me.LBL_A_Pin_DataOutput.Name = "LBL_A_Pin_DataOutput"
        Me.LBL_A_Pin_DataOutput.Size = New System.Drawing.Size(249, 38)
        Me.LBL_A_Pin_DataOutput.TabIndex = 117
        Me.LBL_A_Pin_DataOutput.Text = "0,00 V"
        Me.LBL_A_Pin_DataOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_A_Pin_DataOutputLimit
        '
        Me.LBL_A_Pin_DataOutputLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Pin_DataOutputLimit.ForeColor = System.Drawing.Color.Blue
        Me.LBL_A_Pin_DataOutputLimit.Location = New System.Drawing.Point(38, 63)
        Me.LBL_A_Pin_DataOutputLimit.Name = "LBL_A_Pin_DataOutputLimit"
        Me.LBL_A_Pin_DataOutputLimit.Size = New System.Drawing.Size(182, 17)
        Me.LBL_A_Pin_DataOutputLimit.TabIndex = 119
        Me.LBL_A_Pin_DataOutputLimit.Text = "Min = 0, Max = 100, Step = 1"
        Me.LBL_A_Pin_DataOutputLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBX_A_Pin_DataInput
        '
        Me.GBX_A_Pin_DataInput.Controls.Add(Me.LBL_A_Pin_DataInput)
        Me.GBX_A_Pin_DataInput.Location = New System.Drawing.Point(5, 156)
        Me.GBX_A_Pin_DataInput.Name = "GBX_A_Pin_DataInput"
        Me.GBX_A_Pin_DataInput.Size = New System.Drawing.Size(262, 63)
        Me.GBX_A_Pin_DataInput.TabIndex = 210
        Me.GBX_A_Pin_DataInput.TabStop = False
        Me.GBX_A_Pin_DataInput.Text = "Data Input"
        '
        'LBL_A_Pin_DataInput
        '
        Me.LBL_A_Pin_DataInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Pin_DataInput.Location = New System.Drawing.Point(6, 16)
        Me.LBL_A_Pin_DataInput.Name = "LBL_A_Pin_DataInput"
        Me.LBL_A_Pin_DataInput.Size = New System.Drawing.Size(250, 38)
        Me.LBL_A_Pin_DataInput.TabIndex = 117
        Me.LBL_A_Pin_DataInput.Text = "0,00 V"
        Me.LBL_A_Pin_DataInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBX_A_Pin_Type
        '
        Me.GBX_A_Pin_Type.Controls.Add(Me.CMB_A_Pin_Type)
        Me.GBX_A_Pin_Type.Location = New System.Drawing.Point(5, 105)
        Me.GBX_A_Pin_Type.Name = "GBX_A_Pin_Type"
        Me.GBX_A_Pin_Type.Size = New System.Drawing.Size(262, 45)
        Me.GBX_A_Pin_Type.TabIndex = 9
        Me.GBX_A_Pin_Type.TabStop = False
        Me.GBX_A_Pin_Type.Text = "Type"
        '
        'CMB_A_Pin_Type
        '
        Me.CMB_A_Pin_Type.FormattingEnabled = True
        Me.CMB_A_Pin_Type.Location = New System.Drawing.Point(51, 15)
        Me.CMB_A_Pin_Type.Name = "CMB_A_Pin_Type"
        Me.CMB_A_Pin_Type.Size = New System.Drawing.Size(198, 21)
        Me.CMB_A_Pin_Type.TabIndex = 211
        '
        'GBX_A_Pin_Pulling
        '
        Me.GBX_A_Pin_Pulling.Controls.Add(Me.CMB_A_Pin_Pulling)
        Me.GBX_A_Pin_Pulling.Location = New System.Drawing.Point(5, 54)
        Me.GBX_A_Pin_Pulling.Name = "GBX_A_Pin_Pulling"
        Me.GBX_A_Pin_Pulling.Size = New System.Drawing.Size(262, 45)
        Me.GBX_A_Pin_Pulling.TabIndex = 211
        Me.GBX_A_Pin_Pulling.TabStop = False
        Me.GBX_A_Pin_Pulling.Text = "Pulling"
        '
        'CMB_A_Pin_Pulling
        '
        Me.CMB_A_Pin_Pulling.FormattingEnabled = True
        Me.CMB_A_Pin_Pulling.Location = New System.Drawing.Point(51, 15)
        Me.CMB_A_Pin_Pulling.Name = "CMB_A_Pin_Pulling"
        Me.CMB_A_Pin_Pulling.Size = New System.Drawing.Size(198, 21)
        Me.CMB_A_Pin_Pulling.TabIndex = 211
        '
        'LBL_A_CopyTo
        '
        Me.LBL_A_CopyTo.AutoSize = True
        Me.LBL_A_CopyTo.Location = New System.Drawing.Point(148, 79)
        Me.LBL_A_CopyTo.Name = "LBL_A_CopyTo"
        Me.LBL_A_CopyTo.Size = New System.Drawing.Size(47, 13)
        Me.LBL_A_CopyTo.TabIndex = 221
        Me.LBL_A_CopyTo.Text = "Copy To"
        Me.LBL_A_CopyTo.Visible = False
        '
        'CMB_A_CopyTo
        '
        Me.CMB_A_CopyTo.FormattingEnabled = True
        Me.CMB_A_CopyTo.Location = New System.Drawing.Point(151, 95)
        Me.CMB_A_CopyTo.Name = "CMB_A_CopyTo"
        Me.CMB_A_CopyTo.Size = New System.Drawing.Size(178, 21)
        Me.CMB_A_CopyTo.TabIndex = 220
        Me.CMB_A_CopyTo.Visible = False
        '
        'TXB_A_Name
        '
        Me.TXB_A_Name.Location = New System.Drawing.Point(16, 56)
        Me.TXB_A_Name.MaxLength = 12
        Me.TXB_A_Name.Name = "TXB_A_Name"
        Me.TXB_A_Name.Size = New System.Drawing.Size(190, 20)
        Me.TXB_A_Name.TabIndex = 219
        '
        'LBL_A_SourceTarget
        '
        Me.LBL_A_SourceTarget.AutoSize = True
        Me.LBL_A_SourceTarget.Location = New System.Drawing.Point(15, 79)
        Me.LBL_A_SourceTarget.Name = "LBL_A_SourceTarget"
        Me.LBL_A_SourceTarget.Size = New System.Drawing.Size(77, 13)
        Me.LBL_A_SourceTarget.TabIndex = 218
        Me.LBL_A_SourceTarget.Text = "Source/Target"
        '
        'CMB_A_SourceTarget
        '
        Me.CMB_A_SourceTarget.FormattingEnabled = True
        Me.CMB_A_SourceTarget.Location = New System.Drawing.Point(16, 96)
        Me.CMB_A_SourceTarget.Name = "CMB_A_SourceTarget"
        Me.CMB_A_SourceTarget.Size = New System.Drawing.Size(127, 21)
        Me.CMB_A_SourceTarget.TabIndex = 217
        '
        'LBL_A_Unit
        '
        Me.LBL_A_Unit.AutoSize = True
        Me.LBL_A_Unit.Location = New System.Drawing.Point(212, 38)
        Me.LBL_A_Unit.Name = "LBL_A_Unit"
        Me.LBL_A_Unit.Size = New System.Drawing.Size(26, 13)
        Me.LBL_A_Unit.TabIndex = 213
        Me.LBL_A_Unit.Text = "Unit"
        '
        'CMB_A_Unit
        '
        Me.CMB_A_Unit.FormattingEnabled = True
        Me.CMB_A_Unit.Location = New System.Drawing.Point(215, 55)
        Me.CMB_A_Unit.Name = "CMB_A_Unit"
        Me.CMB_A_Unit.Size = New System.Drawing.Size(114, 21)
        Me.CMB_A_Unit.TabIndex = 212
        '
        'LBL_A_NameMaxChar
        '
        Me.LBL_A_NameMaxChar.AutoSize = True
        Me.LBL_A_NameMaxChar.Location = New System.Drawing.Point(120, 39)
        Me.LBL_A_NameMaxChar.Name = "LBL_A_NameMaxChar"
        Me.LBL_A_NameMaxChar.Size = New System.Drawing.Size(73, 13)
        Me.LBL_A_NameMaxChar.TabIndex = 12
        Me.LBL_A_NameMaxChar.Text = "(Max 12 Char)"
        Me.LBL_A_NameMaxChar.Visible = False
        '
        'LBL_A_Name
        '
        Me.LBL_A_Name.AutoSize = True
        Me.LBL_A_Name.Location = New System.Drawing.Point(17, 40)
        Me.LBL_A_Name.Name = "LBL_A_Name"
        Me.LBL_A_Name.Size = New System.Drawing.Size(35, 13)
        Me.LBL_A_Name.TabIndex = 2
        Me.LBL_A_Name.Text = "Name"
        '
        'CBX_A_Active
        '
        Me.CBX_A_Active.AutoSize = True
        Me.CBX_A_Active.Location = New System.Drawing.Point(15, 13)
        Me.CBX_A_Active.Name = "CBX_A_Active"
        Me.CBX_A_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Active.TabIndex = 0
        Me.CBX_A_Active.Text = "Active"
        Me.CBX_A_Active.UseVisualStyleBackColor = True
        '
        'DLG_InputOutput
        '
        Me.AcceptButton = Me.BTN_Ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_Cancel
        Me.ClientSize = New System.Drawing.Size(1673, 928)
        Me.Controls.Add(Me.PNL_A)
        Me.Controls.Add(Me.TLP_OkCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DLG_InputOutput"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Input/Output"
        Me.TLP_OkCancel.ResumeLayout(False)
        CType(Me.TRB_A_Can_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MessageData_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_Can_bits_Byte0.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte0.PerformLayout()
        Me.PNL_A_Can_bits_Byte1.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte1.PerformLayout()
        Me.PNL_A_Can__bits.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte7.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte7.PerformLayout()
        Me.PNL_A_Can_bits_Byte6.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte6.PerformLayout()
        Me.PNL_A_Can_bits_Byte5.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte5.PerformLayout()
        Me.PNL_A_Can_bits_Byte4.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte4.PerformLayout()
        Me.PNL_A_Can_bits_Byte3.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte3.PerformLayout()
        Me.PNL_A_Can_bits_Byte2.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte2.PerformLayout()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MessageData_StartByte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MultiplexerData_StartByte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MultiplexerData_NumberOfBits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MultiplexerData_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_A_Can_MessageData.ResumeLayout(False)
        Me.GBX_A_Can_MessageData.PerformLayout()
        Me.PNL_A_Can_MessageData.ResumeLayout(False)
        Me.PNL_A_Can_MessageData.PerformLayout()
        Me.GBX_A_Can_MultiplexerData.ResumeLayout(False)
        Me.GBX_A_Can_MultiplexerData.PerformLayout()
        Me.GBX_A_Can_MessageDataBitSetting.ResumeLayout(False)
        Me.GBX_A_Can_MessageDataBitSetting.PerformLayout()
        Me.PNL_A_Can_DataConversion_Special.ResumeLayout(False)
        Me.PNL_A_Can_DataConversion_Special.PerformLayout()
        CType(Me.NUD_A_Can_DataConversion_Special_Default, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_Special_TimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_Can_DataConversion_StaticBytes.ResumeLayout(False)
        Me.PNL_A_Can_DataConversion_StaticBytes.PerformLayout()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBX_A_Can_MessageMonitor.ResumeLayout(False)
        Me.PNL_A_CanSetup_MessageMonitor.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte7.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte6.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte5.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte4.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte3.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte2.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte0.ResumeLayout(False)
        Me.PNL_A_Can_MessageMonitor_Byte1.ResumeLayout(False)
        Me.GBX_A_Can_DataOutput.ResumeLayout(False)
        Me.GBX_A_Can_DataOutput.PerformLayout()
        Me.GBX_A_Can_MessEditing.ResumeLayout(False)
        Me.GBX_A_Can_MessEditing.PerformLayout()
        CType(Me.NUD_A_Can_MessEditing_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_Can_MessEditing_ID.ResumeLayout(False)
        Me.PNL_A_Can_MessEditing_ID.PerformLayout()
        Me.GBX_A_Can_DataInput.ResumeLayout(False)
        Me.GBX_A_Can_DataInput.PerformLayout()
        Me.PNL_A.ResumeLayout(False)
        Me.PNL_A.PerformLayout()
        Me.PNL_A_CanStatus.ResumeLayout(False)
        Me.PNL_A_CanStatus.PerformLayout()
        Me.GBX_A_DataConversion.ResumeLayout(False)
        Me.GBX_A_DataConversion.PerformLayout()
        Me.PNL_A_DataConversion_Table.ResumeLayout(False)
        Me.PNL_A_DataConversion_Table.PerformLayout()
        Me.PNL_A_DataConversion_Table_DecPlaces.ResumeLayout(False)
        Me.PNL_A_DataConversion_Table_DecPlaces.PerformLayout()
        CType(Me.NUD_A_DataConversion_Table_DecPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_DataConversion_Table_Out.ResumeLayout(False)
        Me.PNL_A_DataConversion_Table_Out.PerformLayout()
        CType(Me.NUD_A_DataConversion_Table_Out01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_Out09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_Table_In01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_DataConversion_UnsigSig.ResumeLayout(False)
        Me.PNL_A_DataConversion_UnsigSig.PerformLayout()
        CType(Me.NUD_A_DataConversion_UnsigSig_Multiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_Divider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_Can_Message.ResumeLayout(False)
        Me.PNL_A_Can_Message.PerformLayout()
        Me.GBX_A_Pin_Setting.ResumeLayout(False)
        Me.GBX_A_Pin_Setting.PerformLayout()
        CType(Me.NUD_A_Pin_Seting_LowValidTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Pin_Seting_HighValidTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Pin_Seting_LowTreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Pin_Seting_HighTreshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_A_Test.ResumeLayout(False)
        Me.PNL_A_Test.PerformLayout()
        Me.PNL_A_Pin.ResumeLayout(False)
        Me.GBX_A_Pin_Pin.ResumeLayout(False)
        Me.GBX_A_Pin_DataOutput.ResumeLayout(False)
        Me.GBX_A_Pin_DataInput.ResumeLayout(False)
        Me.GBX_A_Pin_Type.ResumeLayout(False)
        Me.GBX_A_Pin_Pulling.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
