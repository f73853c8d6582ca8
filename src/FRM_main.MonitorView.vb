' Refreshes the AWD monitor screen from two received byte buffers, APL_COM.Monitor and
' APL_COM.Monitor_28, reading each shown field at a fixed byte offset held in ptr. AWD_MonitorView
' turns those bytes into label text, sizes bar panels in proportion to their scale constants,
' colours status panels from single bits read through Read_Bit_From_Byte, and hands a few values
' to SetTablePointer1 to SetTablePointer4. It also writes form-level state (monitorDelay,
' ActiveMap, SteeringAngle, SlipFL, SlipFR) that lives outside the method. What some bytes mean,
' and how they are labelled, depends on INI.SW_Type, the firmware combo box and the miles,
' wheel-speed and axis-slip check boxes.
Imports ECU_Control_Tool.FRM_main
Imports ECU_Control_Tool.DEF_AWD
Imports ECU_Control_Tool.FUN

Partial Public Class FRM_main
    Inherits Form


    ''' <summary>
    ''' Reads Monitor first, then Monitor_28, and redraws every monitor control from them in one
    ''' pass; multi-byte fields are read with BitConverter.ToUInt16, so the buffers are byte arrays
    ''' and each pair is taken in host byte order, low byte first on little-endian machines.
    ''' </summary>
    Public Sub AWD_MonitorView()

        Dim i, TempVal, ptr As Integer
        Dim GyroLeft, GyroRight As Boolean
        Dim GyroOutL, GyroOutR, GyroOutS, GyroOutB As Integer
        Dim MinMapNum As Integer = 1
        Dim SlipRL, SlipRR As Integer
        Dim Bitstate As Boolean
        Dim tempfloatC As Double
        Dim col As Color

        ' While monitorDelay is below 3 the whole Monitor buffer is zeroed, so the screen shows
        ' zeros; counting from 0 that happens on three calls, then the counter rises to 5 and
        ' stays there, because a value above 4 is decremented before the shared increment.
        If monitorDelay < 3 Then
            For i = 0 To APL_COM.Monitor.Length - 1
                APL_COM.Monitor(i) = 0
            Next
        ElseIf monitorDelay > 4 Then
            monitorDelay = monitorDelay - 1
        End If
        monitorDelay = monitorDelay + 1

        GyroLeft = False
        GyroRight = False
        ptr = 0
        ' Byte 0 packs two direction flags in its top bits and the map number in the low six bits;
        ' for 195 the code takes 128 off (GyroLeft), then 64 (GyroRight), leaving TempVal = 3.
        TempVal = APL_COM.Monitor(ptr)
        If TempVal >= 128 Then
            TempVal = TempVal - 128
            GyroLeft = True
        End If
        If TempVal >= 64 Then
            TempVal = TempVal - 64
            GyroRight = True
        End If

        ' MinMapNum offsets the displayed map number: 0 for type 1, and the default 1 for every
        ' other type, including type 3, which has no case here.
        Select Case INI.SW_Type
            Case 1 'AWD20
                MinMapNum = 0
            Case 2 'CFD
                MinMapNum = 1
            Case 4 'GT
                MinMapNum = 1
        End Select
        ' Shows the raw six-bit map value before any per-type offset.
        Label36.Text = TempVal

        Select Case INI.SW_Type
            Case 2 'CFD
                ' String concatenation binds looser than arithmetic, so the sum is worked out
                ' first: TempVal 3 gives "Map - 4".
                LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal + MinMapNum
            Case 3 'MX3
                ' For MX3 the firmware combo index picks the naming; in cases 1 to 3, TempVal - 1
                ' equal to 8, 9 or 10 shows a mode name instead of a number, e.g. TempVal 9 under
                ' index 1 shows "Sport".
                Select Case CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndex
                    Case 0 'mx3 fw2, sw1
                        ' With MinMapNum 1 the subtraction and addition cancel, so TempVal 3 shows
                        ' "Map - 3".
                        LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal - 1 + MinMapNum
                    Case 1 ''mx3 fw2, sw2
                        If TempVal - 1 = 8 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Sport"
                        ElseIf TempVal - 1 = 9 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Track"
                        ElseIf TempVal - 1 = 10 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Normal"
                        Else
                            LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal - 1 + MinMapNum
                        End If
                    Case 2 'mx3 fw2, sw3
                        If TempVal - 1 = 8 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Gravel"
                        ElseIf TempVal - 1 = 9 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Track"
                        ElseIf TempVal - 1 = 10 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Normal"
                        Else
                            LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal - 1 + MinMapNum
                        End If
                    Case 3 'mx3 fw3, sw4
                        If TempVal - 1 = 8 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Rear"
                        ElseIf TempVal - 1 = 9 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Track"
                        ElseIf TempVal - 1 = 10 Then
                            LBL_Awd_Monitor01_MapNum.Text = "Front"
                        Else
                            LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal - 1 + MinMapNum
                        End If
                End Select
            Case 4 'GT
                LBL_Awd_Monitor01_MapNum.Text = "Map - " & TempVal - 1 + MinMapNum
            ' Other types, including type 1, leave the map label as it was.
            Case Else
        End Select

        ' A map value of 0 shows dashes and leaves ActiveMap at its previous value; only a
        ' non-zero value updates it.
        If TempVal = 0 Then
            LBL_Awd_Monitor01_MapNum.Text = " --- "
        Else
            ActiveMap = TempVal
        End If

        ptr = 1
        'MASTER TPS DISPLAY
        LBL_Awd_Monitor01_Tps.Text = "TPS = " & APL_COM.Monitor(ptr) & " [%]"
        ' The bar width is value × (back panel width − 2) / TPSScale; the Double result is rounded
        ' to Integer when passed to Size, so with a 202-pixel back panel and a scale of 100, a
        ' reading of 50 gives a 100-pixel bar.
        PNL_Awd_Monitor01_Tps.Size = New Size((APL_COM.Monitor(ptr) * (PNL_Awd_Monitor01_TpsB.Width - 2)) / TPSScale, PNL_Awd_Monitor01_TpsB.Height)
        PNL_Awd_Monitor01_Tps.Location = New Point(0, 0)
        PNL_Awd_Monitor01_Tps.Visible = True

        ptr = 2
        'VEHICLE SPEED DISPLAY
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
            ' Bytes 2 and 3 form one unsigned 16-bit speed, so readings above 255 km/h are
            ' possible.
            LBL_Awd_Monitor01_Speed.Text = "Speed = " & BitConverter.ToUInt16(APL_COM.Monitor, ptr) & " [km/h]"
        Else 'km/h -> mil/h
            ' Only the text is converted; the bar below still uses the raw km/h value against
            ' SpeedScale.
            LBL_Awd_Monitor01_Speed.Text = "Speed = " & Math.Round(BitConverter.ToUInt16(APL_COM.Monitor, ptr) / MileConvert) & " [mph]"
        End If
        PNL_Awd_Monitor01_Speed.Size = New Size((BitConverter.ToUInt16(APL_COM.Monitor, ptr) * (PNL_Awd_Monitor01_SpeedB.Width - 2)) / SpeedScale, PNL_Awd_Monitor01_SpeedB.Height)
        PNL_Awd_Monitor01_Speed.Location = New Point(0, 0)
        PNL_Awd_Monitor01_Speed.Visible = True

        ptr = 4
        'BRAKE POWER DISPLAY
        LBL_Awd_Monitor01_Brake.Text = "Brake Power = " & APL_COM.Monitor(ptr) & " [%]"
        PNL_Awd_Monitor01_Brake.Size = New Size(APL_COM.Monitor(ptr) * (PNL_Awd_Monitor01_BrakeB.Width - 2) / BrakeScale, PNL_Awd_Monitor01_BrakeB.Height)
        PNL_Awd_Monitor01_Brake.Visible = True

        ptr = 5
        'PARKING BRAKE & FOOT BRAKE DISPLAY
        Read_Bit_From_Byte(APL_COM.Monitor(ptr), 0, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Monitor01_Park.BackColor = Color.LightSalmon
        Else
            PNL_Awd_Monitor01_Park.BackColor = Color.White
        End If
        Read_Bit_From_Byte(APL_COM.Monitor(ptr), 1, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Monitor01_Foot.BackColor = Color.LightSalmon
        Else
            PNL_Awd_Monitor01_Foot.BackColor = Color.White
        End If

        Read_Bit_From_Byte(APL_COM.Monitor(ptr), 6, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.BackColor = Color.Aqua
            LBL_Awd_Monitor01_BurnOutActive.Visible = True
        Else
            PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.BackColor = Color.White
            LBL_Awd_Monitor01_BurnOutActive.Visible = False
        End If
        ptr = 6

        'VERTICAL/HORIZONTAL GYRO DISPLAY
        GyroOutL = APL_COM.Monitor(ptr)
        GyroOutR = 0
        GyroOutB = APL_COM.Monitor(ptr + 1)
        GyroOutS = 0
        If GyroLeft = True Then
            GyroOutR = APL_COM.Monitor(ptr)
            GyroOutL = 0
        End If
        If GyroRight = True Then
            GyroOutS = APL_COM.Monitor(ptr + 1)
            GyroOutB = 0
        End If

        LBL_Awd_Monitor01_GLeft.Text = "L" & GyroOutL
        PNL_Awd_Monitor01_GLeft.Size = New Size((GyroOutL * (PNL_Awd_Monitor01_GLeftB.Width - 2)) / GScale, PNL_Awd_Monitor01_GLeftB.Height)
        ' The left bar grows leftward: it is placed so its right edge stays at the back panel's
        ' inner edge, its x being the back width − 2 minus its length.
        PNL_Awd_Monitor01_GLeft.Location = New Point(PNL_Awd_Monitor01_GLeftB.Width - 2 - (GyroOutL * (PNL_Awd_Monitor01_GLeftB.Width - 2)) / GScale, 0)
        PNL_Awd_Monitor01_GLeft.Visible = True

        LBL_Awd_Monitor01_GRight.Text = "R" & GyroOutR
        PNL_Awd_Monitor01_GRight.Size = New Size((GyroOutR * (PNL_Awd_Monitor01_GRightB.Width - 2)) / GScale, PNL_Awd_Monitor01_GRightB.Height)
        PNL_Awd_Monitor01_GRight.Location = New Point(0, 0)
        PNL_Awd_Monitor01_GRight.Visible = True

        LBL_Awd_Monitor01_GBrake.Text = "B" & GyroOutB
        ' Vertical bars: brake is anchored at the bottom by the Location below, accel hangs from
        ' the top at (0, 0).
        PNL_Awd_Monitor01_GBrake.Size = New Size(PNL_Awd_Monitor01_GBrakeB.Width, (GyroOutB * (PNL_Awd_Monitor01_GBrakeB.Height - 2)) / GScale)
        PNL_Awd_Monitor01_GBrake.Location = New Point(0, PNL_Awd_Monitor01_GBrakeB.Height - 2 - (GyroOutB * (PNL_Awd_Monitor01_GBrakeB.Height - 2)) / GScale)
        PNL_Awd_Monitor01_GBrake.Visible = True

        LBL_Awd_Monitor01_GAccel.Text = "A" & GyroOutS
        PNL_Awd_Monitor01_GAccel.Size = New Size(PNL_Awd_Monitor01_GAccelB.Width, (GyroOutS * (PNL_Awd_Monitor01_GAccelB.Height - 2)) / GScale)
        PNL_Awd_Monitor01_GAccel.Location = New Point(0, 0)
        PNL_Awd_Monitor01_GAccel.Visible = True

        ' The centre marker turns yellow only when all four directional values are zero.
        If GyroOutL + GyroOutR + GyroOutB + GyroOutS = 0 Then
            OVS_Awd_Monitor01_Gcenter.FillColor = Color.Yellow
        Else
            OVS_Awd_Monitor01_Gcenter.FillColor = Color.LightGray
        End If

        ptr = 8
        'LONGITUDINAL G DISPLAY
        SetTablePointer3(APL_COM.Monitor(ptr))

        ptr = 9
        'LATERAL G DISPLAY
        SetTablePointer4(APL_COM.Monitor(ptr))

        ptr = 10
        'STEERING ANGLE
        SteeringAngle = APL_COM.Monitor(ptr)
        ' Byte 10 carries an offset of 38, and anything below 38 is treated as centre (90); after
        ' the subtraction, 90 is straight ahead, so byte 140 gives 102 and shows "R12", byte 100
        ' gives 62 and shows "L28".
        If SteeringAngle < 38 Then
            SteeringAngle = 90
        Else
            SteeringAngle = SteeringAngle - 38
        End If
        If SteeringAngle > 90 Then
            LBL_Awd_Monitor01_SteerAngle.Text = "St. angle = R" & SteeringAngle - 90 & " [°]"
        ElseIf SteeringAngle = 90 Then
            LBL_Awd_Monitor01_SteerAngle.Text = "St. angle = " & SteeringAngle - 90 & " [°]"
        Else
            LBL_Awd_Monitor01_SteerAngle.Text = "St. angle = L" & 90 - SteeringAngle & " [°]"
        End If

        ' In wheel-speed mode bytes 22 and 23 are front wheel speeds in steps of 2 km/h (byte 60
        ' means 120 km/h), and the labels are widened and moved left to fit the unit text.
        If CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Checked = True Then

            ptr = 22 ' given value needs *2
            'FRONT SLIP DISPLAY (ABS)
            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                SlipFL = APL_COM.Monitor(ptr) * 2
                SlipFR = APL_COM.Monitor(ptr + 1) * 2
                LBL_Awd_Monitor01_SlipFL.Text = SlipFL & " km/h"
                LBL_Awd_Monitor01_SlipFR.Text = SlipFR & " km/h"
            Else
                SlipFL = Math.Round((APL_COM.Monitor(ptr) * 2) / MileConvert)
                SlipFR = Math.Round((APL_COM.Monitor(ptr + 1) * 2) / MileConvert)
                LBL_Awd_Monitor01_SlipFL.Text = SlipFL & " mph"
                LBL_Awd_Monitor01_SlipFR.Text = SlipFR & " mph"
            End If

            LBL_Awd_Monitor01_SlipFL.Size = New Size(53, 15)
            LBL_Awd_Monitor01_SlipFR.Size = New Size(53, 15)
            LBL_Awd_Monitor01_SlipFL.Location = New Point(1, 387)
            LBL_Awd_Monitor01_SlipFR.Location = New Point(220, 387)
        Else
            LBL_Awd_Monitor01_SlipFL.Size = New Size(33, 15)
            LBL_Awd_Monitor01_SlipFR.Size = New Size(33, 15)
            LBL_Awd_Monitor01_SlipFL.Location = New Point(9, 387)
            LBL_Awd_Monitor01_SlipFR.Location = New Point(231, 387)

            ' Axis slip shows the single byte 15 on both front labels; otherwise bytes 11 and 12
            ' give per-wheel slip in percent.
            If CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Checked = True Then
                ptr = 15
                'FRONT AXIS SLIP DISPLAY
                SlipFL = APL_COM.Monitor(ptr)
                SlipFR = APL_COM.Monitor(ptr)
            Else
                ptr = 11
                'FRONT SLIP DISPLAY
                SlipFL = APL_COM.Monitor(ptr)
                SlipFR = APL_COM.Monitor(ptr + 1)
            End If
            LBL_Awd_Monitor01_SlipFL.Text = SlipFL & "%"
            LBL_Awd_Monitor01_SlipFR.Text = SlipFR & "%"
        End If

        ' SlipFL and SlipFR are form members; they are clamped only after the labels are written,
        ' so the text keeps the raw value while the values held when the FL and FR panels are
        ' refreshed stay at most 100.
        If SlipFL > 100 Then SlipFL = 100
        If SlipFR > 100 Then SlipFR = 100
        DBPNL_Awd_Monitor01_FL.Refresh()
        DBPNL_Awd_Monitor01_FR.Refresh()

        ' Rear values are local and reset each call; unlike the front values, they are not clamped
        ' before sizing the rear bars.
        SlipRL = 0
        SlipRR = 0
        ' Same layout as the front: bytes 24 and 25 in steps of 2 km/h, byte 16 for axis slip, or
        ' bytes 13 and 14 per wheel.
        If CBX_Tbc1_Appl1_AWD_MonitorView_EachWheelSpeed.Checked = True Then
            ptr = 24 'given value needs *2
            'REAR SLIP DISPLAY (ABS)
            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                SlipRL = APL_COM.Monitor(ptr) * 2
                SlipRR = APL_COM.Monitor(ptr + 1) * 2
                LBL_Awd_Monitor01_SlipRL.Text = SlipRL & " km/h"
                LBL_Awd_Monitor01_SlipRR.Text = SlipRR & " km/h"
            Else
                SlipRL = Math.Round((APL_COM.Monitor(ptr) * 2) / MileConvert)
                SlipRR = Math.Round((APL_COM.Monitor(ptr + 1) * 2) / MileConvert)
                LBL_Awd_Monitor01_SlipRL.Text = SlipRL & " mph"
                LBL_Awd_Monitor01_SlipRR.Text = SlipRR & " mph"
            End If

            LBL_Awd_Monitor01_SlipRL.Size = New Size(53, 15)
            LBL_Awd_Monitor01_SlipRR.Size = New Size(53, 15)
            LBL_Awd_Monitor01_SlipRL.Location = New Point(1, 538)
            LBL_Awd_Monitor01_SlipRR.Location = New Point(220, 538)
        Else
            LBL_Awd_Monitor01_SlipRL.Size = New Size(33, 15)
            LBL_Awd_Monitor01_SlipRR.Size = New Size(33, 15)
            LBL_Awd_Monitor01_SlipRL.Location = New Point(9, 538)
            LBL_Awd_Monitor01_SlipRR.Location = New Point(231, 538)

            If CBX_Tbc1_Appl1_AWD_MonitorView_AxisSlip.Checked = True Then
                ptr = 16
                'REAR AXIS SLIP DISPLAY
                SlipRL = APL_COM.Monitor(ptr)
                SlipRR = APL_COM.Monitor(ptr)
            Else
                ptr = 13
                'REAR SLIP DISPLAY
                SlipRL = APL_COM.Monitor(ptr)
                SlipRR = APL_COM.Monitor(ptr + 1)
            End If
            LBL_Awd_Monitor01_SlipRL.Text = SlipRL & "%"
            LBL_Awd_Monitor01_SlipRR.Text = SlipRR & "%"
        End If
        ' Rear slip bars are vertical and anchored at the bottom of their back panels, scaled by
        ' SlipScale.
        PNL_Awd_Monitor01_SlipRL.Size = New Size(PNL_Awd_Monitor01_SlipRLB.Width, (SlipRL * (PNL_Awd_Monitor01_SlipRLB.Height - 2)) / SlipScale)
        PNL_Awd_Monitor01_SlipRL.Location = New Point(0, PNL_Awd_Monitor01_SlipRLB.Height - 2 - (SlipRL * (PNL_Awd_Monitor01_SlipRLB.Height - 2)) / SlipScale)
        PNL_Awd_Monitor01_SlipRL.Visible = True

        PNL_Awd_Monitor01_SlipRR.Size = New Size(PNL_Awd_Monitor01_SlipRRB.Width, (SlipRR * (PNL_Awd_Monitor01_SlipRRB.Height - 2)) / SlipScale)
        PNL_Awd_Monitor01_SlipRR.Location = New Point(0, PNL_Awd_Monitor01_SlipRRB.Height - 2 - (SlipRR * (PNL_Awd_Monitor01_SlipRRB.Height - 2)) / SlipScale)
        PNL_Awd_Monitor01_SlipRR.Visible = True

        ptr = 17
        'LOCK DISPLAY
        LBL_Awd_Monitor01_Lock.Text = "Lock: " & APL_COM.Monitor(ptr) & "%"
        ' Byte 17 is the lock percentage, drawn as a bottom-anchored bar scaled by ACDScale.
        PNL_Awd_Monitor01_Lock.Size = New Size(PNL_Awd_Monitor01_LockB.Width, (APL_COM.Monitor(ptr) * (PNL_Awd_Monitor01_LockB.Height - 2)) / ACDScale)
        PNL_Awd_Monitor01_Lock.Location = New Point(0, PNL_Awd_Monitor01_LockB.Height - 2 - (APL_COM.Monitor(ptr) * (PNL_Awd_Monitor01_LockB.Height - 2)) / ACDScale)
        PNL_Awd_Monitor01_Lock.Visible = True


        ptr = 18
        ' start program lock
        If BitConverter.ToUInt16(APL_COM.Monitor, ptr) = 475 Then
            NUD_Awd_Tbc1_Maps_StartProgram_Lock.BackColor = Color.Violet
        Else
            NUD_Awd_Tbc1_Maps_StartProgram_Lock.BackColor = Color.White
        End If
        SetTablePointer1(BitConverter.ToUInt16(APL_COM.Monitor, ptr))

        ptr = 20
        'ACTIVE MAP DISPLAY
        SetTablePointer2(APL_COM.Monitor(ptr))

        ptr = 26
        ' Byte 26 is read per software type: a gearbox temperature for CFD, a clutch temperature
        ' for MX3, and nothing for other types.
        Select Case INI.SW_Type
            Case 2 'CFD
                'GEARBOX TEMP DISPLAY
                LBL_Awd_Tbc1_Setup_Monitor2_GearboxTemp.Text = "Gearbox temp: " & APL_COM.Monitor(ptr) & " °C"
            Case 3 'MX3
                'CLUTCH TEMP DISPLAY
                TempVal = APL_COM.Monitor(ptr)
                col = Color.Lime
                ' The MX3 clutch reading is limited for the bar: below 21 draws an empty bar
                ' labelled "Low", above 129 draws a 140 bar in red labelled "High"; for example
                ' 135 becomes 140 and turns red.
                If TempVal < 21 Then
                    LBL_Awd_Monitor01_Uni4.Text = "Clutch Temperature = Low"
                    TempVal = 0
                ElseIf TempVal > 129 Then
                    TempVal = 140
                    LBL_Awd_Monitor01_Uni4.Text = "Clutch Temperature = High"
                    col = Color.Red
                Else
                    LBL_Awd_Monitor01_Uni4.Text = "Clutch Temperature = " & TempVal & " [°C]"
                End If
                PNL_Awd_Monitor01_Uni4.Size = New Size((TempVal * (PNL_Awd_Monitor01_Uni4B.Width - 2)) / TempScale, PNL_Awd_Monitor01_Uni4B.Height)
                PNL_Awd_Monitor01_Uni4.Location = New Point(0, 0)
                PNL_Awd_Monitor01_Uni4.Visible = True
                PNL_Awd_Monitor01_Uni4.BackColor = col
            Case 4 'GT
        End Select


        'GEARBOX SW DISPLAY
        ptr = 27
        ' Byte 27 is shown raw.
        LBL_Awd_Tbc1_Setup_Monitor2_GearboxSW.Text = "Gearbox SW: " & APL_COM.Monitor(ptr)

        ptr = 31

        ' Monitor_28 holds 16-bit values at even offsets in hundredths of a volt, so a stored 1234
        ' shows "12.34 V".
        ptr = 0
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Text = "Coil Temperature Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 2
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_MapLayerVolt.Text = "Map Selector Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 4
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_Pin41Volt.Text = "Pin 41 Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 6
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_LongitudinalVoltage.Text = "G Longitudinal Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 8
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_LateralVoltage.Text = "G Lateral Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 10
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_SteeringWheelVoltage.Text = "Steering Wheel Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 12
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_BrakePowerVoltage.Text = "Brake Pressure Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 14
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_TpsVolt.Text = "TPS Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 16
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 100, 2)
        LBL_Awd_Tbc1_Setup_Monitor2_BattVoltage.Text = "Battery Voltage: " & tempfloatC.ToString("F2") & " V"

        ptr = 20
        ' The coil current at offset 20 is in thousandths of an ampere: 1500 shows "1.500 A".
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1000, 3)
        LBL_Awd_Tbc1_Setup_Monitor2_CoilCurr.Text = "Coil Current: " & tempfloatC.ToString("F3") & " A"

        ptr = 24
        ' Byte 24 of Monitor_28 holds bit 0 (park) and bit 1 (ignition), separate from the park
        ' bit in Monitor byte 5.
        Read_Bit_From_Byte(APL_COM.Monitor_28(ptr), 0, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Tbc1_Setup_Monitor2_Park.BackColor = Color.Blue
        Else
            PNL_Awd_Tbc1_Setup_Monitor2_Park.BackColor = Color.Transparent
        End If
        Read_Bit_From_Byte(APL_COM.Monitor_28(ptr), 1, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Tbc1_Setup_Monitor2_Ignition.BackColor = Color.Aqua
        Else
            PNL_Awd_Tbc1_Setup_Monitor2_Ignition.BackColor = Color.White
        End If


        ptr = 25
        ' Label50 shows byte 25 as a plain number, and its bits 0 and 1 drive the foot-brake and
        ' pin-19 panels.
        Label50.Text = APL_COM.Monitor_28(ptr)
        Read_Bit_From_Byte(APL_COM.Monitor_28(ptr), 0, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Tbc1_Setup_Monitor2_Foot.BackColor = Color.Blue
        Else
            PNL_Awd_Tbc1_Setup_Monitor2_Foot.BackColor = Color.Transparent
        End If
        Read_Bit_From_Byte(APL_COM.Monitor_28(ptr), 1, Bitstate)
        If Bitstate = True Then
            PNL_Awd_Tbc1_Setup_Monitor2_Pin19.BackColor = Color.Blue
        Else
            PNL_Awd_Tbc1_Setup_Monitor2_Pin19.BackColor = Color.Transparent
        End If

        ptr = 26
        ' Bytes 26 and 27 are shown as major.minor, so 3 and 12 give "3.12".
        LBL_Awd_Tbc1_Setup_Monitor2_At814Firmware.Text = "ATN814 Firmware: " & APL_COM.Monitor_28(ptr) & "." & APL_COM.Monitor_28(ptr + 1)
        ptr = 28
        ' The wheel counts are plain 16-bit counters; dividing by 1 and rounding to 0 places
        ' leaves the integer unchanged.
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1, 0)
        LBL_Awd_Tbc1_Setup_Monitor2_FLWheelCount.Text = "FL Wheel Counting: " & tempfloatC.ToString("F0") & " "

        ptr = 30
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1, 0)
        LBL_Awd_Tbc1_Setup_Monitor2_FRWheelCount.Text = "FR Wheel Counting: " & tempfloatC.ToString("F0") & " "

        ptr = 32
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1, 0)
        LBL_Awd_Tbc1_Setup_Monitor2_RLWheelCount.Text = "RL Wheel Counting: " & tempfloatC.ToString("F0") & " "

        ptr = 34
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1, 0)
        LBL_Awd_Tbc1_Setup_Monitor2_RRWheelCount.Text = "RR Wheel Counting: " & tempfloatC.ToString("F0") & " "

        ptr = 36
        tempfloatC = Math.Round((BitConverter.ToUInt16(APL_COM.Monitor_28, ptr) * 1) / 1, 0)
        LBL_Boot_Sim2.Text = "Sim Ret: " & tempfloatC.ToString("F0") & " "

        ptr = 38
        ' Appends to the text set from offset 36 just above, so these two assignments must stay in
        ' this order or the "Sim Ret" part is lost.
        LBL_Boot_Sim2.Text = LBL_Boot_Sim2.Text & "Layer: " & APL_COM.Monitor_28(ptr)

    End Sub


End Class
