Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_02.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_02.TabIndex = 2
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_01
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.Location = New System.Drawing.Point(82, 32)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_01"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.TabIndex = 1
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_01.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_01
        '
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.BackColor = System.Drawing.SystemColors.Window
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.Location = New System.Drawing.Point(3, 29)
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_01"
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.TabIndex = 1
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Ext_00
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.Location = New System.Drawing.Point(82, 6)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.Name = "CBX_Tbc1_Can1_MemReceiveMess_Ext_00"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.TabIndex = 0
        Me.CBX_Tbc1_Can1_MemReceiveMess_Ext_00.UseVisualStyleBackColor = True
        '
        'TXB_Tbc1_Can1_MemReceiveMess_ID_00
        '
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.BackColor = System.Drawing.SystemColors.Window
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.Location = New System.Drawing.Point(3, 3)
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.Name = "TXB_Tbc1_Can1_MemReceiveMess_ID_00"
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.Size = New System.Drawing.Size(55, 20)
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.TabIndex = 0
        Me.TXB_Tbc1_Can1_MemReceiveMess_ID_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_15
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.Location = New System.Drawing.Point(323, 399)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_15"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.TabIndex = 15
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_15.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_14
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.Location = New System.Drawing.Point(323, 373)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_14"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.TabIndex = 14
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_14.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_13
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.Location = New System.Drawing.Point(323, 347)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_13"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.TabIndex = 13
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_13.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_12
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.Location = New System.Drawing.Point(323, 321)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_12"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.TabIndex = 12
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_12.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_11
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.Location = New System.Drawing.Point(323, 295)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_11"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.TabIndex = 11
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_11.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_10
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.Location = New System.Drawing.Point(323, 269)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_10"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.TabIndex = 10
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_10.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_09
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.Location = New System.Drawing.Point(323, 243)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_09"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.TabIndex = 9
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_09.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_08
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.Location = New System.Drawing.Point(323, 217)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_08"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.TabIndex = 8
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_08.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_15
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.Location = New System.Drawing.Point(207, 396)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_15"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.TabIndex = 15
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_15.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_14
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.Location = New System.Drawing.Point(207, 370)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_14"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.TabIndex = 14
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_14.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_13
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.Location = New System.Drawing.Point(207, 344)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_13"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.TabIndex = 13
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_13.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_12
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.Location = New System.Drawing.Point(207, 318)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_12"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.TabIndex = 12
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_12.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_11
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.Location = New System.Drawing.Point(207, 292)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_11"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.TabIndex = 11
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_11.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_10
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.Location = New System.Drawing.Point(207, 266)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_10"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.TabIndex = 10
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_10.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_09
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.Location = New System.Drawing.Point(207, 240)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_09"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.TabIndex = 9
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_09.Visible = False
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_08
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.Location = New System.Drawing.Point(207, 214)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_08"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.TabIndex = 8
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_08.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_15
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.Location = New System.Drawing.Point(3, 399)
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.Name = "LBL_Tbc1_Can1_MemReceiveMess_15"
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.TabIndex = 15
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.Text = "16."
        Me.LBL_Tbc1_Can1_MemReceiveMess_15.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_14
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.Location = New System.Drawing.Point(3, 373)
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.Name = "LBL_Tbc1_Can1_MemReceiveMess_14"
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.TabIndex = 14
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.Text = "15."
        Me.LBL_Tbc1_Can1_MemReceiveMess_14.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_13
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.Location = New System.Drawing.Point(3, 347)
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.Name = "LBL_Tbc1_Can1_MemReceiveMess_13"
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.TabIndex = 13
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.Text = "14."
        Me.LBL_Tbc1_Can1_MemReceiveMess_13.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_12
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.Location = New System.Drawing.Point(3, 321)
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.Name = "LBL_Tbc1_Can1_MemReceiveMess_12"
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.TabIndex = 12
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.Text = "13."
        Me.LBL_Tbc1_Can1_MemReceiveMess_12.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_11
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.Location = New System.Drawing.Point(3, 295)
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.Name = "LBL_Tbc1_Can1_MemReceiveMess_11"
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.TabIndex = 11
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.Text = "12."
        Me.LBL_Tbc1_Can1_MemReceiveMess_11.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_10
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.Location = New System.Drawing.Point(3, 269)
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.Name = "LBL_Tbc1_Can1_MemReceiveMess_10"
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.TabIndex = 10
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.Text = "11."
        Me.LBL_Tbc1_Can1_MemReceiveMess_10.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_09
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.Location = New System.Drawing.Point(3, 243)
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.Name = "LBL_Tbc1_Can1_MemReceiveMess_09"
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.Size = New System.Drawing.Size(22, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.TabIndex = 9
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.Text = "10."
        Me.LBL_Tbc1_Can1_MemReceiveMess_09.Visible = False
        '
        'LBL_Tbc1_Can1_MemReceiveMess_08
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.Location = New System.Drawing.Point(3, 217)
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.Name = "LBL_Tbc1_Can1_MemReceiveMess_08"
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.TabIndex = 8
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.Text = "9."
        Me.LBL_Tbc1_Can1_MemReceiveMess_08.Visible = False
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_07
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.Location = New System.Drawing.Point(323, 191)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_07"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.TabIndex = 7
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_07.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_06
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.Location = New System.Drawing.Point(323, 165)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_06"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.TabIndex = 6
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_06.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_05
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.Location = New System.Drawing.Point(323, 139)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_05"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.TabIndex = 5
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_05.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_04
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.Location = New System.Drawing.Point(323, 113)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_04"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.TabIndex = 4
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_04.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_03
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.Location = New System.Drawing.Point(323, 87)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_03"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.TabIndex = 3
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_03.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_02
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.Location = New System.Drawing.Point(323, 60)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_02"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.TabIndex = 2
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_02.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_01
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.Location = New System.Drawing.Point(323, 35)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_01"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.TabIndex = 1
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_01.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemReceiveMess_Active_00
        '
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.AutoSize = True
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.Location = New System.Drawing.Point(323, 9)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.Name = "CBX_Tbc1_Can1_MemReceiveMess_Active_00"
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.TabIndex = 0
        Me.CBX_Tbc1_Can1_MemReceiveMess_Active_00.UseVisualStyleBackColor = True
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_07
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.Location = New System.Drawing.Point(207, 188)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_07"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_07.TabIndex = 7
        '
        'LBL_Tbc1_Can1_MemReceiveMess_07
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.Location = New System.Drawing.Point(3, 191)
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.Name = "LBL_Tbc1_Can1_MemReceiveMess_07"
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.TabIndex = 7
        Me.LBL_Tbc1_Can1_MemReceiveMess_07.Text = "8."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_06
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.Location = New System.Drawing.Point(207, 162)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_06"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_06.TabIndex = 6
        '
        'LBL_Tbc1_Can1_MemReceiveMess_06
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.Location = New System.Drawing.Point(3, 165)
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.Name = "LBL_Tbc1_Can1_MemReceiveMess_06"
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.TabIndex = 6
        Me.LBL_Tbc1_Can1_MemReceiveMess_06.Text = "7."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_05
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.Location = New System.Drawing.Point(207, 136)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_05"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_05.TabIndex = 5
        '
        'LBL_Tbc1_Can1_MemReceiveMess_05
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.Location = New System.Drawing.Point(3, 139)
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.Name = "LBL_Tbc1_Can1_MemReceiveMess_05"
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.TabIndex = 5
        Me.LBL_Tbc1_Can1_MemReceiveMess_05.Text = "6."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_04
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.Location = New System.Drawing.Point(207, 110)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_04"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_04.TabIndex = 4
        '
        'LBL_Tbc1_Can1_MemReceiveMess_04
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.Location = New System.Drawing.Point(3, 113)
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.Name = "LBL_Tbc1_Can1_MemReceiveMess_04"
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.TabIndex = 4
        Me.LBL_Tbc1_Can1_MemReceiveMess_04.Text = "5."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_03
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.Location = New System.Drawing.Point(207, 84)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_03"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_03.TabIndex = 3
        '
        'LBL_Tbc1_Can1_MemReceiveMess_03
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.Location = New System.Drawing.Point(3, 87)
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.Name = "LBL_Tbc1_Can1_MemReceiveMess_03"
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.TabIndex = 3
        Me.LBL_Tbc1_Can1_MemReceiveMess_03.Text = "4."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_02
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.Location = New System.Drawing.Point(207, 58)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_02"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_02.TabIndex = 2
        '
        'LBL_Tbc1_Can1_MemReceiveMess_02
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.Location = New System.Drawing.Point(3, 61)
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.Name = "LBL_Tbc1_Can1_MemReceiveMess_02"
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.TabIndex = 2
        Me.LBL_Tbc1_Can1_MemReceiveMess_02.Text = "3."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_01
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.Location = New System.Drawing.Point(207, 32)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_01"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_01.TabIndex = 1
        '
        'LBL_Tbc1_Can1_MemReceiveMess_01
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.Location = New System.Drawing.Point(3, 35)
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.Name = "LBL_Tbc1_Can1_MemReceiveMess_01"
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.TabIndex = 1
        Me.LBL_Tbc1_Can1_MemReceiveMess_01.Text = "2."
        '
        'CMB_Tbc1_Can1_MemReceiveMess_Length_00
        '
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.Location = New System.Drawing.Point(207, 6)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.Name = "CMB_Tbc1_Can1_MemReceiveMess_Length_00"
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemReceiveMess_Length_00.TabIndex = 0
        '
        'LBL_Tbc1_Can1_MemReceiveMess_00
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.Location = New System.Drawing.Point(3, 9)
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.Name = "LBL_Tbc1_Can1_MemReceiveMess_00"
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.Size = New System.Drawing.Size(16, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.TabIndex = 0
        Me.LBL_Tbc1_Can1_MemReceiveMess_00.Text = "1."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(303, 481)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 13)
        Me.Label13.TabIndex = 220
        Me.Label13.Text = "Default"
        '
        'LBL_Tbc1_Can1_MemReceiveMess_Can
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.Location = New System.Drawing.Point(42, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.Name = "LBL_Tbc1_Can1_MemReceiveMess_Can"
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.Size = New System.Drawing.Size(29, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.TabIndex = 207
        Me.LBL_Tbc1_Can1_MemReceiveMess_Can.Text = "CAN"
        '
        'LBL_Tbc1_Can1_MemReceiveMess_Ext
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.Location = New System.Drawing.Point(153, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.Name = "LBL_Tbc1_Can1_MemReceiveMess_Ext"
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.Size = New System.Drawing.Size(52, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.TabIndex = 206
        Me.LBL_Tbc1_Can1_MemReceiveMess_Ext.Text = "Extended"
        '
        'LBL_Tbc1_Can1_MemReceiveMess_Length
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.Location = New System.Drawing.Point(208, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.Name = "LBL_Tbc1_Can1_MemReceiveMess_Length"
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.TabIndex = 205
        Me.LBL_Tbc1_Can1_MemReceiveMess_Length.Text = "Length"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Pink
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(288, 481)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12, 12)
        Me.Panel4.TabIndex = 219
        '
        'LBL_Tbc1_Can1_MemReceiveMess_ID
        '
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.AutoSize = True
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.Location = New System.Drawing.Point(97, 22)
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.Name = "LBL_Tbc1_Can1_MemReceiveMess_ID"
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.Size = New System.Drawing.Size(46, 13)
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.TabIndex = 204
        Me.LBL_Tbc1_Can1_MemReceiveMess_ID.Text = "ID (Hex)"
        '
        'PNL_Tbc1_Can_ReceiveMessage_Online
        '
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.BackColor = System.Drawing.Color.Lime
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.Location = New System.Drawing.Point(223, 465)
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.Name = "PNL_Tbc1_Can_ReceiveMessage_Online"
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.Size = New System.Drawing.Size(12, 12)
        Me.PNL_Tbc1_Can_ReceiveMessage_Online.TabIndex = 215
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(238, 465)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 216
        Me.Label11.Text = "Online"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(238, 481)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 218
        Me.Label12.Text = "TimeOut"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Moccasin
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(223, 481)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(12, 12)
        Me.Panel3.TabIndex = 217
        '
        'TBP_Main_Appl
        '
        Me.TBP_Main_Appl.Controls.Add(Me.PNL_Tbc1_Appl1)
        Me.TBP_Main_Appl.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Appl.Name = "TBP_Main_Appl"
        Me.TBP_Main_Appl.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Appl.TabIndex = 6
        Me.TBP_Main_Appl.Text = "Application"
        Me.TBP_Main_Appl.UseVisualStyleBackColor = True
        '
        'PNL_Tbc1_Appl1
        '
        Me.PNL_Tbc1_Appl1.Controls.Add(Me.GBX_Tbc1_Appl1_Show)
        Me.PNL_Tbc1_Appl1.Controls.Add(Me.PNL_Application_AWD)
        Me.PNL_Tbc1_Appl1.Controls.Add(Me.GBX_Tbc1_Appl1_LoggerFilesDir)
        Me.PNL_Tbc1_Appl1.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Tbc1_Appl1.Name = "PNL_Tbc1_Appl1"
        Me.PNL_Tbc1_Appl1.Size = New System.Drawing.Size(935, 567)
        Me.PNL_Tbc1_Appl1.TabIndex = 0
        '
        'GBX_Tbc1_Appl1_Show
        '
        Me.GBX_Tbc1_Appl1_Show.Controls.Add(Me.CBX_Tbc1_Appl1_Show_Testing)
        Me.GBX_Tbc1_Appl1_Show.Controls.Add(Me.CBX_Tbc1_Appl1_Show_EcuType)
        Me.GBX_Tbc1_Appl1_Show.Controls.Add(Me.CBX_Tbc1_Appl1_Show_CanSetup)
        Me.GBX_Tbc1_Appl1_Show.Controls.Add(Me.CBX_Tbc1_Appl1_Show_Simulator)
        Me.GBX_Tbc1_Appl1_Show.Location = New System.Drawing.Point(635, 501)
        Me.GBX_Tbc1_Appl1_Show.Name = "GBX_Tbc1_Appl1_Show"
        Me.GBX_Tbc1_Appl1_Show.Size = New System.Drawing.Size(295, 64)
        Me.GBX_Tbc1_Appl1_Show.TabIndex = 30
        Me.GBX_Tbc1_Appl1_Show.TabStop = False
        Me.GBX_Tbc1_Appl1_Show.Text = "Show"
        '
        'CBX_Tbc1_Appl1_Show_Testing
        '
        Me.CBX_Tbc1_Appl1_Show_Testing.AutoSize = True
        Me.CBX_Tbc1_Appl1_Show_Testing.Location = New System.Drawing.Point(15, 26)
        Me.CBX_Tbc1_Appl1_Show_Testing.Name = "CBX_Tbc1_Appl1_Show_Testing"
        Me.CBX_Tbc1_Appl1_Show_Testing.Size = New System.Drawing.Size(61, 17)
        Me.CBX_Tbc1_Appl1_Show_Testing.TabIndex = 28
        Me.CBX_Tbc1_Appl1_Show_Testing.Text = "Testing"
        Me.CBX_Tbc1_Appl1_Show_Testing.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_Show_EcuType
        '
        Me.CBX_Tbc1_Appl1_Show_EcuType.AutoSize = True
        Me.CBX_Tbc1_Appl1_Show_EcuType.Location = New System.Drawing.Point(112, 27)
        Me.CBX_Tbc1_Appl1_Show_EcuType.Name = "CBX_Tbc1_Appl1_Show_EcuType"
        Me.CBX_Tbc1_Appl1_Show_EcuType.Size = New System.Drawing.Size(48, 17)
        Me.CBX_Tbc1_Appl1_Show_EcuType.TabIndex = 29
        Me.CBX_Tbc1_Appl1_Show_EcuType.Text = "Boot"
        Me.CBX_Tbc1_Appl1_Show_EcuType.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Appl1_Show_CanSetup
        '
        Me.CBX_Tbc1_Appl1_Show_CanSetup.AutoSize = True
        Me.CBX_Tbc1_Appl1_Show_CanSetup.Location = New System.Drawing.Point(112, 9)
        Me.CBX_Tbc1_Appl1_Show_CanSetup.Name = "CBX_Tbc1_Appl1_Show_CanSetup"
        Me.CBX_Tbc1_Appl1_Show_CanSetup.Size = New System.Drawing.Size(76, 17)
        Me.CBX_Tbc1_Appl1_Show_CanSetup.TabIndex = 27
        Me.CBX_Tbc1_Appl1_Show_CanSetup.Text = "Can Setup"
        Me.CBX_Tbc1_Appl1_Show_CanSetup.UseVisualStyleBackColor = True
        Me.CBX_Tbc1_Appl1_Show_CanSetup.Visible = False
        '
        'CBX_Tbc1_Appl1_Show_Simulator
        '
        Me.CBX_Tbc1_Appl1_Show_Simulator.AutoSize = True
        Me.CBX_Tbc1_Appl1_Show_Simulator.Location = New System.Drawing.Point(199, 27)
        Me.CBX_Tbc1_Appl1_Show_Simulator.Name = "CBX_Tbc1_Appl1_Show_Simulator"
        Me.CBX_Tbc1_Appl1_Show_Simulator.Size = New System.Drawing.Size(69, 17)
        Me.CBX_Tbc1_Appl1_Show_Simulator.TabIndex = 28
        Me.CBX_Tbc1_Appl1_Show_Simulator.Text = "Simulator"
        Me.CBX_Tbc1_Appl1_Show_Simulator.UseVisualStyleBackColor = True
        '
        'PNL_Application_AWD
        '
        Me.PNL_Application_AWD.Controls.Add(Me.GBX_Tbc1_Appl1_AWD_Input)
        Me.PNL_Application_AWD.Controls.Add(Me.GBX_Tbc1_Appl1_AWD_PortConnection)
        Me.PNL_Application_AWD.Controls.Add(Me.GBX_Tbc1_Appl1_AWD_MonitorView)
        Me.PNL_Application_AWD.Controls.Add(Me.GBX_Tbc1_Appl1_AWD_TablesView)
        Me.PNL_Application_AWD.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Application_AWD.Name = "PNL_Application_AWD"
        Me.PNL_Application_AWD.Size = New System.Drawing.Size(928, 491)
        Me.PNL_Application_AWD.TabIndex = 29
        '
        'GBX_Tbc1_Appl1_AWD_Input
        '
        Me.GBX_Tbc1_Appl1_AWD_Input.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange)
        Me.GBX_Tbc1_Appl1_AWD_Input.Location = New System.Drawing.Point(7, 210)
        Me.GBX_Tbc1_Appl1_AWD_Input.Name = "GBX_Tbc1_Appl1_AWD_Input"
        Me.GBX_Tbc1_Appl1_AWD_Input.Size = New System.Drawing.Size(252, 59)
        Me.GBX_Tbc1_Appl1_AWD_Input.TabIndex = 8
        Me.GBX_Tbc1_Appl1_AWD_Input.TabStop = False
        Me.GBX_Tbc1_Appl1_AWD_Input.Text = "Input"
        '
        'CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange
        '
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.AutoSize = True
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Checked = True
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Location = New System.Drawing.Point(11, 23)
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Name = "CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange"
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Size = New System.Drawing.Size(202, 17)
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.TabIndex = 1
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Text = "Set All Enable After Firmware Change"
        Me.CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.UseVisualStyleBackColor = True
        '
        'GBX_Tbc1_Appl1_AWD_PortConnection
        '
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Controls.Add(Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts)
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect)
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Location = New System.Drawing.Point(7, 125)
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Name = "GBX_Tbc1_Appl1_AWD_PortConnection"
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Size = New System.Drawing.Size(252, 79)
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.TabIndex = 7
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.TabStop = False
        Me.GBX_Tbc1_Appl1_AWD_PortConnection.Text = "Port Connection"
        '
        'PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts
        '
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.Controls.Add(Me.CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts)
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.Location = New System.Drawing.Point(6, 44)
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.Name = "PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts"
        Me.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts.Size = New System.Drawing.Size(240, 27)
    End Sub


End Class
