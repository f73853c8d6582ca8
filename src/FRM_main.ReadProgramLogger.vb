' Routes save, read, verify, program and load-after-read requests by INI.SW_Type; only types 1 to
' 49 do any work. It also records monitor data to a .log file and plays it back. BTN_Main_Logger
' sets LogActive, LogStart or LogStop, and TMR_Logger_Tick acts on those flags on its next tick.
' For playback, LoggerDecoder splits a loaded log into LogData_R. Moving the trackbar calls
' PlayLogger, which fills Monitor and sets MonitorFromEcuRefresh so the next logger tick redraws
' the view.
Imports System.IO.Ports
Imports System.IO
Imports System.Math
Imports System.Threading
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing during log playback. The selected tab picks the extension, filter and default
    ''' folder, and only map files get a suggested name, taken from the map user name box.
    ''' </summary>
    Sub Save()
        If APL_COM.LoggerPlay Then Exit Sub
        Dim i As Integer
        Select Case INI.SW_Type
            Case 1 To 49
                AWD_DeactiveAll()
                AWD_SaveTables()
                CheckHeadesflag = False
                ' Headers 0 through T_MainCnt are all checked, and one failure sets the flag. Only
                ' the map tab acts on it, so setup, CAN, input and output saves go ahead anyway.
                For i = 0 To T_MainCnt
                    If T_Main_CheckHeader(i) = True Then
                        CheckHeadesflag = True
                    End If
                Next
                If TBP_Main_Map Is TBC_Main.SelectedTab Then
                    If CheckHeadesflag = True Then
                        MessageBox.Show("Invalid header")
                        Exit Sub
                    End If
                    AWD_CodeMapFile()
                    SaveFile("awd", "Map files (*.awd)|*.awd|All Files (*.*)|*.*", INI.MapPath, TXB_Awd_Tbc1_Maps_MapUsName.Text)
                ElseIf TBP_Main_Can Is TBC_Main.SelectedTab Then
                    SaveSetupArray("can")
                    SaveFile("can", "Setup files (*.can)|*.can|All Files (*.*)|*.*", INI.CanPath, "")
                ElseIf TBP_Main_Input Is TBC_Main.SelectedTab Then
                    SaveSetupArray("inp")
                    SaveFile("inp", "Input files (*.inp)|*.inp|All Files (*.*)|*.*", INI.InpPath, "")
                ElseIf TBP_Main_Output Is TBC_Main.SelectedTab Then
                    SaveSetupArray("oup")
                    SaveFile("oup", "Output files (*.oup)|*.oup|All Files (*.*)|*.*", INI.OupPath, "")
                Else
                    SaveSetupArray("stp")
                    SaveFile("stp", "Setup files (*.stp)|*.stp|All Files (*.*)|*.*", INI.SetupPath, "")
                End If
            Case 50
                'AFB
            Case Else
        End Select
    End Sub
    Sub Read()
        ' A read is refused while a write, a read, playback or an upload is running.
        If APL_COM.WR_Process Or APL_COM.ReadingProcess Or APL_COM.LoggerPlay Or APL_COM.UploaderActive Then Exit Sub
        MonitorStop(SerialPort1)
        OpenFilename = Nothing
        Select Case INI.SW_Type
            Case 1 To 49
                If APL_COM.FirstReadStart Then 'Read map selected from last close
                    APL_COM.FirstReadStart = False
                    ' A stored index at or above the item count falls back to the first map.
                    If lastReadMap >= CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Count Then
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = 0
                        lastReadMap = 0
                    Else
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = lastReadMap
                    End If
                End If
                ' Every read stores the current selection, so the first read after startup can
                ' restore it; a stored 5 with only 3 items resets to index 0.
                lastReadMap = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex
                AWD_ReadECU()
            Case 50
                'AFB
            Case 100
                'Booster Book Control
        End Select
    End Sub

    ''' <summary>
    ''' Unlike Read, this has no busy check and no map-selector restore.
    ''' </summary>
    Sub Verify()
        If APL_COM.LoggerPlay Then Exit Sub
        MonitorStop(SerialPort1)
        Select Case INI.SW_Type
            Case 1 To 49
                AWD_ReadECU()
            Case 50
                'AFB
            Case Else
        End Select
        ' Set for every SW_Type, including those where no read was started.
        APL_COM.VerifyFlag = True
    End Sub

    Sub Program()
        If APL_COM.LoggerPlay Then Exit Sub
        MonitorStop(SerialPort1)
        Select Case INI.SW_Type
            Case 1 To 49
                ' Tab 0 writes the map buffer; every other tab writes the setup block through
                ' EcuObjects_B.
                Select Case TBC_Main.SelectedIndex
                    Case 0
                        AWD_DeactiveAll()
                        AWD_SaveTables()
                        CheckHeadesflag = False
                        ' Same header check as Save; any failing header stops programming.
                        For i As Integer = 0 To T_MainCnt
                            If T_Main_CheckHeader(i) = True Then
                                CheckHeadesflag = True
                            End If
                        Next
                        If CheckHeadesflag = True Then
                            MessageBox.Show("Invalid header")
                            Exit Sub
                        Else
                            If ReadingProcess = True Or WR_Process = True Then Exit Sub
                            ' Writing is allowed only when the chosen serial matches the ECU's
                            ' serial or the selection is 0.
                            If SerialNumSelect = ECU_Serial Or SerialNumSelect = 0 Then
                                Array.Copy(AwdMap, WriteMCU_A, AwdMap.Length)
                                ' The ECU type picks the destination. For type 17 the map slot is
                                ' offset by 3, so selected index 2 writes to slot 5; type 33 uses
                                ' the index directly. Other types assign none of these parameters
                                ' here.
                                Select Case ECU_Type
                                    Case 17
                                        WR_Start = 0
                                        WR_Count = 1
                                        Dst_Arr_A = 1
                                        Dst_Arr_A0 = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex + 3
                                    Case 33
                                        WR_Start = 0
                                        WR_Count = 1
                                        Dst_Arr_A = 4
                                        Dst_Arr_A0 = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex
                                        WR_ProcessEndParam1 = 1
                                End Select
                                Instruction_202_T()
                            Else
                                MessageBox.Show("Map can not be programmed into this ECU serial number")
                            End If
                        End If
                    ' Case 1 and Case Else are identical: fill the write buffer from the setup
                    ' objects, then start the write at WR_Start 1.
                    Case 1
                        EcuObjects_B("Write")
                        WR_Start = 1
                        WR_Count = 1
                        Dst_Arr_B = 1
                        Dst_Arr_B0 = 0
                        WR_ProcessEndParam1 = 1
                        Instruction_202_T()
                    Case Else
                        EcuObjects_B("Write")
                        WR_Start = 1
                        WR_Count = 1
                        Dst_Arr_B = 1
                        Dst_Arr_B0 = 0
                        WR_ProcessEndParam1 = 1
                        Instruction_202_T()
                End Select

            Case 50
                'AFB
            Case Else
        End Select
    End Sub

    Sub LoadFromRead()
        Select Case INI.SW_Type
            Case 1 To 49
                ' Each copy uses the source length, so AwdMap and AwdSetup must be at least as
                ' long as the read buffers or Array.Copy throws. The copies come before
                ' AWD_LoadTables and EcuObjects_B("Read"), which build the screen from those
                ' arrays.
                Array.Copy(ReadMCU_A, AwdMap, ReadMCU_A.Length)
                AWD_LoadTables()
                Array.Copy(ReadMCU_B, AwdSetup, ReadMCU_B.Length)
                EcuObjects_B("Read")
                Setup_EcuUserNameRead()
                ' When the map selector started this read, the flag is cleared and focus goes back
                ' to the combo.
                If AwdMapSelectorActive = True Then
                    AwdMapSelectorActive = False
                    CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Select()
                End If
                ClutchTempVisible()
                LimpModeAll()
            Case 50
                'AFB
            Case 60
                'Tbc3a

        End Select
    End Sub


    Private Sub TMR_Logger_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_Logger.Tick
        Dim FileName As String
        ' The view is redrawn only when new data is flagged, either by the ECU path or by
        ' PlayLogger.
        If MonitorFromEcuRefresh Then
            MonitorFromEcuRefresh = False
            Select Case INI.SW_Type
                Case 1 To 49
                    AWD_MonitorView()
                Case 50
                Case Else
            End Select
            ' The packet counter is shown only when not recording, not playing, and an ECU type is
            ' known.
            If LogActive = False And LoggerPlay = False And ECU_Type <> 0 Then
                SSLB_Main_Monitor.Text = DateTime.Now.ToString(" dd-MM-yyyy - HH:mm:ss ") & " Monitor paket : " & MonitorPaket
                SSLB_Main_Monitor.ForeColor = Color.Black
                SSLB_Main_Monitor.BackColor = Color.Transparent
            End If
        End If
        If LoggerPlay Then
            CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Visible = False
            LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Visible = False
            LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Visible = False
        Else
            ' With no ECU type detected, neither recording nor stop handling runs.
            If ECU_Type = 0 Then Exit Sub

            Dim format As String = "HH:mm:ss"
            Dim LogFile As String
            Dim LogFileOld As String
            Dim LogTimeRec As String
            ' The path is rebuilt every tick from LogTime. Once LogStart resets LogTime, later
            ' writes go to the file named after the new start time.
            LogFile = TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text + "\" & LoggerFileName & " - Date " & LogTime.ToString("yyyy_MM_dd") & " - Time " & LogTime.ToString("HH_mm_ss") & ".log"
            Dim timer As TimeSpan = DateTime.Now.Subtract(LogTime)
            ' Only the hours, minutes and seconds parts are used: 1 h 2 min 3 s gives "01:02:03".
            LogTimeRec = timer.Hours.ToString("D2") & ":" & timer.Minutes.ToString("D2") & ":" & timer.Seconds.ToString("D2")
            If LogActive Then
                TSB_Logger.Enabled = False
                If LogStart Then
                    LogStart = False
                    LogTime = DateTime.Now
                    MonitorPaket = 0
                    LogWrite = 0
                    ' The file header is the map file text from AWD_CodeMapFile (SaveLoad). ReDim
                    ' Preserve allocates a new array, so the 10 extra slots never touch SaveLoad
                    ' itself.
                    AWD_CodeMapFile()
                    LogFile_RW = SaveLoad
                    ' The upper bound becomes old length + 9, adding 10 elements. The settings
                    ' fill indexes Length-11 to Length-2, and the marker goes in the last index.
                    ' LoggerDecoder expects that marker at index 264 or 267.
                    ReDim Preserve LogFile_RW(LogFile_RW.Length + 9)
                    LogFile_RW(LogFile_RW.Length - 11) = SSLB_Main_Model.Text
                    LogFile_RW(LogFile_RW.Length - 10) = SSLB_Main_Firmware.Text
                    LogFile_RW(LogFile_RW.Length - 9) = NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Value
                    LogFile_RW(LogFile_RW.Length - 8) = NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Value
                    LogFile_RW(LogFile_RW.Length - 7) = CBX_Awd_Tbc1_Setup_BurnOutMode_Active.CheckState
                    LogFile_RW(LogFile_RW.Length - 6) = NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Value
                    LogFile_RW(LogFile_RW.Length - 5) = CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.SelectedIndex
                    LogFile_RW(LogFile_RW.Length - 4) = NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Value
                    LogFile_RW(LogFile_RW.Length - 3) = NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Value
                    LogFile_RW(LogFile_RW.Length - 2) = CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.CheckState
                    ' Points the append counter past the marker, so Set_Data_To_LogFile adds
                    ' packet lines after the header.
                    LogFile_Cnt = LogFile_RW.Length
                    LogFile_RW(LogFile_Cnt - 1) = "Datalogger Version 1"
                    LogTimeRec = "00:00:00"
                End If
                SSLB_Main_Monitor.Text = DateTime.Now.ToString(" dd-MM-yyyy - HH:mm:ss ") & " Logger time : " & LogTimeRec
                SSLB_Main_Monitor.ForeColor = Color.Red
                SSLB_Main_Monitor.BackColor = Color.Transparent
                ' One line is written per new packet number, so a tick with no new packet logs
                ' nothing.
                If LogPaketLast <> MonitorPaket Then
                    LogPaketLast = MonitorPaket
                    Dim LogData As String
                    ' Fields split on spaces: 0 date, 1 clock, 2 elapsed time, 3 packet number, 4
                    ' to 35 the 32 monitor values. PlayLogger reads them back in this order.
                    LogData = Now.ToString("dd-MM-yyyy HH:mm:ss ") & LogTimeRec & " " & LogPaketLast
                    For i As Integer = 0 To 31
                        LogData = LogData & " " & Monitor(i)
                    Next
                    Set_Data_To_LogFile(LogData)
                    LogWrite += 1
                    ' The whole array is rewritten every 11th packet; lines after the last flush
                    ' are written when recording stops.
                    If LogWrite > 10 Then
                        LogWrite = 0
                        IO.File.WriteAllLines(LogFile, LogFile_RW)
                    End If
                End If
            Else
                If LogStop Then
                    LogStop = False
                    MonitorPaket = 0
                    LogFileOld = TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text + "\" & LoggerFileName & " - Date " & LogTime.ToString("yyyy_MM_dd") & " - Time " & LogTime.ToString("HH_mm_ss") & ".log"
                    ' Writes the remaining lines unless a new recording is already pending, then
                    ' renames the file with its total duration.
                    If Not LogStart Then IO.File.WriteAllLines(LogFileOld, LogFile_RW)
                    If System.IO.File.Exists(LogFileOld) Then
                        FileName = timer.Hours.ToString("D2") & "_" & timer.Minutes.ToString("D2") & "_" & timer.Seconds.ToString("D2")
                        ' RenameFile takes a bare name, so the file stays in its folder; a 12 min
                        ' 5 s run ends in "Total Rec 00_12_05.log".
                        My.Computer.FileSystem.RenameFile(LogFileOld, LoggerFileName & " - Date " & LogTime.ToString("yyyy_MM_dd") & " - Time " & LogTime.ToString("HH_mm_ss") & " - Total Rec " & FileName & ".log")
                    End If
                End If
                TSB_Logger.Enabled = True
            End If

        End If

    End Sub
    Private Sub TMR_LoggerPlay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TMR_LoggerPlay.Tick
        If LoggerMove Then
            ' Speed is re-read every tick, so changes apply at once: indexes 0 to 4 give 400, 200,
            ' 100, 50 and 1 ms. Any other index keeps the current interval.
            Select Case CMB_Main_Logger_PlayTime.SelectedIndex
                Case 0
                    TMR_LoggerPlay.Interval = 400
                Case 1
                    TMR_LoggerPlay.Interval = 200
                Case 2
                    TMR_LoggerPlay.Interval = 100
                Case 3
                    TMR_LoggerPlay.Interval = 50
                Case 4
                    TMR_LoggerPlay.Interval = 1
            End Select
            ' Each step raises ValueChanged, which shows that row through PlayLogger. At Maximum,
            ' playback stops and the button resets.
            If TRB_Main_Logger_PlayLogger.Value < TRB_Main_Logger_PlayLogger.Maximum Then
                TRB_Main_Logger_PlayLogger.Value += 1
            Else
                LoggerMove = False
                BTN_Main_Logger.Text = "Play Logger"
            End If
        End If
    End Sub
    Private Sub BTN_Main_Logger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Main_Logger.Click
        ' In playback mode the button toggles auto-advance, and pressing play at the end rewinds
        ' to row 0.
        If LoggerPlay Then
            If LoggerMove Then
                LoggerMove = False
                BTN_Main_Logger.Text = "Play Logger"
                BTN_Main_Logger.ForeColor = Color.Blue
            Else
                If TRB_Main_Logger_PlayLogger.Value = TRB_Main_Logger_PlayLogger.Maximum Then
                    TRB_Main_Logger_PlayLogger.Value = 0
                End If
                LoggerMove = True
                BTN_Main_Logger.Text = "Stop Logger"
                BTN_Main_Logger.ForeColor = Color.Blue
            End If
        Else
            If LogActive = True Then
                LogActive = False
                TSL_LoggerMode.Visible = False
                BTN_Main_Logger.Text = "Start Record"
                BTN_Main_Logger.ForeColor = Color.Red
                ' Final write and rename are left to the next logger tick; Instruction_190_T(0)
                ' pauses the ECU data requests.
                LogStop = True
                Call Instruction_190_T(0) 'pause data request
            Else
                ' Recording starts only if the folder in the text box exists, since that box, not
                ' LoggerPath, builds the log path.
                If System.IO.Directory.Exists(TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text) Then
                    LogActive = True
                    LogStart = True
                    TSL_LoggerMode.Text = "Logger recording..."
                    TSL_LoggerMode.ForeColor = Color.Red
                    TSL_LoggerMode.Visible = True
                    BTN_Main_Logger.Text = "Stop Record"
                    BTN_Main_Logger.ForeColor = Color.Red
                    Call Instruction_190_T(1) 'start data request
                Else
                    MessageBox.Show("Set the correct directory ..")
                    Exit Sub
                End If
            End If
        End If

    End Sub

    Private Sub BTN_Awd_Tbc1_Setup_LoggerFilesDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Click

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LoggerPath = FolderBrowserDialog1.SelectedPath
            TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text = LoggerPath
        End If
    End Sub

    Sub LoggerDecoder()
        LoggerDecoderFault = False
        Try
            ' The marker's position gives the log layout: index 264 means type 1 with data from
            ' 265, and index 267 means type 2 with data from 268. A file too short to reach those
            ' indexes throws, and the Catch reports it the same way as a mismatch.
            If LogFile_RW(264) = "Datalogger Version 1" Then
                logerType = 1
                For i As Integer = 265 To LogFile_RW.Length - 1
                    ' Grows the rows array one element per line, so row i-265 matches trackbar
                    ' value i-265.
                    ReDim Preserve LogData_R(i - 265)
                    ' Splitting on single spaces gives the field layout written by
                    ' TMR_Logger_Tick.
                    LogData_R(i - 265) = LogFile_RW(i).Split(" ")
                Next
            ElseIf LogFile_RW(267) = "Datalogger Version 1" Then
                logerType = 2
                For i As Integer = 268 To LogFile_RW.Length - 1
                    ReDim Preserve LogData_R(i - 268)
                    LogData_R(i - 268) = LogFile_RW(i).Split(" ")
                Next
            Else
                LoggerDecoderFault = True
                MessageBox.Show("File not compatible !")
            End If
        Catch ex As Exception
            LoggerDecoderFault = True
            MessageBox.Show("File not compatible !")
        End Try
    End Sub
    Sub PlayLogger(pointer As Integer)
        Dim MonitorDecreptD As String()
        ' Values past the last decoded row are ignored.
        If pointer >= LogData_R.Length Then Exit Sub
        MonitorDecreptD = LogData_R(pointer)
        SSLB_Main_Monitor.Text = " " & MonitorDecreptD(0) & " - " & MonitorDecreptD(1) & " - Logger time : " & MonitorDecreptD(2)
        SSLB_Main_Monitor.BackColor = Color.Transparent
        For i As Integer = 0 To 31
            ' Monitor values come from fields 4 to 35, after date, clock, elapsed time and packet
            ' number.
            Monitor(i) = Convert.ToInt32(MonitorDecreptD(i + 4))
        Next
        MonitorFromEcuRefresh = True
    End Sub

    Sub Set_Data_To_LogFile(ByVal myText As String)
        ' Adds one element per call. LogFile_Cnt must equal the old length so the text lands in
        ' the new last slot, which is why the start step sets it to the array length.
        ReDim Preserve LogFile_RW(LogFile_RW.Length)
        LogFile_RW(LogFile_Cnt) = myText
        LogFile_Cnt += 1
    End Sub

    Private Sub TRB_Main_Logger_PlayLogger_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_Main_Logger_PlayLogger.ValueChanged
        ' The trackbar value is also the row index passed to PlayLogger.
        LBL_Main_Logger_Paket.Text = "Paket: " & TRB_Main_Logger_PlayLogger.Value
        If LoggerPlay = True Then
            Call PlayLogger(TRB_Main_Logger_PlayLogger.Value)
        End If
    End Sub

    Private Sub TRB_Main_Logger_PlayLogger_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRB_Main_Logger_PlayLogger.Scroll
        ' Dragging the trackbar by hand stops auto-advance.
        LoggerMove = False
        BTN_Main_Logger.Text = "Play Logger"
    End Sub

    Private Sub TBC_Main_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBC_Main.SelectedIndexChanged
        ' Entering the boot tab starts BootReloadStart; any other tab disables the boot panel. The
        ' PCB label updates on every tab change.
        If TBP_Main_Boot Is TBC_Main.SelectedTab Then
            BootReloadStart()
        Else
            PNL_Boot.Enabled = False
        End If
        LBL_Boot_PCBVersion.Text = "PCB Version: " & ECU_PcbVersion
    End Sub
End Class
