<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DLG_InOut2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GBX_A_Can_MessageDataBitSetting = New System.Windows.Forms.GroupBox()
        Me.LBL_A_Can_MessageDataBitSetting_StopBit = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessageDataBitSetting_StartBit = New System.Windows.Forms.Label()
        Me.TRB_A_Can_MessageDataBitSetting_StopBit = New System.Windows.Forms.TrackBar()
        Me.TRB_A_Can_MessageDataBitSetting_StartBit = New System.Windows.Forms.TrackBar()
        Me.PNL_A_Can__bits = New System.Windows.Forms.Panel()
        Me.PNL_A_Can_bits_Byte7 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte7 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte6 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte6 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte5 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte5 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte4 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte4 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte3 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte3 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte2 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte2 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte0 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte0 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte1 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte1 = New System.Windows.Forms.Label()
        Me.GBX_A_Can_MessageData = New System.Windows.Forms.GroupBox()
        Me.PNL_A_Can_MessageData = New System.Windows.Forms.Panel()
        Me.NUD_A_Can_MessageData_StartByte = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MessageData_HighToLow = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_HighToLow = New System.Windows.Forms.CheckBox()
        Me.LBL_A_Can_MessageData_StartByte = New System.Windows.Forms.Label()
        Me.NUD_A_Can_MessageData_NumberOfBits = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MessageData_NumberOfBits = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessageData_StartBit = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_Multiplexer = New System.Windows.Forms.CheckBox()
        Me.NUD_A_Can_MessageData_StartBit = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MessageData_Active = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_Active = New System.Windows.Forms.CheckBox()
        Dim LBL_A_Can_MessageData_Multiplexer As System.Windows.Forms.Label
        LBL_A_Can_MessageData_Multiplexer = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GBX_A_Can_MessageDataBitSetting.SuspendLayout()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Can__bits.SuspendLayout()
        Me.PNL_A_Can_bits_Byte7.SuspendLayout()
        Me.PNL_A_Can_bits_Byte6.SuspendLayout()
        Me.PNL_A_Can_bits_Byte5.SuspendLayout()
        Me.PNL_A_Can_bits_Byte4.SuspendLayout()
        Me.PNL_A_Can_bits_Byte3.SuspendLayout()
        Me.PNL_A_Can_bits_Byte2.SuspendLayout()
        Me.PNL_A_Can_bits_Byte0.SuspendLayout()
        Me.PNL_A_Can_bits_Byte1.SuspendLayout()
        Me.GBX_A_Can_MessageData.SuspendLayout()
        Me.PNL_A_Can_MessageData.SuspendLayout()
        CType(Me.NUD_A_Can_MessageData_StartByte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MessageData_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LBL_A_Can_MessageData_Multiplexer
        '
        LBL_A_Can_MessageData_Multiplexer.AutoSize = True
        LBL_A_Can_MessageData_Multiplexer.Location = New System.Drawing.Point(356, 5)
        LBL_A_Can_MessageData_Multiplexer.Name = "LBL_A_Can_MessageData_Multiplexer"
        LBL_A_Can_MessageData_Multiplexer.Size = New System.Drawing.Size(57, 13)
        LBL_A_Can_MessageData_Multiplexer.TabIndex = 137
        LBL_A_Can_MessageData_Multiplexer.Text = "Multiplexer"
        LBL_A_Can_MessageData_Multiplexer.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1095, 211)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'GBX_A_Can_MessageDataBitSetting
        '
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.LBL_A_Can_MessageDataBitSetting_StopBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.LBL_A_Can_MessageDataBitSetting_StartBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.TRB_A_Can_MessageDataBitSetting_StopBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.TRB_A_Can_MessageDataBitSetting_StartBit)
        Me.GBX_A_Can_MessageDataBitSetting.Controls.Add(Me.PNL_A_Can__bits)
        Me.GBX_A_Can_MessageDataBitSetting.Location = New System.Drawing.Point(12, 12)
        Me.GBX_A_Can_MessageDataBitSetting.Name = "GBX_A_Can_MessageDataBitSetting"
        Me.GBX_A_Can_MessageDataBitSetting.Size = New System.Drawing.Size(1228, 184)
        Me.GBX_A_Can_MessageDataBitSetting.TabIndex = 106
        Me.GBX_A_Can_MessageDataBitSetting.TabStop = False
        Me.GBX_A_Can_MessageDataBitSetting.Text = "Message Data Bit Seting"
        '
        'LBL_A_Can_MessageDataBitSetting_StopBit
        '
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.AutoSize = True
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Location = New System.Drawing.Point(589, 63)
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Name = "LBL_A_Can_MessageDataBitSetting_StopBit"
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.TabIndex = 76
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Text = "Stop Bit"
        '
        'LBL_A_Can_MessageDataBitSetting_StartBit
        '
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.AutoSize = True
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Location = New System.Drawing.Point(589, 10)
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Name = "LBL_A_Can_MessageDataBitSetting_StartBit"
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.TabIndex = 75
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Text = "Start Bit"
        '
        'TRB_A_Can_MessageDataBitSetting_StopBit
        '
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.LargeChange = 1
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Location = New System.Drawing.Point(3, 82)
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Maximum = 64
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Minimum = 1
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Name = "TRB_A_Can_MessageDataBitSetting_StopBit"
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Size = New System.Drawing.Size(1223, 42)
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.TabIndex = 73
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Value = 1
        '
        'TRB_A_Can_MessageDataBitSetting_StartBit
        '
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.LargeChange = 1
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Location = New System.Drawing.Point(3, 26)
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Maximum = 64
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Minimum = 1
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Name = "TRB_A_Can_MessageDataBitSetting_StartBit"
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Size = New System.Drawing.Size(1223, 42)
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.TabIndex = 74
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Value = 1
        '
        'PNL_A_Can__bits
        '
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte7)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte6)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte5)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte4)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte3)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte2)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte0)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte1)
        Me.PNL_A_Can__bits.Location = New System.Drawing.Point(3, 133)
        Me.PNL_A_Can__bits.Name = "PNL_A_Can__bits"
        Me.PNL_A_Can__bits.Size = New System.Drawing.Size(1223, 48)
        Me.PNL_A_Can__bits.TabIndex = 90
        '
        'PNL_A_Can_bits_Byte7
        '
        Me.PNL_A_Can_bits_Byte7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte7.Controls.Add(Me.LBL_A_Can_bits_Byte7)
        Me.PNL_A_Can_bits_Byte7.Location = New System.Drawing.Point(1067, 3)
        Me.PNL_A_Can_bits_Byte7.Name = "PNL_A_Can_bits_Byte7"
        Me.PNL_A_Can_bits_Byte7.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte7.TabIndex = 95
        '
        'LBL_A_Can_bits_Byte7
        '
        Me.LBL_A_Can_bits_Byte7.AutoSize = True
        Me.LBL_A_Can_bits_Byte7.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte7.Name = "LBL_A_Can_bits_Byte7"
        Me.LBL_A_Can_bits_Byte7.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte7.TabIndex = 9
        Me.LBL_A_Can_bits_Byte7.Text = "BYTE 7"
        '
        'PNL_A_Can_bits_Byte6
        '
        Me.PNL_A_Can_bits_Byte6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte6.Controls.Add(Me.LBL_A_Can_bits_Byte6)
        Me.PNL_A_Can_bits_Byte6.Location = New System.Drawing.Point(915, 3)
        Me.PNL_A_Can_bits_Byte6.Name = "PNL_A_Can_bits_Byte6"
        Me.PNL_A_Can_bits_Byte6.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte6.TabIndex = 94
        '
        'LBL_A_Can_bits_Byte6
        '
        Me.LBL_A_Can_bits_Byte6.AutoSize = True
        Me.LBL_A_Can_bits_Byte6.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte6.Name = "LBL_A_Can_bits_Byte6"
        Me.LBL_A_Can_bits_Byte6.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte6.TabIndex = 9
        Me.LBL_A_Can_bits_Byte6.Text = "BYTE 6"
        '
        'PNL_A_Can_bits_Byte5
        '
        Me.PNL_A_Can_bits_Byte5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte5.Controls.Add(Me.LBL_A_Can_bits_Byte5)
        Me.PNL_A_Can_bits_Byte5.Location = New System.Drawing.Point(763, 3)
        Me.PNL_A_Can_bits_Byte5.Name = "PNL_A_Can_bits_Byte5"
        Me.PNL_A_Can_bits_Byte5.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte5.TabIndex = 93
        '
        'LBL_A_Can_bits_Byte5
        '
        Me.LBL_A_Can_bits_Byte5.AutoSize = True
        Me.LBL_A_Can_bits_Byte5.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte5.Name = "LBL_A_Can_bits_Byte5"
        Me.LBL_A_Can_bits_Byte5.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte5.TabIndex = 9
        Me.LBL_A_Can_bits_Byte5.Text = "BYTE 5"
        '
        'PNL_A_Can_bits_Byte4
        '
        Me.PNL_A_Can_bits_Byte4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte4.Controls.Add(Me.LBL_A_Can_bits_Byte4)
        Me.PNL_A_Can_bits_Byte4.Location = New System.Drawing.Point(611, 3)
        Me.PNL_A_Can_bits_Byte4.Name = "PNL_A_Can_bits_Byte4"
        Me.PNL_A_Can_bits_Byte4.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte4.TabIndex = 92
        '
        'LBL_A_Can_bits_Byte4
        '
        Me.LBL_A_Can_bits_Byte4.AutoSize = True
        Me.LBL_A_Can_bits_Byte4.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte4.Name = "LBL_A_Can_bits_Byte4"
        Me.LBL_A_Can_bits_Byte4.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte4.TabIndex = 9
        Me.LBL_A_Can_bits_Byte4.Text = "BYTE 4"
        '
        'PNL_A_Can_bits_Byte3
        '
        Me.PNL_A_Can_bits_Byte3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte3.Controls.Add(Me.LBL_A_Can_bits_Byte3)
        Me.PNL_A_Can_bits_Byte3.Location = New System.Drawing.Point(459, 3)
        Me.PNL_A_Can_bits_Byte3.Name = "PNL_A_Can_bits_Byte3"
        Me.PNL_A_Can_bits_Byte3.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte3.TabIndex = 91
        '
        'LBL_A_Can_bits_Byte3
        '
        Me.LBL_A_Can_bits_Byte3.AutoSize = True
        Me.LBL_A_Can_bits_Byte3.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte3.Name = "LBL_A_Can_bits_Byte3"
        Me.LBL_A_Can_bits_Byte3.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte3.TabIndex = 9
        Me.LBL_A_Can_bits_Byte3.Text = "BYTE 3"
        '
        'PNL_A_Can_bits_Byte2
        '
        Me.PNL_A_Can_bits_Byte2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte2.Controls.Add(Me.LBL_A_Can_bits_Byte2)
        Me.PNL_A_Can_bits_Byte2.Location = New System.Drawing.Point(307, 3)
        Me.PNL_A_Can_bits_Byte2.Name = "PNL_A_Can_bits_Byte2"
        Me.PNL_A_Can_bits_Byte2.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte2.TabIndex = 90
        '
        'LBL_A_Can_bits_Byte2
        '
        Me.LBL_A_Can_bits_Byte2.AutoSize = True
        Me.LBL_A_Can_bits_Byte2.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte2.Name = "LBL_A_Can_bits_Byte2"
        Me.LBL_A_Can_bits_Byte2.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte2.TabIndex = 9
        Me.LBL_A_Can_bits_Byte2.Text = "BYTE 2"
        '
        'PNL_A_Can_bits_Byte0
        '
        Me.PNL_A_Can_bits_Byte0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte0.Controls.Add(Me.LBL_A_Can_bits_Byte0)
        Me.PNL_A_Can_bits_Byte0.Location = New System.Drawing.Point(3, 3)
        Me.PNL_A_Can_bits_Byte0.Name = "PNL_A_Can_bits_Byte0"
        Me.PNL_A_Can_bits_Byte0.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte0.TabIndex = 88
        '
        'LBL_A_Can_bits_Byte0
        '
        Me.LBL_A_Can_bits_Byte0.AutoSize = True
        Me.LBL_A_Can_bits_Byte0.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte0.Name = "LBL_A_Can_bits_Byte0"
        Me.LBL_A_Can_bits_Byte0.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte0.TabIndex = 9
        Me.LBL_A_Can_bits_Byte0.Text = "BYTE 0"
        '
        'PNL_A_Can_bits_Byte1
        '
        Me.PNL_A_Can_bits_Byte1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte1.Controls.Add(Me.LBL_A_Can_bits_Byte1)
        Me.PNL_A_Can_bits_Byte1.Location = New System.Drawing.Point(155, 3)
        Me.PNL_A_Can_bits_Byte1.Name = "PNL_A_Can_bits_Byte1"
        Me.PNL_A_Can_bits_Byte1.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte1.TabIndex = 89
        '
        'LBL_A_Can_bits_Byte1
        '
        Me.LBL_A_Can_bits_Byte1.AutoSize = True
        Me.LBL_A_Can_bits_Byte1.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte1.Name = "LBL_A_Can_bits_Byte1"
        Me.LBL_A_Can_bits_Byte1.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte1.TabIndex = 9
        Me.LBL_A_Can_bits_Byte1.Text = "BYTE 1"
        '
        'GBX_A_Can_MessageData
        '
        Me.GBX_A_Can_MessageData.Controls.Add(Me.PNL_A_Can_MessageData)
        Me.GBX_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_Active)
        Me.GBX_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_Active)
        Me.GBX_A_Can_MessageData.Location = New System.Drawing.Point(12, 202)
        Me.GBX_A_Can_MessageData.Name = "GBX_A_Can_MessageData"
        Me.GBX_A_Can_MessageData.Size = New System.Drawing.Size(600, 65)
        Me.GBX_A_Can_MessageData.TabIndex = 107
        Me.GBX_A_Can_MessageData.TabStop = False
        Me.GBX_A_Can_MessageData.Text = "Message data"
        Me.GBX_A_Can_MessageData.Visible = False
        '
        'PNL_A_Can_MessageData
        '
        Me.PNL_A_Can_MessageData.Controls.Add(LBL_A_Can_MessageData_Multiplexer)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_StartByte)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_HighToLow)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_HighToLow)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_StartByte)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_NumberOfBits)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_NumberOfBits)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_StartBit)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_Multiplexer)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_StartBit)
        Me.PNL_A_Can_MessageData.Location = New System.Drawing.Point(77, 15)
        Me.PNL_A_Can_MessageData.Name = "PNL_A_Can_MessageData"
        Me.PNL_A_Can_MessageData.Size = New System.Drawing.Size(437, 45)
        Me.PNL_A_Can_MessageData.TabIndex = 138
        '
        'NUD_A_Can_MessageData_StartByte
        '
        Me.NUD_A_Can_MessageData_StartByte.Location = New System.Drawing.Point(7, 21)
        Me.NUD_A_Can_MessageData_StartByte.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MessageData_StartByte.Name = "NUD_A_Can_MessageData_StartByte"
        Me.NUD_A_Can_MessageData_StartByte.Size = New System.Drawing.Size(72, 20)
        Me.NUD_A_Can_MessageData_StartByte.TabIndex = 93
        Me.NUD_A_Can_MessageData_StartByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MessageData_HighToLow
        '
        Me.LBL_A_Can_MessageData_HighToLow.AutoSize = True
        Me.LBL_A_Can_MessageData_HighToLow.Location = New System.Drawing.Point(282, 5)
        Me.LBL_A_Can_MessageData_HighToLow.Name = "LBL_A_Can_MessageData_HighToLow"
        Me.LBL_A_Can_MessageData_HighToLow.Size = New System.Drawing.Size(68, 13)
        Me.LBL_A_Can_MessageData_HighToLow.TabIndex = 136
        Me.LBL_A_Can_MessageData_HighToLow.Text = "High To Low"
        '
        'CBX_A_Can_MessageData_HighToLow
        '
        Me.CBX_A_Can_MessageData_HighToLow.AutoSize = True
        Me.CBX_A_Can_MessageData_HighToLow.Location = New System.Drawing.Point(310, 24)
        Me.CBX_A_Can_MessageData_HighToLow.Name = "CBX_A_Can_MessageData_HighToLow"
        Me.CBX_A_Can_MessageData_HighToLow.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_HighToLow.TabIndex = 85
        Me.CBX_A_Can_MessageData_HighToLow.UseVisualStyleBackColor = True
        '
        'LBL_A_Can_MessageData_StartByte
        '
        Me.LBL_A_Can_MessageData_StartByte.AutoSize = True
        Me.LBL_A_Can_MessageData_StartByte.Location = New System.Drawing.Point(4, 5)
        Me.LBL_A_Can_MessageData_StartByte.Name = "LBL_A_Can_MessageData_StartByte"
        Me.LBL_A_Can_MessageData_StartByte.Size = New System.Drawing.Size(77, 13)
        Me.LBL_A_Can_MessageData_StartByte.TabIndex = 92
        Me.LBL_A_Can_MessageData_StartByte.Text = "Start Byte (0-7)"
        '
        'NUD_A_Can_MessageData_NumberOfBits
        '
        Me.NUD_A_Can_MessageData_NumberOfBits.Location = New System.Drawing.Point(169, 21)
        Me.NUD_A_Can_MessageData_NumberOfBits.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NUD_A_Can_MessageData_NumberOfBits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_A_Can_MessageData_NumberOfBits.Name = "NUD_A_Can_MessageData_NumberOfBits"
        Me.NUD_A_Can_MessageData_NumberOfBits.Size = New System.Drawing.Size(105, 20)
        Me.NUD_A_Can_MessageData_NumberOfBits.TabIndex = 84
        Me.NUD_A_Can_MessageData_NumberOfBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_Can_MessageData_NumberOfBits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LBL_A_Can_MessageData_NumberOfBits
        '
        Me.LBL_A_Can_MessageData_NumberOfBits.AutoSize = True
        Me.LBL_A_Can_MessageData_NumberOfBits.Location = New System.Drawing.Point(166, 5)
        Me.LBL_A_Can_MessageData_NumberOfBits.Name = "LBL_A_Can_MessageData_NumberOfBits"
        Me.LBL_A_Can_MessageData_NumberOfBits.Size = New System.Drawing.Size(108, 13)
        Me.LBL_A_Can_MessageData_NumberOfBits.TabIndex = 83
        Me.LBL_A_Can_MessageData_NumberOfBits.Text = "Number Of Bits (0-63)"
        '
        'LBL_A_Can_MessageData_StartBit
        '
        Me.LBL_A_Can_MessageData_StartBit.AutoSize = True
        Me.LBL_A_Can_MessageData_StartBit.Location = New System.Drawing.Point(87, 5)
        Me.LBL_A_Can_MessageData_StartBit.Name = "LBL_A_Can_MessageData_StartBit"
        Me.LBL_A_Can_MessageData_StartBit.Size = New System.Drawing.Size(68, 13)
        Me.LBL_A_Can_MessageData_StartBit.TabIndex = 81
        Me.LBL_A_Can_MessageData_StartBit.Text = "Start Bit (0-7)"
        '
        'CBX_A_Can_MessageData_Multiplexer
        '
        Me.CBX_A_Can_MessageData_Multiplexer.AutoSize = True
        Me.CBX_A_Can_MessageData_Multiplexer.Enabled = False
        Me.CBX_A_Can_MessageData_Multiplexer.Location = New System.Drawing.Point(377, 24)
        Me.CBX_A_Can_MessageData_Multiplexer.Name = "CBX_A_Can_MessageData_Multiplexer"
        Me.CBX_A_Can_MessageData_Multiplexer.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_Multiplexer.TabIndex = 94
        Me.CBX_A_Can_MessageData_Multiplexer.UseVisualStyleBackColor = True
        Me.CBX_A_Can_MessageData_Multiplexer.Visible = False
        '
        'NUD_A_Can_MessageData_StartBit
        '
        Me.NUD_A_Can_MessageData_StartBit.Location = New System.Drawing.Point(91, 21)
        Me.NUD_A_Can_MessageData_StartBit.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MessageData_StartBit.Name = "NUD_A_Can_MessageData_StartBit"
        Me.NUD_A_Can_MessageData_StartBit.Size = New System.Drawing.Size(65, 20)
        Me.NUD_A_Can_MessageData_StartBit.TabIndex = 82
        Me.NUD_A_Can_MessageData_StartBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MessageData_Active
        '
        Me.LBL_A_Can_MessageData_Active.AutoSize = True
        Me.LBL_A_Can_MessageData_Active.Location = New System.Drawing.Point(22, 21)
        Me.LBL_A_Can_MessageData_Active.Name = "LBL_A_Can_MessageData_Active"
        Me.LBL_A_Can_MessageData_Active.Size = New System.Drawing.Size(37, 13)
        Me.LBL_A_Can_MessageData_Active.TabIndex = 135
        Me.LBL_A_Can_MessageData_Active.Text = "Active"
        '
        'CBX_A_Can_MessageData_Active
        '
        Me.CBX_A_Can_MessageData_Active.AutoSize = True
        Me.CBX_A_Can_MessageData_Active.Location = New System.Drawing.Point(33, 40)
        Me.CBX_A_Can_MessageData_Active.Name = "CBX_A_Can_MessageData_Active"
        Me.CBX_A_Can_MessageData_Active.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_Active.TabIndex = 127
        Me.CBX_A_Can_MessageData_Active.UseVisualStyleBackColor = True
        '
        'DLG_InOut2
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1253, 252)
        Me.Controls.Add(Me.GBX_A_Can_MessageData)
        Me.Controls.Add(Me.GBX_A_Can_MessageDataBitSetting)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DLG_InOut2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Can Message Data Bit Seting"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GBX_A_Can_MessageDataBitSetting.ResumeLayout(False)
        Me.GBX_A_Can_MessageDataBitSetting.PerformLayout()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.PNL_A_Can_bits_Byte0.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte0.PerformLayout()
        Me.PNL_A_Can_bits_Byte1.ResumeLayout(False)
        Me.PNL_A_Can_bits_Byte1.PerformLayout()
        Me.GBX_A_Can_MessageData.ResumeLayout(False)
        Me.GBX_A_Can_MessageData.PerformLayout()
        Me.PNL_A_Can_MessageData.ResumeLayout(False)
        Me.PNL_A_Can_MessageData.PerformLayout()
        CType(Me.NUD_A_Can_MessageData_StartByte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Can_MessageData_StartBit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GBX_A_Can_MessageDataBitSetting As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Can_MessageDataBitSetting_StopBit As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageDataBitSetting_StartBit As System.Windows.Forms.Label
    Friend WithEvents TRB_A_Can_MessageDataBitSetting_StopBit As System.Windows.Forms.TrackBar
    Friend WithEvents TRB_A_Can_MessageDataBitSetting_StartBit As System.Windows.Forms.TrackBar
    Friend WithEvents PNL_A_Can__bits As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_Can_bits_Byte7 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte7 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte6 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte6 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte5 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte5 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte4 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte4 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte3 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte3 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte2 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte2 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte0 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte0 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte1 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte1 As System.Windows.Forms.Label
    Friend WithEvents GBX_A_Can_MessageData As System.Windows.Forms.GroupBox
    Friend WithEvents PNL_A_Can_MessageData As System.Windows.Forms.Panel
    Friend WithEvents NUD_A_Can_MessageData_StartByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MessageData_HighToLow As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessageData_HighToLow As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_A_Can_MessageData_StartByte As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_MessageData_NumberOfBits As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MessageData_NumberOfBits As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageData_StartBit As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessageData_Multiplexer As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Can_MessageData_StartBit As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MessageData_Active As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessageData_Active As System.Windows.Forms.CheckBox

End Class
