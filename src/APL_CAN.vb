''' <summary>
''' Holds the shared state and helper routines for CAN message setup and the ID trap, tying global
''' flags and buffers to controls on FRM_main, DLG_InputOutput and Dialog_IDTrap. The Fill routines
''' copy option string arrays into many combo boxes, so those arrays must be populated first;
''' FillCanDirectCopy builds the list that FillCanDirectCopyOffer then appends. TestMaxID and
''' ReadCBXActive normalise user input through ByRef parameters. SimulatorFillSend_100 packs the ID
''' trap flags and the current dialog settings into the Simulator buffer and raises SimulatorSend,
''' and IDTrapStop uses it to report a stopped trap. ReceiveMessageStatus colours a text box from a
''' message state bit.
''' </summary>
Module APL_CAN
    Public CanMessageSetup() As Byte
    Public CanMessReceiveNum As Byte = 16
    Public CanMessReceiveByteNum As Byte = 8
    Public CanMessTransmitNum As Byte = 16
    Public CanMessTransmitByteNum As Byte = 10
    ''' <summary>
    ''' These counts and widths are read when the module initialises the two setting arrays below,
    ''' so they must stay declared above them; changing them afterwards does not resize those
    ''' arrays.
    ''' </summary>
    Public CanMessReceiveDataNum As Integer = 32
    Public CanMessReceiveDataByteNum As Integer = 18
    Public CanMessTransmitDataNum As Integer = 32
    Public CanMessTransmitDataByteNum As Integer = 22
    ''' <summary>
    ''' The upper bound is count times width minus one, giving exactly 32 × 18 = 576 bytes here and
    ''' 32 × 22 = 704 bytes for the transmit table below.
    ''' </summary>
    Public CanMessReceiveDataSetting(CanMessReceiveDataNum * CanMessReceiveDataByteNum - 1) As Byte
    Public CanMessTransmitDataSetting(CanMessTransmitDataNum * CanMessTransmitDataByteNum - 1) As Byte
    Public CanMessageList(15) As String
    Public CanDirectCopyList(15) As Boolean
    Public CanInputTextNum As Integer = 14

    Public C_CanInputText As New Collection
    Public LBL As New Label

    Public IDTrapCanName As String
    Public IDTrapCanSelect0 As Boolean
    Public IDTrapCanSelect1 As Boolean
    Public IDTrapRunning As Boolean
    Public IDTrapClear As Boolean
    Public IDTrapDeactivate As Boolean
    ''' <summary>
    ''' Bounds for the trap tables below; Visual Basic array bounds are inclusive, so each table
    ''' gets 81 rows and 4 columns.
    ''' </summary>
    Public IDTrapRow As Byte = 80
    Public IDTrapColumn As Byte = 3
    Public IDTrapVisibleTick As Integer
    Public IDTrapList(IDTrapRow, IDTrapColumn) As Integer
    Public IDTrapListMem(IDTrapRow, IDTrapColumn) As Integer
    Public IDTrapTotal As Byte
    Public IDTrapMemList As Boolean
    Public CanSetupDeactivate As Boolean
    Public MainDeactivate As Boolean
    Public IDTrapBringToFrontMain As Boolean
    Public IDTrapBringToFrontCanSetup As Boolean
    Public IDTrapSelect As Boolean
    Public CanInputPanelNum As Integer
    Public CanOutputSetting() As Byte
    Public CanSetupText As String
    Public CanIndex As Integer
    Public CanOffer() As String
    Public CanDirectCopyOffer() As String
    Public DataInputTextLimit() As String
    Public DataOutputTextLimit() As String

    ''' <summary>
    ''' Shows or hides the CAN tab to follow the checkbox. A re-added tab goes to the end of the tab
    ''' list, and FRM_main.Read runs only when the tab was actually added, not when it was already
    ''' present, so repeated calls with the box checked do not reload.
    ''' </summary>
    Public Sub CanSetupShowHide()
        With FRM_main
            If Not .CBX_Tbc1_Appl1_Show_CanSetup.Checked Then
                If .TBC_Main.TabPages.Contains(.TBP_Main_Can) Then
                    .TBC_Main.TabPages.Remove(.TBP_Main_Can)
                End If
            Else
                If .TBC_Main.TabPages.Contains(.TBP_Main_Can) Then
                    Exit Sub
                End If
                .TBC_Main.TabPages.Add(.TBP_Main_Can)
                .Read()
            End If
        End With
    End Sub

    ''' <summary>
    ''' ReDim with upper bound 16 makes 17 slots: index 0 is N/A and 1 to 16 name the receive
    ''' messages, so list position n shows Rec Mess n. This must run before FillCanDirectCopyOffer,
    ''' whose loop reads this array's Length and would fail on Nothing.
    ''' </summary>
    Public Sub FillCanDirectCopy()

        ReDim CanDirectCopyOffer(16)

        CanDirectCopyOffer(0) = "N/A"
        CanDirectCopyOffer(1) = "Rec Mess 1"
        CanDirectCopyOffer(2) = "Rec Mess 2"
        CanDirectCopyOffer(3) = "Rec Mess 3"
        CanDirectCopyOffer(4) = "Rec Mess 4"
        CanDirectCopyOffer(5) = "Rec Mess 5"
        CanDirectCopyOffer(6) = "Rec Mess 6"
        CanDirectCopyOffer(7) = "Rec Mess 7"
        CanDirectCopyOffer(8) = "Rec Mess 8"
        CanDirectCopyOffer(9) = "Rec Mess 9"
        CanDirectCopyOffer(10) = "Rec Mess 10"
        CanDirectCopyOffer(11) = "Rec Mess 11"
        CanDirectCopyOffer(12) = "Rec Mess 12"
        CanDirectCopyOffer(13) = "Rec Mess 13"
        CanDirectCopyOffer(14) = "Rec Mess 14"
        CanDirectCopyOffer(15) = "Rec Mess 15"
        CanDirectCopyOffer(16) = "Rec Mess 16"

    End Sub

    ''' <summary>
    ''' Appends every CanOffer entry, in order, to the sixteen receive and sixteen transmit CAN
    ''' combo boxes and to the dialog's message-editing combo. CanOffer must already be filled.
    ''' Items are added without clearing, so a second call lists each entry twice.
    ''' </summary>
    Public Sub FillCanOffer()
        For i As Integer = 0 To (CanOffer.Length - 1)
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_00.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_01.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_02.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_03.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_04.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_05.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_06.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_07.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_08.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_09.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_10.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_11.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_12.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_13.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_14.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_15.Items.Add(CanOffer(i))

            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_00.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_01.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_02.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_03.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_04.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_05.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_06.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_07.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_08.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_09.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_10.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_11.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_12.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_13.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_14.Items.Add(CanOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_15.Items.Add(CanOffer(i))


            DLG_InputOutput.CMB_A_Can_MessEditing_Can.Items.Add(CanOffer(i))

        Next
    End Sub

    ''' <summary>
    ''' Appends the direct-copy list to the sixteen transmit direct-copy combos. It is append-only
    ''' like FillCanOffer, so position 0 in each combo is N/A only when FillCanDirectCopy ran first.
    ''' </summary>
    Public Sub FillCanDirectCopyOffer()
        For i As Integer = 0 To (CanDirectCopyOffer.Length - 1)

            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14.Items.Add(CanDirectCopyOffer(i))
            FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15.Items.Add(CanDirectCopyOffer(i))
        Next

    End Sub

    ''' <summary>
    ''' Checks a hex ID typed by the user and rewrites the caller's string through ByRef. An empty
    ''' string skips parsing and leaves the value 0. The limit is 1FFFFFFF (536870911, a 29-bit
    ''' extended ID) when myExtState is set, and 7FF (2047, an 11-bit standard ID) otherwise. For
    ''' example, "800" in standard mode parses to 2048 and is replaced by "7FF".
    ''' </summary>
    Public Sub TestMaxID(ByVal myExtState As Boolean, ByRef myTextBoxText As String)

        Dim TextBoxPWM_Freq As UInteger = 0

        If myTextBoxText <> vbNullString Then
            Try
                ' CLng parses the text as hexadecimal. Text that is not hex, or a value too large
                ' for UInteger, throws inside the Try and is caught, so the caller's text becomes
                ' "0" and the range check below sees 0.
                TextBoxPWM_Freq = CLng("&H" & myTextBoxText)
            Catch ex As Exception
                MsgBox("The Hex Code Is Not Valid")
                myTextBoxText = "0"
            End Try
        End If

        If myExtState Then
            If TextBoxPWM_Freq > (536870911) Then
                MsgBox("ID (hex) Must Be Max 1FFFFFFF")
                myTextBoxText = "1FFFFFFF"
            End If
        Else
            If TextBoxPWM_Freq > (2047) Then
                MsgBox("ID (hex) Must Be Max 7FF")
                myTextBoxText = "7FF"
            End If
        End If

        ' Runs on every path, so valid lowercase input such as "7ff" comes back as "7FF".
        myTextBoxText = myTextBoxText.ToUpper

    End Sub

    ''' <summary>
    ''' Converts the extended and active checkboxes into "Yes"/"No" strings returned through the two
    ''' ByRef parameters.
    ''' </summary>
    Public Sub ReadCBXActive(ByRef myExt As String, ByRef myAct As String, ByVal myCheckboxExt As CheckBox, ByVal myCheckboxAct As CheckBox)

        If myCheckboxExt.Checked Then
            myExt = "Yes"
        Else
            myExt = "No"
        End If

        If myCheckboxAct.Checked Then
            myAct = "Yes"
        Else
            myAct = "No"
        End If

    End Sub

    ''' <summary>
    ''' Packs the ID trap flags and the DLG_InputOutput message settings into Simulator, with byte 0
    ''' set to 100. Each ObjectProcess call receives the buffer, a byte offset, a format name and a
    ''' control. Multi-byte formats span consecutive offsets, as the next offset used shows: the
    ''' 32-bit ID sits at 6 to 9, and the 16-bit multiplier, divider and offset start at 18, 20 and
    ''' 22.
    ''' </summary>
    Public Sub SimulatorFillSend_100()

        Dim msgWRITE_or_READ As String = "Write"

        Simulator(0) = 100

        'Simulator(1)
        Simulator(1) = 0
        ' Byte 1 is cleared before its bits are composed. Bits 0 to 3 carry the trap selection,
        ' running and clear flags, bits 4 and 5 are always set, bit 6 follows the test checkbox
        ' and bit 7 holds Can_InOut.
        Wtite_Bit_To_Byte(Simulator(1), 0, IDTrapCanSelect0) 'IDTrapCanSelect0
        Wtite_Bit_To_Byte(Simulator(1), 1, IDTrapCanSelect1)
        Wtite_Bit_To_Byte(Simulator(1), 2, IDTrapRunning)
        Wtite_Bit_To_Byte(Simulator(1), 3, IDTrapClear)
        Wtite_Bit_To_Byte(Simulator(1), 4, True)
        Wtite_Bit_To_Byte(Simulator(1), 5, True)
        ObjectProcess(msgWRITE_or_READ, Simulator, 1, "State", "bit_6", DLG_InputOutput.CBX_A_Test)
        Wtite_Bit_To_Byte(Simulator(1), 7, Can_InOut)

        'Simulator(2)
        Simulator(2) = CanIndex
        ' Bytes 3 and 13 both take the memory-message selection index, and byte 4 takes the CAN
        ' selection of the message being edited.
        ObjectProcess(msgWRITE_or_READ, Simulator, 3, "Index", "-", DLG_InputOutput.CMB_A_Can_MemMessSelect)
        ObjectProcess(msgWRITE_or_READ, Simulator, 4, "Index", "-", DLG_InputOutput.CMB_A_Can_MessEditing_Can)
        ' Byte 5 is zeroed because several fields share it: bits 7, 6 and 4 hold the active, delay
        ' and extended flags, and the low nibble holds the length index.
        Simulator(5) = 0
        ObjectProcess(msgWRITE_or_READ, Simulator, 5, "State", "bit_7", DLG_InputOutput.CBX_A_Can_MessEditing_Active)
        ObjectProcess(msgWRITE_or_READ, Simulator, 5, "State", "bit_6", DLG_InputOutput.CBX_A_Can_MessEditing_Delay)
        ObjectProcess(msgWRITE_or_READ, Simulator, 5, "State", "bit_4", DLG_InputOutput.CBX_A_Can_MessEditing_Extended)
        ObjectProcess(msgWRITE_or_READ, Simulator, 5, "LowNibbleIndex", "-", DLG_InputOutput.CMB_A_Can_MessEditing_Length)
        ObjectProcess(msgWRITE_or_READ, Simulator, 6, "32bitHex", "-", DLG_InputOutput.TXB_A_Can_MessEditing_ID)
        ' The time field at byte 10 uses two decimal places for receive messages (Can_InOut False)
        ' and one for transmit messages.
        If Not Can_InOut Then
            ObjectProcess(msgWRITE_or_READ, Simulator, 10, "UInt08", "DecPlaces_2", DLG_InputOutput.NUD_A_Can_MessEditing_Time)
        Else
            ObjectProcess(msgWRITE_or_READ, Simulator, 10, "UInt08", "DecPlaces_1", DLG_InputOutput.NUD_A_Can_MessEditing_Time)
        End If
        ObjectProcess(msgWRITE_or_READ, Simulator, 11, "IndexFreq", "-", DLG_InputOutput.CMB_A_Can_MessEditing_Freq)
        ' Bit 0 of byte 12 is the data-active flag in both directions. Bits 1 to 3 keep the same
        ' roles either way, but bit 1 reads the input or the output byte-order box, and only
        ' receive messages pass bit 4.
        ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_0", DLG_InputOutput.CBX_A_Can_MessageData_Active)
        If Not Can_InOut Then 'Receive Message
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_1", DLG_InputOutput.CBX_A_Can_DataInput_LittleEdian)
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_2", DLG_InputOutput.CBX_A_DataConversion_UnsigSig_OffsetFirst)
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_3", DLG_InputOutput.CBX_A_DataConversion_UnsigSig_OutputInvert)
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_4", DLG_InputOutput.CBX_A_Can_DataConversion_Special_Previous)

        Else 'Transmit Message
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_1", DLG_InputOutput.CBX_A_Can_DataOutput_LittleEdian)
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_2", DLG_InputOutput.CBX_A_DataConversion_UnsigSig_OffsetFirst)
            ObjectProcess(msgWRITE_or_READ, Simulator, 12, "State", "bit_3", DLG_InputOutput.CBX_A_DataConversion_UnsigSig_OutputInvert)
        End If
        ObjectProcess(msgWRITE_or_READ, Simulator, 13, "Index", "-", DLG_InputOutput.CMB_A_Can_MemMessSelect)
        ' Start and stop bits are stored as 64 minus the trackbar value, which reverses the
        ' trackbar's direction: a trackbar at 64 gives 0, and one at 0 gives 64.
        ObjectProcess(msgWRITE_or_READ, Simulator, 14, "Byte", "-", 64 - DLG_InputOutput.TRB_A_Can_MessageDataBitSetting_StartBit.Value)
        ObjectProcess(msgWRITE_or_READ, Simulator, 15, "Byte", "-", 64 - DLG_InputOutput.TRB_A_Can_MessageDataBitSetting_StopBit.Value)
        ObjectProcess(msgWRITE_or_READ, Simulator, 16, "Index", "-", DLG_InputOutput.CMB_A_DataConversion_DataType)
        ObjectProcess(msgWRITE_or_READ, Simulator, 17, "UInt08", "DecPlaces_0", DLG_InputOutput.NUD_A_DataConversion_UnsigSig_DecimalPlaces)
        ObjectProcess(msgWRITE_or_READ, Simulator, 18, "UInt16", "DecPlaces_0", DLG_InputOutput.NUD_A_DataConversion_UnsigSig_Multiplier)
        ObjectProcess(msgWRITE_or_READ, Simulator, 20, "UInt16", "DecPlaces_0", DLG_InputOutput.NUD_A_DataConversion_UnsigSig_Divider)
        ObjectProcess(msgWRITE_or_READ, Simulator, 22, "Int16", "DecPlaces_0", DLG_InputOutput.NUD_A_DataConversion_UnsigSig_Offset)

        ' Raised only after every byte above has been written, so the flag is set once the buffer
        ' is complete.
        SimulatorSend = True

    End Sub

    ''' <summary>
    ''' Stops the ID trap. The timer is disabled and IDTrapRunning is cleared before
    ''' SimulatorFillSend_100 runs, so bit 2 of byte 1 in the packed settings reports the trap as
    ''' stopped. The list and the Clear button are then re-enabled.
    ''' </summary>
    Public Sub IDTrapStop()

        With Dialog_IDTrap
            .TMR_Main.Enabled = False
            .Text = IDTrapCanName & " ID Trap - Stopped"
            IDTrapRunning = False
            SimulatorFillSend_100() 'ID Trap Setting
            .LVW_IDTrap.Enabled = True
            .BTN_IDTrap_Clear.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Colours a receive-message text box. Status colours apply only when ECU_Type is nonzero and
    ''' mySetColour is set: inactive messages are pink, and active ones are lime or moccasin
    ''' depending on the bit at myIndex in myArray (False gives lime). Otherwise the box turns to
    ''' the grey Control colour while a read, write or flash-write process runs, and to the normal
    ''' Window colour when idle.
    ''' </summary>
    Public Sub ReceiveMessageStatus(ByVal myArray As Array, ByVal myIndex As Integer, ByRef myTextBox As TextBox, ByVal myActive As Boolean, ByVal mySetColour As Boolean)

        Dim tempDLC As Boolean

        If ECU_Type <> 0 And mySetColour Then
            'Enable DLC Coloring
            If myActive Then
                Read_Bit_From_Array(myArray, myIndex, tempDLC)
                If tempDLC = False Then
                    myTextBox.BackColor = Color.Lime
                Else
                    myTextBox.BackColor = Color.Moccasin
                End If
            Else
                myTextBox.BackColor = Color.Pink
            End If
        Else
            If ReadingProcess Or WR_Process Or WriteToFlashProcess Then
                myTextBox.BackColor = SystemColors.Control
            Else
                myTextBox.BackColor = SystemColors.Window
            End If
        End If

    End Sub

End Module
