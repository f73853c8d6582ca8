' Event handlers for the main window: startup setup, closing, activation, serial-port receive, and
' the periodic main-loop timer that refreshes the UI from shared ECU state. Load reads the INI
' settings, configures the serial port, wires handlers onto the CAN and boot controls and builds
' the tab set. After that, the main-loop tick polls flags in the ACM, ATC and ADF modules to
' update the title, status strip, panel enabling, the logger button, CAN receive status and the
' boot scrollbars. Closing saves the INI file once the user confirms.
Imports ECU_Control_Tool.FUN
Imports ITR = ECU_Control_Tool.INI
Imports ATC = ECU_Control_Tool.APL_CAN
Imports AFS = ECU_Control_Tool.APL_SaveLoadFile
Imports ACM = ECU_Control_Tool.APL_COM
Imports ADF = ECU_Control_Tool.DEF_AWD
Imports System.Threading
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    Private Sub FRM_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ITR.Debug = False
        ITR.ApplicationInfo = True

        ' Two accepted device codes, indices 0 and 1.
        ReDim ACM.AcceptableDevice(1)
        ACM.AcceptableDevice(0) = &H11
        ACM.AcceptableDevice(1) = &H21

        ' ReDim (n) gives n+1 elements, so this holds 24 entries, 0 to 23.
        ReDim ACM.Simulator(23)

        ACM.GetDeviceTypeName()
        ACM.GetEcuTypeHwVer()

        AllProjectPanelHide()

        AFS.SaveLoadIniVersion = "Version 001"
        AFS.SaveLoadSetupVersion = "Version 001"
        ITR.ProjectDescription = ITR.SW_Name

        TSE_Main.ClickThrough = True
        ' Spacer widths for the main-loop tick: Plus is the designer width, used while the
        ' simulator button is visible; Minus also covers the simulator button plus 15 pixels, so
        ' the gap closes when that button is hidden.
        distanceSimulatorPlus = TSB_Distance.Width
        distanceSimulatorMinus = TSB_Distance.Width + TSB_Simulator.Width + 15


        BTN_Main_Logger.Text = "Start Record" 'LOGGER

        SSLB_Main_Firmware.Text = " "
        SSLB_Main_Firmware.BorderSides = ToolStripStatusLabelBorderSides.None

        SSLB_Main_Model.Text = " "
        SSLB_Main_Model.BorderSides = ToolStripStatusLabelBorderSides.None

        SSLB_Main_ReadWrite.Text = " "
        SSLB_Main_Monitor.BorderSides = ToolStripStatusLabelBorderSides.None

        'Creation working folder for LoggerFiles 
        If System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & ITR.ProjectName) = False Then
            ' Created under My Documents on first run; later runs find it and skip creation.
            System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & ITR.ProjectName)
        End If

        ' Must run before the baud-rate default and the port setup below, which read what the INI
        ' file loaded.
        AFS.LoadIniFile()
        ACM.ECU_TypeMem = 33
        ITR.SW_Type = 1

        If ITR.SW_Type <> 0 Then 'COMMON
            ITR.Inicialization()
        End If

        ' A zero baud rate from the INI file (e.g. first run) falls back to 57600.
        If ACM.SP1_BaudRate = 0 Then
            ACM.SP1_BaudRate = 57600
        End If

        If CBX_Tbc1_Appl1_AWD_PortConn_CheckAllPorts.Checked = False Then
            ACM.TsbPortUserSelect = True
        End If
        ACM.SetSerialPort(SerialPort1)

        TXB_Tbc1_Appl1_LoggerFilesDir_LoggerFilesDir.Text = AFS.LoggerPath 'INI Logger

        ' Main_LocationX/Y were just loaded from the INI file; activeLocation stays False until
        ' after this move, so LocationChanged events raised earlier cannot overwrite the saved
        ' position.
        MoveFormToLastOrCenter(Me, ADF.Main_LocationX, ADF.Main_LocationY)
        activeLocation = True 'Must be active after Main location change , 

        CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Location = CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Location

        DLG_InputOutput.PNL_A.Size = New Size(1650, 720)
        DLG_InputOutput.Size = New Size(350, 797)


        ' Limits shown in the speed labels when miles are selected. Math.Round rounds halves to
        ' even: with MileConvert = 2, 511/2 = 255.5 becomes 256, and 0.01/2 gives a step of 0.005.
        Dim convValueSpeed As Integer = CInt(Math.Round(511 / MileConvert, 0))
        Dim convStepSpeed As Double = Math.Round(0.01 / MileConvert, 3)

        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked Then
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Text = "Speed FL (0; " & convValueSpeed & "; " & convStepSpeed & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Text = "Speed FR (0; " & convValueSpeed & "; " & convStepSpeed & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Text = "Speed RL (0; " & convValueSpeed & "; " & convStepSpeed & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Text = "Speed RR (0; " & convValueSpeed & "; " & convStepSpeed & ") [mph]"
        Else
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Text = "Speed FL (0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Text = "Speed FR (0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Text = "Speed RL (0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Text = "Speed RR (0; 511; 0.01) [km/h]"
        End If

        CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndex = 0 '0-Firmware Work , 1-Firmware Test

        ' Every text box and check box on the receive and transmit ID pages gets the same shared
        ' handler; the handler tells them apart through the sender. Load runs once per form, so
        ' each control is wired once.
        Dim TBX_Can As TextBox
        For Each TBX_Can In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
            AddHandler TBX_Can.Leave, AddressOf TXB_Tbc1_Can1_MemReceiveMess_ID_Leave
        Next
        Dim CBX_Can As CheckBox
        For Each CBX_Can In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of CheckBox)()
            AddHandler CBX_Can.CheckedChanged, AddressOf CBX_Tbc1_Can1_MemReceiveMess_Ext_CheckedChanged
        Next
        Dim TBX_Can1 As TextBox
        For Each TBX_Can1 In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of TextBox)()
            AddHandler TBX_Can1.Leave, AddressOf TXB_Tbc1_Can1_MemTransmitMess_ID_Leave
        Next
        Dim CBX_Can1 As CheckBox
        For Each CBX_Can1 In PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of CheckBox)()
            AddHandler CBX_Can1.CheckedChanged, AddressOf CBX_Tbc1_Can1_MemTransmitMess_Ext_CheckedChanged
        Next

        'fabs 100
        CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.SelectedIndex = 1

        ' Every boot scrollbar shares HSB_Boot_ValueChanged, so it also fires when the main loop
        ' sets the bars from ECU data.
        Dim HScrollBoot As HScrollBar
        For Each HScrollBoot In PNL_Boot_HScroll.Controls.OfType(Of HScrollBar)()
            AddHandler HScrollBoot.ValueChanged, AddressOf HSB_Boot_ValueChanged
        Next
        RBN_Boot_Select_Main.Checked = True

        ' Mono's TabControl throws in Clear when it takes the focus while empty and reads its
        ' selected page; with no page selected it reads none.
        TBC_Main.SelectedIndex = -1
        ' Both branches add the same seven pages; only the checked option adds the Boot page as an
        ' eighth.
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


        ' Initialization runs again here, after the tab pages exist.
        ITR.SW_Type = 1
        ITR.Inicialization()
    End Sub


    ''' <summary>
    ''' Answering No cancels the close, so FormClosed and its INI save run only after Yes.
    ''' </summary>
    Private Sub FRM_main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim reply As DialogResult = MessageBox.Show("        End of this application?", "Question", MessageBoxButtons.YesNo)

        If reply = Windows.Forms.DialogResult.No Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each SP1_NameMem slot is reset to "COM", then filled in order with the ports present now.
    ''' Extra ports beyond the array are dropped. Example: an array of 4 with ports COM3 and COM5
    ''' becomes COM3, COM5, COM, COM. The INI save then persists this list.
    ''' </summary>
    Private Sub FRM_main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer
        For i = 0 To APL_COM.SP1_NameMem.Length - 1 Step 1
            APL_COM.SP1_NameMem(i) = "COM"
        Next
        i = 0
        For Each PortName As String In My.Computer.Ports.SerialPortNames
            If i >= APL_COM.SP1_NameMem.Length Then Exit For
            APL_COM.SP1_NameMem(i) = PortName
            i = i + 1
        Next

        AFS.SaveIniFile()
    End Sub

    ''' <summary>
    ''' Runs only when both the ID-trap dialog and this form were deactivated and at least 6
    ''' main-loop ticks have passed. The dialog is raised, and IDTrapBringToFrontMain makes the main
    ''' loop reactivate this form once the tick count passes 50. MainDeactivate is cleared on every
    ''' activation.
    ''' </summary>
    Private Sub FRM_main_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If ATC.IDTrapDeactivate = True And ATC.MainDeactivate = True Then
            If ATC.IDTrapVisibleTick > 5 Then
                If Application.OpenForms.OfType(Of Form)().Contains(Dialog_IDTrap) Then
                    Dialog_IDTrap.BringToFront()
                    ATC.IDTrapDeactivate = False
                    ATC.IDTrapBringToFrontMain = True
                End If
            End If
        End If
        ATC.MainDeactivate = False
    End Sub

    ''' <summary>
    ''' Read by the Activated handler to tell a return from another window.
    ''' </summary>
    Private Sub FRM_main_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ATC.MainDeactivate = True
    End Sub

    ''' <summary>
    ''' Records the position in ADF for the INI save, but only after Load has placed the form.
    ''' </summary>
    Private Sub FRM_main_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        If activeLocation = True Then
            ADF.Main_LocationX = Me.Location.X
            ADF.Main_LocationY = Me.Location.Y
        End If
    End Sub

    Private Sub TMR_SerialPort1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SerialPort1.Tick
        ' Mono never raises SerialPort.DataReceived, so there the received bytes are taken here.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then SerialPort1_DataReceived(SerialPort1, Nothing)
        ' Called on every tick on all runtimes, after any polled receive.
        ACM.SerialPort(SerialPort1)
    End Sub


    ''' <summary>
    ''' On .NET, DataReceived runs on a worker thread, so each debug line is shown through Me.Invoke
    ''' on the UI thread. Invoke waits for the UI call to finish, so RxD_Index still holds the right
    ''' value when the invoked handler reads it. The count is reset only after all buffered entries
    ''' are shown.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim index As Integer

        ACM.DataReceive(SerialPort1)

        If ACM.RxD_Debug Then
            For index = 0 To ACM.RxD_Cnt - 1 Step 1
                ACM.RxD_Index = index
                Me.Invoke(New EventHandler(AddressOf SerialPort1_DataReceived_Invoke))
            Next
            ACM.RxD_Cnt = 0
        End If
    End Sub

    ''' <summary>
    ''' Periodic UI refresh driven by the shared ECU state. No state is kept on the form apart from
    ''' the SplashTime, canTimeoutDelay and MeNameReady fields.
    ''' </summary>
    Private Sub TMR_MainLoop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_MainLoop.Tick
        ' One-shot: IniStart is cleared before SW_TypeSet, so the type setup runs on one tick
        ' only, and IniFinished is then raised.
        If ACM.IniStart Then
            ACM.IniStart = False
            ACM.SW_TypeSet()
            ACM.IniFinished = True
        End If

        Label3.Text = ADF.Pointer1
        Label4.Text = ADF.Pointer2
        Label5.Text = ADF.Pointer3
        Label6.Text = ADF.Pointer4

        ' SplashTime counts up to 51 and then stays there.
        If SplashTime < 50 Then
            SplashTime = SplashTime + 1
        ElseIf SplashTime = 50 Then
            SplashTime = SplashTime + 1
        End If

        ' The title shows the ECU name only when a connected, accepted ECU has MeNameReady set. A
        ' nonzero ECU_FirmwareTest adds the testing version. When disconnected, MeNameReady is
        ' cleared, so the name must be marked ready again after the next connection.
        If ACM.ECU_Type <> 0 And ACM.ECU_Type = ACM.DeviceTypeAccept Then
            If ACM.ECU_FirmwareTest = 0 Then
                If MeNameReady = True Then
                    Me.Text = ITR.SW_Name & "  " & ITR.ECU_Name
                Else
                    Me.Text = ITR.SW_Name & "  /////  Version " + My.Application.Info.Version.ToString
                End If
            Else
                If MeNameReady = True Then
                    Me.Text = ITR.SW_Name & "  " & ITR.ECU_Name & "  /////  Version " + My.Application.Info.Version.ToString & "  /////  ECU Testing Version: " & ACM.ECU_FirmwareTest.ToString & "  /////"
                Else
                    Me.Text = ITR.SW_Name & "  /////  Version " + My.Application.Info.Version.ToString & "  /////  ECU Testing Version: " & ACM.ECU_FirmwareTest.ToString & "  /////"
                End If
            End If
        Else
            MeNameReady = False
            If ITR.SW_Type <> 0 Then
                Me.Text = ITR.SW_Name & "  /////  Version " + My.Application.Info.Version.ToString
            Else
                Me.Text = ITR.ProjectName & "  /////  Version " + My.Application.Info.Version.ToString
            End If
        End If

        If TSB_Simulator.Visible = True Then
            TSB_Distance.Width = distanceSimulatorPlus
        Else
            TSB_Distance.Width = distanceSimulatorMinus
        End If

        If ACM.ECU_Type = ACM.DeviceTypeAccept And ACM.ECU_Type <> 0 Then
            ECU_ViewConnected()
            ' While the uploader is active, the read/write status is replaced with "Waiting..."
            ' and 0 % on each tick.
            If ACM.UploaderActive = True Then
                ACM.WR_StatusLB = "  Waiting... "
                ACM.WR_StatusPB = 0
            End If
            SSLB_Main_ReadWrite.Text = ACM.WR_StatusLB
            SSPB_Main_ReadWrite.Value = ACM.WR_StatusPB
            SSPB_Main_ReadWrite.ForeColor = ACM.ColorPBRW

            'Warning !!!! Here is selected not Firmware Working, but existing (you can test real existing Ecu)
            ' so View must be Enabled or Disabled according to comm. status.

            Select Case ITR.SW_Type

                Case 1 To 49  'APLICATION AWD
                    If ACM.ReadingProcess = True Or ACM.WR_Process = True Then
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Enabled = False
                    Else
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Enabled = True
                    End If
                    ' The combo index is 0-based and ActiveMap is 1-based: SelectedIndex 0 matches
                    ' ActiveMap 1. Any other pairing shows both warning labels.
                    If (CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex + 1) <> ADF.ActiveMap Then ' ADF.ActiveMap
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Visible = True
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Visible = True
                    Else
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Visible = False
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Visible = False
                    End If

                    If ACM.ECU_Type = 0 Then 'Not tested YET
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War1.Visible = False
                        LBL_Awd_Tbc1_Maps_MemoryAwd_War2.Visible = False
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Visible = False
                    Else
                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Visible = True
                    End If

            End Select
        Else
            ' Reapplied on every tick while no accepted ECU is present.
            ECU_ViewDisconnected()
        End If

        '///BLOKOVANÍ POLOÍEK 
        If ACM.ECU_Type <> 0 And ACM.ReadingProcess = True Or ACM.WR_Process = True Or ACM.WriteToFlashProcess = True Then
            PNL_Map_AWD.Enabled = False
            PNL_Setup.Enabled = False
            PNL_Tbc1_Input1_AWD.Enabled = False
            PNL_Can.Enabled = False
            ITR.ReadWritePublicDelay = 0
        Else
            ITR.ReadWritePublicDelay = ITR.ReadWritePublicDelay + 1
            If ITR.ReadWritePublicDelay > 30 Then
                ITR.ReadWritePublicDelay = 30
                PNL_Map_AWD.Enabled = True
                PNL_Setup.Enabled = True
                PNL_Tbc1_Input1_AWD.Enabled = True
                PNL_Can.Enabled = True
            End If
        End If

        '-----------------------------------
        '   Setting LoggerST + Showing "ECU Disconnected" + Reset MonitorArrays
        '----------------------------------

        If ACM.LoggerPlay = False And ACM.ReadingProcess = False And ACM.WR_Process = False And ACM.ECU_Type <> 0 Then
            If ACM.UpdateShow = True Then
                BTN_Main_Logger.Enabled = False
            Else
                Select Case ITR.SW_Type

                    Case 1 To 49  'APLICATION AWD
                        If (CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex + 1) = ADF.ActiveMap Then
                            BTN_Main_Logger.Enabled = True
                        Else
                            BTN_Main_Logger.Enabled = False
                        End If
                    Case 50
                        BTN_Main_Logger.Enabled = True
                End Select
            End If
        Else
            BTN_Main_Logger.Enabled = False
        End If

        ' Capped at 100 below. The Activated handler needs more than 5 ticks, and the
        ' bring-to-front step needs more than 50.
        ATC.IDTrapVisibleTick = ATC.IDTrapVisibleTick + 1

        If (ATC.IDTrapBringToFrontMain = True Or ATC.IDTrapBringToFrontCanSetup = True) Then

            ' Both flags are cleared after one activation. If both are set, only the main form is
            ' activated.
            If ATC.IDTrapVisibleTick > 50 Then
                If ATC.IDTrapBringToFrontMain Then
                    Me.Activate()
                ElseIf ATC.IDTrapBringToFrontCanSetup Then
                    DLG_InputOutput.Activate()
                End If
                ATC.IDTrapBringToFrontMain = False
                ATC.IDTrapBringToFrontCanSetup = False
            End If
        End If

        If ATC.IDTrapVisibleTick > 100 Then
            ATC.IDTrapVisibleTick = 100
        End If

        ' Receive status is refreshed only while the CAN tab is shown. focusClass becomes True
        ' only after 30 consecutive idle ticks, and any reading, writing, flashing or ID-trap run
        ' resets the count.
        If TBC_Main.SelectedTab Is TBP_Main_Can Then
            Dim focusClass As Boolean = False

            Dim ID_32bit As Integer
            ' Base index 432. Each text box adds its TabIndex, so a box with TabIndex 3 is passed
            ' index 435 together with ACM.Monitor.
            ID_32bit = 288 + 144

            If ACM.ReadingProcess = False And ACM.WR_Process = False And ATC.IDTrapRunning = False And ACM.WriteToFlashProcess = False Then
                If canTimeoutDelay >= 30 Then
                    canTimeoutDelay = 30
                    focusClass = True
                Else
                    canTimeoutDelay = canTimeoutDelay + 1
                End If
            Else
                canTimeoutDelay = 0
            End If

            Label10.Text = canTimeoutDelay

            Dim TBX_Can As TextBox
            Dim CBX_Can As CheckBox
            For Each TBX_Can In PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
                ' The extended flag comes from the check box whose TabIndex equals the text box's
                ' TabIndex.
                Dim isExt As Boolean

                For Each CBX_Can In PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of CheckBox)()
                    If CBX_Can.TabIndex = TBX_Can.TabIndex Then
                        isExt = CBX_Can.CheckState
                    End If

                Next
                ATC.ReceiveMessageStatus(ACM.Monitor, ID_32bit + TBX_Can.TabIndex, TBX_Can, isExt, focusClass)
            Next

            If ACM.ECU_Type = 0 Then
                BTN_Tbc1_Can1_Can1_IDT.Enabled = False
                BTN_Tbc1_Can1_Can2_IDT.Enabled = False
                BTN_Tbc1_Can1_Can3_IDT.Enabled = False
                BTN_Tbc1_Can1_Can4_IDT.Enabled = False
            Else
                BTN_Tbc1_Can1_Can1_IDT.Enabled = True
                BTN_Tbc1_Can1_Can2_IDT.Enabled = True
                BTN_Tbc1_Can1_Can3_IDT.Enabled = True
                BTN_Tbc1_Can1_Can4_IDT.Enabled = True
            End If

        End If

        If ACM.LoggerPlay = False And ACM.ReadingProcess = False And ACM.WR_Process = False And ACM.ECU_Type <> 0 Then
            ' MonitorBootRead counts down one per idle tick. When it reaches 0, the 24 MonitorBoot
            ' values are copied into the scrollbars with TabIndex 0 to 23. Each value must lie
            ' within its bar's Minimum..Maximum, or setting Value throws. The panel is then
            ' enabled and MonitorToEcuRefresh is set to 90.
            If ACM.MonitorBootRead > 0 Then

                ACM.MonitorBootRead = ACM.MonitorBootRead - 1
                If ACM.MonitorBootRead = 0 Then
                    For ind As Integer = 0 To 23
                        Dim HScrollBoot As HScrollBar
                        For Each HScrollBoot In PNL_Boot_HScroll.Controls.OfType(Of HScrollBar)()
                            If HScrollBoot.TabIndex = ind Then
                                HScrollBoot.Value = ACM.MonitorBoot(ind)
                            End If
                        Next
                    Next
                    PNL_Boot.Enabled = True
                    ACM.MonitorToEcuRefresh = 90
                End If
            End If

        Else
            ' While not idle and connected, the boot panel stays disabled and BootReloadStart is
            ' called again on each tick.
            PNL_Boot.Enabled = False
            BootReloadStart()
        End If
    End Sub

    ''' <summary>
    ''' Puts the UI in the disconnected state: file actions are available, ECU
    ''' read/verify/program/clear are not, and the simulator window is closed. The status strip
    ''' shows a red "ECU disconnected" with the open file name. Every Monitor value is zeroed and
    ''' MonitorFromEcuRefresh is raised, so no stale ECU readings are displayed. The main loop calls
    ''' this on every tick without an accepted ECU, so it must stay cheap and repeatable.
    ''' </summary>
    Sub ECU_ViewDisconnected()

        TSB_Open.Enabled = True
        TSB_Save.Enabled = True
        TSB_New.Enabled = True
        TSB_Read.Enabled = False
        TSB_Verify.Enabled = False
        TSB_Program.Enabled = False
        TSB_Clear.Enabled = False
        TSB_Port.Enabled = True
        TSB_Simulator.Enabled = True

        TSL_LoggerMode.Visible = False

        If AWD_Simulator.Visible = True Then
            AWD_Simulator.Close()
        End If
        TSB_Simulator.Enabled = False

        SSLB_Main_Monitor.Text = " "
        SSLB_Main_Monitor.BorderSides = ToolStripStatusLabelBorderSides.None


        SSLB_Main_Reserve.Width = 610
        SSLB_Main_Reserve.Text = OpenFilename

        SSLB_Main_ReadWrite.Visible = False
        SSLB_Main_ReadWrite.BorderSides = ToolStripStatusLabelBorderSides.None
        ACM.WR_StatusLB = " "

        SSPB_Main_ReadWrite.Visible = False
        ACM.WR_StatusPB = 0

        SSLB_Main_Firmware.Visible = False
        SSLB_Main_Firmware.BorderSides = ToolStripStatusLabelBorderSides.None

        SSLB_Main_Model.Visible = False
        SSLB_Main_Model.BorderSides = ToolStripStatusLabelBorderSides.None

        SSLB_Main_ECU.BackColor = Color.Red
        SSLB_Main_ECU.Text = "ECU disconnected"
        SSLB_Main_ECU.Visible = True

        Dim i As Integer

        For i = 0 To ACM.Monitor.Length - 1 Step 1
            ACM.Monitor(i) = 0
        Next
        ACM.MonitorFromEcuRefresh = True
    End Sub

End Class
