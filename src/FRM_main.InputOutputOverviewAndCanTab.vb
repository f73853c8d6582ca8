' Turns the input or output configuration held in the INI.EcuFlashSetting byte image into ListView
' rows, and also handles the CAN page buttons and ID fields. InputOutput_OverviewVersion1 walks a
' chain of variable-length records. For each record it decodes source, pin, pulling, type and
' scaling into display text. It reads or writes shared INI state on the way: the user name arrays
' are rebuilt, and DLG_InputOutput is used to format conversion tables. The CAN handlers store the
' chosen channel in APL_CAN before opening Dialog_IDTrap. They also pass ID text plus its
' extended-flag checkbox to APL_CAN.TestMaxID for range checking.
Imports System.IO.Ports

Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears and refills myListView from the flash image. myInOut is "Input", "Output" or
    ''' "PwrOutput". "PwrOutput" matches several Select cases but does nothing in any of them, so it
    ''' yields no rows and leaves the name arrays untouched.
    ''' </summary>
    Public Sub InputOutput_OverviewVersion1(ByVal myListView As System.Windows.Forms.ListView, ByVal myInOut As String)
        'delete all items
        myListView.Items.Clear()
        'varaiables
        Dim Index1 As Byte, ByteValueTempText As String,
            Index As Integer, EndAddress As Integer, TempByteValue As Byte, TempBoolValue As Boolean, StartAddress As Integer, StartAddressNext As Integer,
            TempTextInOutName As String, TempTextInOutSourceValueSingle As String, TempTextInOutPullingValueSingle As String, TempTextTypeValue As String,
            TempTextInOutEventTriggerSingle As String, TempList As String(), TempValue As Double
        'handle inputs function
        Select Case myInOut
            ' The byte at the offset holds the record count used as the loop bound. Records start
            ' one byte after it, so StartAddress and EndAddress differ by one.
            Case "Input"
                StartAddress = INI.OffsetAdrInput + 1
                EndAddress = INI.OffsetAdrInput 'first byte is lenght of input configuration bytes
                ' Resets the user name list to a single empty slot. Each custom record fills the
                ' last slot and grows the array, and the trim after the loop removes the spare
                ' slot.
                ReDim INI.InputUserNameText(0)
            Case "Output"
                StartAddress = INI.OffsetAdrOutput + 1
                EndAddress = INI.OffsetAdrOutput 'first byte is lenght of output configuration bytes
                ReDim INI.OutputUserNameText(0)
            Case "PwrOutput"

        End Select
        ' Each pass decodes one record that starts at StartAddress. The first byte of a record is
        ' its length, and StartAddress is moved past the record near the end of the pass.
        For Index1 = 0 To INI.EcuFlashSetting(EndAddress) - 1
            'Set pointer on all zero
            TempTextInOutName = vbNullString
            ' These strings collect text across several branches, so they must start empty for
            ' each record, or the previous record's text would leak into this row.
            ByteValueTempText = vbNullString
            TempTextInOutPullingValueSingle = vbNullString
            TempTextInOutEventTriggerSingle = vbNullString

            'add line in listview
            myListView.Items.Add(Index1 + 1)
            'When Basic Input, activate CheckBox
            FUN.Read_Bit_From_Byte(INI.EcuFlashSetting(StartAddress + 2), 7, TempBoolValue)
            ' Bit 7 of the record's third byte drives the row checkbox.
            If TempBoolValue = True Then myListView.Items(Index1).Checked = True Else myListView.Items(Index1).Checked = False

            'Source Type
            TempTextInOutSourceValueSingle = INI.InputSourceText(INI.EcuFlashSetting(StartAddress + 4))
            'Select case source type
            Select Case TempTextInOutSourceValueSingle
                ' Only connector pin sources build pin, pulling and type text. The pin byte at
                ' StartAddress + 5 indexes the pin name table for the direction.
                Case "Connector Pin"
                    ByteValueTempText = vbNullString
                    Select Case myInOut
                        Case "Input"
                            ByteValueTempText = "Pin " & INI.InputPinText(INI.EcuFlashSetting(StartAddress + 5))
                        Case "Output"
                            ByteValueTempText = "Pin " & INI.OutputPinText(INI.EcuFlashSetting(StartAddress + 5))
                        Case "PwrOutput"
                    End Select

                    'Handle Pulling value
                    ReDim TempList(7)
                    ' FillPinPulling fills TempList with the pulling choices for this direction
                    ' and sets TempByteValue to the entry of this record. The text is then looked
                    ' up by that index.
                    Call INI.FillPinPulling(myInOut, TempList, INI.EcuFlashSetting, StartAddress, TempByteValue)
                    ' An empty pulling entry adds nothing, so the row then shows only the type,
                    ' without a leading comma.
                    If TempList(TempByteValue) <> vbNullString Then TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & TempList(TempByteValue) & ", "

                    'Handle Type value
                    TempByteValue = INI.EcuFlashSetting(StartAddress + 8)
                    ' The same TempList buffer is refilled with type names. TempByteValue starts
                    ' as the raw type byte at StartAddress + 8 and is then set by FillType.
                    Call INI.FillType(myInOut, TempList, INI.EcuFlashSetting, StartAddress, TempByteValue)
                    ' Kept for the table reader below, which formats analog conversion tables
                    ' according to this type name.
                    TempTextTypeValue = TempList(TempByteValue)
                    TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & TempList(TempByteValue)

                    ' A "Digital" type has a fixed 15-byte field block. Every other type has a
                    ' data type byte at StartAddress + 10 that decides the layout of the rest.
                    Select Case TempList(TempByteValue)
                        ' Thresholds are stored in tenths of a volt and valid times in hundredths
                        ' of a second. For example, a byte of 33 shows as "3.3 [V]" and 25 shows
                        ' as "0.25 [s]". A nonzero byte at StartAddress + 14 adds a unit name, and
                        ' zero means no unit.
                        Case "Digital"
                            'High thresholds value
                            TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & ", H Tresh: " & (INI.EcuFlashSetting(StartAddress + 10) / 10).ToString("F1") & " [V]"
                            'Low thresholds value
                            TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & ", L Tresh: " & (INI.EcuFlashSetting(StartAddress + 11) / 10).ToString("F1") & " [V]"
                            'High valid value
                            TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & ", H Valid: " & (INI.EcuFlashSetting(StartAddress + 12) / 100).ToString("F2") & " [s]"
                            'Low valid value
                            TempTextInOutPullingValueSingle = TempTextInOutPullingValueSingle & ", L Valid: " & (INI.EcuFlashSetting(StartAddress + 13) / 100).ToString("F2") & " [s]"
                            'Logic
                            FUN.Read_Bit_From_Byte(INI.EcuFlashSetting(StartAddress + 9), 7, TempBoolValue)
                            ' Bit 7 of StartAddress + 9 selects the logic level text. The same bit
                            ' picks the order of the scaling text in the non-digital branches.
                            If TempBoolValue = True Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "Active High" Else TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "Active Low"
                            'Unit
                            If INI.EcuFlashSetting(StartAddress + 14) <> 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", Unit: " & INI.SiUnit(INI.EcuFlashSetting(StartAddress + 14))
                            'set new start address
                            StartAddressNext = StartAddress + 15
                        Case Else
                            Select Case myInOut
                                Case "Input"
                                    Select Case INI.EcuFlashSetting(StartAddress + 10)
                                        ' Data types 0 and 1 carry a scaling block: a multiplier
                                        ' and divisor from StartAddress + 11, a signed offset from
                                        ' StartAddress + 15, and a unit byte at StartAddress + 18.
                                        ' This makes the fields 19 bytes long.
                                        Case 0, 1   'SPEED Limit-32000 - 32000rpm PULSE Limit-32000 - 32000Hz
                                            'Type
                                            TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & INI.InputDataType(INI.EcuFlashSetting(StartAddress + 10))
                                            FUN.Read_Bit_From_Byte(INI.EcuFlashSetting(StartAddress + 9), 7, TempBoolValue)
                                            ' With bit 7 set, the signed offset is shown first.
                                            ' Index is then set back to StartAddress + 11 for the
                                            ' multiplier and divisor, which are shown as " *m/d".
                                            If TempBoolValue = True Then
                                                Index = StartAddress + 15
                                                FUN.Read_Int16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                ' Non-negative offsets get an explicit "+", so a
                                                ' value of 50 shows as "+50" and -20 shows as "-20".
                                                If TempValue < 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", " & TempValue.ToString("F0") Else TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", +" & TempValue.ToString("F0")
                                                Index = StartAddress + 11
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " *" & TempValue.ToString("F0")
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "/" & TempValue.ToString("F0")
                                            Else
                                                ' With bit 7 clear, the order is reversed to ",
                                                ' *m/d" then the offset. All three reads share
                                                ' Index, so each read starts where the previous one
                                                ' left it.
                                                Index = StartAddress + 11
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", *" & TempValue.ToString("F0")
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "/" & TempValue.ToString("F0")
                                                FUN.Read_Int16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                If TempValue < 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " " & TempValue.ToString("F0") Else TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " +" & TempValue.ToString("F0")
                                            End If
                                            'unit
                                            If INI.EcuFlashSetting(StartAddress + 18) <> 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", Unit: " & INI.SiUnit(INI.EcuFlashSetting(StartAddress + 18))
                                            'set new start address
                                            StartAddressNext = StartAddress + 19
                                        ' Analog and resistance types store a decimal places byte
                                        ' and then a conversion table whose size grows with the
                                        ' type code. ReadWriteTable in "Read" mode appends the
                                        ' table text to the trigger string, using the decimal
                                        ' places just placed in the dialog's control.
                                        Case 2 To 16 'Analog 0-5V word - 8bit  Analog 0-20mA word - 8bit  Analog 0-10V word - 8bit Analog 0-5V word - 12bit  Analog 8-18V word - 8bit Analog 8-18V word - 12bit  Resistance 50Ohm as 0-5V word - 12bit Resistance 500Ohm as 0-5V word - 12bit Resistance 500Ohm as 0-25V word - 12bit Resistance 3000Ohm as 0-25V word - 12bit Resistance 125Ohm as 0-25V word - 12bit
                                            'Type
                                            TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & INI.InputDataType(INI.EcuFlashSetting(StartAddress + 10))
                                            'Conversion table
                                            DLG_InputOutput.NUD_A_DataConversion_Table_DecPlaces.Value = INI.EcuFlashSetting(StartAddress + 11)
                                            ' The fields end at StartAddress + type * 4 + 13. For
                                            ' example, with StartAddress 101 and type 5 the name
                                            ' starts at 101 + 20 + 13 = 134.
                                            DLG_InputOutput.ReadWriteTable("Read", TempTextTypeValue, INI.EcuFlashSetting, StartAddress + 12, 2, TempTextInOutEventTriggerSingle)
                                            'set new start address
                                            StartAddressNext = StartAddress + INI.EcuFlashSetting(StartAddress + 10) * 4 + 13
                                    End Select
                                ' Outputs use the same byte layout and scaling decode as inputs.
                                ' Only the name table for data types 0 and 1 differs.
                                Case "Output"
                                    Select Case INI.EcuFlashSetting(StartAddress + 10)
                                        Case 0, 1   'Digital Limit-32000 - 32000% PWM Limit-32000 - 32000%
                                            'Type
                                            TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & INI.OutputDataType(INI.EcuFlashSetting(StartAddress + 10))
                                            FUN.Read_Bit_From_Byte(INI.EcuFlashSetting(StartAddress + 9), 7, TempBoolValue)
                                            If TempBoolValue = True Then
                                                Index = StartAddress + 15
                                                FUN.Read_Int16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                If TempValue < 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", " & TempValue.ToString("F0") Else TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", +" & TempValue.ToString("F0")
                                                Index = StartAddress + 11
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " *" & TempValue.ToString("F0")
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "/" & TempValue.ToString("F0")
                                            Else
                                                Index = StartAddress + 11
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", *" & TempValue.ToString("F0")
                                                FUN.Read_16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & "/" & TempValue.ToString("F0")
                                                FUN.Read_Int16bit(INI.EcuFlashSetting, Index, "DecPlaces_0", TempValue)
                                                If TempValue < 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " " & TempValue.ToString("F0") Else TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & " +" & TempValue.ToString("F0")
                                            End If
                                            'unit
                                            If INI.EcuFlashSetting(StartAddress + 18) <> 0 Then TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & ", Unit: " & INI.SiUnit(INI.EcuFlashSetting(StartAddress + 18))
                                            'set new start address
                                            StartAddressNext = StartAddress + 19
                                        ' For table types, this branch takes its type text from
                                        ' INI.InputDataType as written.
                                        Case 2 To 16 'Analog 0-5V word - 8bit  Analog 0-20mA word - 8bit  Analog 0-10V word - 8bit Analog 0-5V word - 12bit  Analog 8-18V word - 8bit Analog 8-18V word - 12bit  Resistance 50Ohm as 0-5V word - 12bit Resistance 500Ohm as 0-5V word - 12bit Resistance 500Ohm as 0-25V word - 12bit Resistance 3000Ohm as 0-25V word - 12bit Resistance 125Ohm as 0-25V word - 12bit
                                            'Type
                                            TempTextInOutEventTriggerSingle = TempTextInOutEventTriggerSingle & INI.InputDataType(INI.EcuFlashSetting(StartAddress + 10))
                                            'Conversion table
                                            DLG_InputOutput.NUD_A_DataConversion_Table_DecPlaces.Value = INI.EcuFlashSetting(StartAddress + 11)
                                            DLG_InputOutput.ReadWriteTable("Read", TempTextTypeValue, INI.EcuFlashSetting, StartAddress + 12, 2, TempTextInOutEventTriggerSingle)
                                            'set new start address
                                            StartAddressNext = StartAddress + INI.EcuFlashSetting(StartAddress + 10) * 4 + 13
                                    End Select
                                ' Power outputs produce no type text.
                                Case "PwrOutput"

                            End Select
                    End Select
                Case "CAN"
                    ' CAN sources add a sub-item of their own here: the source text followed by
                    ' the byte at StartAddress + 5. This comes before the name and the other
                    ' columns that every row adds below.
                    myListView.Items(Index1).SubItems.Add(INI.InputSourceText(INI.EcuFlashSetting(StartAddress + 4)) & vbNullString & INI.EcuFlashSetting(StartAddress + 5))
                Case "LIN"
                ' LIN and other sources add no source, pin or type text, so those columns stay
                ' empty.
                Case Else

            End Select


            'Calculate end pointer register
            StartAddress = StartAddress + (INI.EcuFlashSetting(StartAddress) + 1)
            'load text and write name
            Select Case myInOut
                ' The first InputBasicNum records take fixed names. Later records store their name
                ' in the bytes between the end of the decoded fields (StartAddressNext) and the
                ' start of the next record.
                Case "Input"
                    ' Index1 counts from zero, so with InputBasicNum 4, records 0 to 3 are basic
                    ' and record 4 is the first custom one.
                    If Index1 < INI.InputBasicNum Then
                        'input basic
                        TempTextInOutName = INI.InputBasicNameText(Index1)
                    Else
                        'input custom
                        If StartAddress - StartAddressNext > INI.InOutNameCharNumMax Then
                            ' The name is cut to InOutNameCharNumMax characters when more bytes
                            ' are left in the record than that limit.
                            FUN.ReadCharToText(INI.EcuFlashSetting, StartAddressNext, INI.InOutNameCharNumMax, TempTextInOutName)
                        Else
                            FUN.ReadCharToText(INI.EcuFlashSetting, StartAddressNext, StartAddress - StartAddressNext, TempTextInOutName)
                        End If
                        ' Stores the name in the spare last slot, then grows the array so a new
                        ' spare slot waits for the next custom record.
                        INI.InputUserNameText(INI.InputUserNameText.Length - 1) = TempTextInOutName
                        ReDim Preserve INI.InputUserNameText(INI.InputUserNameText.Length)
                    End If
                ' Same naming rules as inputs, using the output basic count and the output name
                ' arrays.
                Case "Output"
                    If Index1 < INI.OutputBasicNum Then
                        'output basic
                        TempTextInOutName = INI.OutputBasicNameText(Index1)
                    Else
                        'output custom
                        If StartAddress - StartAddressNext > INI.InOutNameCharNumMax Then
                            FUN.ReadCharToText(INI.EcuFlashSetting, StartAddressNext, INI.InOutNameCharNumMax, TempTextInOutName)
                        Else
                            FUN.ReadCharToText(INI.EcuFlashSetting, StartAddressNext, StartAddress - StartAddressNext, TempTextInOutName)
                        End If
                        INI.OutputUserNameText(INI.OutputUserNameText.Length - 1) = TempTextInOutName
                        ReDim Preserve INI.OutputUserNameText(INI.OutputUserNameText.Length)
                    End If
                Case "PwrOutput"
            End Select
            ' Every row then gets name, source pin, pulling/type and trigger sub-items in this
            ' order, even when some strings are empty.
            myListView.Items(Index1).SubItems.Add(TempTextInOutName)
            'writesource pin or can
            myListView.Items(Index1).SubItems.Add(ByteValueTempText)
            'write connector pulling
            myListView.Items(Index1).SubItems.Add(TempTextInOutPullingValueSingle)
            'write inout type
            myListView.Items(Index1).SubItems.Add(TempTextInOutEventTriggerSingle)

            'Change color for all input and output basic
            If (myInOut = "Input" AndAlso Index1 < INI.InputBasicNum) OrElse (myInOut = "Output" AndAlso Index1 < INI.OutputBasicNum) Then myListView.Items(Index1).BackColor = Color.LightYellow
        Next

        'Remove the last element 
        Select Case myInOut
            ' Drops the one spare slot. For example, three custom names leave a length of 4, which
            ' becomes 3. With no custom names, the length of 1 becomes an empty array.
            Case "Input"
                ReDim Preserve INI.InputUserNameText(INI.InputUserNameText.Length - 2)
            Case "Output"
                ReDim Preserve INI.OutputUserNameText(INI.OutputUserNameText.Length - 2)
            Case "PwrOutput"
        End Select

    End Sub

    ''' <summary>
    ''' The four ID trap buttons encode their channel in the two select flags as a two-bit pattern.
    ''' Can1 is both False, Can2 sets Select0, Can3 sets Select1, and Can4 sets both. The group box
    ''' caption goes along as the channel name.
    ''' </summary>
    Private Sub BTN_Tbc1_Can1_Can1_IDT_Click(sender As Object, e As EventArgs) Handles BTN_Tbc1_Can1_Can1_IDT.Click
        APL_CAN.IDTrapCanName = GBX_Tbc1_Can1_Can1.Text
        APL_CAN.IDTrapCanSelect0 = False
        APL_CAN.IDTrapCanSelect1 = False
        ' An open dialog is only brought to the front, so it is not shown a second time.
        If Dialog_IDTrap.Visible = True Then
            Dialog_IDTrap.Activate()
        Else
            Dialog_IDTrap.Show()
        End If
    End Sub

    ''' <summary>
    ''' Second channel: Select0 True, Select1 False.
    ''' </summary>
    Private Sub BTN_Tbc1_Can1_Can2_IDT_Click(sender As Object, e As EventArgs) Handles BTN_Tbc1_Can1_Can2_IDT.Click
        APL_CAN.IDTrapCanName = GBX_Tbc1_Can1_Can2.Text
        APL_CAN.IDTrapCanSelect0 = True
        APL_CAN.IDTrapCanSelect1 = False
        If Dialog_IDTrap.Visible = True Then
            Dialog_IDTrap.Activate()
        Else
            Dialog_IDTrap.Show()
        End If
    End Sub

    ''' <summary>
    ''' Third channel: Select0 False, Select1 True.
    ''' </summary>
    Private Sub BTN_Tbc1_Can1_Can3_IDT_Click(sender As Object, e As EventArgs) Handles BTN_Tbc1_Can1_Can3_IDT.Click
        APL_CAN.IDTrapCanName = GBX_Tbc1_Can1_Can3.Text
        APL_CAN.IDTrapCanSelect0 = False
        APL_CAN.IDTrapCanSelect1 = True
        If Dialog_IDTrap.Visible = True Then
            Dialog_IDTrap.Activate()
        Else
            Dialog_IDTrap.Show()
        End If
    End Sub

    ''' <summary>
    ''' Fourth channel: both select flags True.
    ''' </summary>
    Private Sub BTN_Tbc1_Can1_Can4_IDT_Click(sender As Object, e As EventArgs) Handles BTN_Tbc1_Can1_Can4_IDT.Click
        APL_CAN.IDTrapCanName = GBX_Tbc1_Can1_Can4.Text
        APL_CAN.IDTrapCanSelect0 = True
        APL_CAN.IDTrapCanSelect1 = True
        If Dialog_IDTrap.Visible = True Then
            Dialog_IDTrap.Activate()
        Else
            Dialog_IDTrap.Show()
        End If
    End Sub

    ''' <summary>
    ''' A checkbox and a text box with equal TabIndex in the panel form one ID row. On leaving the
    ''' ID box, its text is checked against the limit chosen by the matching extended-ID checkbox.
    ''' sender is used late-bound, so this needs Option Strict off.
    ''' </summary>
    Private Sub TXB_Tbc1_Can1_MemReceiveMess_ID_Leave(sender As Object, e As EventArgs)
        Dim ControlSelected As CheckBox
        For Each ControlSelected In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of CheckBox)()
            If ControlSelected.TabIndex = sender.TabIndex Then Call APL_CAN.TestMaxID(ControlSelected.CheckState, sender.text)
        Next

    End Sub

    ''' <summary>
    ''' The reverse pairing: a change of the extended flag rechecks the ID text in the text box with
    ''' the same TabIndex, since the allowed maximum depends on the flag.
    ''' </summary>
    Private Sub CBX_Tbc1_Can1_MemReceiveMess_Ext_CheckedChanged(sender As Object, e As EventArgs)
        Dim ControlSelected As TextBox
        For Each ControlSelected In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
            If ControlSelected.TabIndex = sender.TabIndex Then Call APL_CAN.TestMaxID(sender.CheckState, ControlSelected.Text)
        Next
    End Sub

    ''' <summary>
    ''' Same ID check as the receive list, applied to the transmit message panel.
    ''' </summary>
    Private Sub TXB_Tbc1_Can1_MemTransmitMess_ID_Leave(sender As Object, e As EventArgs)
        Dim ControlSelected As CheckBox
        For Each ControlSelected In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of CheckBox)()
            If ControlSelected.TabIndex = sender.TabIndex Then Call APL_CAN.TestMaxID(ControlSelected.CheckState, sender.text)
        Next
    End Sub

    ''' <summary>
    ''' Transmit counterpart of the extended flag handler. It rechecks the paired ID text whenever
    ''' the checkbox changes.
    ''' </summary>
    Private Sub CBX_Tbc1_Can1_MemTransmitMess_Ext_CheckedChanged(sender As Object, e As EventArgs)
        Dim ControlSelected As TextBox
        For Each ControlSelected In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of TextBox)()
            If ControlSelected.TabIndex = sender.TabIndex Then Call APL_CAN.TestMaxID(sender.CheckState, ControlSelected.Text)
        Next
    End Sub


End Class
