Imports System.IO
Imports System.Reflection

''' <summary>
''' The live side from the main window: monitor, logger record and play, simulator and firmware
''' upload, each through the program's own handlers with the serial loop run against a FakePort.
''' </summary>
Public Class LiveTests

    ''' <summary>
    ''' This is the project's default FRM_main instance, the same form that
    ''' EcuLinkTests.StartDisconnected shows. Anything a test sets on it, or on APL_COM and DEF_AWD,
    ''' stays set for the next test.
    ''' </summary>
    Private Shared ReadOnly Main As FRM_main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main

    ''' <summary>Runs action and picks path in the file dialog it opens (Mono's dialog, by its fields).</summary>
    Private Shared Sub Choosing(dialog As FileDialog, path As String, action As Action)
        ' FileDialog's private fields are read by reflection, using the names of Mono's dialog
        ' implementation, because the dialog offers no public way to type a path and confirm it.
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        ' The timer is started before action, because action shows the dialog modally and does not
        ' return until the dialog closes. Its Tick still runs on the dialog's message loop, every
        ' 50 ms.
        Using chooser As New Timer With {.Interval = 50, .Enabled = True}
            AddHandler chooser.Tick,
                Sub()
                    Dim box As ComboBox = field("fileNameComboBox")
                    ' Until the dialog is on screen its file name box is hidden, so earlier ticks
                    ' do nothing.
                    If Not box.Visible Then Exit Sub
                    box.Text = path
                    ' Clicking the open/save button accepts the typed path and closes the dialog,
                    ' which lets action return. The Using block then disposes the timer.
                    CType(field("openSaveButton"), Button).PerformClick()
                End Sub
            action()
        End Using
    End Sub

    ''' <summary>
    ''' An identified AWD ECU (firmware 1.5), with the monitor view past its first three calls,
    ''' which show zeros.
    ''' </summary>
    Private Shared Function Connected() As EcuLinkTests.FakePort
        Dim port = EcuLinkTests.StartDisconnected()
        EcuLinkTests.Feed(port, EcuLinkTests.Identify(&H21))
        ' The flag is cleared and SW_TypeSet is called after identification, so the form is set up
        ' for the identified ECU before the monitor view is called.
        APL_COM.FirstReadStart = False
        APL_COM.SW_TypeSet()
        For i = 1 To 3 : Main.AWD_MonitorView() : Next
        Return port
    End Function

    ''' <summary>A monitor frame: sequence and its 8 bytes (or a table chunk index and 7 bytes).</summary>
    Private Shared Function Mon(seq As Byte, ParamArray data As Byte()) As Byte()
        ' The parameters are the sequence followed by the data, padded with zeros to exactly eight
        ' bytes; any data past eight bytes is dropped. For example, Mon(28, 0, &HD2, 4) gives 28,
        ' 0, D2, 4, 0, 0, 0, 0, 0.
        Return EcuLinkTests.Frame(210, {seq}.Concat(data).Concat(New Byte(7) {}).Take(9).ToArray())
    End Function

    <Fact>
    Public Sub MonitorRoundIsShownOnTheMonitorView()
        Dim port = Connected()
        ' Kilometres per hour are selected first; the end of the test switches miles per hour on
        ' and then back off, so later tests see km/h again.
        Main.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False
        APL_COM.MonitorActive = True
        Dim request = Sub()                         ' the boot table read once, the next request is due
                          APL_COM.MonitorBootRead = 0
                          APL_COM.MonitorFirstDelay = 30
                          APL_COM.MonitorToEcuRefresh = 100
                      End Sub
        ' RunJob drives the port until a 210 frame whose third parameter is 255 has been sent,
        ' which marks the monitor request as having gone out.
        TransferTests.RunJob(port, request, Function() port.Sent.Any(Function(f) f(0) = 210 AndAlso f(3) = 255))
        For round = 1 To 2
            EcuLinkTests.Feed(port, Mon(0, 3, 42, 100, 0, 17, 3, 30, 20))
            EcuLinkTests.Feed(port, Mon(1, 240, 55, 150, 10, 20, 30, 40, 50))
            EcuLinkTests.Feed(port, Mon(2, 60, 70, 100, 0, 12))
            ' In the 28 frame, chunk 0 carries D2 04, which is 0x04D2 = 1234. The coil label is
            ' expected to show this as 12.34 V.
            EcuLinkTests.Feed(port, Mon(28, 0, &HD2, 4))
            ' Each round ends with the 28 frame and a logger tick, and the status bar is expected
            ' to count the two rounds.
            SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        Next
        Assert.Equal(3, DEF_AWD.ActiveMap)
        Assert.Equal("TPS = 42 [%]", Main.LBL_Awd_Monitor01_Tps.Text)
        Assert.Equal("Speed = 100 [km/h]", Main.LBL_Awd_Monitor01_Speed.Text)
        Assert.Equal("St. angle = R22 [°]", Main.LBL_Awd_Monitor01_SteerAngle.Text)
        Assert.Equal("Lock: 70%", Main.LBL_Awd_Monitor01_Lock.Text)
        Assert.Equal("Coil Temperature Voltage: 12.34 V", Main.LBL_Awd_Tbc1_Setup_Monitor2_CoilTemp.Text)
        Assert.Equal({86, 336, 213, 399}, {DEF_AWD.Pointer1, DEF_AWD.Pointer2, DEF_AWD.Pointer3, DEF_AWD.Pointer4})
        Assert.EndsWith("Monitor paket : 2", Main.SSLB_Main_Monitor.Text)

        Main.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = True
        Main.AWD_MonitorView()
        Assert.Equal("Speed = 60 [mph]", Main.LBL_Awd_Monitor01_Speed.Text)
        Main.CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False
    End Sub

    ''' <summary>Starts the logger's recording into a new folder, which it returns.</summary>
    Private Shared Function StartRecording() As String
        Main.ECU_ViewConnected()
        ' A GUID in the folder name keeps each recording apart from other runs, so the folder
        ' holds only this test's log.
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "livetests-" & Guid.NewGuid().ToString("N"))).FullName
        Main.TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text = dir
        ' The end sequence is set to 28, the frame each round below ends with.
        APL_COM.MonitorEndSeqNum = 28
        SetupInOutTests.Raise(Main, "BTN_Main_Logger_Click")
        Return dir
    End Function

    <Fact>
    Public Sub RecordedLogPlaysBackItsPackets()
        Dim port = Connected()
        Dim dir = StartRecording()
        SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        For round As Byte = 1 To 11                ' the file is written at every eleventh packet
            ' Each round's packet holds its own numbers, round, 2 * round and 7, so a playback
            ' position can be recognised.
            EcuLinkTests.Feed(port, Mon(0, round, 2 * round, 7))
            EcuLinkTests.Feed(port, Mon(28, 0))
            SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        Next
        SetupInOutTests.Raise(Main, "BTN_Main_Logger_Click")
        ' One tick after the stop lets the logger finish the file, and Single then asserts that
        ' the folder holds exactly one log.
        SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        Dim log = Directory.GetFiles(dir).Single()
        Assert.StartsWith("AWD01A0042 - Date ", Path.GetFileName(log))
        Assert.Contains(" - Total Rec ", log)

        ' Answering reports the message texts it answered with OK, so an empty result means that
        ' opening the log raised no message.
        Assert.Empty(TransferTests.Answering(DialogResult.OK, Sub() Choosing(Main.OpenFileLogger, log, Sub() SetupInOutTests.Raise(Main, "TSM_StartLoggerFromFile_Click"))))
        Assert.True(APL_COM.LoggerPlay)
        Assert.Equal("Logger playing...", Main.TSL_LoggerMode.Text)
        ' Position 6 is expected to show the seventh packet, Mon(0, 7, 14, 7), whose bytes 7, 14,
        ' 7 are followed by the zero padding.
        Main.TRB_Main_Logger_PlayLogger.Value = 6
        Assert.Equal(New Byte() {7, 14, 7, 0}, APL_COM.Monitor.Take(4).ToArray())
        SetupInOutTests.Raise(Main, "TSM_EndLoggerFromFile_Click")
        Assert.False(APL_COM.LoggerPlay)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub ShortRecordingIsWrittenUnderItsOwnNameWhenStopped()
        Dim port = Connected()
        ' A LogWrite count left over from an earlier recording must not stop a three-packet
        ' recording from being written.
        APL_COM.LogWrite = 10                       ' left from an earlier recording
        Dim dir = StartRecording()
        For round As Byte = 1 To 3
            EcuLinkTests.Feed(port, Mon(0, round))
            EcuLinkTests.Feed(port, Mon(28, 0))
            SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        Next
        SetupInOutTests.Raise(Main, "BTN_Main_Logger_Click")
        SetupInOutTests.Raise(Main, "TMR_Logger_Tick")
        Dim log = Directory.GetFiles(dir).Single()
        Assert.Contains(" - Total Rec ", log)
        ' Only the lines after the "Datalogger Version 1" line are records; there should be one
        ' for each of the three rounds.
        Assert.Equal(3, File.ReadAllLines(log).SkipWhile(Function(x) x <> "Datalogger Version 1").Count() - 1)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub LogOfAnotherKindIsRefused()
        Connected()
        Dim file = Path.GetTempFileName()
        ' AWD_CodeMapFile fills APL_SaveLoadFile.SaveLoad with a map file's lines. Those lines are
        ' saved here and offered to the logger as a log.
        Main.AWD_CodeMapFile()                      ' a map file
        IO.File.WriteAllLines(file, APL_SaveLoadFile.SaveLoad)
        Assert.Equal({"File not compatible !"}, TransferTests.Answering(DialogResult.OK,
            Sub() Choosing(Main.OpenFileLogger, file, Sub() SetupInOutTests.Raise(Main, "TSM_StartLoggerFromFile_Click"))))
        Assert.False(APL_COM.LoggerPlay)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SimulatorSendsTheFormValuesUntilClosed()
        Dim port = Connected()
        ' These two monitor bytes are expected to reappear in the simulator frame as 17, 3, just
        ' after the TPS value 55.
        APL_COM.Monitor(4) = 17
        APL_COM.Monitor(5) = 3
        DEF_AWD.Dialog_Simulator_LocationX = 120
        DEF_AWD.Dialog_Simulator_LocationY = 80
        SetupInOutTests.Raise(Main, "TSB_Simulator_Click")
        Dim sim = Global.ECU_Control_Tool.My.MyProject.Forms.AWD_Simulator
        ' The stored dialog location 120, 80 is on screen, so the simulator opens there.
        Assert.Equal(New Point(120, 80), sim.Location)
        sim.NUD_Testing_Map.Value = 3
        sim.HSB_Testing_TPS.Value = 55
        sim.CBX_Testing_OverTPS.Checked = True
        sim.HSB_Testing_Speed.Value = 12
        sim.HSB_Testing_Steer.Value = -4
        sim.BTN_Testing_GZero.PerformClick()
        ' For each 220 frame sent, this takes the 24 bytes that follow the instruction.
        Dim sent = Function() port.Sent.Where(Function(f) f(0) = 220).Select(Function(f) f.Skip(1).Take(24).ToArray()).ToList()
        TransferTests.RunJob(port, Sub() APL_COM.SimulatorReturn = True, Function() sent().Any())
        Assert.Equal(New Byte() {&HA, 0, 2, 2, 55, 17, 3, 0, 0, &H7C, &HB0, 4, &HB0, 4, &HB0, 4, &HB0, 4, 0, 0, 0, 0, 0, 0}, sent().Last())

        sim.CBX_Testing_OverLock.Checked = True
        sim.BTN_Testing_AllOverrideCancel.PerformClick()
        Assert.False(sim.CBX_Testing_OverLock.Checked)
        sim.Close()
        ' Closing the simulator makes one last frame, whose first byte is 0. The 50 extra loop
        ' passes below check that nothing more is sent after it.
        TransferTests.RunJob(port, Sub() APL_COM.SimulatorReturn = True, Function() sent().Count = 2)
        Assert.Equal(0, sent().Last()(0))
        For i = 1 To 50 : APL_COM.SerialPort(port) : Next
        Assert.Equal(2, sent().Count)
    End Sub

    ''' <summary>Opens the uploader dialog on a .upg file with these lines.</summary>
    Private Shared Function OpenUploader(ParamArray lines As String()) As APL_Uploader
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllLines(file, lines)
        Dim dialog As New APL_Uploader
        ' Show opens the file dialog, and the path is chosen in it, so the file is read while Show
        ' runs. That is why the file can be deleted straight after.
        Choosing(dialog.OpenFileDialog1, file, AddressOf dialog.Show)
        IO.File.Delete(file)
        Return dialog
    End Function

    ''' <summary>The ECU's boot loader: its answer to a 252 frame; the data of the pages it gets go to data.</summary>
    Private Shared Function BootAnswer(f As Byte(), data As List(Of Byte)) As Byte()
        ' 254 gets the device's identity (type 0x21, firmware 1.5, serial 42), and 2 gets a plain
        ' reply. 10 is answered with 21 and 20 with 11. For 11 and 21, the f(4) data bytes after
        ' the header go to data, and the page number is returned raised by one. Any other
        ' instruction, such as the end command 255, gets an empty answer, so nothing is fed.
        Select Case f(1)
            Case 254 : Return EcuLinkTests.Frame(252, 1, &H21, 0, 1, 5, 0, 0, 42, 0, 0, 1, 2)
            Case 2 : Return EcuLinkTests.Frame(252, 2)
            Case 10 : Return EcuLinkTests.Frame(252, 21, 0, 0)
            Case 20 : Return EcuLinkTests.Frame(252, 11, 0, 0)
            Case 11, 21
                data.AddRange(f.Skip(5).Take(f(4)))
                Return EcuLinkTests.Frame(252, f(1), f(2) + 1, f(3))
        End Select
        Return {}
    End Function

    <Fact>
    Public Sub FirmwareFileIsUploadedRowByRow()
        Dim port = Connected()
        Main.TMR_SerialPort1.Enabled = False       ' the test runs the serial loop against the port
        ' There are six rows of 16 bytes, each byte being (row * 16 + i) * 7 mod 256; for example,
        ' row 1 starts with 112. Every byte therefore differs from its neighbours, and a misplaced
        ' byte would show.
        Dim rows = Enumerable.Range(0, 6).Select(Function(r) Enumerable.Range(0, 16).Select(Function(i) CByte((r * 16 + i) * 7 And 255)).ToArray()).ToArray()
        Dim hex = rows.Select(Function(r) BitConverter.ToString(r).Replace("-", "")).ToArray()
        ' The file is laid out as: the version header, a U: line with five rows, a T: line, and
        ' then the sixth row.
        Dim up = OpenUploader({"V:00210206", "U:000600"}.Concat(hex.Take(5)).Concat({"T:000010", hex(5)}).ToArray())
        Assert.Equal("Do you really upload the device?", up.LB_Uploader_Status.Text)
        ' seen counts the sent frames already handled, so each 252 frame is answered exactly once.
        Dim data As New List(Of Byte), seen = port.Sent.Count, time = Diagnostics.Stopwatch.StartNew()
        up.OK_Button.PerformClick()
        ' The loop stops on success or after 10 seconds. The timeout lets a stalled upload fail at
        ' the assertion instead of hanging the test.
        Do Until up.LB_Uploader_Status.Text.StartsWith("Uploading sucessfull") OrElse time.ElapsedMilliseconds > 10000
            Application.DoEvents()
            Threading.Thread.Sleep(1)
            APL_COM.SerialPort(port)
            While seen < port.Sent.Count
                seen += 1
                If port.Sent(seen - 1)(0) = 252 Then EcuLinkTests.Feed(port, BootAnswer(port.Sent(seen - 1), data))
            End While
        Loop
        Main.TMR_SerialPort1.Enabled = True
        Assert.Equal("Uploading sucessfull 100% !", up.LB_Uploader_Status.Text)
        Assert.Equal(New Byte() {252, 255}, port.Sent.Last())    ' the end command alone
        ' Every row must arrive once, in order.
        Assert.Equal(rows.SelectMany(Function(r) r), data)
        up.Cancel_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub DataLineWithAnOddNumberOfDigitsIsReadAsBytes()
        Connected()
        Dim up As APL_Uploader = Nothing
        Assert.Empty(TransferTests.Answering(DialogResult.OK, Sub() up = OpenUploader("V:00210206", "ABC")))
        Assert.Equal("Do you really upload the device?", up.LB_Uploader_Status.Text)
        ' With an odd number of digits, the first digit alone forms a byte: "ABC" is read as 0A
        ' then BC.
        Assert.Equal(New Byte() {2, 2, &HA, &HBC}, {APL_COM.UploaderArrOut(0, 0), APL_COM.UploaderArrOut(0, 1), APL_COM.UploaderArrOut(0, 2), APL_COM.UploaderArrOut(0, 3)})
        up.Close()
    End Sub

    <Fact>
    Public Sub UploadOfAnOlderFirmwareIsCalledADowngrade()
        Connected()                                 ' firmware 1.5
        For Each header In {"V:00210105", "V:00210104", "V:00210009"}
            Using up = OpenUploader(header)
                Dim downgrade = up.LB_Uploader_Status.Text.StartsWith("Uploder file is downgrade")
                ' The connected firmware is 1.5, so only the header 0105, the same version, is not
                ' called a downgrade.
                Assert.Equal(header <> "V:00210105", downgrade)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub UploaderFileWithoutVersionHeaderIsRefused()
        Connected()
        Dim up As APL_Uploader = Nothing
        Assert.Equal({"Not compatible uploader file !"}, TransferTests.Answering(DialogResult.OK, Sub() up = OpenUploader("U:000600", "00112233")))
        ' After the message, the dialog has closed itself with Cancel.
        Assert.Equal(DialogResult.Cancel, up.DialogResult)
        Assert.False(up.Visible)
    End Sub

    <Fact>
    Public Sub MonitorFramesPastTheirTablesAreLeftOut()
        Dim port = EcuLinkTests.StartDisconnected()
        APL_COM.MonitorEndSeqNum = 28
        ' Byte 256 is cleared so that any write by sequence 32 would show there.
        APL_COM.Monitor(256) = 0
        EcuLinkTests.Feed(port, Mon(32, 1, 1, 1, 1, 1, 1, 1, 1))       ' Monitor holds sequences 0 to 31
        EcuLinkTests.Feed(port, Mon(31, 9, 9, 9, 9, 9, 9, 9, 9))
        Assert.Equal(0, APL_COM.Monitor(256))
        ' Sequence 31 fills bytes 31 * 8 = 248 to 255.
        Assert.Equal(9, APL_COM.Monitor(255))
        Array.Clear(APL_COM.Monitor_28, 0, 44)
        EcuLinkTests.Feed(port, Mon(28, 5, 1, 2, 3, 4, 5, 6, 7))        ' the last chunk of Monitor_28
        EcuLinkTests.Feed(port, Mon(28, 6, 8, 8, 8, 8, 8, 8, 8))        ' past its end
        ' Chunk 5 of seven bytes starts at 5 * 7 = 35 and fills bytes 35 to 41. Chunk 6 would
        ' start at 42, but it is left out, so bytes 42 and 43 stay zero.
        Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6, 7, 0, 0}, APL_COM.Monitor_28.Skip(35).ToArray())
    End Sub

End Class
