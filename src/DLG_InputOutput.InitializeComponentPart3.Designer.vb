Partial Class DLG_InputOutput
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LBL_A_Can_MessEditing_Time
        '
        Me.LBL_A_Can_MessEditing_Time.TabIndex = 133
        Me.LBL_A_Can_MessEditing_Time.Text = "Time [s]"
        '
        'CMB_A_Can_MessEditing_Freq
        '
        Me.CMB_A_Can_MessEditing_Freq.FormattingEnabled = True
        Me.CMB_A_Can_MessEditing_Freq.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        Me.CMB_A_Can_MessEditing_Freq.Location = New System.Drawing.Point(243, 36)
        Me.CMB_A_Can_MessEditing_Freq.Name = "CMB_A_Can_MessEditing_Freq"
        Me.CMB_A_Can_MessEditing_Freq.Size = New System.Drawing.Size(60, 21)
        Me.CMB_A_Can_MessEditing_Freq.TabIndex = 131
        '
        'CMB_A_Can_MessEditing_Length
        '
        Me.CMB_A_Can_MessEditing_Length.FormattingEnabled = True
        Me.CMB_A_Can_MessEditing_Length.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_A_Can_MessEditing_Length.Location = New System.Drawing.Point(194, 36)
        Me.CMB_A_Can_MessEditing_Length.Name = "CMB_A_Can_MessEditing_Length"
        Me.CMB_A_Can_MessEditing_Length.Size = New System.Drawing.Size(42, 21)
        Me.CMB_A_Can_MessEditing_Length.TabIndex = 130
        '
        'LBL_A_Can_MessEditing_Freq
        '
        Me.LBL_A_Can_MessEditing_Freq.AutoSize = True
        Me.LBL_A_Can_MessEditing_Freq.Location = New System.Drawing.Point(242, 20)
        Me.LBL_A_Can_MessEditing_Freq.Name = "LBL_A_Can_MessEditing_Freq"
        Me.LBL_A_Can_MessEditing_Freq.Size = New System.Drawing.Size(57, 13)
        Me.LBL_A_Can_MessEditing_Freq.TabIndex = 128
        Me.LBL_A_Can_MessEditing_Freq.Text = "Frequency"
        '
        'LBL_A_CanSetupInfo
        '
        Me.LBL_A_CanSetupInfo.AutoSize = True
        Me.LBL_A_CanSetupInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_CanSetupInfo.ForeColor = System.Drawing.Color.Red
        Me.LBL_A_CanSetupInfo.Location = New System.Drawing.Point(669, 50)
        Me.LBL_A_CanSetupInfo.Name = "LBL_A_CanSetupInfo"
        Me.LBL_A_CanSetupInfo.Size = New System.Drawing.Size(133, 24)
        Me.LBL_A_CanSetupInfo.TabIndex = 128
        Me.LBL_A_CanSetupInfo.Text = "Can Setup Info"
        Me.LBL_A_CanSetupInfo.Visible = False
        '
        'GBX_A_Can_DataInput
        '
        Me.GBX_A_Can_DataInput.Controls.Add(Me.CBX_A_Can_DataInput_LittleEdian)
        Me.GBX_A_Can_DataInput.Controls.Add(Me.LBL_A_Can_DataInputLimit)
        Me.GBX_A_Can_DataInput.Controls.Add(Me.LBL_A_Can_InputData)
        Me.GBX_A_Can_DataInput.Location = New System.Drawing.Point(67, 511)
        Me.GBX_A_Can_DataInput.Name = "GBX_A_Can_DataInput"
        Me.GBX_A_Can_DataInput.Size = New System.Drawing.Size(194, 101)
        Me.GBX_A_Can_DataInput.TabIndex = 130
        Me.GBX_A_Can_DataInput.TabStop = False
        Me.GBX_A_Can_DataInput.Text = "Data Input"
        Me.GBX_A_Can_DataInput.Visible = False
        '
        'CBX_A_Can_DataInput_LittleEdian
        '
        Me.CBX_A_Can_DataInput_LittleEdian.AutoSize = True
        Me.CBX_A_Can_DataInput_LittleEdian.Location = New System.Drawing.Point(11, 72)
        Me.CBX_A_Can_DataInput_LittleEdian.Name = "CBX_A_Can_DataInput_LittleEdian"
        Me.CBX_A_Can_DataInput_LittleEdian.Size = New System.Drawing.Size(78, 17)
        Me.CBX_A_Can_DataInput_LittleEdian.TabIndex = 136
        Me.CBX_A_Can_DataInput_LittleEdian.Text = "Little Edian"
        Me.CBX_A_Can_DataInput_LittleEdian.UseVisualStyleBackColor = True
        Me.CBX_A_Can_DataInput_LittleEdian.Visible = False
        '
        'LBL_A_Can_DataInputLimit
        '
        Me.LBL_A_Can_DataInputLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Can_DataInputLimit.ForeColor = System.Drawing.Color.Blue
        Me.LBL_A_Can_DataInputLimit.Location = New System.Drawing.Point(6, 72)
        Me.LBL_A_Can_DataInputLimit.Name = "LBL_A_Can_DataInputLimit"
        Me.LBL_A_Can_DataInputLimit.Size = New System.Drawing.Size(182, 17)
        Me.LBL_A_Can_DataInputLimit.TabIndex = 137
        Me.LBL_A_Can_DataInputLimit.Text = "Min = 0, Max = 100, Step = 1"
        Me.LBL_A_Can_DataInputLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBL_A_Can_DataInputLimit.Visible = False
        '
        'LBL_A_Can_InputData
        '
        Me.LBL_A_Can_InputData.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_A_Can_InputData.Location = New System.Drawing.Point(6, 25)
        Me.LBL_A_Can_InputData.Name = "LBL_A_Can_InputData"
        Me.LBL_A_Can_InputData.Size = New System.Drawing.Size(182, 38)
        Me.LBL_A_Can_InputData.TabIndex = 117
        Me.LBL_A_Can_InputData.Text = "0"
        Me.LBL_A_Can_InputData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1144, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1144, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 135
        Me.Label2.Text = "Label2"
        '
        'TMR_Simulator
        '
        Me.TMR_Simulator.Interval = 10
        '
        'PNL_A
        '
        Me.PNL_A.Controls.Add(Me.PNL_A_CanStatus)
        Me.PNL_A.Controls.Add(Me.GBX_A_DataConversion)
        Me.PNL_A.Controls.Add(Me.GBX_A_Can_DataOutput)
        Me.PNL_A.Controls.Add(Me.PNL_A_Can_Message)
        Me.PNL_A.Controls.Add(Me.CBX_A_Test)
        Me.PNL_A.Controls.Add(Me.GBX_A_Pin_Setting)
        Me.PNL_A.Controls.Add(Me.GBX_A_Can_DataInput)
        Me.PNL_A.Controls.Add(Me.LBL_A_Can_MemMessSelect)
        Me.PNL_A.Controls.Add(Me.PNL_A_Test)
        Me.PNL_A.Controls.Add(Me.PNL_A_Pin)
        Me.PNL_A.Controls.Add(Me.LBL_A_CanSetupInfo)
        Me.PNL_A.Controls.Add(Me.CMB_A_Can_MemMessSelect)
        Me.PNL_A.Controls.Add(Me.LBL_A_CopyTo)
        Me.PNL_A.Controls.Add(Me.GBX_A_Can_MessEditing)
        Me.PNL_A.Controls.Add(Me.CMB_A_CopyTo)
        Me.PNL_A.Controls.Add(Me.TXB_A_Name)
        Me.PNL_A.Controls.Add(Me.LBL_A_SourceTarget)
        Me.PNL_A.Controls.Add(Me.CMB_A_SourceTarget)
        Me.PNL_A.Controls.Add(Me.LBL_A_Unit)
        Me.PNL_A.Controls.Add(Me.CMB_A_Unit)
        Me.PNL_A.Controls.Add(Me.LBL_A_NameMaxChar)
        Me.PNL_A.Controls.Add(Me.LBL_A_Name)
        Me.PNL_A.Controls.Add(Me.CBX_A_Active)
        Me.PNL_A.Location = New System.Drawing.Point(2, 1)
        Me.PNL_A.Name = "PNL_A"
        Me.PNL_A.Size = New System.Drawing.Size(1660, 880)
        Me.PNL_A.TabIndex = 137
        '
        'PNL_A_CanStatus
        '
        Me.PNL_A_CanStatus.Controls.Add(Me.PNL_A_CanStatus_Default)
        Me.PNL_A_CanStatus.Controls.Add(Me.LBL_A_CanStatus_Default)
        Me.PNL_A_CanStatus.Controls.Add(Me.PNL_A_CanStatus_TimeOut)
        Me.PNL_A_CanStatus.Controls.Add(Me.LBL_A_CanStatus_TimeOut)
        Me.PNL_A_CanStatus.Controls.Add(Me.PNL_A_CanStatus_Online)
        Me.PNL_A_CanStatus.Controls.Add(Me.LBL_A_CanStatus_Online)
        Me.PNL_A_CanStatus.Location = New System.Drawing.Point(1102, 86)
        Me.PNL_A_CanStatus.Name = "PNL_A_CanStatus"
        Me.PNL_A_CanStatus.Size = New System.Drawing.Size(190, 18)
        Me.PNL_A_CanStatus.TabIndex = 229
        '
        'PNL_A_CanStatus_Default
        '
        Me.PNL_A_CanStatus_Default.BackColor = System.Drawing.Color.Pink
        Me.PNL_A_CanStatus_Default.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_CanStatus_Default.Location = New System.Drawing.Point(3, 3)
        Me.PNL_A_CanStatus_Default.Name = "PNL_A_CanStatus_Default"
        Me.PNL_A_CanStatus_Default.Size = New System.Drawing.Size(12, 12)
        Me.PNL_A_CanStatus_Default.TabIndex = 227
        '
        'LBL_A_CanStatus_Default
        '
        Me.LBL_A_CanStatus_Default.AutoSize = True
        Me.LBL_A_CanStatus_Default.Location = New System.Drawing.Point(18, 3)
        Me.LBL_A_CanStatus_Default.Name = "LBL_A_CanStatus_Default"
        Me.LBL_A_CanStatus_Default.Size = New System.Drawing.Size(41, 13)
        Me.LBL_A_CanStatus_Default.TabIndex = 228
        Me.LBL_A_CanStatus_Default.Text = "Default"
        '
        'PNL_A_CanStatus_TimeOut
        '
        Me.PNL_A_CanStatus_TimeOut.BackColor = System.Drawing.Color.Moccasin
        Me.PNL_A_CanStatus_TimeOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_CanStatus_TimeOut.Location = New System.Drawing.Point(127, 3)
        Me.PNL_A_CanStatus_TimeOut.Name = "PNL_A_CanStatus_TimeOut"
        Me.PNL_A_CanStatus_TimeOut.Size = New System.Drawing.Size(12, 12)
        Me.PNL_A_CanStatus_TimeOut.TabIndex = 225
        '
        'LBL_A_CanStatus_TimeOut
        '
        Me.LBL_A_CanStatus_TimeOut.AutoSize = True
        Me.LBL_A_CanStatus_TimeOut.Location = New System.Drawing.Point(142, 3)
        Me.LBL_A_CanStatus_TimeOut.Name = "LBL_A_CanStatus_TimeOut"
        Me.LBL_A_CanStatus_TimeOut.Size = New System.Drawing.Size(47, 13)
        Me.LBL_A_CanStatus_TimeOut.TabIndex = 226
        Me.LBL_A_CanStatus_TimeOut.Text = "TimeOut"
        '
        'PNL_A_CanStatus_Online
        '
        Me.PNL_A_CanStatus_Online.BackColor = System.Drawing.Color.Lime
        Me.PNL_A_CanStatus_Online.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_CanStatus_Online.Location = New System.Drawing.Point(67, 3)
        Me.PNL_A_CanStatus_Online.Name = "PNL_A_CanStatus_Online"
        Me.PNL_A_CanStatus_Online.Size = New System.Drawing.Size(12, 12)
        Me.PNL_A_CanStatus_Online.TabIndex = 223
        '
        'LBL_A_CanStatus_Online
        '
        Me.LBL_A_CanStatus_Online.AutoSize = True
        Me.LBL_A_CanStatus_Online.Location = New System.Drawing.Point(82, 3)
        Me.LBL_A_CanStatus_Online.Name = "LBL_A_CanStatus_Online"
        Me.LBL_A_CanStatus_Online.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_CanStatus_Online.TabIndex = 224
        Me.LBL_A_CanStatus_Online.Text = "Online"
        '
        'GBX_A_DataConversion
        '
        Me.GBX_A_DataConversion.Controls.Add(Me.PNL_A_DataConversion_Table)
        Me.GBX_A_DataConversion.Controls.Add(Me.PNL_A_Can_DataConversion_StaticBytes)
        Me.GBX_A_DataConversion.Controls.Add(Me.PNL_A_Can_DataConversion_Special)
        Me.GBX_A_DataConversion.Controls.Add(Me.PNL_A_DataConversion_UnsigSig)
        Me.GBX_A_DataConversion.Controls.Add(Me.LBL_A_DataConversion_DataType)
        Me.GBX_A_DataConversion.Controls.Add(Me.CMB_A_DataConversion_DataType)
        Me.GBX_A_DataConversion.Location = New System.Drawing.Point(267, 511)
        Me.GBX_A_DataConversion.Name = "GBX_A_DataConversion"
        Me.GBX_A_DataConversion.Size = New System.Drawing.Size(1026, 354)
        Me.GBX_A_DataConversion.TabIndex = 11
        Me.GBX_A_DataConversion.TabStop = False
        Me.GBX_A_DataConversion.Text = "Data Conversion"
        Me.GBX_A_DataConversion.Visible = False
        '
        'PNL_A_DataConversion_Table
        '
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.PNL_A_DataConversion_Table_DecPlaces)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.LBL_A_DataConversion_Table_In04)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.LBL_A_DataConversion_Table_In03)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.PNL_A_DataConversion_Table_Out)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.LBL_A_DataConversion_Table_In02)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In16)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In15)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In14)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In13)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In12)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In11)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In10)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In09)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.LBL_A_DataConversion_Table_In01)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In08)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In07)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In06)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In05)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In04)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In03)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In02)
        Me.PNL_A_DataConversion_Table.Controls.Add(Me.NUD_A_DataConversion_Table_In01)
        Me.PNL_A_DataConversion_Table.Location = New System.Drawing.Point(5, 62)
        Me.PNL_A_DataConversion_Table.Name = "PNL_A_DataConversion_Table"
        Me.PNL_A_DataConversion_Table.Size = New System.Drawing.Size(1000, 139)
        Me.PNL_A_DataConversion_Table.TabIndex = 138
        Me.PNL_A_DataConversion_Table.Visible = False
        '
        'PNL_A_DataConversion_Table_DecPlaces
        '
        Me.PNL_A_DataConversion_Table_DecPlaces.Controls.Add(Me.NUD_A_DataConversion_Table_DecPlaces)
        Me.PNL_A_DataConversion_Table_DecPlaces.Controls.Add(Me.LBL_A_DataConversion_Table_DecPlaces)
        Me.PNL_A_DataConversion_Table_DecPlaces.Location = New System.Drawing.Point(1, 94)
        Me.PNL_A_DataConversion_Table_DecPlaces.Name = "PNL_A_DataConversion_Table_DecPlaces"
        Me.PNL_A_DataConversion_Table_DecPlaces.Size = New System.Drawing.Size(70, 44)
        Me.PNL_A_DataConversion_Table_DecPlaces.TabIndex = 159
        '
        'NUD_A_DataConversion_Table_DecPlaces
        '
        Me.NUD_A_DataConversion_Table_DecPlaces.Location = New System.Drawing.Point(6, 20)
        Me.NUD_A_DataConversion_Table_DecPlaces.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_DecPlaces.Name = "NUD_A_DataConversion_Table_DecPlaces"
        Me.NUD_A_DataConversion_Table_DecPlaces.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_DecPlaces.TabIndex = 0
        Me.NUD_A_DataConversion_Table_DecPlaces.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_DataConversion_Table_DecPlaces
        '
        Me.LBL_A_DataConversion_Table_DecPlaces.AutoSize = True
        Me.LBL_A_DataConversion_Table_DecPlaces.Location = New System.Drawing.Point(4, 3)
        Me.LBL_A_DataConversion_Table_DecPlaces.Name = "LBL_A_DataConversion_Table_DecPlaces"
        Me.LBL_A_DataConversion_Table_DecPlaces.Size = New System.Drawing.Size(62, 13)
        Me.LBL_A_DataConversion_Table_DecPlaces.TabIndex = 137
        Me.LBL_A_DataConversion_Table_DecPlaces.Text = "Dec Places"
        '
        'LBL_A_DataConversion_Table_In04
        '
        Me.LBL_A_DataConversion_Table_In04.AutoSize = True
        Me.LBL_A_DataConversion_Table_In04.Location = New System.Drawing.Point(190, 7)
        Me.LBL_A_DataConversion_Table_In04.Name = "LBL_A_DataConversion_Table_In04"
        Me.LBL_A_DataConversion_Table_In04.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_DataConversion_Table_In04.TabIndex = 158
        Me.LBL_A_DataConversion_Table_In04.Text = "Input 4"
        '
        'LBL_A_DataConversion_Table_In03
        '
        Me.LBL_A_DataConversion_Table_In03.AutoSize = True
        Me.LBL_A_DataConversion_Table_In03.Location = New System.Drawing.Point(126, 7)
        Me.LBL_A_DataConversion_Table_In03.Name = "LBL_A_DataConversion_Table_In03"
        Me.LBL_A_DataConversion_Table_In03.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_DataConversion_Table_In03.TabIndex = 157
        Me.LBL_A_DataConversion_Table_In03.Text = "Input 3"
        '
        'PNL_A_DataConversion_Table_Out
        '
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.LBL_A_DataConversion_Table_Out04)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.LBL_A_DataConversion_Table_Out03)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.LBL_A_DataConversion_Table_Out02)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out01)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out02)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out16)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out03)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out15)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out04)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out14)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out05)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out13)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out06)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out12)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out07)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out11)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out08)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out10)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.LBL_A_DataConversion_Table_Out01)
        Me.PNL_A_DataConversion_Table_Out.Controls.Add(Me.NUD_A_DataConversion_Table_Out09)
        Me.PNL_A_DataConversion_Table_Out.Location = New System.Drawing.Point(1, 46)
        Me.PNL_A_DataConversion_Table_Out.Name = "PNL_A_DataConversion_Table_Out"
        Me.PNL_A_DataConversion_Table_Out.Size = New System.Drawing.Size(978, 45)
        Me.PNL_A_DataConversion_Table_Out.TabIndex = 156
        '
        'LBL_A_DataConversion_Table_Out04
        '
        Me.LBL_A_DataConversion_Table_Out04.AutoSize = True
        Me.LBL_A_DataConversion_Table_Out04.Location = New System.Drawing.Point(189, 5)
        Me.LBL_A_DataConversion_Table_Out04.Name = "LBL_A_DataConversion_Table_Out04"
        Me.LBL_A_DataConversion_Table_Out04.Size = New System.Drawing.Size(48, 13)
        Me.LBL_A_DataConversion_Table_Out04.TabIndex = 159
        Me.LBL_A_DataConversion_Table_Out04.Text = "Output 4"
        '
        'LBL_A_DataConversion_Table_Out03
        '
        Me.LBL_A_DataConversion_Table_Out03.AutoSize = True
        Me.LBL_A_DataConversion_Table_Out03.Location = New System.Drawing.Point(125, 5)
        Me.LBL_A_DataConversion_Table_Out03.Name = "LBL_A_DataConversion_Table_Out03"
        Me.LBL_A_DataConversion_Table_Out03.Size = New System.Drawing.Size(48, 13)
        Me.LBL_A_DataConversion_Table_Out03.TabIndex = 156
        Me.LBL_A_DataConversion_Table_Out03.Text = "Output 3"
        '
        'LBL_A_DataConversion_Table_Out02
        '
        Me.LBL_A_DataConversion_Table_Out02.AutoSize = True
        Me.LBL_A_DataConversion_Table_Out02.Location = New System.Drawing.Point(64, 5)
        Me.LBL_A_DataConversion_Table_Out02.Name = "LBL_A_DataConversion_Table_Out02"
        Me.LBL_A_DataConversion_Table_Out02.Size = New System.Drawing.Size(48, 13)
        Me.LBL_A_DataConversion_Table_Out02.TabIndex = 155
        Me.LBL_A_DataConversion_Table_Out02.Text = "Output 2"
        '
        'NUD_A_DataConversion_Table_Out01
        '
        Me.NUD_A_DataConversion_Table_Out01.Location = New System.Drawing.Point(6, 22)
        Me.NUD_A_DataConversion_Table_Out01.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out01.Name = "NUD_A_DataConversion_Table_Out01"
        Me.NUD_A_DataConversion_Table_Out01.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out01.TabIndex = 1
        Me.NUD_A_DataConversion_Table_Out01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out02
        '
        Me.NUD_A_DataConversion_Table_Out02.Location = New System.Drawing.Point(67, 22)
        Me.NUD_A_DataConversion_Table_Out02.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out02.Name = "NUD_A_DataConversion_Table_Out02"
        Me.NUD_A_DataConversion_Table_Out02.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out02.TabIndex = 2
        Me.NUD_A_DataConversion_Table_Out02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out16
        '
        Me.NUD_A_DataConversion_Table_Out16.Location = New System.Drawing.Point(921, 22)
        Me.NUD_A_DataConversion_Table_Out16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out16.Name = "NUD_A_DataConversion_Table_Out16"
        Me.NUD_A_DataConversion_Table_Out16.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out16.TabIndex = 16
        Me.NUD_A_DataConversion_Table_Out16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out03
        '
        Me.NUD_A_DataConversion_Table_Out03.Location = New System.Drawing.Point(128, 22)
        Me.NUD_A_DataConversion_Table_Out03.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out03.Name = "NUD_A_DataConversion_Table_Out03"
        Me.NUD_A_DataConversion_Table_Out03.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out03.TabIndex = 3
        Me.NUD_A_DataConversion_Table_Out03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out15
        '
        Me.NUD_A_DataConversion_Table_Out15.Location = New System.Drawing.Point(860, 22)
        Me.NUD_A_DataConversion_Table_Out15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out15.Name = "NUD_A_DataConversion_Table_Out15"
        Me.NUD_A_DataConversion_Table_Out15.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out15.TabIndex = 15
        Me.NUD_A_DataConversion_Table_Out15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out04
        '
        Me.NUD_A_DataConversion_Table_Out04.Location = New System.Drawing.Point(189, 22)
        Me.NUD_A_DataConversion_Table_Out04.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out04.Name = "NUD_A_DataConversion_Table_Out04"
        Me.NUD_A_DataConversion_Table_Out04.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out04.TabIndex = 4
        Me.NUD_A_DataConversion_Table_Out04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out14
        '
        Me.NUD_A_DataConversion_Table_Out14.Location = New System.Drawing.Point(799, 22)
        Me.NUD_A_DataConversion_Table_Out14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out14.Name = "NUD_A_DataConversion_Table_Out14"
        Me.NUD_A_DataConversion_Table_Out14.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out14.TabIndex = 14
        Me.NUD_A_DataConversion_Table_Out14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out05
        '
        Me.NUD_A_DataConversion_Table_Out05.Location = New System.Drawing.Point(250, 22)
        Me.NUD_A_DataConversion_Table_Out05.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out05.Name = "NUD_A_DataConversion_Table_Out05"
        Me.NUD_A_DataConversion_Table_Out05.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out05.TabIndex = 5
        Me.NUD_A_DataConversion_Table_Out05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out13
        '
        Me.NUD_A_DataConversion_Table_Out13.Location = New System.Drawing.Point(738, 22)
        Me.NUD_A_DataConversion_Table_Out13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out13.Name = "NUD_A_DataConversion_Table_Out13"
        Me.NUD_A_DataConversion_Table_Out13.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out13.TabIndex = 13
        Me.NUD_A_DataConversion_Table_Out13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out06
        '
        Me.NUD_A_DataConversion_Table_Out06.Location = New System.Drawing.Point(311, 22)
        Me.NUD_A_DataConversion_Table_Out06.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out06.Name = "NUD_A_DataConversion_Table_Out06"
        Me.NUD_A_DataConversion_Table_Out06.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out06.TabIndex = 6
        Me.NUD_A_DataConversion_Table_Out06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out12
        '
        Me.NUD_A_DataConversion_Table_Out12.Location = New System.Drawing.Point(677, 22)
        Me.NUD_A_DataConversion_Table_Out12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out12.Name = "NUD_A_DataConversion_Table_Out12"
        Me.NUD_A_DataConversion_Table_Out12.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out12.TabIndex = 12
        Me.NUD_A_DataConversion_Table_Out12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out07
        '
        Me.NUD_A_DataConversion_Table_Out07.Location = New System.Drawing.Point(372, 22)
        Me.NUD_A_DataConversion_Table_Out07.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out07.Name = "NUD_A_DataConversion_Table_Out07"
        Me.NUD_A_DataConversion_Table_Out07.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out07.TabIndex = 7
        Me.NUD_A_DataConversion_Table_Out07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out11
        '
        Me.NUD_A_DataConversion_Table_Out11.Location = New System.Drawing.Point(616, 22)
        Me.NUD_A_DataConversion_Table_Out11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out11.Name = "NUD_A_DataConversion_Table_Out11"
        Me.NUD_A_DataConversion_Table_Out11.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out11.TabIndex = 11
        Me.NUD_A_DataConversion_Table_Out11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out08
        '
        Me.NUD_A_DataConversion_Table_Out08.Location = New System.Drawing.Point(433, 22)
        Me.NUD_A_DataConversion_Table_Out08.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out08.Name = "NUD_A_DataConversion_Table_Out08"
        Me.NUD_A_DataConversion_Table_Out08.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out08.TabIndex = 8
        Me.NUD_A_DataConversion_Table_Out08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_Out10
        '
        Me.NUD_A_DataConversion_Table_Out10.Location = New System.Drawing.Point(555, 22)
        Me.NUD_A_DataConversion_Table_Out10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out10.Name = "NUD_A_DataConversion_Table_Out10"
        Me.NUD_A_DataConversion_Table_Out10.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out10.TabIndex = 10
        Me.NUD_A_DataConversion_Table_Out10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_DataConversion_Table_Out01
        '
        Me.LBL_A_DataConversion_Table_Out01.AutoSize = True
        Me.LBL_A_DataConversion_Table_Out01.Location = New System.Drawing.Point(4, 5)
        Me.LBL_A_DataConversion_Table_Out01.Name = "LBL_A_DataConversion_Table_Out01"
        Me.LBL_A_DataConversion_Table_Out01.Size = New System.Drawing.Size(48, 13)
        Me.LBL_A_DataConversion_Table_Out01.TabIndex = 126
        Me.LBL_A_DataConversion_Table_Out01.Text = "Output 1"
        '
        'NUD_A_DataConversion_Table_Out09
        '
        Me.NUD_A_DataConversion_Table_Out09.Location = New System.Drawing.Point(494, 22)
        Me.NUD_A_DataConversion_Table_Out09.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_Out09.Name = "NUD_A_DataConversion_Table_Out09"
        Me.NUD_A_DataConversion_Table_Out09.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_Out09.TabIndex = 9
        Me.NUD_A_DataConversion_Table_Out09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_DataConversion_Table_In02
        '
        Me.LBL_A_DataConversion_Table_In02.AutoSize = True
        Me.LBL_A_DataConversion_Table_In02.Location = New System.Drawing.Point(65, 6)
        Me.LBL_A_DataConversion_Table_In02.Name = "LBL_A_DataConversion_Table_In02"
        Me.LBL_A_DataConversion_Table_In02.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_DataConversion_Table_In02.TabIndex = 154
        Me.LBL_A_DataConversion_Table_In02.Text = "Input 2"
        '
        'NUD_A_DataConversion_Table_In16
        '
        Me.NUD_A_DataConversion_Table_In16.Location = New System.Drawing.Point(922, 23)
        Me.NUD_A_DataConversion_Table_In16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In16.Name = "NUD_A_DataConversion_Table_In16"
        Me.NUD_A_DataConversion_Table_In16.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In16.TabIndex = 16
        Me.NUD_A_DataConversion_Table_In16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In15
        '
        Me.NUD_A_DataConversion_Table_In15.Location = New System.Drawing.Point(861, 23)
        Me.NUD_A_DataConversion_Table_In15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In15.Name = "NUD_A_DataConversion_Table_In15"
        Me.NUD_A_DataConversion_Table_In15.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In15.TabIndex = 15
        Me.NUD_A_DataConversion_Table_In15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In14
        '
        Me.NUD_A_DataConversion_Table_In14.Location = New System.Drawing.Point(800, 23)
        Me.NUD_A_DataConversion_Table_In14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In14.Name = "NUD_A_DataConversion_Table_In14"
        Me.NUD_A_DataConversion_Table_In14.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In14.TabIndex = 14
        Me.NUD_A_DataConversion_Table_In14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In13
        '
        Me.NUD_A_DataConversion_Table_In13.Location = New System.Drawing.Point(739, 23)
        Me.NUD_A_DataConversion_Table_In13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In13.Name = "NUD_A_DataConversion_Table_In13"
        Me.NUD_A_DataConversion_Table_In13.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In13.TabIndex = 13
        Me.NUD_A_DataConversion_Table_In13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In12
        '
        Me.NUD_A_DataConversion_Table_In12.Location = New System.Drawing.Point(678, 23)
        Me.NUD_A_DataConversion_Table_In12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In12.Name = "NUD_A_DataConversion_Table_In12"
        Me.NUD_A_DataConversion_Table_In12.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In12.TabIndex = 12
        Me.NUD_A_DataConversion_Table_In12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In11
        '
        Me.NUD_A_DataConversion_Table_In11.Location = New System.Drawing.Point(617, 23)
        Me.NUD_A_DataConversion_Table_In11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In11.Name = "NUD_A_DataConversion_Table_In11"
        Me.NUD_A_DataConversion_Table_In11.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In11.TabIndex = 11
        Me.NUD_A_DataConversion_Table_In11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In10
        '
        Me.NUD_A_DataConversion_Table_In10.Location = New System.Drawing.Point(556, 23)
        Me.NUD_A_DataConversion_Table_In10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In10.Name = "NUD_A_DataConversion_Table_In10"
        Me.NUD_A_DataConversion_Table_In10.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In10.TabIndex = 10
        Me.NUD_A_DataConversion_Table_In10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In09
        '
        Me.NUD_A_DataConversion_Table_In09.Location = New System.Drawing.Point(495, 23)
        Me.NUD_A_DataConversion_Table_In09.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In09.Name = "NUD_A_DataConversion_Table_In09"
        Me.NUD_A_DataConversion_Table_In09.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In09.TabIndex = 9
        Me.NUD_A_DataConversion_Table_In09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_DataConversion_Table_In01
        '
        Me.LBL_A_DataConversion_Table_In01.AutoSize = True
        Me.LBL_A_DataConversion_Table_In01.Location = New System.Drawing.Point(5, 6)
        Me.LBL_A_DataConversion_Table_In01.Name = "LBL_A_DataConversion_Table_In01"
        Me.LBL_A_DataConversion_Table_In01.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_DataConversion_Table_In01.TabIndex = 125
        Me.LBL_A_DataConversion_Table_In01.Text = "Input 1"
        '
        'NUD_A_DataConversion_Table_In08
        '
        Me.NUD_A_DataConversion_Table_In08.Location = New System.Drawing.Point(434, 23)
        Me.NUD_A_DataConversion_Table_In08.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In08.Name = "NUD_A_DataConversion_Table_In08"
        Me.NUD_A_DataConversion_Table_In08.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In08.TabIndex = 8
        Me.NUD_A_DataConversion_Table_In08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In07
        '
        Me.NUD_A_DataConversion_Table_In07.Location = New System.Drawing.Point(373, 23)
        Me.NUD_A_DataConversion_Table_In07.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In07.Name = "NUD_A_DataConversion_Table_In07"
        Me.NUD_A_DataConversion_Table_In07.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In07.TabIndex = 7
        Me.NUD_A_DataConversion_Table_In07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In06
        '
        Me.NUD_A_DataConversion_Table_In06.Location = New System.Drawing.Point(312, 23)
        Me.NUD_A_DataConversion_Table_In06.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In06.Name = "NUD_A_DataConversion_Table_In06"
        Me.NUD_A_DataConversion_Table_In06.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In06.TabIndex = 6
        Me.NUD_A_DataConversion_Table_In06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In05
        '
        Me.NUD_A_DataConversion_Table_In05.Location = New System.Drawing.Point(251, 23)
        Me.NUD_A_DataConversion_Table_In05.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In05.Name = "NUD_A_DataConversion_Table_In05"
        Me.NUD_A_DataConversion_Table_In05.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In05.TabIndex = 5
        Me.NUD_A_DataConversion_Table_In05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In04
        '
        Me.NUD_A_DataConversion_Table_In04.Location = New System.Drawing.Point(190, 23)
        Me.NUD_A_DataConversion_Table_In04.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In04.Name = "NUD_A_DataConversion_Table_In04"
        Me.NUD_A_DataConversion_Table_In04.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In04.TabIndex = 4
        Me.NUD_A_DataConversion_Table_In04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In03
        '
        Me.NUD_A_DataConversion_Table_In03.Location = New System.Drawing.Point(129, 23)
        Me.NUD_A_DataConversion_Table_In03.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In03.Name = "NUD_A_DataConversion_Table_In03"
        Me.NUD_A_DataConversion_Table_In03.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In03.TabIndex = 3
        Me.NUD_A_DataConversion_Table_In03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In02
        '
        Me.NUD_A_DataConversion_Table_In02.Location = New System.Drawing.Point(68, 23)
        Me.NUD_A_DataConversion_Table_In02.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In02.Name = "NUD_A_DataConversion_Table_In02"
        Me.NUD_A_DataConversion_Table_In02.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In02.TabIndex = 2
        Me.NUD_A_DataConversion_Table_In02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_DataConversion_Table_In01
        '
        Me.NUD_A_DataConversion_Table_In01.Location = New System.Drawing.Point(7, 23)
        Me.NUD_A_DataConversion_Table_In01.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_Table_In01.Name = "NUD_A_DataConversion_Table_In01"
        Me.NUD_A_DataConversion_Table_In01.Size = New System.Drawing.Size(55, 20)
        Me.NUD_A_DataConversion_Table_In01.TabIndex = 1
        Me.NUD_A_DataConversion_Table_In01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PNL_A_DataConversion_UnsigSig
        '
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.NUD_A_DataConversion_UnsigSig_Multiplier)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.CBX_A_DataConversion_UnsigSig_OutputInvert)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.CBX_A_DataConversion_UnsigSig_OffsetFirst)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.LBL_A_DataConversion_UnsigSig_Multiplier)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.LBL_A_DataConversion_UnsigSig_Divider)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.NUD_A_DataConversion_UnsigSig_Offset)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.NUD_A_DataConversion_UnsigSig_Divider)
        Me.PNL_A_DataConversion_UnsigSig.Controls.Add(Me.LBL_A_DataConversion_UnsigSig_Offset)
        Me.PNL_A_DataConversion_UnsigSig.Location = New System.Drawing.Point(5, 212)
        Me.PNL_A_DataConversion_UnsigSig.Name = "PNL_A_DataConversion_UnsigSig"
        Me.PNL_A_DataConversion_UnsigSig.Size = New System.Drawing.Size(250, 134)
        Me.PNL_A_DataConversion_UnsigSig.TabIndex = 139
        Me.PNL_A_DataConversion_UnsigSig.Visible = False
        '
        'NUD_A_DataConversion_UnsigSig_Multiplier
        '
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Location = New System.Drawing.Point(7, 23)
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Name = "NUD_A_DataConversion_UnsigSig_Multiplier"
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Size = New System.Drawing.Size(116, 20)
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.TabIndex = 108
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_DataConversion_UnsigSig_Multiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBX_A_DataConversion_UnsigSig_OutputInvert
        '
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.AutoSize = True
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.Location = New System.Drawing.Point(129, 95)
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.Name = "CBX_A_DataConversion_UnsigSig_OutputInvert"
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.Size = New System.Drawing.Size(88, 17)
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.TabIndex = 135
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.Text = "Output Invert"
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert.UseVisualStyleBackColor = True
        '
        'CBX_A_DataConversion_UnsigSig_OffsetFirst
        '
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst.AutoSize = True
    End Sub
End Class
