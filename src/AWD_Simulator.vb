' Builds a 24-byte simulator frame from the form's controls and republishes it whenever a control
' changes. Load seeds the command byte, override bits, map, TPS, brake and switch bits from the
' checkboxes and the shared Monitor array. After that, each handler rewrites only its own byte or
' bits in b and calls AWD_SimulatorSend, which copies the whole frame into the shared Simulator
' buffer and sets SimulatorSend. Payload indexes are relative to DataShift, and closing the form
' sends one last frame with command byte zero.
Imports ECU_Control_Tool.FUN
Imports ECU_Control_Tool.DEF_AWD
Imports ECU_Control_Tool.APL_COM

Public Class AWD_Simulator

    ''' <summary>
    ''' Frame layout by absolute index: 0 command, 1 zero, 2 override bits, 3 map index, 4 TPS, 5
    ''' brake, 6 switch bits, 7 and 8 longitudinal and lateral G, 9 steer, 10 to 17 wheel speeds FL,
    ''' FR, RL, RR at two bytes each, 18 lock and temperature override bits, 19 AWD lock level, 20
    ''' temperature; 21 to 23 are not written by this form.
    ''' </summary>
    Dim b(23) As Byte           'The array to send
    ''' <summary>
    ''' Offset of the first payload byte, and every handler index adds it. DataShift + 18 must stay
    ''' within b(23), so its largest usable value is 5.
    ''' </summary>
    Dim DataShift As Integer = 2
    ''' <summary>
    ''' Stays False until Load has positioned the form, so neither the move made by
    ''' MoveFormToLastOrCenter nor any earlier location event overwrites the saved position.
    ''' </summary>
    Dim activeLocation As Boolean

    Private Sub AWD_Simulator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call MoveFormToLastOrCenter(Me, Dialog_Simulator_LocationX, Dialog_Simulator_LocationY)
        activeLocation = True

        'Command
        b(0) = &HA
        'Override Bit 
        b(1) = 0
        ' Seeds override byte b(2) from the eight override boxes, using bits 0 to 7 in the same
        ' order as their CheckedChanged handlers.
        Read_Bit_From_Byte(b(DataShift + 0), 0, CBX_Testing_OverMap.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 1, CBX_Testing_OverTPS.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 2, CBX_Testing_OverSpeed.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 3, CBX_Testing_OverBrk.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 4, CBX_Testing_OverBits.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 5, CBX_Testing_OverGBrk.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 6, CBX_Testing_OverGLR.Checked)
        Read_Bit_From_Byte(b(DataShift + 0), 7, CBX_Testing_OverStr.Checked)

        'Map
        Call MinMaxValue(NUD_Testing_Map, ActiveMap)
        ' The map number is sent zero-based, so map 1 goes out as 0. CByte throws if Value - 1
        ' falls outside 0..255, so the control's range must start at 1 or above.
        b(DataShift + 1) = CByte(NUD_Testing_Map.Value - 1)

        'TPS
        Call MinMaxValue(HSB_Testing_TPS, Monitor(1))
        ' TPS and brake are seeded from the shared Monitor array, not from the scroll bars, so the
        ' first frame carries Monitor(1) and Monitor(4).
        b(DataShift + 2) = Monitor(1)

        'Brake
        Call MinMaxValue(HSB_Testing_Brake, Monitor(4))
        b(DataShift + 3) = Monitor(4)

        'Bits
        Read_Bit_From_Byte(Monitor(5), 0, CBX_Testing_Park.Checked)
        Read_Bit_From_Byte(Monitor(5), 1, CBX_Testing_Foot.Checked)
        Read_Bit_From_Byte(Monitor(5), 6, CBX_Testing_BurnOut.Checked)
        Read_Bit_From_Byte(Monitor(5), 7, CBX_Testing_Ign.Checked)
        b(DataShift + 4) = Monitor(5)

        ' &H80 is the steer encoding of zero (see the steer handler), so b(9) starts centred; both
        ' G bytes also start at &H80.
        b(DataShift + 5) = &H80
        b(DataShift + 6) = &H80
        b(DataShift + 7) = &H80

        ' Only the map handler checks SimulatorLoad; clearing it here lets later map changes write
        ' to b and send.
        SimulatorLoad = False

    End Sub

    'Form did close
    Private Sub AWD_Simulator_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The final frame keeps the last payload but carries command 0 instead of &HA.
        b(0) = &H0

        'Send the data
        Call AWD_SimulatorSend()

    End Sub

    Private Sub AWD_Simulator_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        If activeLocation Then
            Dialog_Simulator_LocationX = Me.Location.X
            Dialog_Simulator_LocationY = Me.Location.Y
        End If
    End Sub

    'Actual map
    Private Sub NUD_Testing_Map_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_Testing_Map.ValueChanged
        ' Returns before touching b while SimulatorLoad is True, so map changes during setup
        ' neither alter the frame nor send.
        If SimulatorLoad Then Exit Sub
        b(DataShift + 1) = CByte(NUD_Testing_Map.Value - 1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    'TPS
    Private Sub HSB_Testing_TPS_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_TPS.ValueChanged
        LBL_Testing_TPS.Text = HSB_Testing_TPS.Value & " [%]"
        ' CByte throws if the bar's Value is outside 0..255.
        b(DataShift + 2) = CByte(HSB_Testing_TPS.Value)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    'Speed
    Private Sub HSB_Testing_Speed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_Speed.ValueChanged
        Dim Temp() As Byte

        ' Assigning the master speed to a wheel bar raises that bar's own ValueChanged handler
        ' when its value actually changes. One move of this bar can therefore send up to four
        ' frames before the send at the end.
        HSB_Testing_SpeedFL.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedFR.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedRL.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedRR.Value = HSB_Testing_Speed.Value

        'Changed the speed LABEL
        LBL_Testing_SpeedFL.Text = HSB_Testing_SpeedFL.Value & " [km/h]"
        LBL_Testing_SpeedFR.Text = HSB_Testing_SpeedFR.Value & " [km/h]"
        LBL_Testing_SpeedRL.Text = HSB_Testing_SpeedRL.Value & " [km/h]"
        LBL_Testing_SpeedRR.Text = HSB_Testing_SpeedRR.Value & " [km/h]"

        'Write the speeds
        Dim Speed As UShort
        ' Speed is a UShort, so Value * SpeedConversion must fit 0..65535 or the conversion
        ' throws. BitConverter uses the machine byte order; on little-endian Windows, 300 (&H012C)
        ' gives Temp(0) = &H2C and Temp(1) = &H01.
        Speed = HSB_Testing_SpeedFL.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)
        b(DataShift + 8) = Temp(0)
        b(DataShift + 9) = Temp(1)

        Speed = HSB_Testing_SpeedFR.Value * SpeedConversion
        b(DataShift + 10) = Temp(0)
        b(DataShift + 11) = Temp(1)

        Speed = HSB_Testing_SpeedRL.Value * SpeedConversion
        b(DataShift + 12) = Temp(0)
        b(DataShift + 13) = Temp(1)

        Speed = HSB_Testing_SpeedRR.Value * SpeedConversion
        b(DataShift + 14) = Temp(0)
        b(DataShift + 15) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    'Brak
    Private Sub HSB_Testing_Brake_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_Brake.ValueChanged
        LBL_Testing_Brake.Text = HSB_Testing_Brake.Value & " [%]"
        b(DataShift + 3) = CByte(HSB_Testing_Brake.Value)

        'Send the data
        Call AWD_SimulatorSend()

    End Sub

    'Temp
    Private Sub HSB_Testing_Temp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_Temp.ValueChanged
        LBL_Testing_Temp.Text = HSB_Testing_Temp.Value & " [°C]"
        ' Temperature goes to the last payload byte, b(20), as an unsigned value. CByte rejects
        ' negatives, so the bar's minimum must be 0 or higher.
        b(DataShift + 18) = CByte(HSB_Testing_Temp.Value)

        'Send the data
        Call AWD_SimulatorSend()

    End Sub

    Private Sub CBX_Testing_Park_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_Park.CheckedChanged
        ' CheckState is passed rather than Checked; for a two-state box it is Unchecked (0) or
        ' Checked (1).
        Call Wtite_Bit_To_Byte(b(DataShift + 4), 0, CBX_Testing_Park.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_Foot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_Foot.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 4), 1, CBX_Testing_Foot.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_Key_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_Ign.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 4), 7, CBX_Testing_Ign.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_BurnOut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_BurnOut.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 4), 6, CBX_Testing_BurnOut.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_GLong_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_GLong.ValueChanged
        ' The label shows a direction letter plus the magnitude: +5 shows "A 5", -5 shows "B 5"
        ' and zero shows the bare number.
        If HSB_Testing_GLong.Value > 0 Then
            LBL_Testing_GLong.Text = "A " & HSB_Testing_GLong.Value
        ElseIf HSB_Testing_GLong.Value = 0 Then
            LBL_Testing_GLong.Text = HSB_Testing_GLong.Value
        Else
            LBL_Testing_GLong.Text = "B " & HSB_Testing_GLong.Value * -1
        End If

        ' The signed bar value goes through ConvertInt8ToByte into b(7), the longitudinal G byte.
        ConvertInt8ToByte(b(DataShift + 5), HSB_Testing_GLong.Value)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_GLater_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_GLater.ValueChanged
        If HSB_Testing_GLater.Value > 0 Then
            ' Same labelling as longitudinal G, with "R" for positive and "L" for negative; the
            ' value lands in b(8).
            LBL_Testing_GLater.Text = "R " & HSB_Testing_GLater.Value
        ElseIf HSB_Testing_GLater.Value = 0 Then
            LBL_Testing_GLater.Text = HSB_Testing_GLater.Value
        Else
            LBL_Testing_GLater.Text = "L " & HSB_Testing_GLater.Value * -1
        End If

        ConvertInt8ToByte(b(DataShift + 6), HSB_Testing_GLater.Value)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub BTN_Testing_GZero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Testing_GZero.Click
        ' Setting a bar to 0 raises its ValueChanged handler only if it was not already 0, and
        ' that handler sends too. The explicit writes and send below still run when both bars were
        ' already zero.
        HSB_Testing_GLong.Value = 0
        HSB_Testing_GLater.Value = 0

        LBL_Testing_GLong.Text = HSB_Testing_GLong.Value
        LBL_Testing_GLater.Text = HSB_Testing_GLater.Value

        ConvertInt8ToByte(b(DataShift + 5), HSB_Testing_GLong.Value)
        ConvertInt8ToByte(b(DataShift + 6), HSB_Testing_GLater.Value)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_Steer_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_Steer.ValueChanged
        If HSB_Testing_Steer.Value > 0 Then
            LBL_Testing_Steer.Text = "R " & HSB_Testing_Steer.Value
        ElseIf HSB_Testing_Steer.Value = 0 Then
            LBL_Testing_Steer.Text = HSB_Testing_Steer.Value
        Else
            LBL_Testing_Steer.Text = "L " & HSB_Testing_Steer.Value * -1
        End If

        ' Steering uses offset binary, the byte being &H80 plus the bar value: -20 sends 108
        ' (&H6C) and +20 sends 148 (&H94). CByte throws outside 0..255, which limits the bar to
        ' -128..127.
        b(DataShift + 7) = CByte(&H80 + HSB_Testing_Steer.Value)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub BTN_Testing_SteerZero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Testing_SteerZero.Click
        HSB_Testing_Steer.Value = 0
        LBL_Testing_Steer.Text = HSB_Testing_Steer.Value

        ' Always writes and sends &H80, even when the bar was already at zero and raised no event.
        b(DataShift + 7) = CByte(&H80 + HSB_Testing_Steer.Value)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    ''' <summary>
    ''' Each wheel handler rewrites only its own two-byte slot, low byte first from Temp(0): FL at
    ''' b(10..11), FR at b(12..13), RL at b(14..15) and RR at b(16..17).
    ''' </summary>
    Private Sub HSB_Testing_SpeedFL_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_SpeedFL.ValueChanged
        Dim Speed As UShort
        Dim Temp() As Byte
        LBL_Testing_SpeedFL.Text = HSB_Testing_SpeedFL.Value & " [km/h]"

        'Write the speeds
        Speed = HSB_Testing_SpeedFL.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)
        b(DataShift + 8) = Temp(0)
        b(DataShift + 9) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_SpeedFR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_SpeedFR.ValueChanged
        Dim Speed As UShort
        Dim Temp() As Byte
        LBL_Testing_SpeedFR.Text = HSB_Testing_SpeedFR.Value & " [km/h]"

        'Write the speeds
        Speed = HSB_Testing_SpeedFR.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)

        b(DataShift + 10) = Temp(0)
        b(DataShift + 11) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_SpeedRL_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_SpeedRL.ValueChanged
        Dim Speed As UShort
        Dim Temp() As Byte

        LBL_Testing_SpeedRL.Text = HSB_Testing_SpeedRL.Value & " [km/h]"

        'Write the speeds
        Speed = HSB_Testing_SpeedRL.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)

        b(DataShift + 12) = Temp(0)
        b(DataShift + 13) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub HSB_Testing_SpeedRR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HSB_Testing_SpeedRR.ValueChanged
        Dim Speed As UShort
        Dim Temp() As Byte

        LBL_Testing_SpeedRR.Text = HSB_Testing_SpeedRR.Value & " [km/h]"

        'Write the speeds
        Speed = HSB_Testing_SpeedRR.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)

        b(DataShift + 14) = Temp(0)
        b(DataShift + 15) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    ''' <summary>
    ''' Returns all four wheels to the master speed, removing any difference between them. Each
    ''' wheel bar whose value changes also runs its own handler and sends before the final send
    ''' here.
    ''' </summary>
    Private Sub BTN_Testing_SlipZero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Testing_SlipZero.Click
        Dim Speed As UShort
        Dim Temp() As Byte
        HSB_Testing_SpeedFL.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedFR.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedRL.Value = HSB_Testing_Speed.Value
        HSB_Testing_SpeedRR.Value = HSB_Testing_Speed.Value

        'Changed the speed LABEL
        LBL_Testing_SpeedFL.Text = HSB_Testing_SpeedFL.Value & " [km/h]"
        LBL_Testing_SpeedFR.Text = HSB_Testing_SpeedFR.Value & " [km/h]"
        LBL_Testing_SpeedRL.Text = HSB_Testing_SpeedRL.Value & " [km/h]"
        LBL_Testing_SpeedRR.Text = HSB_Testing_SpeedRR.Value & " [km/h]"

        'Write the speeds
        Speed = HSB_Testing_SpeedFL.Value * SpeedConversion
        Temp = System.BitConverter.GetBytes(Speed)
        b(DataShift + 8) = Temp(0)
        b(DataShift + 9) = Temp(1)

        Speed = HSB_Testing_SpeedFR.Value * SpeedConversion
        b(DataShift + 10) = Temp(0)
        b(DataShift + 11) = Temp(1)

        Speed = HSB_Testing_SpeedRL.Value * SpeedConversion
        b(DataShift + 12) = Temp(0)
        b(DataShift + 13) = Temp(1)

        Speed = HSB_Testing_SpeedRR.Value * SpeedConversion
        b(DataShift + 14) = Temp(0)
        b(DataShift + 15) = Temp(1)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverMap_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverMap.CheckedChanged
        ' sender is late-bound, so these override handlers work only while attached to CheckBox
        ' controls. Bits 0 to 7 of b(2) follow the order of the Load seeding.
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 0, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverTPS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverTPS.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 1, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverSpeed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverSpeed.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 2, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverBrk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverBrk.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 3, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverBits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverBits.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 4, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverGBrk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverGBrk.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 5, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverGLR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverGLR.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 6, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverStr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverStr.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 0), 7, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverLock_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverLock.CheckedChanged
        ' Lock and temperature overrides live in a separate byte, b(18), at bits 0 and 1.
        Call Wtite_Bit_To_Byte(b(DataShift + 16), 0, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub CBX_Testing_OverTemp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Testing_OverTemp.CheckedChanged
        Call Wtite_Bit_To_Byte(b(DataShift + 16), 1, sender.CheckState)
        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    ''' <summary>
    ''' Handles Scroll rather than ValueChanged, so only user movement of the track bar writes and
    ''' sends; setting Value in code does neither.
    ''' </summary>
    Private Sub TBR_Testing_AWDLock_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBR_Testing_AWDLock.Scroll
        LBL_Testing_AWDLock_Level.Text = TBR_Testing_AWDLock.Value & " [%]"
        b(DataShift + 17) = CByte(TBR_Testing_AWDLock.Value)

        'Send the data
        Call AWD_SimulatorSend()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Public Sub AWD_SimulatorSend()
        ' Copies all 24 bytes, so Simulator needs at least b.Length elements or Array.Copy throws.
        ' Each call overwrites Simulator, so if several sends happen before SimulatorSend is acted
        ' on, only the latest frame remains.
        Array.Copy(b, 0, Simulator, 0, b.Length)
        SimulatorSend = True

    End Sub

    ''' <summary>
    ''' Each box that goes from checked to unchecked raises its CheckedChanged handler, which clears
    ''' its bit and sends. Boxes already unchecked send nothing, so this can produce zero to ten
    ''' frames.
    ''' </summary>
    Private Sub BTN_Testing_AllOverrideCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Testing_AllOverrideCancel.Click
        ' The temperature and lock boxes clear bits in b(18), the other eight in b(2).
        CBX_Testing_OverMap.Checked = False
        CBX_Testing_OverTPS.Checked = False
        CBX_Testing_OverSpeed.Checked = False
        CBX_Testing_OverBrk.Checked = False
        CBX_Testing_OverTemp.Checked = False
        CBX_Testing_OverLock.Checked = False

        CBX_Testing_OverBits.Checked = False
        CBX_Testing_OverGBrk.Checked = False
        CBX_Testing_OverGLR.Checked = False
        CBX_Testing_OverStr.Checked = False
    End Sub
End Class
