' Drives the main form's toolbar, status strip and global keyboard shortcuts for the ECU tool.
' ECU_ViewConnected and StripLoggger rebuild the toolbar and status labels for two modes: live
' connection or playback of a recorded log. Toolbar clicks and the F3 to F7 keys both go to the
' shared Open, Save, Read, Verify and Program routines. Starting log playback stops TMR_MainLoop
' and starts TMR_LoggerPlay, and ending playback reverses this, so these two handlers must stay
' paired. On the map tab, ProcessCmdKey turns arrow and digit keys into cell selection and numeric
' entry through shared form fields.
Imports System.IO
Imports System.Drawing


Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Refreshes the connected-mode view on every call from the current flags, so it can be called
    ''' repeatedly. New is enabled only while the map tab is selected. Read, Verify, Program and
    ''' Clear are disabled while APL_COM reports a read or write in progress.
    ''' </summary>
    Public Sub ECU_ViewConnected() '   This SUB used for viev main form include: Tesk buton, ECU Info, Memory menu, Transfer menu

        TSB_Open.Enabled = True
        TSB_Save.Enabled = True

        If TBP_Main_Map Is TBC_Main.SelectedTab Then
            TSB_New.Enabled = True
        Else
            TSB_New.Enabled = False
        End If

        If APL_COM.ReadingProcess Or APL_COM.WR_Process Then

            TSB_Read.Enabled = False
            TSB_Verify.Enabled = False
            TSB_Program.Enabled = False
            TSB_Clear.Enabled = False

        Else

            TSB_Read.Enabled = True
            TSB_Verify.Enabled = True
            TSB_Program.Enabled = True
            TSB_Clear.Enabled = True

        End If

        TSB_Port.Enabled = True
        EcuTypeShowHide()
        EcuSimulatorShowHide()

        ' If the Show Simulator option is unchecked, an open simulator window is closed first, so
        ' the Visible test below sees the updated state and re-enables the toolbar button.
        If CBX_Tbc1_Appl1_Show_Simulator.Checked = False Then
            If AWD_Simulator.Visible Then
                AWD_Simulator.Close()
            End If
        End If

        If AWD_Simulator.Visible Then
            TSB_Simulator.Enabled = False
        Else
            TSB_Simulator.Enabled = True
        End If

        ' The ID-trap check runs after the logger check, so when both are active the label shows
        ' the ID-trap text.
        If APL_COM.LogActive = True Then
            TSL_LoggerMode.Visible = True
            TSL_LoggerMode.Text = "Logger Recording ..."
        Else
            TSL_LoggerMode.Visible = False
        End If

        If APL_CAN.IDTrapRunning = True Then
            TSL_LoggerMode.Visible = True
            TSL_LoggerMode.Text = "ID Trap Running !!!"
        End If

        ' Any exception in the status-strip update is caught and discarded, so labels set before
        ' the failing line keep their new values and later ones keep their old values.
        Try
            SSLB_Main_ECU.BackColor = Color.Lime
            SSLB_Main_ECU.Text = "ECU on " & APL_COM.SP1_Name
            SSLB_Main_ECU.Visible = True

            ' Type 17 shows the type name plus a 7-digit zero-padded serial and no hardware
            ' version; other types insert ECU_TypeVer and pad the serial to 4 digits. For serial
            ' 42 this gives "0000042" or "0042". LoggerFileName gets the same text without the
            ' "Model: " prefix.
            If APL_COM.ECU_Type = 17 Then
                SSLB_Main_Model.Text = "Model: " & APL_COM.DeviceTypeName(APL_COM.ECU_Type) & APL_COM.ECU_Serial.ToString("D7")
                LoggerFileName = APL_COM.DeviceTypeName(APL_COM.ECU_Type) & APL_COM.ECU_Serial.ToString("D7")
            Else
                SSLB_Main_Model.Text = "Model: " & APL_COM.DeviceTypeName(APL_COM.ECU_Type) & APL_COM.ECU_TypeVer(APL_COM.ECU_HwVersion) & APL_COM.ECU_Serial.ToString("D4")
                LoggerFileName = APL_COM.DeviceTypeName(APL_COM.ECU_Type) & APL_COM.ECU_TypeVer(APL_COM.ECU_HwVersion) & APL_COM.ECU_Serial.ToString("D4")
            End If
            SSLB_Main_Model.BorderSides = ToolStripStatusLabelBorderSides.Right
            SSLB_Main_Model.Visible = True
            SSLB_Main_Firmware.Text = "Firmware: " & APL_COM.ECU_FirmwareRow & "." & APL_COM.ECU_FirmwareVer
            SSLB_Main_Firmware.BorderSides = ToolStripStatusLabelBorderSides.Right
            SSLB_Main_Firmware.Visible = True
            SSPB_Main_ReadWrite.Visible = True
            SSLB_Main_ReadWrite.BorderSides = ToolStripStatusLabelBorderSides.Right
            SSLB_Main_ReadWrite.Visible = True
            ' In connected mode the reserve label is 392 wide; StripLoggger widens it to 678
            ' because it hides the ECU label.
            SSLB_Main_Reserve.Width = 392

            ' A pending firmware update replaces the open file name with a bold red warning;
            ' otherwise the label shows OpenFilename in regular black.
            If APL_COM.UpdateShow = True Then
                SSLB_Main_Reserve.Text = "This ECU need upload firmware!!!"
                SSLB_Main_Reserve.ForeColor = Color.Red
                SSLB_Main_Reserve.Font = New Font(SSLB_Main_Reserve.Font, FontStyle.Bold)
            Else
                SSLB_Main_Reserve.Text = OpenFilename
                SSLB_Main_Reserve.ForeColor = Color.Black
                SSLB_Main_Reserve.Font = New Font(SSLB_Main_Reserve.Font, FontStyle.Regular)
            End If

            SSLB_Main_Monitor.BorderSides = ToolStripStatusLabelBorderSides.Left

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Switches the toolbar and status strip to log playback mode: it disables every file, ECU and
    ''' port action and enables only the end-playback menu item. It reads OpenFileLogger.FileName
    ''' and LogFile_RW, so the log must already be loaded.
    ''' </summary>
    Public Sub StripLoggger()

        TSB_Open.Enabled = False
        TSB_Save.Enabled = False
        TSB_New.Enabled = False
        TSB_Read.Enabled = False
        TSB_Verify.Enabled = False
        TSB_Program.Enabled = False
        TSB_Clear.Enabled = False
        TSM_EndLoggerFromFile.Enabled = True
        TSB_Port.Enabled = False
        TSB_Type.Enabled = False
        TSB_Simulator.Enabled = False

        ' A running simulator window is closed because its button stays disabled during playback.
        If AWD_Simulator.Visible = True Then
            AWD_Simulator.Close()
        End If

        TSL_LoggerMode.Text = "Logger playing..."
        TSL_LoggerMode.ForeColor = Color.Blue
        TSL_LoggerMode.Visible = True
        Dim logerfileinfo As New FileInfo(OpenFileLogger.FileName)
        SSLB_Main_ECU.Visible = False
        SSLB_Main_ECU.BorderSides = ToolStripStatusLabelBorderSides.None
        SSLB_Main_Model.Text = LogFile_RW(257)
        SSLB_Main_Model.BorderSides = ToolStripStatusLabelBorderSides.Right
        SSLB_Main_Model.Visible = True
        SSLB_Main_Firmware.Text = LogFile_RW(258)
        SSLB_Main_Firmware.BorderSides = ToolStripStatusLabelBorderSides.Right
        SSLB_Main_Firmware.Visible = True
        SSLB_Main_Reserve.Width = 678
        SSLB_Main_Reserve.Text = "File: " & logerfileinfo.Name
        SSLB_Main_Reserve.ForeColor = Color.Black
        SSLB_Main_Reserve.Font = New Font(SSLB_Main_Reserve.Font, FontStyle.Bold)
        SSLB_Main_Monitor.BorderSides = ToolStripStatusLabelBorderSides.Left
        SSLB_Main_Monitor.ForeColor = Color.Blue

    End Sub

    ''' <summary>
    ''' Handles form-wide shortcuts before the focused control sees the key. The function keys act
    ''' and then still pass the key to the base class. On the map tab, arrow keys are consumed by
    ''' returning True, and digit keys change EditNumCell and then fall through to the base class.
    ''' </summary>
    Protected Overloads Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
            ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' keyData includes modifier bits, so Alt+X matches only that exact combination, and a
        ' plain F3 does not match if Shift is held.
        Select Case (keyData)     '   Global function key for changes maps
            Case Keys.Alt Or Keys.X
                ' Mono's Application.Exit skips FormClosed, where the settings are saved; Close raises it.
                If Type.GetType("Mono.Runtime") IsNot Nothing Then Close() Else Application.Exit()

            Case Keys.F3
                Open()

            Case Keys.F4
                Save()

            Case Keys.F5
                Read()

            Case Keys.F6
                Verify()

            Case Keys.F7
                Program()

            Case Else

        End Select

        ' Map editing keys apply only when the map-select combo box does not have focus, the map
        ' tab is shown and no map user name is being typed. 256 and 260 are the Windows key-down
        ' and system-key-down message codes, so key-up messages are ignored.
        If CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Name <> ActiveControl.Name Then
            If TBC_Main.SelectedTab Is TBP_Main_Map Then
                If MapUserNameEnter = False Then
                    If msg.Msg = 256 Or msg.Msg = 260 Then
                        Select Case (keyData)     '   Global function key for changes maps
                            ' Each arrow case sets its direction flag and ArrowPress, requests a
                            ' repaint through paintAwdTable, and lets AWD_SelectCells act on those
                            ' flags. Returning True stops the base class from moving focus with
                            ' the arrow key.
                            Case Keys.Up
                                ArrowPress = True
                                ArrowUp = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Right
                                ArrowPress = True
                                ArrowRight = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Down
                                ArrowPress = True
                                ArrowDown = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Left
                                ArrowPress = True
                                ArrowLeft = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            ' The Shift variants also set ShiftPress before calling
                            ' AWD_SelectCells. Because keyData carries the modifier, a plain Up
                            ' never matches these cases.
                            Case Keys.Shift Or Keys.Up
                                ArrowPress = True
                                ArrowUp = True
                                ShiftPress = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Shift Or Keys.Right
                                ArrowPress = True
                                ArrowRight = True
                                ShiftPress = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Shift Or Keys.Down
                                ArrowPress = True
                                ArrowDown = True
                                ShiftPress = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            Case Keys.Shift Or Keys.Left
                                ArrowPress = True
                                ArrowLeft = True
                                ShiftPress = True
                                paintAwdTable = True
                                AWD_SelectCells()
                                Return True

                            ' Digits build the cell value in decimal, one key at a time. With
                            ' EditNumCell at 12, pressing 3 gives 12*10+3 = 123.
                            ' AWD_EditNumCellLimit is called after every change.
                            Case Keys.D0
                                EditNumCell = EditNumCell * 10
                                AWD_EditNumCellLimit()
                            Case Keys.D1
                                EditNumCell = ((EditNumCell * 10) + 1)
                                AWD_EditNumCellLimit()
                            Case Keys.D2
                                EditNumCell = ((EditNumCell * 10) + 2)
                                AWD_EditNumCellLimit()
                            Case Keys.D3
                                EditNumCell = ((EditNumCell * 10) + 3)
                                AWD_EditNumCellLimit()
                            Case Keys.D4
                                EditNumCell = ((EditNumCell * 10) + 4)
                                AWD_EditNumCellLimit()
                            Case Keys.D5
                                EditNumCell = ((EditNumCell * 10) + 5)
                                AWD_EditNumCellLimit()
                            Case Keys.D6
                                EditNumCell = ((EditNumCell * 10) + 6)
                                AWD_EditNumCellLimit()
                            Case Keys.D7
                                EditNumCell = ((EditNumCell * 10) + 7)
                                AWD_EditNumCellLimit()
                            Case Keys.D8
                                EditNumCell = ((EditNumCell * 10) + 8)
                                AWD_EditNumCellLimit()
                            Case Keys.D9
                                EditNumCell = ((EditNumCell * 10) + 9)
                                AWD_EditNumCellLimit()
                            ' The minus key flips the sign of the value typed so far, so 123
                            ' becomes -123, and pressing it again gives 123.
                            Case Keys.OemMinus
                                EditNumCell = EditNumCell * -1
                                AWD_EditNumCellLimit()

                            ' The numeric keypad mirrors the top-row digits and minus exactly.
                            Case Keys.NumPad0
                                EditNumCell = EditNumCell * 10
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad1
                                EditNumCell = ((EditNumCell * 10) + 1)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad2
                                EditNumCell = ((EditNumCell * 10) + 2)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad3
                                EditNumCell = ((EditNumCell * 10) + 3)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad4
                                EditNumCell = ((EditNumCell * 10) + 4)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad5
                                EditNumCell = ((EditNumCell * 10) + 5)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad6
                                EditNumCell = ((EditNumCell * 10) + 6)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad7
                                EditNumCell = ((EditNumCell * 10) + 7)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad8
                                EditNumCell = ((EditNumCell * 10) + 8)
                                AWD_EditNumCellLimit()
                            Case Keys.NumPad9
                                EditNumCell = ((EditNumCell * 10) + 9)
                                AWD_EditNumCellLimit()
                            Case Keys.Subtract
                                EditNumCell = EditNumCell * -1
                                AWD_EditNumCellLimit()
                            Case Else
                        End Select
                    End If
                End If
            End If
        End If

        ' Keys not consumed above, including the function keys and digits, still reach the
        ' standard processing.
        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

    Private Sub TSB_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Exit.Click

        ' Mono's Application.Exit skips FormClosed, where the settings are saved; Close raises it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Close() Else Application.Exit()

    End Sub

    Private Sub TSB_Open_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Open.Click

        Open()

    End Sub

    Private Sub TSB_Save_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Save.Click

        Save()

    End Sub

    ''' <summary>
    ''' After the user confirms, only software types 1 to 49 reset the AWD map. The map tables are
    ''' reloaded from the new defaults, and the whole map is copied into APL_COM.WriteMCU_A, so that
    ''' buffer must be at least as long as DEF_AWD.AwdMap. Type 50 does nothing.
    ''' </summary>
    Private Sub TSB_New_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_New.Click

        Dim DiaRes As DialogResult
        DiaRes = MessageBox.Show("Create a new map ?", "Question", MessageBoxButtons.YesNo)
        If DiaRes = Windows.Forms.DialogResult.Yes Then

            Select Case (INI.SW_Type)
                Case 1 To 49

                    DEF_AWD.NewAwdMap()
                    AWD_LoadTables()
                    Array.Copy(DEF_AWD.AwdMap, APL_COM.WriteMCU_A, DEF_AWD.AwdMap.Length)

                Case 50

            End Select
        End If

    End Sub

    Private Sub TSB_Read_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Read.Click

        Read()

    End Sub

    Private Sub TSB_Verify_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Verify.Click

        Verify()

    End Sub

    Private Sub TSB_Program_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Program.Click

        Program()

    End Sub

    Private Sub TSB_Clear_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Clear.Click

    End Sub

    ''' <summary>
    ''' SimulatorLoad is set before Show so the flag is already true when the simulator window
    ''' starts loading.
    ''' </summary>
    Private Sub TSB_Simulator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Simulator.Click

        SimulatorLoad = True

        AWD_Simulator.Show()

    End Sub

    Private Sub TSB_Logger_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Logger.ButtonClick

        TSB_Logger.ShowDropDown()

    End Sub

    Private Sub TSB_Port_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Port.ButtonClick

        TSB_Port.ShowDropDown()

    End Sub

    Private Sub TSM_StartLoggerFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM_StartLoggerFromFile.Click

        With OpenFileLogger
            .DefaultExt = "log"
            .Filter = "Log files (*.log)|*.log|All Files (*.*)|*.*"
            .FilterIndex = 1
            .InitialDirectory = LoggerPath
        End With

        If OpenFileLogger.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                ' SaveLoad is assigned the same array reference as LogFile_RW, so
                ' AWD_DecodeMapFile decodes the map section straight from the log lines.
                LogFile_RW = IO.File.ReadAllLines(OpenFileLogger.FileName) ' READ LOGGER FILE ARRAY
                SaveLoad = LogFile_RW
                AWD_DecodeMapFile()

                ' If map decoding or logger decoding fails, the handler exits without entering
                ' playback mode, but LogFile_RW and SaveLoad already hold the new file's lines.
                If DEF_AWD.MapReadFault Then
                    Exit Sub
                End If
                LoggerDecoder()

                If LoggerDecoderFault Then
                    Exit Sub
                End If

                LoggerPlay = True

                ' The live polling timer is stopped before the playback timer starts, so the two
                ' loops never run together; TSM_EndLoggerFromFile_Click restores this order.
                TMR_MainLoop.Enabled = False

                MonitorActive = False

                LoggerMove = False

                TMR_LoggerPlay.Enabled = True

                ' The track bar covers the lines after the header. For a 300-line file the maximum
                ' is 300-1-265 = 34, giving packet positions 0 to 34.
                TRB_Main_Logger_PlayLogger.Maximum = LogFile_RW.Length - 1 - 265

                TRB_Main_Logger_PlayLogger.Value = 0

                TRB_Main_Logger_PlayLogger.Enabled = True

                TRB_Main_Logger_PlayLogger.BackColor = Color.DarkGray

                ' This second BackColor assignment overrides the DarkGray set just before it.
                TRB_Main_Logger_PlayLogger.BackColor = Color.FromArgb(0, 192, 192)

                LBL_Main_Logger_Paket.Text = "Paket: " & TRB_Main_Logger_PlayLogger.Value

                LBL_Main_Logger_Paket.Visible = True

                ' Index 2 is the default playback speed entry of the play-time combo box.
                CMB_Main_Logger_PlayTime.SelectedIndex = 2

                CMB_Main_Logger_PlayTime.Visible = True

                BTN_Main_Logger.Text = "Play Logger"

                BTN_Main_Logger.ForeColor = Color.Blue

                BTN_Main_Logger.Enabled = True

                ' ECU_ViewDisconnected runs first and StripLoggger second, so the playback layout
                ' overrides whatever the disconnected view sets.
                ECU_ViewDisconnected()

                StripLoggger()

                NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Value = CDec(LogFile_RW(259))

                NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Value = CDec(LogFile_RW(260))

                CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Checked = CBool(LogFile_RW(261))

                NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Value = CDec(LogFile_RW(262))

                CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.SelectedIndex = CInt(LogFile_RW(263))

                If logerType = 2 Then
                    NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Value = CDec(LogFile_RW(264))

                    NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Value = CDec(LogFile_RW(265))

                    CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Checked = CBool(LogFile_RW(266))

                Else
                    NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Value = CDec(0)

                    NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Value = CDec(0)

                    CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Checked = CBool(0)

                End If

                Select Case (INI.SW_Type)
                    Case 1 To 49

                        ' For AWD software types, editing is locked, the first packet is drawn at
                        ' the track bar's current position 0, and the map selector is set from the
                        ' first byte of the decoded map.
                        AWD_DeactiveAll()

                        AWD_DisableTables()

                        AWD_DisableSetup()

                        PlayLogger(TRB_Main_Logger_PlayLogger.Value)

                        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = DEF_AWD.AwdMap(0)

                    Case 50

                End Select

            Catch
                MsgBox("Open file error.")

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Leaves playback mode: it stops the playback timer, resets and hides the playback controls,
    ''' and turns the logger button back into a disabled Start Record button. For AWD types it
    ''' re-enables editing and loads a fresh default map into WriteMCU_A in the same way as the New
    ''' button. The main polling timer is restarted only after this reset.
    ''' </summary>
    Private Sub TSM_EndLoggerFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM_EndLoggerFromFile.Click

        LoggerPlay = False

        TSM_EndLoggerFromFile.Enabled = False

        TMR_LoggerPlay.Enabled = False

        LoggerMove = False

        TRB_Main_Logger_PlayLogger.Value = 0

        TRB_Main_Logger_PlayLogger.BackColor = SystemColors.Control

        TRB_Main_Logger_PlayLogger.Enabled = False

        LBL_Main_Logger_Paket.Visible = False

        CMB_Main_Logger_PlayTime.Visible = False

        BTN_Main_Logger.Text = "Start Record"

        BTN_Main_Logger.ForeColor = Color.Red

        BTN_Main_Logger.Enabled = False

        ECU_ViewDisconnected()

        ' MonitorPaket is reset so the next monitoring session counts packets from zero.
        MonitorPaket = 0

        Select Case (INI.SW_Type)
            Case 1 To 49

                AWD_EnableTables()
                AWD_EnableSetup()
                DEF_AWD.NewAwdMap()
                AWD_LoadTables()
                Array.Copy(DEF_AWD.AwdMap, APL_COM.WriteMCU_A, DEF_AWD.AwdMap.Length)

            Case 50

        End Select

        TMR_MainLoop.Enabled = True
        Instruction_200_T()

    End Sub

    Private Sub TSM_ShowGraphs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM_ShowGraphs.Click

    End Sub

    ''' <summary>
    ''' Rebuilds the port list each time the drop-down opens, so ports added or removed since the
    ''' last opening appear. The entry matching the current SP1_Name is checked.
    ''' </summary>
    Private Sub TSB_Port_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Port.DropDownOpened

        Dim i As Integer
        TSB_Port.DropDownItems.Clear()
        For Each sComPort As String In My.Computer.Ports.SerialPortNames
            TSB_Port.DropDownItems.Add(sComPort)
        Next

        ' i counts the listed ports and decides which padding entries are added below.
        i = 0
        For Each com_menu_point As ToolStripMenuItem In TSB_Port.DropDownItems
            If (String.Format("{0}", com_menu_point.Text) = SP1_Name) Then
                com_menu_point.CheckState = CheckState.Checked
            End If
            i = i + 1
        Next

        ' With no ports, the list ends with a single "No COM available" entry: the blank at index
        ' 1 is added and then removed again. With one port, the blank added at index 1 is the item
        ' removed, leaving the single port entry.
        If i < 1 Then
            TSB_Port.DropDownItems.Add("No COM available")
            TSB_Port.DropDownItems.Add(" ")
            TSB_Port.DropDownItems.RemoveAt(1)
        ElseIf i < 2 Then
            TSB_Port.DropDownItems.Add(" ")
            TSB_Port.DropDownItems.RemoveAt(1)
        End If

    End Sub

    ''' <summary>
    ''' Selecting a port stores its name, marks the choice as made by the user and passes
    ''' SerialPort1 to APL_COM.SetSerialPort. The placeholder text is ignored.
    ''' </summary>
    Private Sub TSB_Port_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSB_Port.DropDownItemClicked

        If e.ClickedItem.Text <> "No COM available" Then

            SP1_Name = (String.Format("{0}", (e.ClickedItem.Text)))

            TsbPortUserSelect = True

            APL_COM.SetSerialPort(SerialPort1)

        End If

    End Sub

    ''' <summary>
    ''' Each time the Type menu opens, the three ECU family submenus are cleared and refilled from
    ''' the INI lists, one item per list element. An empty list leaves its submenu empty.
    ''' </summary>
    Private Sub TSB_Type_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Type.DropDownOpened

        Dim i As Integer

        AWDToolStripMenuItem.DropDownItems.Clear()
        For i = 0 To (INI.AwdEcuList.Length - 1)
            AWDToolStripMenuItem.DropDownItems.Add(INI.AwdEcuList(i))
        Next

        CANMODToolStripMenuItem.DropDownItems.Clear()
        For i = 0 To (INI.CanModEcuList.Length - 1)
            CANMODToolStripMenuItem.DropDownItems.Add(INI.CanModEcuList(i))
        Next

        ShiftBoxToolStripMenuItem.DropDownItems.Clear()
        For i = 0 To (INI.ShiftBoxEcuList.Length - 1)
            ShiftBoxToolStripMenuItem.DropDownItems.Add(INI.ShiftBoxEcuList(i))
        Next

    End Sub

    Private Sub TSB_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Info.Click

        TSB_Info.ShowDropDown()

    End Sub

    Private Sub TSM_AboutApplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM_AboutApplication.Click

        AWD_AboutBox_GTR.ShowDialog()

    End Sub

    Private Sub TSM_FunctionalDiagram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM_FunctionalDiagram.Click

        AWD_Diagram.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens a file matching the selected tab, and does nothing while a log is playing so the
    ''' playback data is not replaced. The map tab decodes the loaded file only when LoadFileOk is
    ''' set; the CAN, input, output and setup branches call LoadSetupArray with their extension
    ''' without that check. Type 50 does nothing.
    ''' </summary>
    Public Sub Open()

        If LoggerPlay = False Then

            Select Case (INI.SW_Type)
                Case 1 To 49

                    ' The tab order of the checks matters: any tab other than map, CAN, input or
                    ' output falls through to the general setup file type.
                    If TBP_Main_Map Is TBC_Main.SelectedTab Then ' Save/Load MAP file only

                        LoadFile("awd", "Map files (*.awd)|*.awd|All Files (*.*)|*.*", INI.MapPath, OpenFilename)
                        If LoadFileOk = True Then

                            AWD_DecodeMapFile()
                        End If

                    ElseIf TBP_Main_Can Is TBC_Main.SelectedTab Then

                        LoadFile("can", "Setup files (*.can)|*.can|All Files (*.*)|*.*", INI.CanPath, OpenFilename)
                        LoadSetupArray("can")

                    ElseIf TBP_Main_Input Is TBC_Main.SelectedTab Then

                        LoadFile("inp", "Input files (*.inp)|*.inp|All Files (*.*)|*.*", INI.InpPath, OpenFilename)
                        LoadSetupArray("inp")

                    ElseIf TBP_Main_Output Is TBC_Main.SelectedTab Then

                        LoadFile("oup", "Output files (*.oup)|*.oup|All Files (*.*)|*.*", INI.OupPath, OpenFilename)
                        LoadSetupArray("oup")

                    Else

                        LoadFile("stp", "Setup files (*.stp)|*.stp|All Files (*.*)|*.*", INI.SetupPath, OpenFilename)
                        LoadSetupArray("stp")

                    End If


                Case 50
            End Select

        End If

    End Sub

End Class
