Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_06
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06.TabIndex = 6
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_05
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.Location = New System.Drawing.Point(82, 136)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_05"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.TabIndex = 5
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_05.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_05
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05.Location = New System.Drawing.Point(4, 133)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_05"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05.TabIndex = 5
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_04
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.Location = New System.Drawing.Point(82, 110)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_04"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.TabIndex = 4
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_04.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_04
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04.Location = New System.Drawing.Point(4, 107)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_04"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04.TabIndex = 4
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_03
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.Location = New System.Drawing.Point(82, 84)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_03"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.TabIndex = 3
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_03.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_03
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03.Location = New System.Drawing.Point(4, 81)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_03"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03.TabIndex = 3
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_02
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.Location = New System.Drawing.Point(82, 58)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_02"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.TabIndex = 2
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_02.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_02
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02.Location = New System.Drawing.Point(4, 55)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_02"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02.TabIndex = 2
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_01
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.Location = New System.Drawing.Point(82, 32)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_01"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.TabIndex = 1
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_01.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_01
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01.Location = New System.Drawing.Point(4, 29)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_01"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01.TabIndex = 1
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Ext_00
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.Location = New System.Drawing.Point(82, 6)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.Name = "CBX_Tbc1_Can1_MemTransmitMess_Ext_00"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.TabIndex = 0
        Me.CBX_Tbc1_Can1_MemTransmitMess_Ext_00.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemTransmitMess_ID_00
        '
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00.Location = New System.Drawing.Point(4, 3)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00.Name = "TXB_Tbc1_Can1_MemTransmitMess_ID_00"
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00.TabIndex = 0
        Me.TXB_Tbc1_Can1_MemTransmitMess_ID_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_15
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.Location = New System.Drawing.Point(522, 399)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_15"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.TabIndex = 15
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_15.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_15
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.Location = New System.Drawing.Point(3, 399)
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.Name = "LBL_Tbc1_Can1_MemTransmitMess_15"
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.TabIndex = 15
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.Text = "16."
        Me.LBL_Tbc1_Can1_MemTransmitMess_15.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_14
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.Location = New System.Drawing.Point(522, 373)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_14"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.TabIndex = 14
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_14.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_14
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.Location = New System.Drawing.Point(3, 373)
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.Name = "LBL_Tbc1_Can1_MemTransmitMess_14"
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.TabIndex = 14
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.Text = "15."
        Me.LBL_Tbc1_Can1_MemTransmitMess_14.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_13
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.Location = New System.Drawing.Point(522, 347)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_13"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.TabIndex = 13
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_13.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_13
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.Location = New System.Drawing.Point(3, 347)
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.Name = "LBL_Tbc1_Can1_MemTransmitMess_13"
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.TabIndex = 13
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.Text = "14."
        Me.LBL_Tbc1_Can1_MemTransmitMess_13.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_12
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.Location = New System.Drawing.Point(522, 321)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_12"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.TabIndex = 12
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_12.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_12
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.Location = New System.Drawing.Point(3, 321)
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.Name = "LBL_Tbc1_Can1_MemTransmitMess_12"
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.TabIndex = 12
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.Text = "13."
        Me.LBL_Tbc1_Can1_MemTransmitMess_12.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_11
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.Location = New System.Drawing.Point(522, 295)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_11"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.TabIndex = 11
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_11.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_11
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.Location = New System.Drawing.Point(3, 295)
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.Name = "LBL_Tbc1_Can1_MemTransmitMess_11"
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.TabIndex = 11
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.Text = "12."
        Me.LBL_Tbc1_Can1_MemTransmitMess_11.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_10
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.Location = New System.Drawing.Point(522, 269)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_10"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.TabIndex = 10
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_10.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_10
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.Location = New System.Drawing.Point(3, 269)
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.Name = "LBL_Tbc1_Can1_MemTransmitMess_10"
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.TabIndex = 10
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.Text = "11."
        Me.LBL_Tbc1_Can1_MemTransmitMess_10.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_09
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.Location = New System.Drawing.Point(522, 243)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_09"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.TabIndex = 9
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_09.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_09
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.Location = New System.Drawing.Point(3, 243)
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.Name = "LBL_Tbc1_Can1_MemTransmitMess_09"
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.TabIndex = 9
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.Text = "10."
        Me.LBL_Tbc1_Can1_MemTransmitMess_09.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_08
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.Location = New System.Drawing.Point(522, 217)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_08"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.TabIndex = 8
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_08.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_08
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.Location = New System.Drawing.Point(3, 217)
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.Name = "LBL_Tbc1_Can1_MemTransmitMess_08"
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.TabIndex = 8
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.Text = "9."
        Me.LBL_Tbc1_Can1_MemTransmitMess_08.Visible = False
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_07
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.Location = New System.Drawing.Point(522, 191)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_07"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.TabIndex = 7
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_07.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_07
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.Location = New System.Drawing.Point(3, 191)
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.Name = "LBL_Tbc1_Can1_MemTransmitMess_07"
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.TabIndex = 7
        Me.LBL_Tbc1_Can1_MemTransmitMess_07.Text = "8."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_06
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.Location = New System.Drawing.Point(522, 165)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_06"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.TabIndex = 6
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_06.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_06
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.Location = New System.Drawing.Point(3, 165)
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.Name = "LBL_Tbc1_Can1_MemTransmitMess_06"
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.TabIndex = 6
        Me.LBL_Tbc1_Can1_MemTransmitMess_06.Text = "7."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_05
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.Location = New System.Drawing.Point(522, 139)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_05"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.TabIndex = 5
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_05.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_05
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.Location = New System.Drawing.Point(3, 139)
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.Name = "LBL_Tbc1_Can1_MemTransmitMess_05"
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.TabIndex = 5
        Me.LBL_Tbc1_Can1_MemTransmitMess_05.Text = "6."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_04
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.Location = New System.Drawing.Point(522, 113)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_04"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.TabIndex = 4
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_04.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_04
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.Location = New System.Drawing.Point(3, 113)
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.Name = "LBL_Tbc1_Can1_MemTransmitMess_04"
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.TabIndex = 4
        Me.LBL_Tbc1_Can1_MemTransmitMess_04.Text = "5."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_03
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.Location = New System.Drawing.Point(522, 87)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_03"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.TabIndex = 3
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_03.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_03
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.Location = New System.Drawing.Point(3, 87)
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.Name = "LBL_Tbc1_Can1_MemTransmitMess_03"
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.TabIndex = 3
        Me.LBL_Tbc1_Can1_MemTransmitMess_03.Text = "4."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_02
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.Location = New System.Drawing.Point(522, 61)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_02"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.TabIndex = 2
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_02.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_02
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.Location = New System.Drawing.Point(3, 61)
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.Name = "LBL_Tbc1_Can1_MemTransmitMess_02"
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.TabIndex = 2
        Me.LBL_Tbc1_Can1_MemTransmitMess_02.Text = "3."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_01
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.Location = New System.Drawing.Point(522, 35)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_01"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.TabIndex = 1
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_01.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_01
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.Location = New System.Drawing.Point(3, 35)
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.Name = "LBL_Tbc1_Can1_MemTransmitMess_01"
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.TabIndex = 1
        Me.LBL_Tbc1_Can1_MemTransmitMess_01.Text = "2."
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Active_00
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.Location = New System.Drawing.Point(522, 9)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.Name = "CBX_Tbc1_Can1_MemTransmitMess_Active_00"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.TabIndex = 0
        Me.CBX_Tbc1_Can1_MemTransmitMess_Active_00.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_00
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.Location = New System.Drawing.Point(3, 9)
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.Name = "LBL_Tbc1_Can1_MemTransmitMess_00"
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.TabIndex = 0
        Me.LBL_Tbc1_Can1_MemTransmitMess_00.Text = "1."
        '
        'PNL_Tbc1_Can1_MemTransmitMess_Page
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Controls.Add(Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Controls.Add(Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Location = New System.Drawing.Point(7, 472)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Name = "PNL_Tbc1_Can1_MemTransmitMess_Page"
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Size = New System.Drawing.Size(142, 25)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.TabIndex = 202
        Me.PNL_Tbc1_Can1_MemTransmitMess_Page.Visible = False
        '
        'RBN_Tbc1_Can1_MemTransmitMess_Page_2
        '
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.AutoSize = True
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.Location = New System.Drawing.Point(71, 3)
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.Name = "RBN_Tbc1_Can1_MemTransmitMess_Page_2"
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.Size = New System.Drawing.Size(59, 17)
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.TabIndex = 2
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.Text = "Page 2"
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_2.UseVisualStyleBackColor = True
        '
        'RBN_Tbc1_Can1_MemTransmitMess_Page_1
        '
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.AutoSize = True
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.Checked = True
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.Location = New System.Drawing.Point(6, 3)
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.Name = "RBN_Tbc1_Can1_MemTransmitMess_Page_1"
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.Size = New System.Drawing.Size(59, 17)
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.TabIndex = 1
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.TabStop = True
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.Text = "Page 1"
        Me.RBN_Tbc1_Can1_MemTransmitMess_Page_1.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.Location = New System.Drawing.Point(419, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.Name = "LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom"
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.Size = New System.Drawing.Size(88, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.TabIndex = 81
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.Text = "Direct Copy From"
        Me.LBL_Tbc1_Can1_MemTransmitMess_DirectCopyFrom.Visible = False
        '
        'LBL_Tbc1_Can1_MemTransmitMess_RepeatTime
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.Location = New System.Drawing.Point(362, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.Name = "LBL_Tbc1_Can1_MemTransmitMess_RepeatTime"
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.Size = New System.Drawing.Size(44, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.TabIndex = 77
        Me.LBL_Tbc1_Can1_MemTransmitMess_RepeatTime.Text = "Time [s]"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Freq
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.Location = New System.Drawing.Point(253, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.Name = "LBL_Tbc1_Can1_MemTransmitMess_Freq"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.Size = New System.Drawing.Size(57, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.TabIndex = 75
        Me.LBL_Tbc1_Can1_MemTransmitMess_Freq.Text = "Frequency"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Can
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.Location = New System.Drawing.Point(44, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.Name = "LBL_Tbc1_Can1_MemTransmitMess_Can"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.Size = New System.Drawing.Size(29, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.TabIndex = 73
        Me.LBL_Tbc1_Can1_MemTransmitMess_Can.Text = "CAN"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Ext
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.Location = New System.Drawing.Point(151, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.Name = "LBL_Tbc1_Can1_MemTransmitMess_Ext"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.Size = New System.Drawing.Size(52, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.TabIndex = 71
        Me.LBL_Tbc1_Can1_MemTransmitMess_Ext.Text = "Extended"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_Length
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.Location = New System.Drawing.Point(205, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.Name = "LBL_Tbc1_Can1_MemTransmitMess_Length"
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.TabIndex = 70
        Me.LBL_Tbc1_Can1_MemTransmitMess_Length.Text = "Length"
        '
        'LBL_Tbc1_Can1_MemTransmitMess_ID
        '
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.AutoSize = True
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.Location = New System.Drawing.Point(97, 22)
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.Name = "LBL_Tbc1_Can1_MemTransmitMess_ID"
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.Size = New System.Drawing.Size(46, 13)
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.TabIndex = 67
        Me.LBL_Tbc1_Can1_MemTransmitMess_ID.Text = "ID (Hex)"
        '
        'GBX_Tbc1_Can1_MemReceiveMess
        '
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.PNL_Tbc1_Can1_MemReceiveMess_Page)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_Active)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.PNL_Tbc1_Can1_MemReceiveMess_Page1)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.Label13)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_Can)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_Ext)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_Length)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.Panel4)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_ID)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.PNL_Tbc1_Can_ReceiveMessage_Online)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.Label11)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.Label12)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Controls.Add(Me.Panel3)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Location = New System.Drawing.Point(5, 64)
        Me.GBX_Tbc1_Can1_MemReceiveMess.Name = "GBX_Tbc1_Can1_MemReceiveMess"
        Me.GBX_Tbc1_Can1_MemReceiveMess.Size = New System.Drawing.Size(358, 499)
        Me.GBX_Tbc1_Can1_MemReceiveMess.TabIndex = 9
        Me.GBX_Tbc1_Can1_MemReceiveMess.TabStop = False
        Me.GBX_Tbc1_Can1_MemReceiveMess.Text = "Memory Receive Message"
        '
        'LBL_Tbc1_Can1_MemReceiveMess_Timeout
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.Location = New System.Drawing.Point(251, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.Name = "LBL_Tbc1_Can1_MemReceiveMess_Timeout"
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.Size = New System.Drawing.Size(59, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.TabIndex = 214
        Me.LBL_Tbc1_Can1_MemReceiveMess_Timeout.Text = "Timeout [s]"
        '
        'PNL_Tbc1_Can1_MemReceiveMess_Page
        '
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Controls.Add(Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Controls.Add(Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Location = New System.Drawing.Point(7, 472)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Name = "PNL_Tbc1_Can1_MemReceiveMess_Page"
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Size = New System.Drawing.Size(142, 25)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.TabIndex = 213
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page.Visible = False
        '
        'RBN_Tbc1_Can1_MemReceiveMess_Page_2
        '
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.AutoSize = True
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.Location = New System.Drawing.Point(71, 3)
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.Name = "RBN_Tbc1_Can1_MemReceiveMess_Page_2"
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.Size = New System.Drawing.Size(59, 17)
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.TabIndex = 2
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.Text = "Page 2"
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_2.UseVisualStyleBackColor = True
        '
        'RBN_Tbc1_Can1_MemReceiveMess_Page_1
        '
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.AutoSize = True
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.Checked = True
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.Location = New System.Drawing.Point(6, 3)
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.Name = "RBN_Tbc1_Can1_MemReceiveMess_Page_1"
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.Size = New System.Drawing.Size(59, 17)
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.TabIndex = 1
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.TabStop = True
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.Text = "Page 1"
        Me.RBN_Tbc1_Can1_MemReceiveMess_Page_1.UseVisualStyleBackColor = True
        '
        'LBL_Tbc1_Can1_MemReceiveMess_Active
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.Location = New System.Drawing.Point(314, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.Name = "LBL_Tbc1_Can1_MemReceiveMess_Active"
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.Size = New System.Drawing.Size(37, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.TabIndex = 212
        Me.LBL_Tbc1_Can1_MemReceiveMess_Active.Text = "Active"
        '
        'PNL_Tbc1_Can1_MemReceiveMess_Page1
        '
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_12)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_11)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_10)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_09)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_08)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_07)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_06)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_05)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_04)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_03)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_02)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_01)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_00)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_15)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_14)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_13)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_12)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_11)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_10)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_09)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_08)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_07)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_06)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_05)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_04)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_03)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_02)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_01)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.Add(Me.LBL_Tbc1_Can1_MemReceiveMess_00)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Location = New System.Drawing.Point(3, 38)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Name = "PNL_Tbc1_Can1_MemReceiveMess_Page1"
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Size = New System.Drawing.Size(341, 425)
        Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.TabIndex = 0
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_15
        '
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.AutoSize = True
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.DecimalPlaces = 2
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Location = New System.Drawing.Point(254, 396)
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_15"
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Size = New System.Drawing.Size(53, 20)
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.TabIndex = 15
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_14
        '
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.AutoSize = True
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.DecimalPlaces = 2
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Location = New System.Drawing.Point(254, 370)
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_14"
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Size = New System.Drawing.Size(53, 20)
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.TabIndex = 14
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14.Visible = False
        '
        'NUD_Tbc1_Can1_MemReceiveMess_Timeout_13
        '
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.AutoSize = True
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.DecimalPlaces = 2
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Location = New System.Drawing.Point(254, 344)
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Maximum = New Decimal(New Integer() {255, 0, 0, 131072})
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Name = "NUD_Tbc1_Can1_MemReceiveMess_Timeout_13"
        Me.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13.Size = New System.Drawing.Size(53, 20)
    End Sub

End Class
