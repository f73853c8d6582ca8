' Builds text summaries of the CAN receive and transmit message slots and writes them into
' APL_CAN.CanMessageList, reading each slot's values from panel controls whose TabIndex equals the
' slot number. Boot tab handlers pack scrollbar and trackbar values into APL_COM.Simulator as a
' frame that starts with 255 and a group byte, then set SimulatorSend once the frame is complete.
' Checkbox handlers rebuild the main tab strip and toggle toolbar and group box visibility. The
' AWD map routines convert DEF_AWD.AwdMap 16-bit words to and from APL_SaveLoadFile.SaveLoad
' entries with a per-column transform. AWD_ReadECU fills APL_COM request fields by ECU type and
' then calls Instruction_201_T.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form


#Region " Sub CAN List "


    ''' <summary>
    ''' Fills APL_CAN.CanMessageList with one line per memory receive message, matched by TabIndex
    ''' as in CanTransmitList.
    ''' </summary>
    Sub CanReceiveList()
        ' Slot Cnt takes its values from the controls whose TabIndex equals Cnt, so every panel
        ' needs controls numbered 0 up to CanMessageList.Length - 1. A field with no matching
        ' control stays Nothing, and Nothing concatenates as empty text.
        For Cnt As Integer = 0 To APL_CAN.CanMessageList.Length - 1
            ' These are declared inside the loop, so each slot starts again from Nothing or "No"
            ' instead of keeping the previous slot's text.
            Dim CanType As String = Nothing
            Dim CanNumMessage As String = Nothing
            Dim ExtendedId As String = "No"
            Dim LengthType As String = Nothing
            Dim TimeOut As String = Nothing
            Dim ActiveTxt As String = "No"

            For Each Cmb1 As ComboBox In PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If Cmb1.TabIndex = Cnt Then CanType = Cmb1.SelectedItem
            Next
            For Each Txt1 As TextBox In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
                If Txt1.TabIndex = Cnt Then CanNumMessage = Txt1.Text
            Next
            For Each Chk1 As CheckBox In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If Chk1.TabIndex = Cnt AndAlso Chk1.Checked Then ExtendedId = "Yes"
            Next
            For Each Cmb2 As ComboBox In PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of ComboBox)()
                If Cmb2.TabIndex = Cnt Then LengthType = Cmb2.SelectedItem
            Next
            For Each Nud1 As NumericUpDown In PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of NumericUpDown)()
                ' "F1" gives one decimal place using the current culture, so 2.5 becomes "2.5" and
                ' 3 becomes "3.0".
                If Nud1.TabIndex = Cnt Then TimeOut = Nud1.Value.ToString("F1")
            Next
            For Each Chk2 As CheckBox In PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of CheckBox)()
                If Chk2.TabIndex = Cnt AndAlso Chk2.Checked Then ActiveTxt = "Yes"
            Next

            ' The shown number is one-based. For example, slot 0 with ID 100 that is not extended
            ' gives "1. <type>,  ID (hex): 100,  Extended: No, ..." followed by length, timeout
            ' and active state.
            APL_CAN.CanMessageList(Cnt) = _
            CStr(Cnt + 1) & ". " & _
            CanType & _
            ",  ID (hex): " & CanNumMessage & _
            ",  Extended: " & ExtendedId & _
            ",  Length: " & LengthType & _
            ",  Timeout: " & TimeOut & " [s]" & _
            ",  Active: " & ActiveTxt
        Next
    End Sub

    Sub CanTransmitList()
        ' The slot count comes from CanMessageList, so the transmit panels must hold at least that
        ' many TabIndex-numbered controls.
        Dim Cmax As Integer = APL_CAN.CanMessageList.Length - 1
        ' These are declared outside the loop, so a slot that has no matching control keeps the
        ' text left by the previous slot.
        Dim CanType As String = Nothing
        Dim ExtendedId As String = Nothing

        Dim ActiveTxt As String = Nothing

        Dim DirectTxt As String = Nothing
        Dim FreqType As String = Nothing
        Dim LimitType As String = Nothing
        Dim DelayTime As String = Nothing
        Dim TransmitText As String = Nothing

        Dim CanNumMessage As String = Nothing

        For Cnt As Integer = 0 To Cmax

            ' CAN Type
            For Each Cmb1 As ComboBox In PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If Cmb1.TabIndex = Cnt Then
                    CanType = Cmb1.SelectedItem
                End If
            Next

            ' Frame Type Id Actual Transmit Page 1
            For Each Txt2 As TextBox In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of TextBox)()
                If Txt2.TabIndex = Cnt Then
                    CanNumMessage = Txt2.Text
                End If
            Next
            For Each Chk2 As CheckBox In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If Chk2.TabIndex = Cnt Then
                    If Chk2.Checked = True Then
                        ExtendedId = "Yes"
                    Else
                        ExtendedId = "No"
                    End If
                End If
            Next

            ' Length
            For Each Cmb2 As ComboBox In PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.OfType(Of ComboBox)()
                If Cmb2.TabIndex = Cnt Then
                    FreqType = Cmb2.SelectedItem
                End If
            Next

            ' Frequency
            For Each Cmb3 As ComboBox In PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.OfType(Of ComboBox)()
                ' The selection in the Freq panel goes into LimitType, and that value is printed
                ' under "Frequency".
                If Cmb3.TabIndex = Cnt Then
                    LimitType = Cmb3.SelectedItem
                End If
            Next

            ' Delay Type Id Actual Transmit Page 1
            For Each Chk3 As CheckBox In PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of CheckBox)()
                If Chk3.TabIndex = Cnt Then
                    If Chk3.Checked = True Then
                        ActiveTxt = "Yes"
                    Else
                        ActiveTxt = "No"
                    End If
                End If
            Next
            ' DelayTime reads ActiveTxt, so the RepTime checkbox loop above must run first. For
            ' example, a checked box with value 1.5 gives ",  Delay: Yes,  Delay Time: 1.5 [s]",
            ' and an unchecked box gives "Delay: No,  Limit Time: 1.5 [s]".
            For Each Nud1 As NumericUpDown In PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of NumericUpDown)()
                If Nud1.TabIndex = Cnt Then
                    If ActiveTxt = "Yes" Then
                        DelayTime = ", " & " Delay Time: " & Nud1.Value.ToString("F1") & " [s]"
                    Else
                        DelayTime = ", " & " Limit Time: " & Nud1.Value.ToString("F1") & " [s]"
                    End If
                End If
            Next

            ' Direct Copy From
            For Each Cmb13 As ComboBox In PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1.Controls.OfType(Of ComboBox)()
                If Cmb13.TabIndex = Cnt Then
                    ' Only index 0 means "No". Any other index, including -1 when nothing is
                    ' selected, gives "Yes". CanDirectCopyList is indexed by the same TabIndex, so
                    ' it must be at least as long as CanMessageList.
                    If Cmb13.SelectedIndex = 0 Then
                        DirectTxt = "No"
                        APL_CAN.CanDirectCopyList(Cmb13.TabIndex) = False
                    Else
                        DirectTxt = "Yes"
                        APL_CAN.CanDirectCopyList(Cmb13.TabIndex) = True
                    End If
                End If
            Next

            ' Used in active frequency table
            For Each Chk1 As CheckBox In PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.OfType(Of CheckBox)()
                If Chk1.TabIndex = Cnt Then
                    If Chk1.Checked = True Then
                        TransmitText = "Yes"
                    Else
                        TransmitText = "No"
                    End If
                End If
            Next

            APL_CAN.CanMessageList(Cnt) = _
            CStr(Cnt + 1) & ". " & _
            CanType & _
            ",  ID (hex): " & CanNumMessage & _
            ",  Extended: " & ExtendedId & _
            ",  Frequency: " & LimitType & _
            ",  Delay: " & ActiveTxt & DelayTime & _
            ",  Direct Copy: " & DirectTxt & _
            ",  Active: " & TransmitText


        Next

    End Sub


