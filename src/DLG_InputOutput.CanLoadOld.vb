' Builds the CAN message setup dialog for one message and fills it from stored setup bytes.
' CanLoad_stary first hides the optional controls. When setup text exists, it switches the layout
' between the receive side (DEF.Can_InOut False) and the transmit side and fills the message
' selector from APL_CAN.CanMessageList. It then creates two rows of 64 disabled text boxes, reads
' the saved fields from APL_CAN.CanMessageSetup through FUN.ObjectProcess at a running offset,
' refreshes the editing views, starts TMR_Simulator and wires change events to SimulatorAction.
Imports System.IO
Imports System.Threading
Imports System.Media

Imports FUNCTION_LIB.DEF_PUB
Imports FUNCTION_LIB.FUN_PUB
Imports FUNCTION_LIB.FUN_SYS
Imports FUNCTION_LIB.DEF_AWD
Imports CONTROL_LIB.STF_SYS
Imports CONTROL_LIB.STF_STP


Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads DEF.Can_InOut, APL_CAN.CanSetupText, CanMessageList and CanMessageSetup, so these must
    ''' be set before the call. Each call adds 128 new text boxes to the two panels and to
    ''' c_MessageBitsMonitor and c_MessageBitsSetting.
    ''' </summary>
    Public Sub CanLoad_stary()

        ' Declared as Byte, so the raw start and stop values read into it can be 0 to 255 before
        ' they are clamped below.
        Dim Renmeno_ScaleFactor As Byte
        Dim TextBoxWidth As Integer
        Dim TextBoxHight As Integer
        Dim TextBoxTopPosition As Integer
        Dim TextBoxLeftPosition As Integer
        Dim InitialTextBoxLeftPosition As Integer
        Dim Renmeno_Multiplier As Integer

        ' Box geometry shared by both rows: 20 wide, 26 high, all at top 26, with the row starting
        ' at left 3.
        TextBoxWidth = 20
        TextBoxHight = 26
        Renmeno_Multiplier = 1
        InitialTextBoxLeftPosition = 3
        TextBoxTopPosition = 26
        TextBoxLeftPosition = 0
        Dim Renmeno_TextBoxCount As Integer

        Dim StringRead As String
        StringRead = "Read"
        Dim a_BytesToRead As Integer
        a_BytesToRead = 0

        ' Hides every control that only one side uses; the branch below shows again only the ones
        ' its side needs.
        PNL_A_Can_DataConversion_Special.Location = New Point(590, 16)
        PNL_A_Can_DataConversion_Special.Visible = False
        PNL_A_Can_DataConversion_StaticBytes.Visible = False
        CBX_A_Can_DataInput_LittleEdian.Visible = False
        CBX_A_Can_DataOutput_LittleEdian.Visible = False
        LBL_A_Can_DataInputLimit.Visible = False
        LBL_A_Can_DataOutputLimit.Visible = False
        TXB_A_Can_MessEditing_ID.BackColor = SystemColors.Window

        'AWD load
        If APL_CAN.CanSetupText <> Nothing Then
            ' False is the receive layout, titled from the main form's receive group box; the Else
            ' branch is the transmit layout, titled from the transmit group box.
            If DEF.Can_InOut = False Then  'Go to this screen from incoming GBX_Tbc1_Can1_MemReceiveMess
                LBL_A_Can_MemMessSelect.Text = FRM_main.GBX_Tbc1_Can1_MemReceiveMess.Text & " Select"

                CMB_A_Can_MemMessSelect.Items.Clear()

                ' Refills the selector from scratch so entries from an earlier load are not
                ' duplicated; an empty list leaves it empty.
                For x As Integer = 0 To APL_CAN.CanMessageList.Length - 1
                    CMB_A_Can_MemMessSelect.Items.Add(APL_CAN.CanMessageList(x))
                Next

                CMB_A_Can_MessEditing_Freq.Visible = False
                LBL_A_Can_MessEditing_Freq.Visible = False
                CBX_A_Can_MessEditing_Delay.Visible = False
                LBL_A_Can_MessEditing_Delay.Visible = False
                ' On the receive side the time field is a timeout of at most 2.55 s in steps of
                ' 0.01, which is 255 steps.
                NUD_A_Can_MessEditing_Time.DecimalPlaces = 2
                NUD_A_Can_MessEditing_Time.Maximum = 2.55
                NUD_A_Can_MessEditing_Time.Increment = 0.01
                NUD_A_Can_MessEditing_Time.Width = 60
                NUD_A_Can_MessEditing_Time.Location = New Point(243, 37)
                LBL_A_Can_MessEditing_Time.Text = "Timeout [s]"
                LBL_A_Can_MessEditing_Time.Location = New Point(242, 21)
                LBL_A_Can_MessEditing_Active.Location = New Point(315, 21)
                CBX_A_Can_MessEditing_Active.Location = New Point(325, 39)

                GBX_A_Can_MessageData.Visible = True
                GBX_A_Can_MessageDataBitSetting.Visible = True
                CBX_A_Can_DataInput_LittleEdian.Visible = True
                GBX_A_Can_DataOutput.Text = "Data Output To Control System"

                'Data conversion incomng
                LBL_A_Can_DataOutputLimit.Visible = True

                PNL_A_Can_DataConversion_Special.Visible = True
            Else
                LBL_A_Can_MemMessSelect.Text = FRM_main.GBX_Tbc1_Can1_MemTransmitMess.Text & " Select"

                CMB_A_Can_MemMessSelect.Items.Clear()
                For x As Integer = 0 To APL_CAN.CanMessageList.Length - 1
                    CMB_A_Can_MemMessSelect.Items.Add(APL_CAN.CanMessageList(x))
                Next

                CMB_A_Can_MessEditing_Freq.Visible = True
                LBL_A_Can_MessEditing_Freq.Visible = True
                CBX_A_Can_MessEditing_Delay.Visible = True
                LBL_A_Can_MessEditing_Delay.Visible = True
                ' On the transmit side the same field is a limit time of at most 25.5 s in steps
                ' of 0.1, again 255 steps, and it is moved right to make room for the frequency
                ' and delay controls.
                NUD_A_Can_MessEditing_Time.DecimalPlaces = 1
                NUD_A_Can_MessEditing_Time.Maximum = 25.5
                NUD_A_Can_MessEditing_Time.Increment = 0.1
                NUD_A_Can_MessEditing_Time.Width = 80
                LBL_A_Can_MessEditing_Time.Text = "Limit Time [s]"
                LBL_A_Can_MessEditing_Time.Location = New Point(352, 21)
                NUD_A_Can_MessEditing_Time.Location = New Point(353, 37)
                LBL_A_Can_MessEditing_Active.Location = New Point(440, 21)
                CBX_A_Can_MessEditing_Active.Location = New Point(452, 39)

                'Output can data stream fromat
                LBL_A_Can_DataInputLimit.Visible = True
                GBX_A_Can_DataOutput.Text = "Data Output To CAN Stream"
                CBX_A_Can_DataOutput_LittleEdian.Visible = True

            End If
        Else
            ' With no setup text only the title is set and neither side-specific layout is
            ' applied.
            Me.Text = "CAN Message Setup"
        End If

        LBL_A_Can_InputData.Text = "X"
        LBL_A_Can_DataOutput.Text = "X"

        TextBoxLeftPosition = InitialTextBoxLeftPosition
        'bit in each byte
        For renmeno_Multiplyer_C As Integer = 0 To 7
            'Byte
            For Renmeno_Multiplyer_i As Integer = 0 To 7
                ' The box is configured in the shared DEF_AWD.textbox, so the first box is
                ' whatever object that field held before this call.
                With DEF_AWD.textbox
                    ' The Integer counter is converted to the name text, so boxes are named "1" to
                    ' "64" from left to right.
                    .Name = Renmeno_Multiplier
                    .Size = New Size(TextBoxWidth, TextBoxHight)
                    .Location = New Point(TextBoxLeftPosition, TextBoxTopPosition)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False
                    .BackColor = Color.White
                    .Text = "x"
                    .Enabled = False
                End With

                PNL_A_CanSetup_MessageMonitor.Controls.Add(DEF_AWD.textbox)
                c_MessageBitsMonitor.Add(DEF_AWD.textbox)
                ' Advancing by width minus one (19) makes neighbouring borders overlap by one
                ' pixel. The 64th box lands at left 3 + 63 × 19 = 1200.
                TextBoxLeftPosition = TextBoxLeftPosition + (TextBoxWidth - 1)
                Renmeno_Multiplier = Renmeno_Multiplier + 1
                ' A fresh TextBox must replace the one just added; otherwise the next pass would
                ' move and rename the control already placed in the panel. After the loops the
                ' field holds one unused new box.
                DEF_AWD.textbox = New TextBox
                Renmeno_TextBoxCount = Renmeno_TextBoxCount + 1
            Next
        Next

        ' Resets the counter and left edge so the second row lines up box for box with the first
        ' and reuses the names "1" to "64" in its own panel.
        Renmeno_Multiplier = 1
        TextBoxLeftPosition = InitialTextBoxLeftPosition
        'bit in each byte
        For renmeno_Multiplyer_C As Integer = 0 To 7
            'Byte
            For Renmeno_Multiplyer_i As Integer = 0 To 7
                With DEF_AWD.textbox
                    .Name = Renmeno_Multiplier
                    .Size = New Size(TextBoxWidth, TextBoxHight)
                    .Location = New Point(TextBoxLeftPosition, TextBoxTopPosition)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False
                    .BackColor = Color.White
                    ' Labels each box with its bit number inside its byte, highest first: every
                    ' group of eight reads 7 down to 0.
                    .Text = 7 - Renmeno_Multiplyer_i
                    .Enabled = False
                End With

                PNL_A_Can__bits.Controls.Add(DEF_AWD.textbox)
                c_MessageBitsSetting.Add(DEF_AWD.textbox)
                TextBoxLeftPosition = TextBoxLeftPosition + (TextBoxWidth - 1)
                Renmeno_Multiplier = Renmeno_Multiplier + 1
                DEF_AWD.textbox = New TextBox
                Renmeno_TextBoxCount = Renmeno_TextBoxCount + 1
            Next
        Next

        ' The active flag is read on both sides. The other State bits of the same byte differ by
        ' side: little-endian input plus conversion and special flags on receive, little-endian
        ' output plus conversion flags on transmit.
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_0", CBX_A_Can_MessageData_Active)
        If DEF.Can_InOut = False Then
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_1", CBX_A_Can_DataInput_LittleEdian)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_4", CBX_A_Can_DataConversion_Special_Previous)
        Else
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_1", CBX_A_Can_DataOutput_LittleEdian)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
        End If
        ' The State reads all share one offset value, and the code moves the offset on by one only
        ' here, after the flag byte.
        a_BytesToRead = a_BytesToRead + 1
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Index", "-", CMB_A_Can_MemMessSelect)

        ' Stored values are clamped to 63 and then mirrored onto the track bar as 64 minus the
        ' value. For example, 0 gives 64, 10 gives 54, and 200 is clamped to 63 and gives 1, so
        ' the bar value is always 1 to 64.
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Byte", "-", Renmeno_ScaleFactor)
        If Renmeno_ScaleFactor > 63 Then
            Renmeno_ScaleFactor = 63
        End If
        TRB_A_Can_MessageDataBitSetting_StartBit.Value = 64 - Renmeno_ScaleFactor
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Byte", "-", Renmeno_ScaleFactor)
        If Renmeno_ScaleFactor > 63 Then
            Renmeno_ScaleFactor = 63
        End If
        TRB_A_Can_MessageDataBitSetting_StopBit.Value = 64 - Renmeno_ScaleFactor

        ' The direction box follows from the bars alone: a stored start of 10 (bar 54) and a stop
        ' of 20 (bar 44) give 54 > 44, so HighToLow is checked; equal values leave it unchecked.
        If (TRB_A_Can_MessageDataBitSetting_StartBit.Value > TRB_A_Can_MessageDataBitSetting_StopBit.Value) Then
            CBX_A_Can_MessageData_HighToLow.Checked = True
        Else
            CBX_A_Can_MessageData_HighToLow.Checked = False
        End If
        ' The conversion fields are read in a fixed order: decimal places, multiplier, divider,
        ' signed offset. The order must match the order in which the setup bytes were written.
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_DecimalPlaces)
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Multiplier)
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Divider)
        FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Int16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Offset)
        ' The tail differs by side: receive reads two signed 24-bit values for the special default
        ' and timeout, while transmit reads eight static byte values followed by one flag byte.
        If DEF.Can_InOut = False Then
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_Default)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_TimeOut)
        Else
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte0)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte1)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte2)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte3)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte4)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte5)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte6)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte7)
            ' The eight active flags take bits 0 to 7 of one State byte, one bit per static byte
            ' in the same order as the values above.
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_0", CBX_A_Can_DataConversion_StaticBytes_Byte0_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_1", CBX_A_Can_DataConversion_StaticBytes_Byte1_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_2", CBX_A_Can_DataConversion_StaticBytes_Byte2_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_3", CBX_A_Can_DataConversion_StaticBytes_Byte3_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_4", CBX_A_Can_DataConversion_StaticBytes_Byte4_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_5", CBX_A_Can_DataConversion_StaticBytes_Byte5_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_6", CBX_A_Can_DataConversion_StaticBytes_Byte6_Active)
            FUN.ObjectProcess(StringRead, APL_CAN.CanMessageSetup, a_BytesToRead, "State", "bit_7", CBX_A_Can_DataConversion_StaticBytes_Byte7_Active)
        End If

        ' Nothing assigned to a numeric Value sets it to that type's default, zero.
        VSB_A_Test.Value = Nothing

        delayHSBsim = 5
        'Timer to synchronize buttons for simulator
        Can_MessageEditingFill()
        ' Can_MessageEditingFill runs before the flag is cleared; the colour and message data
        ' refreshes run after it.
        valueChangeDisable = False
        Can_BitsSetColour()
        Can_SetMessageData()
        ' The timer is started only after every field has been loaded and the views refreshed.
        TMR_Simulator.Enabled = True

        ' Handlers are attached after all values have been loaded, so the loads above do not raise
        ' SimulatorAction.
        For Each element As NumericUpDown In GBX_A_Can_MessEditing.Controls.OfType(Of NumericUpDown)()
            AddHandler element.ValueChanged, AddressOf SimulatorAction
        Next

        For Each element As ComboBox In GBX_A_Can_MessEditing.Controls.OfType(Of ComboBox)()
            AddHandler element.SelectedIndexChanged, AddressOf SimulatorAction
        Next

        For Each element As CheckBox In GBX_A_Can_MessEditing.Controls.OfType(Of CheckBox)()
            AddHandler element.CheckedChanged, AddressOf SimulatorAction
        Next

        ' Only controls that sit directly inside a group box on PNL_A are wired; controls nested
        ' one level deeper are not reached by this loop.
        For Each element As GroupBox In PNL_A.Controls.OfType(Of GroupBox)()
            For Each element2 As CheckBox In element.Controls.OfType(Of CheckBox)()
                AddHandler element2.CheckedChanged, AddressOf SimulatorAction
            Next
            For Each element2 As NumericUpDown In element.Controls.OfType(Of NumericUpDown)()
                AddHandler element2.ValueChanged, AddressOf SimulatorAction
            Next
            For Each element2 As ComboBox In element.Controls.OfType(Of ComboBox)()
                AddHandler element2.SelectedIndexChanged, AddressOf SimulatorAction
            Next
        Next
        ' Likewise only check boxes and numeric fields directly inside panels of
        ' GBX_A_DataConversion are wired, and combo boxes there are not.
        For Each element As Panel In GBX_A_DataConversion.Controls.OfType(Of Panel)()
            For Each element2 As CheckBox In element.Controls.OfType(Of CheckBox)()
                AddHandler element2.CheckedChanged, AddressOf SimulatorAction
            Next
            For Each element2 As NumericUpDown In element.Controls.OfType(Of NumericUpDown)()
                AddHandler element2.ValueChanged, AddressOf SimulatorAction
            Next
        Next
        ' The static byte active boxes go to SimulatorTransmitReset instead of SimulatorAction.
        For Each element As CheckBox In PNL_A_Can_DataConversion_StaticBytes.Controls.OfType(Of CheckBox)()
            AddHandler element.CheckedChanged, AddressOf SimulatorTransmitReset
        Next

        ' The flags are only set to True here and never cleared, so a previously set value is kept
        ' when a window is hidden.
        If Dialog_IDTrap.Visible Then idTrapVisibleFlag = True
        If AWD_Simulator.Visible Then simulatorVisibleFlag = True


    End Sub


End Class
