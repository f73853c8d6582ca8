Partial Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'LBL_A_Can_MessageData_HighToLow
        Me.LBL_A_Can_MessageData_HighToLow.AutoSize = True
        Me.LBL_A_Can_MessageData_HighToLow.Location = New System.Drawing.Point(282, 5)
        Me.LBL_A_Can_MessageData_HighToLow.Name = "LBL_A_Can_MessageData_HighToLow"
        Me.LBL_A_Can_MessageData_HighToLow.Size = New System.Drawing.Size(68, 13)
        Me.LBL_A_Can_MessageData_HighToLow.TabIndex = 136
        Me.LBL_A_Can_MessageData_HighToLow.Text = "High To Low"
        'LBL_A_Can_MessageData_Active
        Me.LBL_A_Can_MessageData_Active.AutoSize = True
        Me.LBL_A_Can_MessageData_Active.Location = New System.Drawing.Point(22, 21)
        Me.LBL_A_Can_MessageData_Active.Name = "LBL_A_Can_MessageData_Active"
        Me.LBL_A_Can_MessageData_Active.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_MessageData_Active.TabIndex = 135
        Me.LBL_A_Can_MessageData_Active.Text = "Active"
        'CBX_A_Can_MessageData_Active
        Me.CBX_A_Can_MessageData_Active.AutoSize = True
        Me.CBX_A_Can_MessageData_Active.Location = New System.Drawing.Point(33, 40)
        Me.CBX_A_Can_MessageData_Active.Name = "CBX_A_Can_MessageData_Active"
        Me.CBX_A_Can_MessageData_Active.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_Active.TabIndex = 127
        Me.CBX_A_Can_MessageData_Active.UseVisualStyleBackColor = True
        'GBX_A_Can_MultiplexerData
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.LBL_A_Can_MultiplexerData_StartByte)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.LBL_A_Can_MultiplexerData_StartBit)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.NUD_A_Can_MultiplexerData_StartBit)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.NUD_A_Can_MultiplexerData_StartByte)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.LBL_A_Can_MultiplexerData_NumberOfBits)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.NUD_A_Can_MultiplexerData_NumberOfBits)
        Me.GBX_A_Can_MultiplexerData.Controls.Add(Me.CBX_A_Can_MultiplexerData_HighToLow)
        Me.GBX_A_Can_MultiplexerData.Location = New System.Drawing.Point(608, 76)
        Me.GBX_A_Can_MultiplexerData.Name = "GBX_A_Can_MultiplexerData"
        Me.GBX_A_Can_MultiplexerData.Size = New System.Drawing.Size(427, 65)
        Me.GBX_A_Can_MultiplexerData.TabIndex = 104
        Me.GBX_A_Can_MultiplexerData.TabStop = False
        Me.GBX_A_Can_MultiplexerData.Text = "Multiplexer Data"
        'GBX_A_Can_MessageDataBitSetting
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.LBL_A_Can_MessageDataBitSetting_StopBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.LBL_A_Can_MessageDataBitSetting_StartBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.TRB_A_Can_MessageDataBitSetting_StopBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.TRB_A_Can_MessageDataBitSetting_StartBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.PNL_A_Can__bits)
        Me.GBX_A_Can_MessageDataBitSetting.Location = New System.Drawing.Point(2, 147)
        Me.GBX_A_Can_MessageDataBitSetting.Name = "GBX_A_Can_MessageDataBitSetting"
        Me.GBX_A_Can_MessageDataBitSetting.Size = New System.Drawing.Size(1228, 184)
        Me.GBX_A_Can_MessageDataBitSetting.TabIndex = 105
        Me.GBX_A_Can_MessageDataBitSetting.TabStop = False
        Me.GBX_A_Can_MessageDataBitSetting.Text = "Message Data Bit Seting"
        Me.GBX_A_Can_MessageDataBitSetting.Visible = False
        'PNL_A_Can_DataConversion_Special
        Me.PNL_A_Can_DataConversion_Special.Controls.Add(Me.NUD_A_Can_DataConversion_Special_Default)
        Me.PNL_A_Can_DataConversion_Special.Controls.Add(Me.CBX_A_Can_DataConversion_Special_Previous)
        Me.PNL_A_Can_DataConversion_Special.Controls.Add(Me.LBL_A_Can_DataConversion_Special_Default)
        Me.PNL_A_Can_DataConversion_Special.Controls.Add(Me.LBL_A_Can_DataConversion_Special_TimeOut)
        Me.PNL_A_Can_DataConversion_Special.Controls.Add(Me.NUD_A_Can_DataConversion_Special_TimeOut)
        Me.PNL_A_Can_DataConversion_Special.Location = New System.Drawing.Point(273, 19)
        Me.PNL_A_Can_DataConversion_Special.Name = "PNL_A_Can_DataConversion_Special"
        Me.PNL_A_Can_DataConversion_Special.Size = New System.Drawing.Size(249, 43)
        Me.PNL_A_Can_DataConversion_Special.TabIndex = 136
        Me.PNL_A_Can_DataConversion_Special.Visible = False
        'NUD_A_Can_DataConversion_Special_Default
        Me.NUD_A_Can_DataConversion_Special_Default.BackColor = System.Drawing.SystemColors.Window
        Me.NUD_A_Can_DataConversion_Special_Default.Location = New System.Drawing.Point(5, 20)
        Me.NUD_A_Can_DataConversion_Special_Default.Maximum = New Decimal(New Integer() {8388607, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_Special_Default.Minimum = New Decimal(New Integer() {8388607, 0, 0, -2147483648})
        Me.NUD_A_Can_DataConversion_Special_Default.Name = "NUD_A_Can_DataConversion_Special_Default"
        Me.NUD_A_Can_DataConversion_Special_Default.Size = New System.Drawing.Size(70, 20)
        Me.NUD_A_Can_DataConversion_Special_Default.TabIndex = 109
        Me.NUD_A_Can_DataConversion_Special_Default.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CBX_A_Can_DataConversion_Special_Previous
        Me.CBX_A_Can_DataConversion_Special_Previous.AutoSize = True
        Me.CBX_A_Can_DataConversion_Special_Previous.Location = New System.Drawing.Point(175, 22)
        Me.CBX_A_Can_DataConversion_Special_Previous.Name = "CBX_A_Can_DataConversion_Special_Previous"
        Me.CBX_A_Can_DataConversion_Special_Previous.Size = New System.Drawing.Size(67, 17)
        Me.CBX_A_Can_DataConversion_Special_Previous.TabIndex = 129
        Me.CBX_A_Can_DataConversion_Special_Previous.Text = "Previous"
        Me.CBX_A_Can_DataConversion_Special_Previous.UseVisualStyleBackColor = True
        'LBL_A_Can_DataConversion_Special_Default
        Me.LBL_A_Can_DataConversion_Special_Default.AutoSize = True
        Me.LBL_A_Can_DataConversion_Special_Default.Location = New System.Drawing.Point(4, 4)
        Me.LBL_A_Can_DataConversion_Special_Default.Name = "LBL_A_Can_DataConversion_Special_Default"
        Me.LBL_A_Can_DataConversion_Special_Default.Size = New System.Drawing.Size(41, 13)
        Me.LBL_A_Can_DataConversion_Special_Default.TabIndex = 126
        Me.LBL_A_Can_DataConversion_Special_Default.Text = "Default"
        'LBL_A_Can_DataConversion_Special_TimeOut
        Me.LBL_A_Can_DataConversion_Special_TimeOut.AutoSize = True
        Me.LBL_A_Can_DataConversion_Special_TimeOut.Location = New System.Drawing.Point(98, 4)
        Me.LBL_A_Can_DataConversion_Special_TimeOut.Name = "LBL_A_Can_DataConversion_Special_TimeOut"
        Me.LBL_A_Can_DataConversion_Special_TimeOut.Size = New System.Drawing.Size(50, 13)
        Me.LBL_A_Can_DataConversion_Special_TimeOut.TabIndex = 127
        Me.LBL_A_Can_DataConversion_Special_TimeOut.Text = "Time Out"
        'NUD_A_Can_DataConversion_Special_TimeOut
        Me.NUD_A_Can_DataConversion_Special_TimeOut.BackColor = System.Drawing.SystemColors.Window
        Me.NUD_A_Can_DataConversion_Special_TimeOut.Location = New System.Drawing.Point(98, 20)
        Me.NUD_A_Can_DataConversion_Special_TimeOut.Maximum = New Decimal(New Integer() {8388607, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_Special_TimeOut.Minimum = New Decimal(New Integer() {8388607, 0, 0, -2147483648})
        Me.NUD_A_Can_DataConversion_Special_TimeOut.Name = "NUD_A_Can_DataConversion_Special_TimeOut"
        Me.NUD_A_Can_DataConversion_Special_TimeOut.Size = New System.Drawing.Size(70, 20)
        Me.NUD_A_Can_DataConversion_Special_TimeOut.TabIndex = 128
        Me.NUD_A_Can_DataConversion_Special_TimeOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'PNL_A_Can_DataConversion_StaticBytes
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte3)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte7)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte0)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte3)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte4)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte0)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte7)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte2)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte4)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte1)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte6)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte2)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte5)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte1)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.NUD_A_Can_DataConversion_StaticBytes_Byte6)
        Me.PNL_A_Can_DataConversion_StaticBytes.Controls.Add(Me.LBL_A_Can_DataConversion_StaticBytes_Byte5)
        Me.PNL_A_Can_DataConversion_StaticBytes.Location = New System.Drawing.Point(263, 212)
        Me.PNL_A_Can_DataConversion_StaticBytes.Name = "PNL_A_Can_DataConversion_StaticBytes"
        Me.PNL_A_Can_DataConversion_StaticBytes.Size = New System.Drawing.Size(533, 68)
        Me.PNL_A_Can_DataConversion_StaticBytes.TabIndex = 134
        Me.PNL_A_Can_DataConversion_StaticBytes.Visible = False
        'CBX_A_Can_DataConversion_StaticBytes_Byte7_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.Location = New System.Drawing.Point(467, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte7_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.TabIndex = 152
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte6_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.Location = New System.Drawing.Point(401, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte6_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.TabIndex = 151
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte5_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.Location = New System.Drawing.Point(335, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte5_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.TabIndex = 150
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte4_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.Location = New System.Drawing.Point(269, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte4_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.TabIndex = 149
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte3_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.Location = New System.Drawing.Point(203, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte3_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.TabIndex = 148
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte2_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.Location = New System.Drawing.Point(137, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte2_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.TabIndex = 147
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte1_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.Location = New System.Drawing.Point(71, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte1_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.TabIndex = 146
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active.UseVisualStyleBackColor = True
        'CBX_A_Can_DataConversion_StaticBytes_Byte0_Active
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.AutoSize = True
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.Location = New System.Drawing.Point(5, 46)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.Name = "CBX_A_Can_DataConversion_StaticBytes_Byte0_Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.TabIndex = 145
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.Text = "Active"
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active.UseVisualStyleBackColor = True
        'LBL_A_Can_DataConversion_StaticBytes_Byte3
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.Location = New System.Drawing.Point(202, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte3"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.TabIndex = 144
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3.Text = "Byte 3"
        'LBL_A_Can_DataConversion_StaticBytes_Byte7
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.Location = New System.Drawing.Point(466, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte7"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.TabIndex = 125
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7.Text = "Byte 7"
        'NUD_A_Can_DataConversion_StaticBytes_Byte0
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.Location = New System.Drawing.Point(5, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte0"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.TabIndex = 137
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NUD_A_Can_DataConversion_StaticBytes_Byte3
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.Location = New System.Drawing.Point(203, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte3"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.TabIndex = 143
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NUD_A_Can_DataConversion_StaticBytes_Byte4
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.Location = New System.Drawing.Point(269, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte4"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.TabIndex = 118
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LBL_A_Can_DataConversion_StaticBytes_Byte0
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.Location = New System.Drawing.Point(4, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte0"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.TabIndex = 138
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0.Text = "Byte 0"
        'NUD_A_Can_DataConversion_StaticBytes_Byte7
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.Location = New System.Drawing.Point(467, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte7"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.TabIndex = 124
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LBL_A_Can_DataConversion_StaticBytes_Byte2
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.Location = New System.Drawing.Point(136, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte2"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.TabIndex = 142
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2.Text = "Byte 2"
        'LBL_A_Can_DataConversion_StaticBytes_Byte4
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.Location = New System.Drawing.Point(268, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte4"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.TabIndex = 119
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4.Text = "Byte 4"
        'NUD_A_Can_DataConversion_StaticBytes_Byte1
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.Location = New System.Drawing.Point(71, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte1"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.TabIndex = 139
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LBL_A_Can_DataConversion_StaticBytes_Byte6
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.Location = New System.Drawing.Point(400, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte6"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.TabIndex = 123
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6.Text = "Byte 6"
        'NUD_A_Can_DataConversion_StaticBytes_Byte2
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.Location = New System.Drawing.Point(137, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte2"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.TabIndex = 141
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NUD_A_Can_DataConversion_StaticBytes_Byte5
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.Location = New System.Drawing.Point(335, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte5"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.TabIndex = 120
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LBL_A_Can_DataConversion_StaticBytes_Byte1
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.Location = New System.Drawing.Point(70, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte1"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.TabIndex = 140
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1.Text = "Byte 1"
        'NUD_A_Can_DataConversion_StaticBytes_Byte6
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.Location = New System.Drawing.Point(401, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.Name = "NUD_A_Can_DataConversion_StaticBytes_Byte6"
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.Size = New System.Drawing.Size(60, 20)
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.TabIndex = 122
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LBL_A_Can_DataConversion_StaticBytes_Byte5
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.AutoSize = True
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.Location = New System.Drawing.Point(334, 4)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.Name = "LBL_A_Can_DataConversion_StaticBytes_Byte5"
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.TabIndex = 121
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5.Text = "Byte 5"
        'GBX_A_Can_MessageMonitor
        Me.GBX_A_Can_MessageMonitor.Controls.Add(Me.PNL_A_CanSetup_MessageMonitor)
        Me.GBX_A_Can_MessageMonitor.Location = New System.Drawing.Point(2, 1)
        Me.GBX_A_Can_MessageMonitor.Name = "GBX_A_Can_MessageMonitor"
        Me.GBX_A_Can_MessageMonitor.Size = New System.Drawing.Size(1228, 72)
        Me.GBX_A_Can_MessageMonitor.TabIndex = 109
        Me.GBX_A_Can_MessageMonitor.TabStop = False
        Me.GBX_A_Can_MessageMonitor.Text = "Message Monitor"
        'PNL_A_CanSetup_MessageMonitor
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte7)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte6)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte5)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte4)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte3)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte2)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte0)
        Me.PNL_A_CanSetup_MessageMonitor.Controls.Add(Me.PNL_A_Can_MessageMonitor_Byte1)
        Me.PNL_A_CanSetup_MessageMonitor.Location = New System.Drawing.Point(3, 21)
        Me.PNL_A_CanSetup_MessageMonitor.Name = "PNL_A_CanSetup_MessageMonitor"
        Me.PNL_A_CanSetup_MessageMonitor.Size = New System.Drawing.Size(1223, 48)
        Me.PNL_A_CanSetup_MessageMonitor.TabIndex = 90
        'PNL_A_Can_MessageMonitor_Byte7
        Me.PNL_A_Can_MessageMonitor_Byte7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte7.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte7)
        Me.PNL_A_Can_MessageMonitor_Byte7.Location = New System.Drawing.Point(1067, 3)
        Me.PNL_A_Can_MessageMonitor_Byte7.Name = "PNL_A_Can_MessageMonitor_Byte7"
        Me.PNL_A_Can_MessageMonitor_Byte7.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte7.TabIndex = 95
        'LBL_A_Can_MessageMonitor_Byte7
        Me.LBL_A_Can_MessageMonitor_Byte7.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte7.Name = "LBL_A_Can_MessageMonitor_Byte7"
        Me.LBL_A_Can_MessageMonitor_Byte7.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte7.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte7.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte6
        Me.PNL_A_Can_MessageMonitor_Byte6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte6.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte6)
        Me.PNL_A_Can_MessageMonitor_Byte6.Location = New System.Drawing.Point(915, 3)
        Me.PNL_A_Can_MessageMonitor_Byte6.Name = "PNL_A_Can_MessageMonitor_Byte6"
        Me.PNL_A_Can_MessageMonitor_Byte6.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte6.TabIndex = 94
        'LBL_A_Can_MessageMonitor_Byte6
        Me.LBL_A_Can_MessageMonitor_Byte6.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte6.Name = "LBL_A_Can_MessageMonitor_Byte6"
        Me.LBL_A_Can_MessageMonitor_Byte6.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte6.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte6.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte5
        Me.PNL_A_Can_MessageMonitor_Byte5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte5.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte5)
        Me.PNL_A_Can_MessageMonitor_Byte5.Location = New System.Drawing.Point(763, 3)
        Me.PNL_A_Can_MessageMonitor_Byte5.Name = "PNL_A_Can_MessageMonitor_Byte5"
        Me.PNL_A_Can_MessageMonitor_Byte5.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte5.TabIndex = 93
        'LBL_A_Can_MessageMonitor_Byte5
        Me.LBL_A_Can_MessageMonitor_Byte5.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte5.Name = "LBL_A_Can_MessageMonitor_Byte5"
        Me.LBL_A_Can_MessageMonitor_Byte5.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte5.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte5.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte4
        Me.PNL_A_Can_MessageMonitor_Byte4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte4.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte4)
        Me.PNL_A_Can_MessageMonitor_Byte4.Location = New System.Drawing.Point(611, 3)
        Me.PNL_A_Can_MessageMonitor_Byte4.Name = "PNL_A_Can_MessageMonitor_Byte4"
        Me.PNL_A_Can_MessageMonitor_Byte4.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte4.TabIndex = 92
        'LBL_A_Can_MessageMonitor_Byte4
        Me.LBL_A_Can_MessageMonitor_Byte4.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte4.Name = "LBL_A_Can_MessageMonitor_Byte4"
        Me.LBL_A_Can_MessageMonitor_Byte4.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte4.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte4.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte3
        Me.PNL_A_Can_MessageMonitor_Byte3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte3.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte3)
        Me.PNL_A_Can_MessageMonitor_Byte3.Location = New System.Drawing.Point(459, 3)
        Me.PNL_A_Can_MessageMonitor_Byte3.Name = "PNL_A_Can_MessageMonitor_Byte3"
        Me.PNL_A_Can_MessageMonitor_Byte3.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte3.TabIndex = 91
        'LBL_A_Can_MessageMonitor_Byte3
        Me.LBL_A_Can_MessageMonitor_Byte3.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte3.Name = "LBL_A_Can_MessageMonitor_Byte3"
        Me.LBL_A_Can_MessageMonitor_Byte3.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte3.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte3.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte2
        Me.PNL_A_Can_MessageMonitor_Byte2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte2.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte2)
        Me.PNL_A_Can_MessageMonitor_Byte2.Location = New System.Drawing.Point(307, 3)
        Me.PNL_A_Can_MessageMonitor_Byte2.Name = "PNL_A_Can_MessageMonitor_Byte2"
        Me.PNL_A_Can_MessageMonitor_Byte2.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte2.TabIndex = 90
        'LBL_A_Can_MessageMonitor_Byte2
        Me.LBL_A_Can_MessageMonitor_Byte2.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte2.Name = "LBL_A_Can_MessageMonitor_Byte2"
        Me.LBL_A_Can_MessageMonitor_Byte2.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte2.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte2.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte0
        Me.PNL_A_Can_MessageMonitor_Byte0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte0.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte0)
        Me.PNL_A_Can_MessageMonitor_Byte0.Location = New System.Drawing.Point(3, 3)
        Me.PNL_A_Can_MessageMonitor_Byte0.Name = "PNL_A_Can_MessageMonitor_Byte0"
        Me.PNL_A_Can_MessageMonitor_Byte0.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte0.TabIndex = 88
        'LBL_A_Can_MessageMonitor_Byte0
        Me.LBL_A_Can_MessageMonitor_Byte0.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte0.Name = "LBL_A_Can_MessageMonitor_Byte0"
        Me.LBL_A_Can_MessageMonitor_Byte0.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte0.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte0.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PNL_A_Can_MessageMonitor_Byte1
        Me.PNL_A_Can_MessageMonitor_Byte1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_MessageMonitor_Byte1.Controls.Add(Me.LBL_A_Can_MessageMonitor_Byte1)
        Me.PNL_A_Can_MessageMonitor_Byte1.Location = New System.Drawing.Point(155, 3)
        Me.PNL_A_Can_MessageMonitor_Byte1.Name = "PNL_A_Can_MessageMonitor_Byte1"
        Me.PNL_A_Can_MessageMonitor_Byte1.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_MessageMonitor_Byte1.TabIndex = 89
        'LBL_A_Can_MessageMonitor_Byte1
        Me.LBL_A_Can_MessageMonitor_Byte1.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_MessageMonitor_Byte1.Name = "LBL_A_Can_MessageMonitor_Byte1"
        Me.LBL_A_Can_MessageMonitor_Byte1.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageMonitor_Byte1.TabIndex = 9
        Me.LBL_A_Can_MessageMonitor_Byte1.Text = "X"
        Me.LBL_A_Can_MessageMonitor_Byte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LBL_A_Can_DataOutput
        Me.LBL_A_Can_DataOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Can_DataOutput.Location = New System.Drawing.Point(6, 25)
        Me.LBL_A_Can_DataOutput.Name = "LBL_A_Can_DataOutput"
        Me.LBL_A_Can_DataOutput.Size = New System.Drawing.Size(182, 38)
        Me.LBL_A_Can_DataOutput.TabIndex = 117
        Me.LBL_A_Can_DataOutput.Text = "0"
        Me.LBL_A_Can_DataOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GBX_A_Can_DataOutput
        Me.GBX_A_Can_DataOutput.Controls.Add(Me.CBX_A_Can_DataOutput_LittleEdian)
        Me.GBX_A_Can_DataOutput.Controls.Add(Me.LBL_A_Can_DataOutputLimit)
        Me.GBX_A_Can_DataOutput.Controls.Add(Me.LBL_A_Can_DataOutput)
        Me.GBX_A_Can_DataOutput.Location = New System.Drawing.Point(67, 618)
        Me.GBX_A_Can_DataOutput.Name = "GBX_A_Can_DataOutput"
        Me.GBX_A_Can_DataOutput.Size = New System.Drawing.Size(194, 101)
        Me.GBX_A_Can_DataOutput.TabIndex = 118
        Me.GBX_A_Can_DataOutput.TabStop = False
        Me.GBX_A_Can_DataOutput.Text = "Data Output"
        Me.GBX_A_Can_DataOutput.Visible = False
        'CBX_A_Can_DataOutput_LittleEdian
        Me.CBX_A_Can_DataOutput_LittleEdian.AutoSize = True
        Me.CBX_A_Can_DataOutput_LittleEdian.Location = New System.Drawing.Point(11, 72)
        Me.CBX_A_Can_DataOutput_LittleEdian.Name = "CBX_A_Can_DataOutput_LittleEdian"
        Me.CBX_A_Can_DataOutput_LittleEdian.Size = New System.Drawing.Size(78, 17)
        Me.CBX_A_Can_DataOutput_LittleEdian.TabIndex = 137
        Me.CBX_A_Can_DataOutput_LittleEdian.Text = "Little Edian"
        Me.CBX_A_Can_DataOutput_LittleEdian.UseVisualStyleBackColor = True
        Me.CBX_A_Can_DataOutput_LittleEdian.Visible = False
        'LBL_A_Can_DataOutputLimit
        Me.LBL_A_Can_DataOutputLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Can_DataOutputLimit.ForeColor = System.Drawing.Color.Blue
        Me.LBL_A_Can_DataOutputLimit.Location = New System.Drawing.Point(6, 72)
        Me.LBL_A_Can_DataOutputLimit.Name = "LBL_A_Can_DataOutputLimit"
        Me.LBL_A_Can_DataOutputLimit.Size = New System.Drawing.Size(182, 17)
        Me.LBL_A_Can_DataOutputLimit.TabIndex = 118
        Me.LBL_A_Can_DataOutputLimit.Text = "Min = 0, Max = 100, Step = 1"
        Me.LBL_A_Can_DataOutputLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBL_A_Can_DataOutputLimit.Visible = False
        'CMB_A_Can_MemMessSelect
        Me.CMB_A_Can_MemMessSelect.FormattingEnabled = True
        Me.CMB_A_Can_MemMessSelect.Location = New System.Drawing.Point(67, 142)
        Me.CMB_A_Can_MemMessSelect.Name = "CMB_A_Can_MemMessSelect"
        Me.CMB_A_Can_MemMessSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMB_A_Can_MemMessSelect.Size = New System.Drawing.Size(681, 21)
        Me.CMB_A_Can_MemMessSelect.TabIndex = 123
        Me.CMB_A_Can_MemMessSelect.Visible = False
        'LBL_A_Can_MemMessSelect
        Me.LBL_A_Can_MemMessSelect.AutoSize = True
        Me.LBL_A_Can_MemMessSelect.Location = New System.Drawing.Point(72, 125)
        Me.LBL_A_Can_MemMessSelect.Name = "LBL_A_Can_MemMessSelect"
        Me.LBL_A_Can_MemMessSelect.Size = New System.Drawing.Size(123, 13)
        Me.LBL_A_Can_MemMessSelect.TabIndex = 124
        Me.LBL_A_Can_MemMessSelect.Text = "Memory Message Select"
        Me.LBL_A_Can_MemMessSelect.Visible = False
        'CBX_A_Can_MessEditing_Active
        Me.CBX_A_Can_MessEditing_Active.AutoSize = True
        Me.CBX_A_Can_MessEditing_Active.Location = New System.Drawing.Point(454, 41)
        Me.CBX_A_Can_MessEditing_Active.Name = "CBX_A_Can_MessEditing_Active"
        Me.CBX_A_Can_MessEditing_Active.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessEditing_Active.TabIndex = 126
        Me.CBX_A_Can_MessEditing_Active.UseVisualStyleBackColor = True
        'GBX_A_Can_MessEditing
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Delay)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.NUD_A_Can_MessEditing_Time)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.CBX_A_Can_MessEditing_Delay)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.BTN_A_Can_MessEditing_IDs)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.PNL_A_Can_MessEditing_ID)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Can)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.CMB_A_Can_MessEditing_Can)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Active)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Time)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.CMB_A_Can_MessEditing_Freq)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.CMB_A_Can_MessEditing_Length)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Freq)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.CBX_A_Can_MessEditing_Active)
        Me.GBX_A_Can_MessEditing.Controls.Add(Me.LBL_A_Can_MessEditing_Length)
        Me.GBX_A_Can_MessEditing.Location = New System.Drawing.Point(757, 105)
        Me.GBX_A_Can_MessEditing.Name = "GBX_A_Can_MessEditing"
        Me.GBX_A_Can_MessEditing.Size = New System.Drawing.Size(538, 65)
        Me.GBX_A_Can_MessEditing.TabIndex = 127
        Me.GBX_A_Can_MessEditing.TabStop = False
        Me.GBX_A_Can_MessEditing.Text = "Message Editing"
        Me.GBX_A_Can_MessEditing.Visible = False
        'LBL_A_Can_MessEditing_Delay
        Me.LBL_A_Can_MessEditing_Delay.AutoSize = True
        Me.LBL_A_Can_MessEditing_Delay.Location = New System.Drawing.Point(310, 20)
        Me.LBL_A_Can_MessEditing_Delay.Name = "LBL_A_Can_MessEditing_Delay"
        Me.LBL_A_Can_MessEditing_Delay.Size = New System.Drawing.Size(34, 13)
        Me.LBL_A_Can_MessEditing_Delay.TabIndex = 213
        Me.LBL_A_Can_MessEditing_Delay.Text = "Delay"
        'NUD_A_Can_MessEditing_Time
        Me.NUD_A_Can_MessEditing_Time.DecimalPlaces = 1
        Me.NUD_A_Can_MessEditing_Time.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_A_Can_MessEditing_Time.Location = New System.Drawing.Point(354, 37)
        Me.NUD_A_Can_MessEditing_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_A_Can_MessEditing_Time.Name = "NUD_A_Can_MessEditing_Time"
        Me.NUD_A_Can_MessEditing_Time.Size = New System.Drawing.Size(80, 20)
        Me.NUD_A_Can_MessEditing_Time.TabIndex = 211
        Me.NUD_A_Can_MessEditing_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CBX_A_Can_MessEditing_Delay
        Me.CBX_A_Can_MessEditing_Delay.AutoSize = True
        Me.CBX_A_Can_MessEditing_Delay.Location = New System.Drawing.Point(321, 40)
        Me.CBX_A_Can_MessEditing_Delay.Name = "CBX_A_Can_MessEditing_Delay"
        Me.CBX_A_Can_MessEditing_Delay.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessEditing_Delay.TabIndex = 212
        Me.CBX_A_Can_MessEditing_Delay.UseVisualStyleBackColor = True
        'BTN_A_Can_MessEditing_IDs
        Me.BTN_A_Can_MessEditing_IDs.Enabled = False
        Me.BTN_A_Can_MessEditing_IDs.Location = New System.Drawing.Point(495, 34)
        Me.BTN_A_Can_MessEditing_IDs.Name = "BTN_A_Can_MessEditing_IDs"
        Me.BTN_A_Can_MessEditing_IDs.Size = New System.Drawing.Size(35, 23)
        Me.BTN_A_Can_MessEditing_IDs.TabIndex = 210
        Me.BTN_A_Can_MessEditing_IDs.Text = "IDT"
        Me.BTN_A_Can_MessEditing_IDs.UseVisualStyleBackColor = True
        'PNL_A_Can_MessEditing_ID
        Me.PNL_A_Can_MessEditing_ID.Controls.Add(Me.LBL_A_Can_MessEditing_Extended)
        Me.PNL_A_Can_MessEditing_ID.Controls.Add(Me.TXB_A_Can_MessEditing_ID)
        Me.PNL_A_Can_MessEditing_ID.Controls.Add(Me.LBL_A_Can_MessEditing_ID)
        Me.PNL_A_Can_MessEditing_ID.Controls.Add(Me.CBX_A_Can_MessEditing_Extended)
        Me.PNL_A_Can_MessEditing_ID.Location = New System.Drawing.Point(72, 16)
        Me.PNL_A_Can_MessEditing_ID.Name = "PNL_A_Can_MessEditing_ID"
        Me.PNL_A_Can_MessEditing_ID.Size = New System.Drawing.Size(118, 45)
        Me.PNL_A_Can_MessEditing_ID.TabIndex = 209
        'LBL_A_Can_MessEditing_Extended
        Me.LBL_A_Can_MessEditing_Extended.AutoSize = True
        Me.LBL_A_Can_MessEditing_Extended.Location = New System.Drawing.Point(65, 5)
        Me.LBL_A_Can_MessEditing_Extended.Name = "LBL_A_Can_MessEditing_Extended"
        Me.LBL_A_Can_MessEditing_Extended.Size = New System.Drawing.Size(52, 13)
        Me.LBL_A_Can_MessEditing_Extended.TabIndex = 129
        Me.LBL_A_Can_MessEditing_Extended.Text = "Extended"
        'LBL_A_Can_MessEditing_Can
        Me.LBL_A_Can_MessEditing_Can.AutoSize = True
        Me.LBL_A_Can_MessEditing_Can.Location = New System.Drawing.Point(22, 21)
        Me.LBL_A_Can_MessEditing_Can.Name = "LBL_A_Can_MessEditing_Can"
        Me.LBL_A_Can_MessEditing_Can.Size = New System.Drawing.Size(29, 13)
        Me.LBL_A_Can_MessEditing_Can.TabIndex = 208
        Me.LBL_A_Can_MessEditing_Can.Text = "CAN"
        'CMB_A_Can_MessEditing_Can
        Me.CMB_A_Can_MessEditing_Can.FormattingEnabled = True
        Me.CMB_A_Can_MessEditing_Can.Location = New System.Drawing.Point(8, 36)
        Me.CMB_A_Can_MessEditing_Can.Name = "CMB_A_Can_MessEditing_Can"
        Me.CMB_A_Can_MessEditing_Can.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMB_A_Can_MessEditing_Can.Size = New System.Drawing.Size(60, 21)
        Me.CMB_A_Can_MessEditing_Can.TabIndex = 135
        'LBL_A_Can_MessEditing_Active
        Me.LBL_A_Can_MessEditing_Active.AutoSize = True
        Me.LBL_A_Can_MessEditing_Active.Location = New System.Drawing.Point(442, 21)
        Me.LBL_A_Can_MessEditing_Active.Name = "LBL_A_Can_MessEditing_Active"
        Me.LBL_A_Can_MessEditing_Active.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_MessEditing_Active.TabIndex = 134
        Me.LBL_A_Can_MessEditing_Active.Text = "Active"
        'LBL_A_Can_MessEditing_Time
        Me.LBL_A_Can_MessEditing_Time.AutoSize = True
        Me.LBL_A_Can_MessEditing_Time.Location = New System.Drawing.Point(353, 21)
        Me.LBL_A_Can_MessEditing_Time.Name = "LBL_A_Can_MessEditing_Time"
        Me.LBL_A_Can_MessEditing_Time.Size = New System.Drawing.Size(44, 13)
    End Sub

End Class