#End Region

#Region " Sub monitor boot reload "


    ''' <summary>
    ''' sender is used late-bound through TabIndex and value, so any control with those members can
    ''' raise this handler. First, the label with the same TabIndex as the sender shows the new
    ''' value.
    ''' </summary>
    Private Sub HSB_Boot_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lbl_app As Label

        For Each lbl_app In PNL_Boot_HScroll.Controls.OfType(Of Label)()
            If lbl_app.TabIndex = sender.TabIndex Then
                lbl_app.Text = CStr(sender.value)
            End If
        Next

        ' The frame is packed only while MonitorBootRead is 0. BootReloadStart sets it to 30, and
        ' while it is nonzero only the labels update.
        If APL_COM.MonitorBootRead = 0 Then
            Dim HsbTabIndex As Integer
            Dim Cnt As Integer
            Dim hsb_app As HScrollBar

            ' Byte 0 is always 255 and byte 1 selects the group. Bar values start at byte 2.
            APL_COM.Simulator(0) = 255
            HsbTabIndex = sender.TabIndex

            Select Case HsbTabIndex

                ' Bars 0 to 15 form group 0 and fill Simulator(2) to Simulator(17). For example,
                ' bar 5 goes to index 7. Each bar is found by scanning the panel for its TabIndex.
                Case Is < 16

                    APL_COM.Simulator(1) = 0
                    For Cnt = 0 To 15
                        For Each hsb_app In PNL_Boot_HScroll.Controls.OfType(Of HScrollBar)()
                            If hsb_app.TabIndex = Cnt Then
                                APL_COM.Simulator(Cnt + 2) = hsb_app.Value
                            End If
                        Next
                    Next

                ' Bars 16 to 23 form group 1 and fill Simulator(2) to Simulator(9). For example,
                ' bar 20 goes to index 6. For a TabIndex of 24 or more neither case runs, so byte
                ' 1 and the values keep their earlier contents when the flag is set.
                Case Is < 24

                    APL_COM.Simulator(1) = 1
                    For Cnt = 16 To 23
                        For Each hsb_app In PNL_Boot_HScroll.Controls.OfType(Of HScrollBar)()
                            If hsb_app.TabIndex = Cnt Then
                                APL_COM.Simulator(Cnt + 2 - 16) = hsb_app.Value
                            End If
                        Next
                    Next

            End Select

            ' The flag is set only after the whole frame is written.
            APL_COM.SimulatorSend = True


        End If

    End Sub
    Private Sub TRB_Boot_Sim_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_Boot_Sim.Scroll

        LBL_Boot_Sim.Text = "Sim: " & CStr(TRB_Boot_Sim.Value)

        ' Group byte 3 carries the trackbar value in bytes 2 and 3.
        APL_COM.Simulator(0) = 255
        APL_COM.Simulator(1) = 3

        Dim addr As Byte()
        ' GetBytes on a UInt32 returns four bytes in machine order, and only the first two are
        ' kept. On a little-endian machine, 300 gives 44 then 1. A negative Value would make CUInt
        ' throw.
        addr = BitConverter.GetBytes(CUInt(TRB_Boot_Sim.Value))

        APL_COM.Simulator(2) = addr(0)
        APL_COM.Simulator(3) = addr(1)

        APL_COM.SimulatorSend = True

    End Sub

    Private Sub BTN_Boot_Uploader_Click(sender As Object, e As EventArgs) Handles BTN_Boot_Uploader.Click
        APL_COM.UploaderStart()
    End Sub

    ''' <summary>
    ''' A nonzero MonitorBootRead makes HSB_Boot_ValueChanged skip packing the simulator frame.
    ''' </summary>
    Public Sub BootReloadStart()

        APL_COM.MonitorBootRead = 30
        APL_COM.MonitorToEcuRefresh = 90

    End Sub

    Private Sub CBX_Tbc1_Appl1_Show_Testing_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_Tbc1_Appl1_Show_Testing.CheckedChanged

        If CBX_Tbc1_Appl1_Show_Testing.Checked Then
            GBX_Tbc1_Setup1_AWD_Testing.Visible = True
        Else
            GBX_Tbc1_Setup1_AWD_Testing.Visible = False
        End If


    End Sub


    Private Sub CBX_Tbc1_Appl1_Show_CanSetup_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_Tbc1_Appl1_Show_CanSetup.CheckedChanged
        APL_CAN.CanSetupShowHide()

    End Sub

    Private Sub CBX_Tbc1_Appl1_Show_EcuType_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_Tbc1_Appl1_Show_EcuType.CheckedChanged

        ' Mono's TabControl throws in Clear when it takes the focus while empty and reads its
        ' selected page; with no page selected it reads none.
        TBC_Main.SelectedIndex = -1
        ' Both branches add the same pages in the same order, and the Boot page is added only when
        ' the box is checked. Clearing and re-adding keeps the page order fixed.
        If CBX_Tbc1_Appl1_Show_EcuType.Checked Then
            TBC_Main.TabPages.Clear()
            TBC_Main.TabPages.Add(TBP_Main_Map)
            TBC_Main.TabPages.Add(TBP_Main_Setup)
            TBC_Main.TabPages.Add(TBP_Main_Input)
            TBC_Main.TabPages.Add(TBP_Main_Output)
            TBC_Main.TabPages.Add(TBP_Main_Can)
            TBC_Main.TabPages.Add(TBP_Main_Appl)
            TBC_Main.TabPages.Add(TBP_Main_Monitor)
            TBC_Main.TabPages.Add(TBP_Main_Boot)

        Else
            TBC_Main.TabPages.Clear()
            TBC_Main.TabPages.Add(TBP_Main_Map)
            TBC_Main.TabPages.Add(TBP_Main_Setup)
            TBC_Main.TabPages.Add(TBP_Main_Input)
            TBC_Main.TabPages.Add(TBP_Main_Output)
            TBC_Main.TabPages.Add(TBP_Main_Can)
            TBC_Main.TabPages.Add(TBP_Main_Appl)
            TBC_Main.TabPages.Add(TBP_Main_Monitor)

        End If

        ' After the -1 reset no page is selected, so this sets the selection again.
        TBC_Main.SelectedTab = TBP_Main_Appl

    End Sub


