' Handles the CAN part of the input/output dialog: it loads a stored message's settings into the
' editing controls, tracks whether the user has changed them, and converts a selected bit range
' between a 64-cell grid and start byte, start bit and bit-count fields. It also paints received
' bytes bit by bit into a monitor grid. DEF.Can_InOut chooses the layout: False reads the main
' form's receive panels and keeps six values in messEditing, and True reads the transmit panels
' and keeps eight. Can_MessageEditingFill must run before Can_MessageEditingTest, because the test
' compares the controls against the snapshot that the fill writes. valueChangeDisable stops
' Can_SetMessDataBitSetting while Can_SetMessageData rewrites the fields, so the two conversions
' do not call each other in a loop.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

#Region "A_CAN Bus"

#Region "CAN Message Editing "

    ''' <summary>
    ''' For the message chosen in CMB_A_Can_MemMessSelect, each loop looks for the main-form control
    ''' whose TabIndex equals that selected index and copies its value into the matching editing
    ''' control. The editing control's value is then stored in messEditing. If no control's TabIndex
    ''' matches, the editing control keeps whatever it showed before, and that old value is what
    ''' gets stored.
    ''' </summary>
    Public Sub Can_MessageEditingFill()

        If DEF.Can_InOut = False Then

            ' Receive layout, messEditing slots 0 to 5: CAN selection, ID text, extended flag,
            ' length index, time value, active flag.
            For Each ctlCAN_Chained As ComboBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CMB_A_Can_MessEditing_Can.SelectedIndex = ctlCAN_Chained.SelectedIndex
                End If
            Next
            messEditing(0) = CMB_A_Can_MessEditing_Can.SelectedIndex

            For Each ctlCAN_Chained As TextBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    TXB_A_Can_MessEditing_ID.Text = ctlCAN_Chained.Text
                End If
            Next
            messEditing(1) = TXB_A_Can_MessEditing_ID.Text

            For Each ctlCAN_Chained As CheckBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    ' A CheckState is assigned to a Boolean here, so Unchecked becomes False and
                    ' both Checked and Indeterminate become True. The stored snapshot, however, is
                    ' the CheckState itself.
                    CBX_A_Can_MessEditing_Extended.Checked = ctlCAN_Chained.CheckState
                End If
            Next
            messEditing(2) = CBX_A_Can_MessEditing_Extended.CheckState

            For Each ctlCAN_Chained As ComboBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of ComboBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CMB_A_Can_MessEditing_Length.SelectedIndex = ctlCAN_Chained.SelectedIndex
                End If
            Next
            messEditing(3) = CMB_A_Can_MessEditing_Length.SelectedIndex

            For Each ctlCAN_Chained As NumericUpDown In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of NumericUpDown)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    NUD_A_Can_MessEditing_Time.Value = ctlCAN_Chained.Value
                End If
            Next
            messEditing(4) = NUD_A_Can_MessEditing_Time.Value

            For Each ctlCAN_Chained As CheckBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of CheckBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CBX_A_Can_MessEditing_Active.Checked = ctlCAN_Chained.CheckState
                End If
            Next
            messEditing(5) = CBX_A_Can_MessEditing_Active.CheckState

        Else

            ' Transmit layout with eight slots: CAN, ID, extended, length, frequency index, delay
            ' flag, time value, active flag. Slots 4 to 7 hold different fields than slots 4 and 5
            ' in the receive layout, so Can_MessageEditingTest must run under the same
            ' DEF.Can_InOut value as this fill.
            For Each ctlCAN_Chained As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CMB_A_Can_MessEditing_Can.SelectedIndex = ctlCAN_Chained.SelectedIndex
                End If
            Next
            messEditing(0) = CMB_A_Can_MessEditing_Can.SelectedIndex

            For Each ctlCAN_Chained As TextBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of TextBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    TXB_A_Can_MessEditing_ID.Text = ctlCAN_Chained.Text
                End If
            Next
            messEditing(1) = TXB_A_Can_MessEditing_ID.Text

            For Each ctlCAN_Chained As CheckBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CBX_A_Can_MessEditing_Extended.Checked = ctlCAN_Chained.CheckState
                End If
            Next
            messEditing(2) = CBX_A_Can_MessEditing_Extended.CheckState

            For Each ctlCAN_Chained As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.OfType(Of ComboBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CMB_A_Can_MessEditing_Length.SelectedIndex = ctlCAN_Chained.SelectedIndex
                End If
            Next
            messEditing(3) = CMB_A_Can_MessEditing_Length.SelectedIndex

            For Each ctlCAN_Chained As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.OfType(Of ComboBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CMB_A_Can_MessEditing_Freq.SelectedIndex = ctlCAN_Chained.SelectedIndex
                End If
            Next
            messEditing(4) = CMB_A_Can_MessEditing_Freq.SelectedIndex

            For Each ctlCAN_Chained As CheckBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of CheckBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CBX_A_Can_MessEditing_Delay.Checked = ctlCAN_Chained.CheckState
                End If
            Next
            messEditing(5) = CBX_A_Can_MessEditing_Delay.CheckState

            For Each ctlCAN_Chained As NumericUpDown In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of NumericUpDown)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    NUD_A_Can_MessEditing_Time.Value = ctlCAN_Chained.Value
                End If
            Next
            messEditing(6) = NUD_A_Can_MessEditing_Time.Value

            For Each ctlCAN_Chained As CheckBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.OfType(Of CheckBox)()
                If ctlCAN_Chained.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    CBX_A_Can_MessEditing_Active.Checked = ctlCAN_Chained.CheckState
                End If
            Next
            messEditing(7) = CBX_A_Can_MessEditing_Active.CheckState

        End If

        ' The snapshot was just taken from these same controls, so this call leaves MessageEditing
        ' False and clears any earlier changed state.
        Can_MessageEditingTest()

        ' The IDs button is shown only when a CAN entry other than index 0 is selected.
        If CMB_A_Can_MessEditing_Can.SelectedIndex = 0 Then
            BTN_A_Can_MessEditing_IDs.Visible = False
        Else
            BTN_A_Can_MessEditing_IDs.Visible = True
        End If

        ' Sets simulatorSend to True, as Can_BitsSetColour also does after the displayed settings
        ' change.
        simulatorSend = True

    End Sub

    ''' <summary>
    ''' Compares each editing control with its messEditing slot in a fixed order, and the ElseIf
    ''' chain stops at the first difference. MessageEditing is True when any field differs from the
    ''' snapshot and False only when all of them match. The branch must match the one used by the
    ''' last Can_MessageEditingFill, because the slot meanings differ between the two layouts.
    ''' </summary>
    Public Sub Can_MessageEditingTest()

        If DEF.Can_InOut = False Then
            If CMB_A_Can_MessEditing_Can.SelectedIndex <> messEditing(0) Then
                MessageEditing = True
            ElseIf TXB_A_Can_MessEditing_ID.Text <> messEditing(1) Then
                MessageEditing = True
            ElseIf CBX_A_Can_MessEditing_Extended.CheckState <> messEditing(2) Then
                MessageEditing = True
            ElseIf CMB_A_Can_MessEditing_Length.SelectedIndex <> messEditing(3) Then
                MessageEditing = True
            ElseIf NUD_A_Can_MessEditing_Time.Value <> messEditing(4) Then
                MessageEditing = True
            ElseIf CBX_A_Can_MessEditing_Active.CheckState <> messEditing(5) Then
                MessageEditing = True
            Else
                MessageEditing = False
            End If
        Else
            If CMB_A_Can_MessEditing_Can.SelectedIndex <> messEditing(0) Then
                MessageEditing = True
            ElseIf TXB_A_Can_MessEditing_ID.Text <> messEditing(1) Then
                MessageEditing = True
            ElseIf CBX_A_Can_MessEditing_Extended.CheckState <> messEditing(2) Then
                MessageEditing = True
            ElseIf CMB_A_Can_MessEditing_Length.SelectedIndex <> messEditing(3) Then
                MessageEditing = True
            ElseIf CMB_A_Can_MessEditing_Freq.SelectedIndex <> messEditing(4) Then
                MessageEditing = True
            ElseIf CBX_A_Can_MessEditing_Delay.CheckState <> messEditing(5) Then
                MessageEditing = True
            ElseIf NUD_A_Can_MessEditing_Time.Value <> messEditing(6) Then
                MessageEditing = True
            ElseIf CBX_A_Can_MessEditing_Active.CheckState <> messEditing(7) Then
                MessageEditing = True
            Else
                MessageEditing = False
            End If
        End If
    End Sub

#End Region

#Region "CAN Bit Message Data"

    ''' <summary>
    ''' Paints eight cells of c_MessageBitsMonitor for one data byte. The cells are numbered from 1,
    ''' so with myPointer 0 the byte uses cells 1 to 8, and with myPointer 8 it uses cells 9 to 16.
    ''' myEcu 0 shows every cell as "x" on white and never reads APL_COM.Monitor.
    ''' </summary>
    Public Sub Can_BitMessageDataColour(ByVal myOffset As Integer, ByVal myPointer As Integer, myEcu As Integer) 'New

        Dim bitState As Boolean

        For I As Integer = 1 To 8

            If myEcu = 0 Then 'Off

                c_MessageBitsMonitor(I + myPointer).text = "x"
                c_MessageBitsMonitor(I + myPointer).backcolor = Color.White

            Else

                FUN.Read_Bit_From_Byte(APL_COM.Monitor(myOffset), 8 - I, bitState)

                If bitState Then

                    ' The integer is assigned through late binding and shows as the text "1"; a
                    ' set bit is shown on cyan and a clear bit on white.
                    c_MessageBitsMonitor(I + myPointer).text = 1
                    c_MessageBitsMonitor(I + myPointer).backcolor = Color.Cyan

                Else

                    c_MessageBitsMonitor(I + myPointer).text = 0
                    c_MessageBitsMonitor(I + myPointer).backcolor = Color.White

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Highlights every grid cell between the start and stop trackbar values, inclusive, whichever
    ''' of the two is larger. The first branch handles start &gt;= stop and the second handles start
    ''' &lt;= stop. Example: start 12 and stop 5 turn cells 5 to 12 yellow and leave the other 56
    ''' cells white.
    ''' </summary>
    Public Sub Can_BitsSetColour() 'New

        For I As Integer = 1 To 64

            If TRB_A_Can_MessageDataBitSetting_StartBit.Value >= I And TRB_A_Can_MessageDataBitSetting_StopBit.Value <= I Then
                c_MessageBitsSetting(I).backcolor = Color.Yellow
            ElseIf TRB_A_Can_MessageDataBitSetting_StartBit.Value <= I And TRB_A_Can_MessageDataBitSetting_StopBit.Value >= I Then
                c_MessageBitsSetting(I).backcolor = Color.Yellow
            Else
                c_MessageBitsSetting(I).backcolor = Color.White
            End If

        Next

        simulatorSend = True

    End Sub

    ''' <summary>
    ''' Fills the byte, bit and count fields from the two trackbars. Cell position p (1 to 64) maps
    ''' to byte (p - 1) \ 8 and bit 7 - ((p - 1) Mod 8). Example: p 12 gives byte 11 \ 8 = 1 and bit
    ''' 7 - 3 = 4.
    ''' </summary>
    Public Sub Can_SetMessageData() 'New

        ' While this flag is True, any call to Can_SetMessDataBitSetting made by the field updates
        ' below returns without doing anything, so the trackbars are not rewritten from
        ' half-updated fields.
        valueChangeDisable = True 'Disable
        'Start Byte and Start Bit
        NUD_A_Can_MessageData_StartByte.Value = (TRB_A_Can_MessageDataBitSetting_StartBit.Value - 1) \ 8
        NUD_A_Can_MessageData_StartBit.Value = 7 - ((TRB_A_Can_MessageDataBitSetting_StartBit.Value - 1) Mod 8)

        ' The count is the inclusive width of the range, which is at most 64 and fits in a Byte,
        ' and it is then capped at numOfBitsMax. Example: start 12 and stop 5 give |12 - 5| + 1 =
        ' 8.
        Dim numOfBits As Byte
        numOfBits = Math.Abs(TRB_A_Can_MessageDataBitSetting_StartBit.Value - TRB_A_Can_MessageDataBitSetting_StopBit.Value) + 1
        If numOfBits > numOfBitsMax Then
            numOfBits = numOfBitsMax
        End If

        'Number of Bits
        NUD_A_Can_MessageData_NumberOfBits.Value = numOfBits

        'High To Low Bits and Low To High Bits
        If TRB_A_Can_MessageDataBitSetting_StartBit.Value >= TRB_A_Can_MessageDataBitSetting_StopBit.Value Then
            ' Start at or above stop means the range runs downward, and that is shown as HighToLow
            ' unchecked. Can_SetMessDataBitSetting uses the same convention when it rebuilds the
            ' stop value.
            CBX_A_Can_MessageData_HighToLow.Checked = False
        Else
            CBX_A_Can_MessageData_HighToLow.Checked = True
        End If

        ' Computes 2 raised to the bit count by repeated doubling. For 8 bits this gives 256, so
        ' the scrollbar maximum below becomes 264.
        Dim numOfBitsMaxVal As Integer = 1
        For I As Integer = 1 To NUD_A_Can_MessageData_NumberOfBits.Value
            numOfBitsMaxVal *= 2
        Next

        VSB_A_Test.Maximum = numOfBitsMaxVal + 8

        valueChangeDisable = False 'Enable

    End Sub

    ''' <summary>
    ''' Inverse of Can_SetMessageData. The start cell is byte * 8 + 8 - bit, so byte 1 and bit 4
    ''' give 8 + 8 - 4 = 12, the same cell the forward mapping started from. With HighToLow checked
    ''' the stop cell is start + count - 1; otherwise it is start - count + 1. Example: start 12
    ''' with count 8 gives stop 19 when checked and stop 5 when unchecked.
    ''' </summary>
    Public Sub Can_SetMessDataBitSetting() 'new
        If valueChangeDisable = False Then
            Try
                If CBX_A_Can_MessageData_HighToLow.Checked = True Then 'High To Low
                    TRB_A_Can_MessageDataBitSetting_StartBit.Value = NUD_A_Can_MessageData_StartByte.Value * 8 + 8 - NUD_A_Can_MessageData_StartBit.Value
                    TRB_A_Can_MessageDataBitSetting_StopBit.Value = TRB_A_Can_MessageDataBitSetting_StartBit.Value + NUD_A_Can_MessageData_NumberOfBits.Value - 1
                Else 'Low To High
                    TRB_A_Can_MessageDataBitSetting_StartBit.Value = NUD_A_Can_MessageData_StartByte.Value * 8 + 8 - NUD_A_Can_MessageData_StartBit.Value
                    TRB_A_Can_MessageDataBitSetting_StopBit.Value = TRB_A_Can_MessageDataBitSetting_StartBit.Value - NUD_A_Can_MessageData_NumberOfBits.Value + 1
                End If

                Can_BitsSetColour()

            Catch ex As Exception

                ' A TrackBar throws when Value is set outside its Minimum to Maximum range, for
                ' example when start + count - 1 goes past the last cell. The start trackbar may
                ' already hold its new value at that point, so the fields are rebuilt from
                ' whatever the trackbars now hold, and the grid is repainted to match.
                Can_SetMessageData()

                Can_BitsSetColour()

            End Try

        End If
    End Sub

#End Region

#Region "CAN Message Monitor"

    ''' <summary>
    ''' Shows each of the eight data bytes from APL_COM.Monitor, starting at myOffset, and paints
    ''' its bits starting at cell myPointer + 1. The length index works as a byte count: index 3
    ''' shows bytes 0 to 2 live and marks bytes 3 to 7 with "X". Both arguments are ByRef, so the
    ''' caller's variables move forward with each byte, and myOffset ends 8 past where it started.
    ''' </summary>
    Public Sub Can_SetMessageMonitor(ByRef myOffset As Integer, ByRef myPointer As Integer) 'Monitor with Live Capture

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 0 Then 'Byte0
            LBL_A_Can_MessageMonitor_Byte0.Text = APL_COM.Monitor(myOffset)
            ' APL_COM.ECU_Type is passed as the on/off switch. When it is 0, the label still shows
            ' the byte value but all eight bit cells are painted as "x".
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte0.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 1 Then 'Byte1
            LBL_A_Can_MessageMonitor_Byte1.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte1.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 2 Then 'Byte2
            LBL_A_Can_MessageMonitor_Byte2.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte2.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 3 Then 'Byte3
            LBL_A_Can_MessageMonitor_Byte3.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte3.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 4 Then 'Byte4
            LBL_A_Can_MessageMonitor_Byte4.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte4.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 5 Then 'Byte5
            LBL_A_Can_MessageMonitor_Byte5.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte5.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 6 Then 'Byte6
            LBL_A_Can_MessageMonitor_Byte6.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte6.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1
        myPointer += 8

        If CMB_A_Can_MessEditing_Length.SelectedIndex > 7 Then 'Byte7
            LBL_A_Can_MessageMonitor_Byte7.Text = APL_COM.Monitor(myOffset)
            Can_BitMessageDataColour(myOffset, myPointer, APL_COM.ECU_Type)
        Else
            LBL_A_Can_MessageMonitor_Byte7.Text = "X"
            Can_BitMessageDataColour(myOffset, myPointer, 0) 'Off Colour
        End If
        myOffset += 1

    End Sub

    ''' <summary>
    ''' Blanks all eight byte labels and bit groups, whatever the message length. Because myEcu is
    ''' 0, APL_COM.Monitor is never read and the offset is only carried along. The caller's offset
    ''' ends 8 higher and its pointer 64 higher, which is the whole grid.
    ''' </summary>
    Public Sub Can_ResetMessageMonitor(ByRef myOffset As Integer, ByRef myPointer As Integer) 'Monitor with Live Capture

        LBL_A_Can_MessageMonitor_Byte0.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte1.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte2.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte3.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte4.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte5.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte6.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

        LBL_A_Can_MessageMonitor_Byte7.Text = "X"
        Can_BitMessageDataColour(myOffset, myPointer, 0)
        myOffset += 1
        myPointer += 8

    End Sub


    ''' <summary>
    ''' Sets the monitor and data-input group titles for the four combinations of myState and
    ''' DEF.Can_InOut. False is the live case and True the output case, as the inline comments mark
    ''' them. The monitor group is disabled only in the output case under the receive layout, where
    ''' it shows the last captured values; in every other combination it stays enabled.
    ''' </summary>
    Public Sub Can_SetFromLiveCapture(myState As Boolean)

        If myState = False Then '*Live

            If DEF.Can_InOut = False Then 'Capture

                GBX_A_Can_MessageMonitor.Text = "Message Monitor - Live Capture"
                GBX_A_Can_MessageMonitor.Enabled = True
                GBX_A_Can_DataInput.Text = "Data Input From CAN Stream"

            Else 'Control

                GBX_A_Can_MessageMonitor.Text = "Message Monitor"
                GBX_A_Can_MessageMonitor.Enabled = True
                GBX_A_Can_DataInput.Text = "Data Input From Control System"

            End If

        Else '*Output

            If DEF.Can_InOut = False Then 'Capture

                GBX_A_Can_MessageMonitor.Text = "Message Monitor - Last Values"
                GBX_A_Can_MessageMonitor.Enabled = False
                GBX_A_Can_DataInput.Text = "Data Input From Simulation"

            Else 'Control

                GBX_A_Can_MessageMonitor.Text = "Message Monitor"
                GBX_A_Can_MessageMonitor.Enabled = True
                GBX_A_Can_DataInput.Text = "Data Input From Simulation"

            End If

        End If

    End Sub

#End Region

#End Region

End Class
