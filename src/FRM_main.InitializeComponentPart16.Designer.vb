Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        '
        'LBL_Boot_Info_15
        '
        Me.LBL_Boot_Info_15.AutoSize = True
        Me.LBL_Boot_Info_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_15.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_15.Location = New System.Drawing.Point(5, 337)
        Me.LBL_Boot_Info_15.Name = "LBL_Boot_Info_15"
        Me.LBL_Boot_Info_15.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_15.TabIndex = 47
        Me.LBL_Boot_Info_15.Text = "Info 15"
        Me.LBL_Boot_Info_15.Visible = False
        '
        'LBL_Boot_Info_14
        '
        Me.LBL_Boot_Info_14.AutoSize = True
        Me.LBL_Boot_Info_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_14.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_14.Location = New System.Drawing.Point(5, 315)
        Me.LBL_Boot_Info_14.Name = "LBL_Boot_Info_14"
        Me.LBL_Boot_Info_14.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_14.TabIndex = 46
        Me.LBL_Boot_Info_14.Text = "Info 14"
        Me.LBL_Boot_Info_14.Visible = False
        '
        'LBL_Boot_Info_13
        '
        Me.LBL_Boot_Info_13.AutoSize = True
        Me.LBL_Boot_Info_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_13.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_13.Location = New System.Drawing.Point(5, 293)
        Me.LBL_Boot_Info_13.Name = "LBL_Boot_Info_13"
        Me.LBL_Boot_Info_13.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_13.TabIndex = 45
        Me.LBL_Boot_Info_13.Text = "Info 13"
        Me.LBL_Boot_Info_13.Visible = False
        '
        'LBL_Boot_Info_12
        '
        Me.LBL_Boot_Info_12.AutoSize = True
        Me.LBL_Boot_Info_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_12.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_12.Location = New System.Drawing.Point(5, 271)
        Me.LBL_Boot_Info_12.Name = "LBL_Boot_Info_12"
        Me.LBL_Boot_Info_12.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_12.TabIndex = 44
        Me.LBL_Boot_Info_12.Text = "Info 12"
        Me.LBL_Boot_Info_12.Visible = False
        '
        'LBL_Boot_Info_11
        '
        Me.LBL_Boot_Info_11.AutoSize = True
        Me.LBL_Boot_Info_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_11.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_11.Location = New System.Drawing.Point(5, 249)
        Me.LBL_Boot_Info_11.Name = "LBL_Boot_Info_11"
        Me.LBL_Boot_Info_11.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_11.TabIndex = 43
        Me.LBL_Boot_Info_11.Text = "Info 11"
        Me.LBL_Boot_Info_11.Visible = False
        '
        'LBL_Boot_Info_10
        '
        Me.LBL_Boot_Info_10.AutoSize = True
        Me.LBL_Boot_Info_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_10.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_10.Location = New System.Drawing.Point(5, 227)
        Me.LBL_Boot_Info_10.Name = "LBL_Boot_Info_10"
        Me.LBL_Boot_Info_10.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_10.TabIndex = 42
        Me.LBL_Boot_Info_10.Text = "Info 10"
        Me.LBL_Boot_Info_10.Visible = False
        '
        'LBL_Boot_Info_09
        '
        Me.LBL_Boot_Info_09.AutoSize = True
        Me.LBL_Boot_Info_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_09.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_09.Location = New System.Drawing.Point(5, 205)
        Me.LBL_Boot_Info_09.Name = "LBL_Boot_Info_09"
        Me.LBL_Boot_Info_09.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_09.TabIndex = 41
        Me.LBL_Boot_Info_09.Text = "Info 09"
        Me.LBL_Boot_Info_09.Visible = False
        '
        'LBL_Boot_Info_08
        '
        Me.LBL_Boot_Info_08.AutoSize = True
        Me.LBL_Boot_Info_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_08.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_08.Location = New System.Drawing.Point(5, 183)
        Me.LBL_Boot_Info_08.Name = "LBL_Boot_Info_08"
        Me.LBL_Boot_Info_08.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_08.TabIndex = 40
        Me.LBL_Boot_Info_08.Text = "Info 08"
        Me.LBL_Boot_Info_08.Visible = False
        '
        'LBL_Boot_Info_07
        '
        Me.LBL_Boot_Info_07.AutoSize = True
        Me.LBL_Boot_Info_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_07.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_07.Location = New System.Drawing.Point(5, 161)
        Me.LBL_Boot_Info_07.Name = "LBL_Boot_Info_07"
        Me.LBL_Boot_Info_07.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_07.TabIndex = 39
        Me.LBL_Boot_Info_07.Text = "Info 07"
        Me.LBL_Boot_Info_07.Visible = False
        '
        'LBL_Boot_Info_06
        '
        Me.LBL_Boot_Info_06.AutoSize = True
        Me.LBL_Boot_Info_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_06.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_06.Location = New System.Drawing.Point(5, 139)
        Me.LBL_Boot_Info_06.Name = "LBL_Boot_Info_06"
        Me.LBL_Boot_Info_06.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_06.TabIndex = 38
        Me.LBL_Boot_Info_06.Text = "Info 06"
        Me.LBL_Boot_Info_06.Visible = False
        '
        'LBL_Boot_Info_05
        '
        Me.LBL_Boot_Info_05.AutoSize = True
        Me.LBL_Boot_Info_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_05.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_05.Location = New System.Drawing.Point(5, 117)
        Me.LBL_Boot_Info_05.Name = "LBL_Boot_Info_05"
        Me.LBL_Boot_Info_05.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_05.TabIndex = 37
        Me.LBL_Boot_Info_05.Text = "Info 05"
        Me.LBL_Boot_Info_05.Visible = False
        '
        'LBL_Boot_Info_04
        '
        Me.LBL_Boot_Info_04.AutoSize = True
        Me.LBL_Boot_Info_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_04.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_04.Location = New System.Drawing.Point(5, 95)
        Me.LBL_Boot_Info_04.Name = "LBL_Boot_Info_04"
        Me.LBL_Boot_Info_04.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_04.TabIndex = 36
        Me.LBL_Boot_Info_04.Text = "Info 04"
        Me.LBL_Boot_Info_04.Visible = False
        '
        'LBL_Boot_Info_03
        '
        Me.LBL_Boot_Info_03.AutoSize = True
        Me.LBL_Boot_Info_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_03.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_03.Location = New System.Drawing.Point(5, 73)
        Me.LBL_Boot_Info_03.Name = "LBL_Boot_Info_03"
        Me.LBL_Boot_Info_03.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_03.TabIndex = 35
        Me.LBL_Boot_Info_03.Text = "Info 03"
        Me.LBL_Boot_Info_03.Visible = False
        '
        'LBL_Boot_Info_02
        '
        Me.LBL_Boot_Info_02.AutoSize = True
        Me.LBL_Boot_Info_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_02.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_02.Location = New System.Drawing.Point(5, 51)
        Me.LBL_Boot_Info_02.Name = "LBL_Boot_Info_02"
        Me.LBL_Boot_Info_02.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_02.TabIndex = 34
        Me.LBL_Boot_Info_02.Text = "Info 02"
        Me.LBL_Boot_Info_02.Visible = False
        '
        'LBL_Boot_Info_01
        '
        Me.LBL_Boot_Info_01.AutoSize = True
        Me.LBL_Boot_Info_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_01.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_01.Location = New System.Drawing.Point(5, 29)
        Me.LBL_Boot_Info_01.Name = "LBL_Boot_Info_01"
        Me.LBL_Boot_Info_01.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_01.TabIndex = 33
        Me.LBL_Boot_Info_01.Text = "Info 01"
        Me.LBL_Boot_Info_01.Visible = False
        '
        'LBL_Boot_Info_00
        '
        Me.LBL_Boot_Info_00.AutoSize = True
        Me.LBL_Boot_Info_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info_00.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info_00.Location = New System.Drawing.Point(5, 7)
        Me.LBL_Boot_Info_00.Name = "LBL_Boot_Info_00"
        Me.LBL_Boot_Info_00.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info_00.TabIndex = 32
        Me.LBL_Boot_Info_00.Text = "Info 00"
        Me.LBL_Boot_Info_00.Visible = False
        '
        'LBL_Boot_Info31
        '
        Me.LBL_Boot_Info31.AutoSize = True
        Me.LBL_Boot_Info31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info31.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info31.Location = New System.Drawing.Point(468, 336)
        Me.LBL_Boot_Info31.Name = "LBL_Boot_Info31"
        Me.LBL_Boot_Info31.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info31.TabIndex = 63
        Me.LBL_Boot_Info31.Text = "Info 31"
        Me.LBL_Boot_Info31.Visible = False
        '
        'LBL_Boot_Info30
        '
        Me.LBL_Boot_Info30.AutoSize = True
        Me.LBL_Boot_Info30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info30.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info30.Location = New System.Drawing.Point(468, 314)
        Me.LBL_Boot_Info30.Name = "LBL_Boot_Info30"
        Me.LBL_Boot_Info30.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info30.TabIndex = 62
        Me.LBL_Boot_Info30.Text = "Info 30"
        Me.LBL_Boot_Info30.Visible = False
        '
        'LBL_Boot_Info29
        '
        Me.LBL_Boot_Info29.AutoSize = True
        Me.LBL_Boot_Info29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info29.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info29.Location = New System.Drawing.Point(468, 292)
        Me.LBL_Boot_Info29.Name = "LBL_Boot_Info29"
        Me.LBL_Boot_Info29.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info29.TabIndex = 61
        Me.LBL_Boot_Info29.Text = "Info 29"
        Me.LBL_Boot_Info29.Visible = False
        '
        'LBL_Boot_Info28
        '
        Me.LBL_Boot_Info28.AutoSize = True
        Me.LBL_Boot_Info28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info28.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info28.Location = New System.Drawing.Point(468, 270)
        Me.LBL_Boot_Info28.Name = "LBL_Boot_Info28"
        Me.LBL_Boot_Info28.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info28.TabIndex = 60
        Me.LBL_Boot_Info28.Text = "Info 28"
        Me.LBL_Boot_Info28.Visible = False
        '
        'LBL_Boot_Info27
        '
        Me.LBL_Boot_Info27.AutoSize = True
        Me.LBL_Boot_Info27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info27.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info27.Location = New System.Drawing.Point(468, 248)
        Me.LBL_Boot_Info27.Name = "LBL_Boot_Info27"
        Me.LBL_Boot_Info27.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info27.TabIndex = 59
        Me.LBL_Boot_Info27.Text = "Info 27"
        Me.LBL_Boot_Info27.Visible = False
        '
        'LBL_Boot_Info26
        '
        Me.LBL_Boot_Info26.AutoSize = True
        Me.LBL_Boot_Info26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info26.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info26.Location = New System.Drawing.Point(468, 226)
        Me.LBL_Boot_Info26.Name = "LBL_Boot_Info26"
        Me.LBL_Boot_Info26.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info26.TabIndex = 58
        Me.LBL_Boot_Info26.Text = "Info 26"
        Me.LBL_Boot_Info26.Visible = False
        '
        'LBL_Boot_Info25
        '
        Me.LBL_Boot_Info25.AutoSize = True
        Me.LBL_Boot_Info25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info25.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info25.Location = New System.Drawing.Point(468, 204)
        Me.LBL_Boot_Info25.Name = "LBL_Boot_Info25"
        Me.LBL_Boot_Info25.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info25.TabIndex = 57
        Me.LBL_Boot_Info25.Text = "Info 25"
        Me.LBL_Boot_Info25.Visible = False
        '
        'LBL_Boot_Info24
        '
        Me.LBL_Boot_Info24.AutoSize = True
        Me.LBL_Boot_Info24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info24.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info24.Location = New System.Drawing.Point(468, 182)
        Me.LBL_Boot_Info24.Name = "LBL_Boot_Info24"
        Me.LBL_Boot_Info24.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info24.TabIndex = 56
        Me.LBL_Boot_Info24.Text = "Info 24"
        Me.LBL_Boot_Info24.Visible = False
        '
        'LBL_Boot_Info23
        '
        Me.LBL_Boot_Info23.AutoSize = True
        Me.LBL_Boot_Info23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info23.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info23.Location = New System.Drawing.Point(468, 160)
        Me.LBL_Boot_Info23.Name = "LBL_Boot_Info23"
        Me.LBL_Boot_Info23.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info23.TabIndex = 55
        Me.LBL_Boot_Info23.Text = "Info 23"
        Me.LBL_Boot_Info23.Visible = False
        '
        'LBL_Boot_Info22
        '
        Me.LBL_Boot_Info22.AutoSize = True
        Me.LBL_Boot_Info22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info22.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info22.Location = New System.Drawing.Point(468, 138)
        Me.LBL_Boot_Info22.Name = "LBL_Boot_Info22"
        Me.LBL_Boot_Info22.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info22.TabIndex = 54
        Me.LBL_Boot_Info22.Text = "Info 22"
        Me.LBL_Boot_Info22.Visible = False
        '
        'LBL_Boot_Info21
        '
        Me.LBL_Boot_Info21.AutoSize = True
        Me.LBL_Boot_Info21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info21.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info21.Location = New System.Drawing.Point(468, 116)
        Me.LBL_Boot_Info21.Name = "LBL_Boot_Info21"
        Me.LBL_Boot_Info21.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info21.TabIndex = 53
        Me.LBL_Boot_Info21.Text = "Info 21"
        Me.LBL_Boot_Info21.Visible = False
        '
        'LBL_Boot_Info20
        '
        Me.LBL_Boot_Info20.AutoSize = True
        Me.LBL_Boot_Info20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info20.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info20.Location = New System.Drawing.Point(468, 94)
        Me.LBL_Boot_Info20.Name = "LBL_Boot_Info20"
        Me.LBL_Boot_Info20.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info20.TabIndex = 52
        Me.LBL_Boot_Info20.Text = "Info 20"
        Me.LBL_Boot_Info20.Visible = False
        '
        'LBL_Boot_Info19
        '
        Me.LBL_Boot_Info19.AutoSize = True
        Me.LBL_Boot_Info19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info19.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info19.Location = New System.Drawing.Point(468, 72)
        Me.LBL_Boot_Info19.Name = "LBL_Boot_Info19"
        Me.LBL_Boot_Info19.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info19.TabIndex = 51
        Me.LBL_Boot_Info19.Text = "Info 19"
        Me.LBL_Boot_Info19.Visible = False
        '
        'LBL_Boot_Info18
        '
        Me.LBL_Boot_Info18.AutoSize = True
        Me.LBL_Boot_Info18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info18.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info18.Location = New System.Drawing.Point(468, 50)
        Me.LBL_Boot_Info18.Name = "LBL_Boot_Info18"
        Me.LBL_Boot_Info18.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info18.TabIndex = 50
        Me.LBL_Boot_Info18.Text = "Info 18"
        Me.LBL_Boot_Info18.Visible = False
        '
        'LBL_Boot_Info17
        '
        Me.LBL_Boot_Info17.AutoSize = True
        Me.LBL_Boot_Info17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info17.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info17.Location = New System.Drawing.Point(468, 28)
        Me.LBL_Boot_Info17.Name = "LBL_Boot_Info17"
        Me.LBL_Boot_Info17.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info17.TabIndex = 49
        Me.LBL_Boot_Info17.Text = "Info 17"
        Me.LBL_Boot_Info17.Visible = False
        '
        'LBL_Boot_Info16
        '
        Me.LBL_Boot_Info16.AutoSize = True
        Me.LBL_Boot_Info16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Boot_Info16.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Boot_Info16.Location = New System.Drawing.Point(468, 6)
        Me.LBL_Boot_Info16.Name = "LBL_Boot_Info16"
        Me.LBL_Boot_Info16.Size = New System.Drawing.Size(47, 13)
        Me.LBL_Boot_Info16.TabIndex = 48
        Me.LBL_Boot_Info16.Text = "Info 16"
        Me.LBL_Boot_Info16.Visible = False
        '
        'LBL_Boot_Value_HSB_31
        '
        Me.LBL_Boot_Value_HSB_31.AutoSize = True
        Me.LBL_Boot_Value_HSB_31.Location = New System.Drawing.Point(896, 336)
        Me.LBL_Boot_Value_HSB_31.Name = "LBL_Boot_Value_HSB_31"
        Me.LBL_Boot_Value_HSB_31.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_31.TabIndex = 31
        Me.LBL_Boot_Value_HSB_31.Text = "0"
        '
        'HSB_Boot_31
        '
        Me.HSB_Boot_31.Location = New System.Drawing.Point(606, 334)
        Me.HSB_Boot_31.Maximum = 264
        Me.HSB_Boot_31.Name = "HSB_Boot_31"
        Me.HSB_Boot_31.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_31.TabIndex = 31
        '
        'LBL_Boot_Value_HSB_30
        '
        Me.LBL_Boot_Value_HSB_30.AutoSize = True
        Me.LBL_Boot_Value_HSB_30.Location = New System.Drawing.Point(896, 314)
        Me.LBL_Boot_Value_HSB_30.Name = "LBL_Boot_Value_HSB_30"
        Me.LBL_Boot_Value_HSB_30.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_30.TabIndex = 30
        Me.LBL_Boot_Value_HSB_30.Text = "0"
        '
        'HSB_Boot_30
        '
        Me.HSB_Boot_30.Location = New System.Drawing.Point(606, 312)
        Me.HSB_Boot_30.Maximum = 264
        Me.HSB_Boot_30.Name = "HSB_Boot_30"
        Me.HSB_Boot_30.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_30.TabIndex = 30
        '
        'LBL_Boot_Value_HSB_29
        '
        Me.LBL_Boot_Value_HSB_29.AutoSize = True
        Me.LBL_Boot_Value_HSB_29.Location = New System.Drawing.Point(896, 292)
        Me.LBL_Boot_Value_HSB_29.Name = "LBL_Boot_Value_HSB_29"
        Me.LBL_Boot_Value_HSB_29.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_29.TabIndex = 29
        Me.LBL_Boot_Value_HSB_29.Text = "0"
        '
        'HSB_Boot_29
        '
        Me.HSB_Boot_29.Location = New System.Drawing.Point(606, 290)
        Me.HSB_Boot_29.Maximum = 264
        Me.HSB_Boot_29.Name = "HSB_Boot_29"
        Me.HSB_Boot_29.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_29.TabIndex = 29
        '
        'LBL_Boot_Value_HSB_28
        '
        Me.LBL_Boot_Value_HSB_28.AutoSize = True
        Me.LBL_Boot_Value_HSB_28.Location = New System.Drawing.Point(896, 270)
        Me.LBL_Boot_Value_HSB_28.Name = "LBL_Boot_Value_HSB_28"
        Me.LBL_Boot_Value_HSB_28.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_28.TabIndex = 28
        Me.LBL_Boot_Value_HSB_28.Text = "0"
        '
        'HSB_Boot_28
        '
        Me.HSB_Boot_28.Location = New System.Drawing.Point(606, 268)
        Me.HSB_Boot_28.Maximum = 264
        Me.HSB_Boot_28.Name = "HSB_Boot_28"
        Me.HSB_Boot_28.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_28.TabIndex = 28
        '
        'LBL_Boot_Value_HSB_27
        '
        Me.LBL_Boot_Value_HSB_27.AutoSize = True
        Me.LBL_Boot_Value_HSB_27.Location = New System.Drawing.Point(896, 248)
        Me.LBL_Boot_Value_HSB_27.Name = "LBL_Boot_Value_HSB_27"
        Me.LBL_Boot_Value_HSB_27.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_27.TabIndex = 27
        Me.LBL_Boot_Value_HSB_27.Text = "0"
        '
        'HSB_Boot_27
        '
        Me.HSB_Boot_27.Location = New System.Drawing.Point(606, 246)
        Me.HSB_Boot_27.Maximum = 264
        Me.HSB_Boot_27.Name = "HSB_Boot_27"
        Me.HSB_Boot_27.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_27.TabIndex = 27
        '
        'LBL_Boot_Value_HSB_26
        '
        Me.LBL_Boot_Value_HSB_26.AutoSize = True
        Me.LBL_Boot_Value_HSB_26.Location = New System.Drawing.Point(896, 226)
        Me.LBL_Boot_Value_HSB_26.Name = "LBL_Boot_Value_HSB_26"
        Me.LBL_Boot_Value_HSB_26.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_26.TabIndex = 26
        Me.LBL_Boot_Value_HSB_26.Text = "0"
        '
        'HSB_Boot_26
        '
        Me.HSB_Boot_26.Location = New System.Drawing.Point(606, 224)
        Me.HSB_Boot_26.Maximum = 264
        Me.HSB_Boot_26.Name = "HSB_Boot_26"
        Me.HSB_Boot_26.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_26.TabIndex = 26
        '
        'LBL_Boot_Value_HSB_25
        '
        Me.LBL_Boot_Value_HSB_25.AutoSize = True
        Me.LBL_Boot_Value_HSB_25.Location = New System.Drawing.Point(896, 204)
        Me.LBL_Boot_Value_HSB_25.Name = "LBL_Boot_Value_HSB_25"
        Me.LBL_Boot_Value_HSB_25.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_25.TabIndex = 25
        Me.LBL_Boot_Value_HSB_25.Text = "0"
        '
        'HSB_Boot_25
        '
        Me.HSB_Boot_25.Location = New System.Drawing.Point(606, 202)
        Me.HSB_Boot_25.Maximum = 264
        Me.HSB_Boot_25.Name = "HSB_Boot_25"
        Me.HSB_Boot_25.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_25.TabIndex = 25
        '
        'LBL_Boot_Value_HSB_24
        '
        Me.LBL_Boot_Value_HSB_24.AutoSize = True
        Me.LBL_Boot_Value_HSB_24.Location = New System.Drawing.Point(896, 182)
        Me.LBL_Boot_Value_HSB_24.Name = "LBL_Boot_Value_HSB_24"
        Me.LBL_Boot_Value_HSB_24.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_24.TabIndex = 24
        Me.LBL_Boot_Value_HSB_24.Text = "0"
        '
        'HSB_Boot_24
        '
        Me.HSB_Boot_24.Location = New System.Drawing.Point(606, 180)
        Me.HSB_Boot_24.Maximum = 264
        Me.HSB_Boot_24.Name = "HSB_Boot_24"
        Me.HSB_Boot_24.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_24.TabIndex = 24
        '
        'HSB_Boot_16
        '
        Me.HSB_Boot_16.Location = New System.Drawing.Point(606, 4)
        Me.HSB_Boot_16.Maximum = 264
        Me.HSB_Boot_16.Name = "HSB_Boot_16"
        Me.HSB_Boot_16.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_16.TabIndex = 16
        '
        'HSB_Boot_20
        '
        Me.HSB_Boot_20.Location = New System.Drawing.Point(606, 92)
        Me.HSB_Boot_20.Maximum = 264
        Me.HSB_Boot_20.Name = "HSB_Boot_20"
        Me.HSB_Boot_20.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_20.TabIndex = 20
        '
        'LBL_Boot_Value_HSB_16
        '
        Me.LBL_Boot_Value_HSB_16.AutoSize = True
        Me.LBL_Boot_Value_HSB_16.Location = New System.Drawing.Point(896, 6)
        Me.LBL_Boot_Value_HSB_16.Name = "LBL_Boot_Value_HSB_16"
        Me.LBL_Boot_Value_HSB_16.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_16.TabIndex = 16
        Me.LBL_Boot_Value_HSB_16.Text = "0"
        '
        'LBL_Boot_Value_HSB_20
        '
        Me.LBL_Boot_Value_HSB_20.AutoSize = True
        Me.LBL_Boot_Value_HSB_20.Location = New System.Drawing.Point(896, 94)
        Me.LBL_Boot_Value_HSB_20.Name = "LBL_Boot_Value_HSB_20"
        Me.LBL_Boot_Value_HSB_20.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_20.TabIndex = 20
        Me.LBL_Boot_Value_HSB_20.Text = "0"
        '
        'LBL_Boot_Value_HSB_19
        '
        Me.LBL_Boot_Value_HSB_19.AutoSize = True
        Me.LBL_Boot_Value_HSB_19.Location = New System.Drawing.Point(896, 72)
        Me.LBL_Boot_Value_HSB_19.Name = "LBL_Boot_Value_HSB_19"
        Me.LBL_Boot_Value_HSB_19.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_19.TabIndex = 19
        Me.LBL_Boot_Value_HSB_19.Text = "0"
        '
        'HSB_Boot_21
        '
        Me.HSB_Boot_21.Location = New System.Drawing.Point(606, 114)
        Me.HSB_Boot_21.Maximum = 264
        Me.HSB_Boot_21.Name = "HSB_Boot_21"
        Me.HSB_Boot_21.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_21.TabIndex = 21
        '
        'LBL_Boot_Value_HSB_23
        '
        Me.LBL_Boot_Value_HSB_23.AutoSize = True
        Me.LBL_Boot_Value_HSB_23.Location = New System.Drawing.Point(896, 160)
        Me.LBL_Boot_Value_HSB_23.Name = "LBL_Boot_Value_HSB_23"
        Me.LBL_Boot_Value_HSB_23.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_23.TabIndex = 23
        Me.LBL_Boot_Value_HSB_23.Text = "0"
        '
        'HSB_Boot_19
        '
        Me.HSB_Boot_19.Location = New System.Drawing.Point(606, 70)
        Me.HSB_Boot_19.Maximum = 264
        Me.HSB_Boot_19.Name = "HSB_Boot_19"
        Me.HSB_Boot_19.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_19.TabIndex = 19
        '
        'HSB_Boot_17
        '
        Me.HSB_Boot_17.Location = New System.Drawing.Point(606, 26)
        Me.HSB_Boot_17.Maximum = 264
        Me.HSB_Boot_17.Name = "HSB_Boot_17"
        Me.HSB_Boot_17.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_17.TabIndex = 17
        '
        'LBL_Boot_Value_HSB_21
        '
        Me.LBL_Boot_Value_HSB_21.AutoSize = True
        Me.LBL_Boot_Value_HSB_21.Location = New System.Drawing.Point(896, 116)
        Me.LBL_Boot_Value_HSB_21.Name = "LBL_Boot_Value_HSB_21"
        Me.LBL_Boot_Value_HSB_21.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_21.TabIndex = 21
        Me.LBL_Boot_Value_HSB_21.Text = "0"
        '
        'HSB_Boot_23
        '
        Me.HSB_Boot_23.Location = New System.Drawing.Point(606, 158)
        Me.HSB_Boot_23.Maximum = 264
        Me.HSB_Boot_23.Name = "HSB_Boot_23"
        Me.HSB_Boot_23.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_23.TabIndex = 23
        '
        'LBL_Boot_Value_HSB_18
        '
        Me.LBL_Boot_Value_HSB_18.AutoSize = True
        Me.LBL_Boot_Value_HSB_18.Location = New System.Drawing.Point(896, 50)
        Me.LBL_Boot_Value_HSB_18.Name = "LBL_Boot_Value_HSB_18"
        Me.LBL_Boot_Value_HSB_18.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_18.TabIndex = 18
        Me.LBL_Boot_Value_HSB_18.Text = "0"
        '
        'LBL_Boot_Value_HSB_17
        '
        Me.LBL_Boot_Value_HSB_17.AutoSize = True
        Me.LBL_Boot_Value_HSB_17.Location = New System.Drawing.Point(896, 28)
        Me.LBL_Boot_Value_HSB_17.Name = "LBL_Boot_Value_HSB_17"
        Me.LBL_Boot_Value_HSB_17.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_17.TabIndex = 17
        Me.LBL_Boot_Value_HSB_17.Text = "0"
        '
        'HSB_Boot_22
        '
        Me.HSB_Boot_22.Location = New System.Drawing.Point(606, 136)
        Me.HSB_Boot_22.Maximum = 264
        Me.HSB_Boot_22.Name = "HSB_Boot_22"
        Me.HSB_Boot_22.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_22.TabIndex = 22
        '
        'HSB_Boot_18
        '
        Me.HSB_Boot_18.Location = New System.Drawing.Point(606, 48)
        Me.HSB_Boot_18.Maximum = 264
        Me.HSB_Boot_18.Name = "HSB_Boot_18"
        Me.HSB_Boot_18.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_18.TabIndex = 18
        '
        'LBL_Boot_Value_HSB_22
        '
        Me.LBL_Boot_Value_HSB_22.AutoSize = True
        Me.LBL_Boot_Value_HSB_22.Location = New System.Drawing.Point(896, 138)
        Me.LBL_Boot_Value_HSB_22.Name = "LBL_Boot_Value_HSB_22"
        Me.LBL_Boot_Value_HSB_22.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_22.TabIndex = 22
        Me.LBL_Boot_Value_HSB_22.Text = "0"
        '
        'HSB_Boot_08
        '
        Me.HSB_Boot_08.Location = New System.Drawing.Point(143, 180)
        Me.HSB_Boot_08.Maximum = 264
        Me.HSB_Boot_08.Name = "HSB_Boot_08"
        Me.HSB_Boot_08.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_08.TabIndex = 8
        '
        'HSB_Boot_12
        '
        Me.HSB_Boot_12.Location = New System.Drawing.Point(143, 268)
        Me.HSB_Boot_12.Maximum = 264
        Me.HSB_Boot_12.Name = "HSB_Boot_12"
        Me.HSB_Boot_12.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_12.TabIndex = 12
        '
        'LBL_Boot_Value_HSB_08
        '
        Me.LBL_Boot_Value_HSB_08.AutoSize = True
        Me.LBL_Boot_Value_HSB_08.Location = New System.Drawing.Point(433, 182)
        Me.LBL_Boot_Value_HSB_08.Name = "LBL_Boot_Value_HSB_08"
        Me.LBL_Boot_Value_HSB_08.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_08.TabIndex = 8
        Me.LBL_Boot_Value_HSB_08.Text = "0"
        '
        'LBL_Boot_Value_HSB_12
        '
        Me.LBL_Boot_Value_HSB_12.AutoSize = True
        Me.LBL_Boot_Value_HSB_12.Location = New System.Drawing.Point(433, 270)
        Me.LBL_Boot_Value_HSB_12.Name = "LBL_Boot_Value_HSB_12"
        Me.LBL_Boot_Value_HSB_12.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_12.TabIndex = 12
        Me.LBL_Boot_Value_HSB_12.Text = "0"
        '
        'LBL_Boot_Value_HSB_11
        '
        Me.LBL_Boot_Value_HSB_11.AutoSize = True
        Me.LBL_Boot_Value_HSB_11.Location = New System.Drawing.Point(433, 248)
        Me.LBL_Boot_Value_HSB_11.Name = "LBL_Boot_Value_HSB_11"
        Me.LBL_Boot_Value_HSB_11.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_11.TabIndex = 11
        Me.LBL_Boot_Value_HSB_11.Text = "0"
        '
        'HSB_Boot_13
        '
        Me.HSB_Boot_13.Location = New System.Drawing.Point(143, 290)
        Me.HSB_Boot_13.Maximum = 264
        Me.HSB_Boot_13.Name = "HSB_Boot_13"
        Me.HSB_Boot_13.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_13.TabIndex = 13
        '
        'LBL_Boot_Value_HSB_15
        '
        Me.LBL_Boot_Value_HSB_15.AutoSize = True
        Me.LBL_Boot_Value_HSB_15.Location = New System.Drawing.Point(433, 336)
        Me.LBL_Boot_Value_HSB_15.Name = "LBL_Boot_Value_HSB_15"
        Me.LBL_Boot_Value_HSB_15.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_15.TabIndex = 15
        Me.LBL_Boot_Value_HSB_15.Text = "0"
        '
        'HSB_Boot_11
        '
        Me.HSB_Boot_11.Location = New System.Drawing.Point(143, 246)
        Me.HSB_Boot_11.Maximum = 264
        Me.HSB_Boot_11.Name = "HSB_Boot_11"
        Me.HSB_Boot_11.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_11.TabIndex = 11
        '
        'HSB_Boot_09
        '
        Me.HSB_Boot_09.Location = New System.Drawing.Point(143, 202)
        Me.HSB_Boot_09.Maximum = 264
        Me.HSB_Boot_09.Name = "HSB_Boot_09"
        Me.HSB_Boot_09.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_09.TabIndex = 9
        '
        'LBL_Boot_Value_HSB_13
        '
        Me.LBL_Boot_Value_HSB_13.AutoSize = True
        Me.LBL_Boot_Value_HSB_13.Location = New System.Drawing.Point(433, 292)
        Me.LBL_Boot_Value_HSB_13.Name = "LBL_Boot_Value_HSB_13"
        Me.LBL_Boot_Value_HSB_13.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_13.TabIndex = 13
        Me.LBL_Boot_Value_HSB_13.Text = "0"
        '
        'HSB_Boot_15
        '
        Me.HSB_Boot_15.Location = New System.Drawing.Point(143, 334)
        Me.HSB_Boot_15.Maximum = 264
        Me.HSB_Boot_15.Name = "HSB_Boot_15"
        Me.HSB_Boot_15.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_15.TabIndex = 15
        '
        'LBL_Boot_Value_HSB_10
        '
        Me.LBL_Boot_Value_HSB_10.AutoSize = True
        Me.LBL_Boot_Value_HSB_10.Location = New System.Drawing.Point(433, 226)
        Me.LBL_Boot_Value_HSB_10.Name = "LBL_Boot_Value_HSB_10"
        Me.LBL_Boot_Value_HSB_10.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_10.TabIndex = 10
        Me.LBL_Boot_Value_HSB_10.Text = "0"
        '
        'LBL_Boot_Value_HSB_09
        '
        Me.LBL_Boot_Value_HSB_09.AutoSize = True
        Me.LBL_Boot_Value_HSB_09.Location = New System.Drawing.Point(433, 204)
        Me.LBL_Boot_Value_HSB_09.Name = "LBL_Boot_Value_HSB_09"
        Me.LBL_Boot_Value_HSB_09.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_09.TabIndex = 9
        Me.LBL_Boot_Value_HSB_09.Text = "0"
        '
        'HSB_Boot_14
        '
        Me.HSB_Boot_14.Location = New System.Drawing.Point(143, 312)
        Me.HSB_Boot_14.Maximum = 264
        Me.HSB_Boot_14.Name = "HSB_Boot_14"
        Me.HSB_Boot_14.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_14.TabIndex = 14
        '
        'HSB_Boot_10
        '
        Me.HSB_Boot_10.Location = New System.Drawing.Point(143, 224)
        Me.HSB_Boot_10.Maximum = 264
        Me.HSB_Boot_10.Name = "HSB_Boot_10"
        Me.HSB_Boot_10.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_10.TabIndex = 10
        '
        'LBL_Boot_Value_HSB_14
        '
        Me.LBL_Boot_Value_HSB_14.AutoSize = True
        Me.LBL_Boot_Value_HSB_14.Location = New System.Drawing.Point(433, 314)
        Me.LBL_Boot_Value_HSB_14.Name = "LBL_Boot_Value_HSB_14"
        Me.LBL_Boot_Value_HSB_14.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_14.TabIndex = 14
        Me.LBL_Boot_Value_HSB_14.Text = "0"
        '
        'HSB_Boot_00
        '
        Me.HSB_Boot_00.Location = New System.Drawing.Point(143, 4)
        Me.HSB_Boot_00.Maximum = 264
        Me.HSB_Boot_00.Name = "HSB_Boot_00"
        Me.HSB_Boot_00.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_00.TabIndex = 0
        '
        'HSB_Boot_04
        '
        Me.HSB_Boot_04.Location = New System.Drawing.Point(143, 92)
        Me.HSB_Boot_04.Maximum = 264
        Me.HSB_Boot_04.Name = "HSB_Boot_04"
        Me.HSB_Boot_04.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_04.TabIndex = 4
        '
        'LBL_Boot_Value_HSB_00
        '
        Me.LBL_Boot_Value_HSB_00.AutoSize = True
        Me.LBL_Boot_Value_HSB_00.Location = New System.Drawing.Point(433, 6)
        Me.LBL_Boot_Value_HSB_00.Name = "LBL_Boot_Value_HSB_00"
        Me.LBL_Boot_Value_HSB_00.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_00.TabIndex = 0
        Me.LBL_Boot_Value_HSB_00.Text = "0"
        '
        'LBL_Boot_Value_HSB_04
        '
        Me.LBL_Boot_Value_HSB_04.AutoSize = True
        Me.LBL_Boot_Value_HSB_04.Location = New System.Drawing.Point(433, 94)
        Me.LBL_Boot_Value_HSB_04.Name = "LBL_Boot_Value_HSB_04"
        Me.LBL_Boot_Value_HSB_04.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_04.TabIndex = 4
        Me.LBL_Boot_Value_HSB_04.Text = "0"
        '
        'LBL_Boot_Value_HSB_03
        '
        Me.LBL_Boot_Value_HSB_03.AutoSize = True
        Me.LBL_Boot_Value_HSB_03.Location = New System.Drawing.Point(433, 72)
        Me.LBL_Boot_Value_HSB_03.Name = "LBL_Boot_Value_HSB_03"
        Me.LBL_Boot_Value_HSB_03.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_03.TabIndex = 3
        Me.LBL_Boot_Value_HSB_03.Text = "0"
        '
        'HSB_Boot_05
        '
        Me.HSB_Boot_05.Location = New System.Drawing.Point(143, 114)
        Me.HSB_Boot_05.Maximum = 264
        Me.HSB_Boot_05.Name = "HSB_Boot_05"
        Me.HSB_Boot_05.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_05.TabIndex = 5
        '
        'LBL_Boot_Value_HSB_07
        '
        Me.LBL_Boot_Value_HSB_07.AutoSize = True
        Me.LBL_Boot_Value_HSB_07.Location = New System.Drawing.Point(433, 160)
        Me.LBL_Boot_Value_HSB_07.Name = "LBL_Boot_Value_HSB_07"
        Me.LBL_Boot_Value_HSB_07.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_07.TabIndex = 7
        Me.LBL_Boot_Value_HSB_07.Text = "0"
        '
        'HSB_Boot_03
        '
        Me.HSB_Boot_03.Location = New System.Drawing.Point(143, 70)
        Me.HSB_Boot_03.Maximum = 264
        Me.HSB_Boot_03.Name = "HSB_Boot_03"
        Me.HSB_Boot_03.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_03.TabIndex = 3
        '
        'HSB_Boot_01
        '
        Me.HSB_Boot_01.Location = New System.Drawing.Point(143, 26)
        Me.HSB_Boot_01.Maximum = 264
        Me.HSB_Boot_01.Name = "HSB_Boot_01"
        Me.HSB_Boot_01.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_01.TabIndex = 1
        '
        'LBL_Boot_Value_HSB_05
        '
        Me.LBL_Boot_Value_HSB_05.AutoSize = True
        Me.LBL_Boot_Value_HSB_05.Location = New System.Drawing.Point(433, 116)
        Me.LBL_Boot_Value_HSB_05.Name = "LBL_Boot_Value_HSB_05"
        Me.LBL_Boot_Value_HSB_05.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_05.TabIndex = 5
        Me.LBL_Boot_Value_HSB_05.Text = "0"
        '
        'HSB_Boot_07
        '
        Me.HSB_Boot_07.Location = New System.Drawing.Point(143, 158)
        Me.HSB_Boot_07.Maximum = 264
        Me.HSB_Boot_07.Name = "HSB_Boot_07"
        Me.HSB_Boot_07.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_07.TabIndex = 7
        '
        'LBL_Boot_Value_HSB_02
        '
        Me.LBL_Boot_Value_HSB_02.AutoSize = True
        Me.LBL_Boot_Value_HSB_02.Location = New System.Drawing.Point(433, 50)
        Me.LBL_Boot_Value_HSB_02.Name = "LBL_Boot_Value_HSB_02"
        Me.LBL_Boot_Value_HSB_02.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_02.TabIndex = 2
        Me.LBL_Boot_Value_HSB_02.Text = "0"
        '
        'LBL_Boot_Value_HSB_01
        '
        Me.LBL_Boot_Value_HSB_01.AutoSize = True
        Me.LBL_Boot_Value_HSB_01.Location = New System.Drawing.Point(433, 28)
        Me.LBL_Boot_Value_HSB_01.Name = "LBL_Boot_Value_HSB_01"
        Me.LBL_Boot_Value_HSB_01.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_01.TabIndex = 1
        Me.LBL_Boot_Value_HSB_01.Text = "0"
        '
        'HSB_Boot_06
        '
        Me.HSB_Boot_06.Location = New System.Drawing.Point(143, 136)
        Me.HSB_Boot_06.Maximum = 264
        Me.HSB_Boot_06.Name = "HSB_Boot_06"
        Me.HSB_Boot_06.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_06.TabIndex = 6
        '
        'HSB_Boot_02
        '
        Me.HSB_Boot_02.Location = New System.Drawing.Point(143, 48)
        Me.HSB_Boot_02.Maximum = 264
        Me.HSB_Boot_02.Name = "HSB_Boot_02"
        Me.HSB_Boot_02.Size = New System.Drawing.Size(284, 16)
        Me.HSB_Boot_02.TabIndex = 2
        '
        'LBL_Boot_Value_HSB_06
        '
        Me.LBL_Boot_Value_HSB_06.AutoSize = True
        Me.LBL_Boot_Value_HSB_06.Location = New System.Drawing.Point(433, 138)
        Me.LBL_Boot_Value_HSB_06.Name = "LBL_Boot_Value_HSB_06"
        Me.LBL_Boot_Value_HSB_06.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Boot_Value_HSB_06.TabIndex = 6
        Me.LBL_Boot_Value_HSB_06.Text = "0"
        '
        'LBL_Main_Logger_Paket
        '
        Me.LBL_Main_Logger_Paket.AutoSize = True
        Me.LBL_Main_Logger_Paket.Location = New System.Drawing.Point(957, 15)
    End Sub

End Class
