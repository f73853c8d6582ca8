Imports System.IO.Ports
Imports System.Threading

Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region " Variables - Declarations - Main "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_Brake)
        Me.PNL_Map_AWD.Controls.Add(Me.TXB_Awd_Tbc1_Maps_TextBoxEdit)
        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_Brake_Speed)
        Me.PNL_Map_AWD.Controls.Add(Me.CBX_Awd_Tbc1_Maps_Brake_Active)
        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SerialNumSelect)
        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_Lfb_Tps)
        Me.PNL_Map_AWD.Controls.Add(Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp)
        Me.PNL_Map_AWD.Controls.Add(Me.NUD_Awd_Tbc1_Maps_Lfb_Tps)
        Me.PNL_Map_AWD.Controls.Add(Me.GBX_Awd_Tbc1_Maps_StartProgram)
        Me.PNL_Map_AWD.Controls.Add(Me.NUD_Awd_Tbc1_Maps_BrakeSens)
        Me.PNL_Map_AWD.Controls.Add(Me.GBX_Awd_Tbc1_Maps_MemoryAwd)
        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_BrakeSens)
        Me.PNL_Map_AWD.Controls.Add(Me.GBX_Awd_Tbc1_Maps_SlipAxle)
        Me.PNL_Map_AWD.Controls.Add(Me.TXB_Awd_Tbc1_Maps_MapUsName)
        Me.PNL_Map_AWD.Controls.Add(Me.LBL_Awd_Tbc1_Maps_MapUserName)
        Me.PNL_Map_AWD.Location = New System.Drawing.Point(1, 1)
        Me.PNL_Map_AWD.Name = "PNL_Map_AWD"
        Me.PNL_Map_AWD.Size = New System.Drawing.Size(938, 570)
        Me.PNL_Map_AWD.TabIndex = 495

        '
        'LBL_Awd_Tbc1_Maps_MapLocked
        '
        Me.LBL_Awd_Tbc1_Maps_MapLocked.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Location = New System.Drawing.Point(353, 214)
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Name = "LBL_Awd_Tbc1_Maps_MapLocked"
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Size = New System.Drawing.Size(233, 42)
        Me.LBL_Awd_Tbc1_Maps_MapLocked.TabIndex = 449
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Text = "Map Locked"
        Me.LBL_Awd_Tbc1_Maps_MapLocked.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(818, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 439
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'GBX_Awd_Tbc1_Maps_SteeringAngle
        '
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Location = New System.Drawing.Point(514, 21)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Name = "GBX_Awd_Tbc1_Maps_SteeringAngle"
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Size = New System.Drawing.Size(414, 255)
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.TabIndex = 0
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.TabStop = False
        Me.GBX_Awd_Tbc1_Maps_SteeringAngle.Text = "Steering Angle [°]"
        '
        'CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier
        '
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.Location = New System.Drawing.Point(211, 133)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.Name = "CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.Size = New System.Drawing.Size(82, 17)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.TabIndex = 438
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.Text = "As Multiplier"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier
        '
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.Location = New System.Drawing.Point(209, 16)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.Name = "CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.Size = New System.Drawing.Size(82, 17)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.TabIndex = 437
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.Text = "As Multiplier"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.Location = New System.Drawing.Point(365, 202)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.Size = New System.Drawing.Size(44, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.TabIndex = 436
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Contra.Text = "Counter"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.Location = New System.Drawing.Point(365, 183)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.TabIndex = 435
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Normal.Text = "Normal"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.Location = New System.Drawing.Point(365, 81)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.Size = New System.Drawing.Size(44, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.TabIndex = 434
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Contra.Text = "Counter"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.Location = New System.Drawing.Point(365, 62)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.TabIndex = 433
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Normal.Text = "Normal"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.Location = New System.Drawing.Point(14, 134)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.Size = New System.Drawing.Size(108, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.TabIndex = 381
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.Text = "Low Speed Condition"
        '
        'NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps
        '
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Location = New System.Drawing.Point(77, 225)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Name = "NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps"
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.TabIndex = 382
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed
        '
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Location = New System.Drawing.Point(251, 224)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Name = "NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed"
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.TabIndex = 383
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Location = New System.Drawing.Point(9, 227)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Size = New System.Drawing.Size(69, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.TabIndex = 384
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Text = "If TPS >= [%]"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Location = New System.Drawing.Point(155, 109)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Size = New System.Drawing.Size(90, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.TabIndex = 380
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Text = "If Speed > [km/h]"
        '
        'CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active
        '
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.Location = New System.Drawing.Point(300, 132)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.Name = "CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.TabIndex = 386
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Location = New System.Drawing.Point(9, 109)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Size = New System.Drawing.Size(69, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.TabIndex = 379
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Text = "If TPS >= [%]"
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Location = New System.Drawing.Point(156, 227)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Size = New System.Drawing.Size(90, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.TabIndex = 385
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Text = "If Speed < [km/h]"
        '
        'NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed
        '
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Location = New System.Drawing.Point(251, 106)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Name = "NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed"
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.TabIndex = 378
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps
        '
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Location = New System.Drawing.Point(77, 106)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Name = "NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps"
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.TabIndex = 377
        Me.NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond
        '
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.Location = New System.Drawing.Point(10, 19)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.Name = "LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond"
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.Size = New System.Drawing.Size(110, 13)
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.TabIndex = 376
        Me.LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.Text = "High Speed Condition"
        '
        'CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active
        '
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.Location = New System.Drawing.Point(300, 18)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.Name = "CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.TabIndex = 375
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp
        '
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Location = New System.Drawing.Point(120, 357)
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Name = "CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp"
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Size = New System.Drawing.Size(165, 17)
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.TabIndex = 458
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Text = "Steering Angle Compensation"
        Me.CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_Main_Tps
        '
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.Location = New System.Drawing.Point(6, 9)
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.Name = "LBL_Awd_Tbc1_Maps_Main_Tps"
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.Size = New System.Drawing.Size(45, 13)
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.TabIndex = 429
        Me.LBL_Awd_Tbc1_Maps_Main_Tps.Text = "TPS [%]"
        '
        'CBX_Awd_Tbc1_Maps_Lfb_TableAsComp
        '
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Location = New System.Drawing.Point(295, 251)
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Name = "CBX_Awd_Tbc1_Maps_Lfb_TableAsComp"
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Size = New System.Drawing.Size(108, 17)
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.TabIndex = 457
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Text = "As Compensation"
        Me.CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_Main_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.Location = New System.Drawing.Point(236, 9)
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.Name = "LBL_Awd_Tbc1_Maps_Main_Speed"
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.TabIndex = 430
        Me.LBL_Awd_Tbc1_Maps_Main_Speed.Text = "Speed [km/h]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(879, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 456
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_Lfb_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.Location = New System.Drawing.Point(201, 252)
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.Name = "LBL_Awd_Tbc1_Maps_Lfb_Speed"
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.TabIndex = 431
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.Text = "Speed [km/h]"
        Me.LBL_Awd_Tbc1_Maps_Lfb_Speed.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(760, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 454
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_Lfb
        '
        Me.LBL_Awd_Tbc1_Maps_Lfb.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Lfb.Location = New System.Drawing.Point(6, 252)
        Me.LBL_Awd_Tbc1_Maps_Lfb.Name = "LBL_Awd_Tbc1_Maps_Lfb"
        Me.LBL_Awd_Tbc1_Maps_Lfb.Size = New System.Drawing.Size(88, 13)
        Me.LBL_Awd_Tbc1_Maps_Lfb.TabIndex = 432
        Me.LBL_Awd_Tbc1_Maps_Lfb.Text = "Left Foot Braking"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(699, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 453
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'CBX_Awd_Tbc1_Maps_Lfb_Active
        '
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.Location = New System.Drawing.Point(440, 252)
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.Name = "CBX_Awd_Tbc1_Maps_Lfb_Active"
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.TabIndex = 433
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_Lfb_Active.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(639, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 452
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_Brake
        '
        Me.LBL_Awd_Tbc1_Maps_Brake.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Brake.Location = New System.Drawing.Point(6, 358)
        Me.LBL_Awd_Tbc1_Maps_Brake.Name = "LBL_Awd_Tbc1_Maps_Brake"
        Me.LBL_Awd_Tbc1_Maps_Brake.Size = New System.Drawing.Size(85, 13)
        Me.LBL_Awd_Tbc1_Maps_Brake.TabIndex = 434
        Me.LBL_Awd_Tbc1_Maps_Brake.Text = "Brake Power [%]"
        '
        'TXB_Awd_Tbc1_Maps_TextBoxEdit
        '
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.Location = New System.Drawing.Point(514, 1)
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.Name = "TXB_Awd_Tbc1_Maps_TextBoxEdit"
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.Size = New System.Drawing.Size(39, 18)
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.TabIndex = 444
        Me.TXB_Awd_Tbc1_Maps_TextBoxEdit.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_Brake_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.Location = New System.Drawing.Point(201, 401)
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.Name = "LBL_Awd_Tbc1_Maps_Brake_Speed"
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.TabIndex = 435
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.Text = "Speed [km/h]"
        Me.LBL_Awd_Tbc1_Maps_Brake_Speed.Visible = False
        '
        'CBX_Awd_Tbc1_Maps_Brake_Active
        '
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.Location = New System.Drawing.Point(439, 357)
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.Name = "CBX_Awd_Tbc1_Maps_Brake_Active"
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.TabIndex = 437
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_Brake_Active.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_SerialNumSelect
        '
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.Location = New System.Drawing.Point(215, 544)
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.Name = "LBL_Awd_Tbc1_Maps_SerialNumSelect"
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.Size = New System.Drawing.Size(111, 13)
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.TabIndex = 448
        Me.LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial Num Select : All"
        '
        'LBL_Awd_Tbc1_Maps_Lfb_Tps
        '
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.Location = New System.Drawing.Point(378, 319)
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.Name = "LBL_Awd_Tbc1_Maps_Lfb_Tps"
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.Size = New System.Drawing.Size(63, 13)
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.TabIndex = 438
        Me.LBL_Awd_Tbc1_Maps_Lfb_Tps.Text = "If TPS > [%]"
        '
        'CBX_Awd_Tbc1_Maps_Brake_SlipRearComp
        '
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Location = New System.Drawing.Point(291, 357)
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Name = "CBX_Awd_Tbc1_Maps_Brake_SlipRearComp"
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Size = New System.Drawing.Size(139, 17)
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.TabIndex = 447
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Text = "Slip Rear Compensation"
        Me.CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.UseVisualStyleBackColor = True
        '
        'NUD_Awd_Tbc1_Maps_Lfb_Tps
        '
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.Location = New System.Drawing.Point(447, 317)
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.Name = "NUD_Awd_Tbc1_Maps_Lfb_Tps"
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.TabIndex = 439
        Me.NUD_Awd_Tbc1_Maps_Lfb_Tps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_Awd_Tbc1_Maps_StartProgram
        '
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Controls.Add(Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Controls.Add(Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Controls.Add(Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Controls.Add(Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Controls.Add(Me.CBX_Awd_Tbc1_Maps_StartProgram_Active)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Location = New System.Drawing.Point(514, 442)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Name = "GBX_Awd_Tbc1_Maps_StartProgram"
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Size = New System.Drawing.Size(414, 50)
        Me.GBX_Awd_Tbc1_Maps_StartProgram.TabIndex = 446
        Me.GBX_Awd_Tbc1_Maps_StartProgram.TabStop = False
        Me.GBX_Awd_Tbc1_Maps_StartProgram.Text = "Start Program"
        '
        'LBL_Awd_Tbc1_Maps_StartProgram_Speed
        '
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.Location = New System.Drawing.Point(154, 22)
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.Name = "LBL_Awd_Tbc1_Maps_StartProgram_Speed"
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.Size = New System.Drawing.Size(81, 13)
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.TabIndex = 427
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Speed.Text = "Speed < [km/h]"
        '
        'NUD_Awd_Tbc1_Maps_StartProgram_Speed
        '
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.Location = New System.Drawing.Point(238, 19)
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.Name = "NUD_Awd_Tbc1_Maps_StartProgram_Speed"
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.TabIndex = 426
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Awd_Tbc1_Maps_StartProgram_Lock
        '
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.Location = New System.Drawing.Point(77, 19)
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.Name = "NUD_Awd_Tbc1_Maps_StartProgram_Lock"
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.TabIndex = 428
        Me.NUD_Awd_Tbc1_Maps_StartProgram_Lock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_Awd_Tbc1_Maps_StartProgram_Lock
        '
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.Location = New System.Drawing.Point(26, 22)
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.Name = "LBL_Awd_Tbc1_Maps_StartProgram_Lock"
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.Size = New System.Drawing.Size(48, 13)
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.TabIndex = 429
        Me.LBL_Awd_Tbc1_Maps_StartProgram_Lock.Text = "Lock [%]"
        '
        'CBX_Awd_Tbc1_Maps_StartProgram_Active
        '
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.Location = New System.Drawing.Point(300, 21)
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.Name = "CBX_Awd_Tbc1_Maps_StartProgram_Active"
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.TabIndex = 430
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_StartProgram_Active.UseVisualStyleBackColor = True
        '
        'NUD_Awd_Tbc1_Maps_BrakeSens
        '
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.Location = New System.Drawing.Point(446, 497)
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.Name = "NUD_Awd_Tbc1_Maps_BrakeSens"
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.Size = New System.Drawing.Size(49, 20)
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.TabIndex = 440
        Me.NUD_Awd_Tbc1_Maps_BrakeSens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_Awd_Tbc1_Maps_MemoryAwd
        '
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Controls.Add(Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Location = New System.Drawing.Point(514, 498)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Name = "GBX_Awd_Tbc1_Maps_MemoryAwd"
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Size = New System.Drawing.Size(414, 58)
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.TabIndex = 445
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.TabStop = False
        Me.GBX_Awd_Tbc1_Maps_MemoryAwd.Text = "Memory AWD"
        '
        'CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll
        '
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Checked = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Enabled = False
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Location = New System.Drawing.Point(217, 8)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Name = "CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Size = New System.Drawing.Size(78, 17)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.TabIndex = 462
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Text = "Limp Mode"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.UseVisualStyleBackColor = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_MemoryAwd_War2
        '
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.ForeColor = System.Drawing.Color.Red
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Location = New System.Drawing.Point(11, 37)
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Name = "LBL_Awd_Tbc1_Maps_MemoryAwd_War2"
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Size = New System.Drawing.Size(71, 13)
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.TabIndex = 461
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Text = "Another Map!"
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Visible = False
        '
        'CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode
        '
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Location = New System.Drawing.Point(217, 24)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Name = "CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Size = New System.Drawing.Size(78, 17)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.TabIndex = 460
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Text = "Limp Mode"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.UseVisualStyleBackColor = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = False
        '
        'LBL_Awd_Tbc1_Maps_MemoryAwd_War1
        '
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.ForeColor = System.Drawing.Color.Red
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Location = New System.Drawing.Point(10, 19)
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Name = "LBL_Awd_Tbc1_Maps_MemoryAwd_War1"
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Size = New System.Drawing.Size(73, 13)
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.TabIndex = 437
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Text = "The ECU Has"
        Me.LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Visible = False
        '
        'CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect
        '
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.FormattingEnabled = True
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Location = New System.Drawing.Point(101, 21)
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Name = "CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect"
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Size = New System.Drawing.Size(94, 21)
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.TabIndex = 428
        Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Visible = False
        '
        'CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock
        '
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Location = New System.Drawing.Point(300, 24)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Name = "CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Size = New System.Drawing.Size(89, 17)
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.TabIndex = 427
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Text = "Lock/Unlock"
        Me.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_BrakeSens
        '
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.Location = New System.Drawing.Point(341, 500)
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.Name = "LBL_Awd_Tbc1_Maps_BrakeSens"
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.Size = New System.Drawing.Size(102, 13)
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.TabIndex = 441
        Me.LBL_Awd_Tbc1_Maps_BrakeSens.Text = "Brake Sensitivity [%]"
        '
        'GBX_Awd_Tbc1_Maps_SlipAxle
        '
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Controls.Add(Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Location = New System.Drawing.Point(514, 282)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Name = "GBX_Awd_Tbc1_Maps_SlipAxle"
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Size = New System.Drawing.Size(414, 154)
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.TabIndex = 444
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.TabStop = False
        Me.GBX_Awd_Tbc1_Maps_SlipAxle.Text = "Slip Axle [%]"
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.Location = New System.Drawing.Point(213, 81)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.Size = New System.Drawing.Size(82, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.TabIndex = 439
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.Text = "As Multiplier"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.Location = New System.Drawing.Point(213, 18)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.Size = New System.Drawing.Size(82, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.TabIndex = 438
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.Text = "As Multiplier"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.Location = New System.Drawing.Point(105, 81)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.Size = New System.Drawing.Size(99, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.TabIndex = 425
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.Text = "Steering Priority"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.Location = New System.Drawing.Point(105, 19)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.Size = New System.Drawing.Size(99, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.TabIndex = 424
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.Text = "Steering Priority"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.Location = New System.Drawing.Point(300, 19)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.TabIndex = 421
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.UseVisualStyleBackColor = True
        '
        'CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active
        '
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.AutoSize = True
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.Location = New System.Drawing.Point(300, 82)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.Name = "CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.Size = New System.Drawing.Size(56, 17)
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.TabIndex = 423
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.Text = "Active"
        Me.CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.UseVisualStyleBackColor = True
        '
        'LBL_Awd_Tbc1_Maps_SlipAxle_Front
        '
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.Location = New System.Drawing.Point(11, 22)
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.Name = "LBL_Awd_Tbc1_Maps_SlipAxle_Front"
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.Size = New System.Drawing.Size(31, 13)
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.TabIndex = 420
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Front.Text = "Front"
        '
        'LBL_Awd_Tbc1_Maps_SlipAxle_Rear
        '
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.Location = New System.Drawing.Point(13, 86)
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.Name = "LBL_Awd_Tbc1_Maps_SlipAxle_Rear"
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.Size = New System.Drawing.Size(30, 13)
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.TabIndex = 422
        Me.LBL_Awd_Tbc1_Maps_SlipAxle_Rear.Text = "Rear"
        '
        'TXB_Awd_Tbc1_Maps_MapUsName
        '
        Me.TXB_Awd_Tbc1_Maps_MapUsName.Location = New System.Drawing.Point(9, 541)
        Me.TXB_Awd_Tbc1_Maps_MapUsName.Name = "TXB_Awd_Tbc1_Maps_MapUsName"
        Me.TXB_Awd_Tbc1_Maps_MapUsName.Size = New System.Drawing.Size(200, 20)
        Me.TXB_Awd_Tbc1_Maps_MapUsName.TabIndex = 442
        '
        'LBL_Awd_Tbc1_Maps_MapUserName
        '
        Me.LBL_Awd_Tbc1_Maps_MapUserName.AutoSize = True
        Me.LBL_Awd_Tbc1_Maps_MapUserName.Location = New System.Drawing.Point(6, 525)
        Me.LBL_Awd_Tbc1_Maps_MapUserName.Name = "LBL_Awd_Tbc1_Maps_MapUserName"
        Me.LBL_Awd_Tbc1_Maps_MapUserName.Size = New System.Drawing.Size(182, 13)
        Me.LBL_Awd_Tbc1_Maps_MapUserName.TabIndex = 443
        Me.LBL_Awd_Tbc1_Maps_MapUserName.Text = "Map User Name (Max 20 Characters)"
        '
        'TBP_Main_Setup
        '
        Me.TBP_Main_Setup.Controls.Add(Me.PNL_Setup)
        Me.TBP_Main_Setup.Location = New System.Drawing.Point(4, 22)
        Me.TBP_Main_Setup.Name = "TBP_Main_Setup"
        Me.TBP_Main_Setup.Size = New System.Drawing.Size(940, 572)
        Me.TBP_Main_Setup.TabIndex = 2
        Me.TBP_Main_Setup.Text = "Setup"
        Me.TBP_Main_Setup.UseVisualStyleBackColor = True
        '
        'PNL_Setup
        '
        Me.PNL_Setup.Controls.Add(Me.BTN_Setup_Test)
        Me.PNL_Setup.Controls.Add(Me.LBL_Setup_EcuUserName)
        Me.PNL_Setup.Controls.Add(Me.TXB_Setup_EcuUserName)
        Me.PNL_Setup.Controls.Add(Me.PNL_Setup_AWD)
        Me.PNL_Setup.Controls.Add(Me.BTN_Setup_Uploader)

    End Sub


#End Region

End Class
