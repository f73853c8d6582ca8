Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.Location = New System.Drawing.Point(3, 133)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.TabIndex = 5
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.Location = New System.Drawing.Point(3, 107)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.TabIndex = 4
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.Location = New System.Drawing.Point(3, 81)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.TabIndex = 3
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.Location = New System.Drawing.Point(3, 55)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.TabIndex = 2
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.Location = New System.Drawing.Point(3, 29)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.TabIndex = 1
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.Location = New System.Drawing.Point(3, 3)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.Name = "CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00"
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.TabIndex = 0
        Me.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.Visible = False
        '
        'PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.Add(Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Location = New System.Drawing.Point(316, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Size = New System.Drawing.Size(95, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.TabIndex = 262
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_15
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.Location = New System.Drawing.Point(10, 397)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_15"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.TabIndex = 15
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_15.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_14
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.Location = New System.Drawing.Point(10, 371)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_14"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.TabIndex = 14
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_14.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_13
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.Location = New System.Drawing.Point(10, 345)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_13"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.TabIndex = 13
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_13.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_12
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.Location = New System.Drawing.Point(10, 319)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_12"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.TabIndex = 12
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_12.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_11
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.Location = New System.Drawing.Point(10, 293)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_11"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.TabIndex = 11
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_11.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_10
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.Location = New System.Drawing.Point(10, 267)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_10"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.TabIndex = 10
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_10.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_09
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.Location = New System.Drawing.Point(10, 241)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_09"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.TabIndex = 9
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_09.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_08
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.Location = New System.Drawing.Point(10, 215)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_08"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.TabIndex = 8
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_08.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_07
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.Location = New System.Drawing.Point(10, 189)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_07"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.TabIndex = 7
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_07.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_06
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.Location = New System.Drawing.Point(10, 163)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_06"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.TabIndex = 6
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_06.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_05
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.Location = New System.Drawing.Point(10, 137)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_05"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.TabIndex = 5
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_05.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_04
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.Location = New System.Drawing.Point(10, 111)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_04"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.TabIndex = 4
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_04.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_03
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.Location = New System.Drawing.Point(10, 85)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_03"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.TabIndex = 3
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_03.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_02
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.Location = New System.Drawing.Point(10, 58)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_02"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.TabIndex = 2
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_02.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_01
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.Location = New System.Drawing.Point(10, 32)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_01"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.TabIndex = 1
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_01.UseVisualStyleBackColor = True
        '
        'CBX_Tbc1_Can1_MemTransmitMess_Delay_00
        '
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.AutoSize = True
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Location = New System.Drawing.Point(10, 6)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Name = "CBX_Tbc1_Can1_MemTransmitMess_Delay_00"
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Size = New System.Drawing.Size(15, 14)
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.TabIndex = 0
        Me.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.UseVisualStyleBackColor = True
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.Location = New System.Drawing.Point(41, 393)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.TabIndex = 15
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.Location = New System.Drawing.Point(41, 367)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.TabIndex = 14
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.Location = New System.Drawing.Point(41, 341)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.TabIndex = 13
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.Location = New System.Drawing.Point(41, 315)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.TabIndex = 12
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.Location = New System.Drawing.Point(41, 289)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.TabIndex = 11
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.Location = New System.Drawing.Point(41, 263)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.TabIndex = 10
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.Location = New System.Drawing.Point(41, 237)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.TabIndex = 9
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.Location = New System.Drawing.Point(41, 211)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.TabIndex = 8
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.Location = New System.Drawing.Point(41, 185)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.TabIndex = 7
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.Location = New System.Drawing.Point(41, 159)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.TabIndex = 6
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.Location = New System.Drawing.Point(41, 133)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.TabIndex = 5
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.Location = New System.Drawing.Point(41, 107)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.TabIndex = 4
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.Location = New System.Drawing.Point(41, 81)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.TabIndex = 3
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.Location = New System.Drawing.Point(41, 55)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.TabIndex = 2
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.Location = New System.Drawing.Point(41, 29)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.TabIndex = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00
        '
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.DecimalPlaces = 1
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Location = New System.Drawing.Point(41, 3)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Name = "NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00"
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.TabIndex = 0
        Me.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PNL_Tbc1_Can1_MemTransmitMess_Length_Page1
        '
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_04)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_03)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_02)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_01)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.Add(Me.CMB_Tbc1_Can1_MemTransmitMess_Length_00)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Location = New System.Drawing.Point(200, 3)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Name = "PNL_Tbc1_Can1_MemTransmitMess_Length_Page1"
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Size = New System.Drawing.Size(43, 418)
        Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.TabIndex = 261
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_15
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.Location = New System.Drawing.Point(4, 393)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_15"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.TabIndex = 15
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_15.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_14
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.Location = New System.Drawing.Point(4, 367)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_14"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.TabIndex = 14
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_14.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_13
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.Location = New System.Drawing.Point(4, 341)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_13"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.TabIndex = 13
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_13.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_12
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.Location = New System.Drawing.Point(4, 315)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_12"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.TabIndex = 12
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_12.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_11
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.Location = New System.Drawing.Point(4, 289)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_11"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.TabIndex = 11
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_11.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_10
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.Location = New System.Drawing.Point(4, 263)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_10"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.TabIndex = 10
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_10.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_09
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.Location = New System.Drawing.Point(4, 237)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_09"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.TabIndex = 9
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_09.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_08
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.Location = New System.Drawing.Point(4, 211)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_08"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.TabIndex = 8
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_08.Visible = False
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_07
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.Location = New System.Drawing.Point(4, 185)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_07"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_07.TabIndex = 7
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_06
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.FormattingEnabled = True
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.Location = New System.Drawing.Point(4, 159)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.Name = "CMB_Tbc1_Can1_MemTransmitMess_Length_06"
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.Size = New System.Drawing.Size(37, 21)
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_06.TabIndex = 6
        '
        'CMB_Tbc1_Can1_MemTransmitMess_Length_05
        '
        Me.CMB_Tbc1_Can1_MemTransmitMess_Length_05.FormattingEnabled = True
    End Sub

End Class