#End Region

#Region " Ecu Type shown hide "

    Private Sub CBX_Tbc1_Appl1_Show_Simulator_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_Tbc1_Appl1_Show_Simulator.CheckedChanged

        EcuSimulatorShowHide()

    End Sub
    ''' <summary>
    ''' Only the unchecked case changes anything: it hides TSB_Type. When the box is checked,
    ''' visibility stays as it is.
    ''' </summary>
    Public Sub EcuTypeShowHide()

        If CBX_Tbc1_Appl1_Show_EcuType.Checked Then

        Else
            TSB_Type.Visible = False
        End If

    End Sub
    Public Sub EcuSimulatorShowHide()

        If CBX_Tbc1_Appl1_Show_Simulator.Checked Then
            TSB_Simulator.Visible = True
        Else
            TSB_Simulator.Visible = False
        End If

    End Sub

#End Region

    ''' <summary>
    ''' The AWD panels are moved to far-right coordinates instead of having Visible cleared. Only
    ''' the logger is hidden through Visible.
    ''' </summary>
    Public Sub AllProjectPanelHide()

        PNL_Map_AWD.Location = New Point(1500, 1)
        PNL_Setup_AWD.Location = New Point(1500, 1)
        PNL_Application_AWD.Location = New Point(1500, 1)
        PNL_Monitor_AWD.Location = New Point(1500, 1)
        PNL_RightMonitor_AWD.Location = New Point(2000, 50)

        PNL_Logger.Visible = False


    End Sub


    ''' <summary>
    ''' This reverses AWD_CodeMapFile. Entry 0 must be the header text, and each loop pass reads
    ''' four entries into four 16-bit words, that is 8 bytes, so the pass count is AwdMap.Length /
    ''' 8. Column k uses its own CodekA and CodekB: y becomes (y - A) / B - A. Any failure sets
    ''' MapReadFault and shows the same message.
    ''' </summary>
    Sub AWD_DecodeMapFile()

        Dim Data16u As UInt16
        Dim Data16() As Byte
        Dim SaveLoadPointer As Integer

        ' The flag is cleared first so a caller can read it once this returns.
        DEF_AWD.MapReadFault = False


        Try
            If APL_SaveLoadFile.SaveLoad(0) = "AWD Map Version 1" Then

                Dim AwdMapCnt As Integer
                Dim SaveLoadCnt As Integer
                Dim j As Integer

                SaveLoadCnt = 1
                AwdMapCnt = 0

                For j = 0 To CInt((DEF_AWD.AwdMap.Length / 8) - 1)

                    SaveLoadPointer = CInt(APL_SaveLoadFile.SaveLoad(SaveLoadCnt))
                    If SaveLoadPointer <> 0 Then
                        SaveLoadPointer -= DEF_AWD.Code1A
                        ' "/" gives a Double and CInt rounds it to the nearest whole number, with
                        ' halves going to the even number. For example, with A = 10 and B = 3 an
                        ' entry of 55 gives 45 / 3 = 15, and 15 - 10 = 5.
                        SaveLoadPointer = CInt(SaveLoadPointer / DEF_AWD.Code1B)
                        SaveLoadPointer -= DEF_AWD.Code1A
                    End If
                    ' CUShort throws when the result is negative or above 65535. The Catch below
                    ' turns that, or a SaveLoad that is too short, into MapReadFault.
                    Data16u = CUShort(SaveLoadPointer)

                    ' The bytes are stored in machine order, which matches the
                    ' BitConverter.ToUInt16 reads in AWD_CodeMapFile.
                    Data16 = BitConverter.GetBytes(Data16u)
                    DEF_AWD.AwdMap(AwdMapCnt) = Data16(0)
                    DEF_AWD.AwdMap(AwdMapCnt + 1) = Data16(1)
                    AwdMapCnt += 2
                    SaveLoadCnt += 1

                    SaveLoadPointer = CInt(APL_SaveLoadFile.SaveLoad(SaveLoadCnt))
                    If SaveLoadPointer <> 0 Then
                        SaveLoadPointer -= DEF_AWD.Code2A
                        SaveLoadPointer = CInt(SaveLoadPointer / DEF_AWD.Code2B)
                        SaveLoadPointer -= DEF_AWD.Code2A
                    End If
                    Data16u = CUShort(SaveLoadPointer)

                    Data16 = BitConverter.GetBytes(Data16u)
                    DEF_AWD.AwdMap(AwdMapCnt) = Data16(0)
                    DEF_AWD.AwdMap(AwdMapCnt + 1) = Data16(1)
                    AwdMapCnt += 2
                    SaveLoadCnt += 1

                    SaveLoadPointer = CInt(APL_SaveLoadFile.SaveLoad(SaveLoadCnt))
                    If SaveLoadPointer <> 0 Then
                        SaveLoadPointer -= DEF_AWD.Code3A
                        SaveLoadPointer = CInt(SaveLoadPointer / DEF_AWD.Code3B)
                        SaveLoadPointer -= DEF_AWD.Code3A
                    End If
                    Data16u = CUShort(SaveLoadPointer)

                    Data16 = BitConverter.GetBytes(Data16u)
                    DEF_AWD.AwdMap(AwdMapCnt) = Data16(0)
                    DEF_AWD.AwdMap(AwdMapCnt + 1) = Data16(1)
                    AwdMapCnt += 2
                    SaveLoadCnt += 1

                    SaveLoadPointer = CInt(APL_SaveLoadFile.SaveLoad(SaveLoadCnt))
                    If SaveLoadPointer <> 0 Then
                        SaveLoadPointer -= DEF_AWD.Code4A
                        SaveLoadPointer = CInt(SaveLoadPointer / DEF_AWD.Code4B)
                        SaveLoadPointer -= DEF_AWD.Code4A
                    End If
                    Data16u = CUShort(SaveLoadPointer)

                    Data16 = BitConverter.GetBytes(Data16u)
                    DEF_AWD.AwdMap(AwdMapCnt) = Data16(0)
                    DEF_AWD.AwdMap(AwdMapCnt + 1) = Data16(1)
                    AwdMapCnt += 2
                    SaveLoadCnt += 1


                Next

                ' AWD_LoadTables runs only after every word is decoded. If an exception occurs,
                ' AwdMap may already be partly overwritten.
                AWD_LoadTables()

            Else
                DEF_AWD.MapReadFault = True
                MessageBox.Show("File not compatible !")
            End If

        Catch ex As Exception
            DEF_AWD.MapReadFault = True
            MessageBox.Show("File not compatible !")
        End Try

    End Sub

    ''' <summary>
    ''' This writes the header, then one entry per 16-bit word of AwdMap. Column k maps a nonzero x
    ''' to (x + A) * B + A, so with A = 10 and B = 3 a value of 5 becomes 55. Zero stays zero in
    ''' both directions.
    ''' </summary>
    Sub AWD_CodeMapFile()

        Dim cursor As Integer
        Dim CodeDataSector As Integer
        Dim CodeDataOutput1 As Integer


        ' The array starts with two slots. Each ReDim Preserve adds one more slot before a write,
        ' so the array stays one slot longer than SaveLoadCnt. With a 16-byte AwdMap the loop
        ' makes 2 passes, SaveLoadCnt ends at 9 and the length ends at 10.
        ReDim APL_SaveLoadFile.SaveLoad(1)
        APL_SaveLoadFile.SaveLoadCnt = 0

        APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoadCnt) = "AWD Map Version 1"
        APL_SaveLoadFile.SaveLoadCnt += 1

        cursor = 0
        For CodeDataSector = 0 To CInt((DEF_AWD.AwdMap.Length / 8) - 1)

            ReDim Preserve APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoad.Length)
            ' ToUInt16 reads two bytes at cursor in machine order. cursor moves 2 per value and 8
            ' per pass.
            CodeDataOutput1 = BitConverter.ToUInt16(DEF_AWD.AwdMap, cursor)

            If CodeDataOutput1 <> 0 Then
                CodeDataOutput1 += DEF_AWD.Code1A
                CodeDataOutput1 *= DEF_AWD.Code1B
                CodeDataOutput1 += DEF_AWD.Code1A
            End If
            APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoadCnt) = CodeDataOutput1
            APL_SaveLoadFile.SaveLoadCnt += 1
            cursor += 2

            ReDim Preserve APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoad.Length)
            CodeDataOutput1 = BitConverter.ToUInt16(DEF_AWD.AwdMap, cursor)

            If CodeDataOutput1 <> 0 Then
                CodeDataOutput1 += DEF_AWD.Code2A
                CodeDataOutput1 *= DEF_AWD.Code2B
                CodeDataOutput1 += DEF_AWD.Code2A
            End If

            APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoadCnt) = CodeDataOutput1
            APL_SaveLoadFile.SaveLoadCnt += 1
            cursor += 2

            ReDim Preserve APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoad.Length)
            CodeDataOutput1 = BitConverter.ToUInt16(DEF_AWD.AwdMap, cursor)

            If CodeDataOutput1 <> 0 Then
                CodeDataOutput1 += DEF_AWD.Code3A
                CodeDataOutput1 *= DEF_AWD.Code3B
                CodeDataOutput1 += DEF_AWD.Code3A
            End If

            APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoadCnt) = CodeDataOutput1
            APL_SaveLoadFile.SaveLoadCnt += 1
            cursor += 2

            ReDim Preserve APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoad.Length)
            CodeDataOutput1 = BitConverter.ToUInt16(DEF_AWD.AwdMap, cursor)

            If CodeDataOutput1 <> 0 Then
                CodeDataOutput1 += DEF_AWD.Code4A
                CodeDataOutput1 *= DEF_AWD.Code4B
                CodeDataOutput1 += DEF_AWD.Code4A
            End If

            APL_SaveLoadFile.SaveLoad(APL_SaveLoadFile.SaveLoadCnt) = CodeDataOutput1
            APL_SaveLoadFile.SaveLoadCnt += 1
            cursor += 2

        Next


    End Sub
#Region " ~ Map Menu AWD   "

    ''' <summary>
    ''' Nothing happens while a read or write is already in progress. Otherwise CheckHeadesflag is
    ''' cleared, the request fields are set and Instruction_201_T is called.
    ''' </summary>
    Sub AWD_ReadECU()

        If APL_COM.ReadingProcess Then

        ElseIf APL_COM.WR_Process Then

        Else

            DEF_AWD.CheckHeadesflag = False

            Select Case APL_COM.ECU_Type
                Case 17
                    APL_COM.WR_Start = 0
                    APL_COM.WR_Count = 2
                    APL_COM.Dst_Arr_A = 1
                    ' For type 17 the selected map index is offset by 3, and for type 33 it is
                    ' used as it is. So index 2 gives 5 for type 17 and 2 for type 33.
                    APL_COM.Dst_Arr_A0 = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex + 3
                    APL_COM.Dst_Arr_B = 1
                    APL_COM.Dst_Arr_B0 = 0

                Case 33
                    APL_COM.WR_Start = 0
                    APL_COM.WR_Count = 2
                    APL_COM.Dst_Arr_A = 4
                    APL_COM.Dst_Arr_A0 = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex
                    APL_COM.Dst_Arr_B = 1
                    APL_COM.Dst_Arr_B0 = 0

            End Select


            ' For ECU types other than 17 and 33 no case runs, so the call uses whatever request
            ' fields were set earlier.
            APL_COM.Instruction_201_T()
        End If


    End Sub

#End Region

End Class
