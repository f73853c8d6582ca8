' Runs the input/output setup dialog and converts its controls to and from the byte buffer
' INI.InputOutputSetup. ReadWriteData moves one cursor through that buffer with FUN.ObjectProcess.
' Reading and writing follow the same call order, so a read restores exactly the layout a write
' produced. Each nested branch is chosen by a selector combo processed just before it, and byte 0
' holds the record length, filled in last. OK writes and closes only if nothing threw, Cancel
' closes without writing, and each timer tick drives pin work and then CAN work.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to False at the start of each ReadWriteData call and set to True only by its Catch;
    ''' BTN_Ok_Click reads it to decide whether to close.
    ''' </summary>
    Private readWriteFailed As Boolean

    ''' <summary>
    ''' The panel's Enabled follows the check box, and the check state goes to
    ''' Can_SetFromLiveCapture only when the source/target item equals the Bit1 text; the Bit0 match
    ''' and any other item do nothing more.
    ''' </summary>
    Private Sub CBX_A_Test_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_A_Test.CheckedChanged
        If CBX_A_Test.Checked Then PNL_A_Test.Enabled = True Else PNL_A_Test.Enabled = False

        Select Case CMB_A_SourceTarget.SelectedItem
            Case INI.InputOutputSourceTargetText_Bit0
            Case INI.InputOutputSourceTargetText_Bit1
                Can_SetFromLiveCapture(CBX_A_Test.CheckState)
        End Select
    End Sub

    ''' <summary>
    ''' Only raises simulatorSend; the scroll value itself is not read here.
    ''' </summary>
    Private Sub VSB_A_Test_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSB_A_Test.Scroll
        simulatorSend = True
    End Sub

    Private Sub BTN_Ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Ok.Click
        ' Writing comes first; if it fails, the method returns before DialogResult is set, so the
        ' form stays open with the user's entries intact.
        ReadWriteData("Write")
        If readWriteFailed Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BTN_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Cancel.Click
        ' Nothing is written to the buffer on this path.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TMR_Main_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TMR_Main.Tick
        ' Pin work runs before CAN work on every tick.
        Pin_MainTick()
        Can_MainTick()
    End Sub

    ''' <summary>
    ''' myWay is "Read" (buffer to controls) or "Write" (controls to buffer). Both directions walk
    ''' the identical sequence of ObjectProcess calls with the shared cursor i, so any field added
    ''' to one path must be added in the same place for the other.
    ''' </summary>
    Public Sub ReadWriteData(ByVal myWay As String)
        ' Cursor starts at 1 because byte 0 is reserved for the record length written at the end.
        Dim i As Integer = 1
        ' Pin numbers come from the INI tables at the currently selected pin index; on Read they
        ' only fill these locals and are not applied to any control.
        Dim PinNumDig As Byte = INI.InputPinDig(CMB_A_Pin_Pin.SelectedIndex)
        Dim PinNumAdc As Byte = INI.InputPinAdc(CMB_A_Pin_Pin.SelectedIndex)
        Dim fromSelectedIndexReset As String = Nothing
        readWriteFailed = False

        Try
            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", TypeFromBegin)

            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_7", CBX_A_Active)
            ' The active flag is a single bit, so the cursor is moved on to the next byte
            ' explicitly.
            i += 1
            'the same as BasicSetting Priority
            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", Priority)
            'Script loop nemusí být čitelána ani zapisaná celá
            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_SourceTarget)

            ' The branch is taken after the source/target index call above, so on Read the combo
            ' already shows the stored choice and the matching layout is followed. "LIN" and
            ' unmatched items store nothing past the header bytes.
            Select Case CMB_A_SourceTarget.SelectedItem
                Case "Connector Pin"
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Pin_Pin)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", PinNumDig)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", PinNumAdc)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Pin_Type)
                    Select Case CMB_A_Pin_Type.SelectedItem
                        Case "Digital"
                            ' On Write the byte is cleared first, so any bit the following calls
                            ' do not set is zero rather than left over from earlier buffer
                            ' content.
                            If myWay = "Write" Then INI.InputOutputSetup(i) = 0 'v bitech 6 a 5 jsou ulozeny rezervy a v bitech 2,1,0 Data Conversion nepoužívaný 
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Checked", "bit_7", RBN_A_Pin_Seting_ActiveHigh)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Low3bitIndex", "-", CMB_A_Pin_Pulling)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_1", NUD_A_Pin_Seting_HighTreshold)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_1", NUD_A_Pin_Seting_LowTreshold)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_2", NUD_A_Pin_Seting_HighValidTime)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_2", NUD_A_Pin_Seting_LowValidTime)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Unit)
                        Case Else
                            If myWay = "Write" Then INI.InputOutputSetup(i) = 0 'v bitech 6 a 5 jsou ulozeny rezervy
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_7", CBX_A_DataConversion_UnsigSig_OffsetFirst)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_6", CBX_A_DataConversion_UnsigSig_OutputInvert)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Low3bitIndex", "-", CMB_A_Pin_Pulling)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_DataConversion_DataType)
                            ' Indices 0 and 1 use the multiplier/divider/offset fields and 2 to 16
                            ' use a table; any other index, including -1 with nothing selected,
                            ' stores no conversion data and no unit.
                            Select Case CMB_A_DataConversion_DataType.SelectedIndex
                                Case 0, 1
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Multiplier)
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Divider)
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Int16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Offset)
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_DecimalPlaces)
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Unit)
                                Case 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_0", NUD_A_DataConversion_Table_DecPlaces)
                                    ' ReadWriteTable continues from the same cursor, so the unit
                                    ' index that follows lands after however many table bytes it
                                    ' handled.
                                    ReadWriteTable(myWay, CStr(CMB_A_Pin_Type.SelectedItem), INI.InputOutputSetup, i, CByte(CMB_A_DataConversion_DataType.SelectedIndex), fromSelectedIndexReset)
                                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Unit)
                            End Select
                    End Select
                Case "CAN"
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Can_MessEditing_Can)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Can_MemMessSelect)
                    ' Bits 0 to 3 have the same meaning for inputs and outputs within one flags
                    ' byte.
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_0", CBX_A_Can_MessageData_Active)

                    Select Case INI.InputOutput_Select
                        Case "Input"
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_1", CBX_A_Can_DataInput_LittleEdian)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
                            ' Only inputs use bit 4; for outputs the previous-value flag is not
                            ' stored.
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_4", CBX_A_Can_DataConversion_Special_Previous)
                        Case "Output"
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_1", CBX_A_Can_DataOutput_LittleEdian)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
                    End Select
                    'write 2 bit which are not show in setup form
                    i += 1 'rezerva1 a 2
                    ' Bit positions are stored mirrored from 64: a track bar at 10 is stored as
                    ' 54, and on Read a stored 54 gives 64 - 54 = 10 again. On Read the initial
                    ' value computed here is replaced by the buffer value before being applied.
                    Dim startBitStored As Byte = CByte(64 - TRB_A_Can_MessageDataBitSetting_StartBit.Value)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", startBitStored)
                    If myWay = "Read" Then TRB_A_Can_MessageDataBitSetting_StartBit.Value = 64 - startBitStored
                    Dim stopBitStored As Byte = CByte(64 - TRB_A_Can_MessageDataBitSetting_StopBit.Value)
                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", stopBitStored)
                    If myWay = "Read" Then TRB_A_Can_MessageDataBitSetting_StopBit.Value = 64 - stopBitStored

                    FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_DataConversion_DataType)

                    ' The index ranges match the pin branch, but here the linear case stores
                    ' decimal places before the factors and stores no unit. The two layouts
                    ' therefore differ and must each keep this order for Read to match Write.
                    Select Case CMB_A_DataConversion_DataType.SelectedIndex
                        Case 0, 1
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_DecimalPlaces)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Multiplier)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Divider)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Int16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Offset)
                        Case 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "UInt08", "DecPlaces_0", NUD_A_DataConversion_Table_DecPlaces)
                            ReadWriteTable(myWay, CStr(CMB_A_Pin_Type.SelectedItem), INI.InputOutputSetup, i, CByte(CMB_A_DataConversion_DataType.SelectedIndex), fromSelectedIndexReset)
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Index", "-", CMB_A_Unit)
                    End Select

                Case "LIN"
            End Select

            ' Copying is write-only, and the name is stored only when the target lies past the
            ' basic entries. Example: with InputBasicNum = 8, CopyTo index 8 is position 9 > 8, so
            ' the name is written.
            If INI.InputOutput_Action = "Copy" And myWay = "Write" Then 'musel by se pro každý případ if UserIn..._SelectedIndex > Basic...
                Select Case INI.InputOutput_Select
                    Case "Input"
                        If (CMB_A_CopyTo.SelectedIndex + 1) > INI.InputBasicNum Then
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                        End If
                    Case "Output"
                        If (CMB_A_CopyTo.SelectedIndex + 1) > INI.OutputBasicNum Then
                            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                        End If
                End Select
            Else
                Select Case INI.InputOutput_Select
                    Case "Input"
                        If INI.InputOutput_SelectedIndex > INI.InputBasicNum Then
                            ' On Write the name of any entry past the basic ones is stored; on
                            ' Read it is skipped while the action is "Add", so the name box is not
                            ' loaded from the buffer.
                            If myWay = "Write" Then
                                FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                            ElseIf INI.InputOutput_Action <> "Add" Then
                                FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                            End If
                        End If
                    Case "Output"
                        If INI.InputOutput_SelectedIndex > INI.OutputBasicNum Then
                            If myWay = "Write" Then
                                FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                            ElseIf INI.InputOutput_Action <> "Add" Then
                                FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Char", INI.InOutNameCharNumMax, TXB_A_Name)
                            End If
                        End If
                End Select
            End If

            ' Since the cursor started at 1, i - 1 counts the bytes after the length byte.
            ' Example: a cursor ending at 20 gives a length of 19.
            itemLength = i - 1 'kvuli parsovani textu a listu nastav pct i na extra promennou
            i = 0
            ' The cursor is reset to 0 so the length lands in the reserved first byte on Write, or
            ' is read from it into itemLength on Read.
            FUN.ObjectProcess(myWay, INI.InputOutputSetup, i, "Byte", "-", itemLength)
            ' Stores the 1-based copy target position on both Read and Write.
            INI.InputOutput_SelectedIndexCopy = CMB_A_CopyTo.SelectedIndex + 1

        Catch ex As Exception
            ' Any exception stops the remaining fields, so the buffer may be only partly written
            ' or the controls only partly loaded when the message appears.
            readWriteFailed = True
            MessageBox.Show("chyba na ReadWriteData")
        End Try

    End Sub
End Class
