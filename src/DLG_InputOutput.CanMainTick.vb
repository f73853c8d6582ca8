' Refreshes the CAN tab of the input/output dialog on each tick. It picks a window into the
' Monitor array (index 40, or 48 in test mode), then resets or sets the message monitor from the
' editing checkbox. It reads 24-bit values from that window into the input and output labels,
' using the chosen sign and decimal places. One-shot flags shared with other code reopen the ID
' trap and simulator windows and hand an ID trap selection to the simulator. Busy, ID-trap and
' editing states decide which message-editing controls are enabled.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    'Can

    Sub Can_MainTick()

        Dim monitor_index As Integer = 40
        Dim monitor_start As Integer = 0

        ' Each flag is cleared at once, so the window reopens on a single tick only; Me.Focus then
        ' returns focus to this dialog.
        If idTrapVisibleFlag = True Then
            idTrapVisibleFlag = False
            Dialog_IDTrap.Close()
            Dialog_IDTrap.Show()
            Me.Focus()
        End If

        If simulatorVisibleFlag = True Then
            simulatorVisibleFlag = False
            AWD_Simulator.Close()
            AWD_Simulator.Show()
            Me.Focus()
        End If

        If ECU_Type <> 0 Then
            If CBX_A_Test.Checked = False Or Can_InOut = True Then
                If CBX_A_Can_MessEditing_Active.Checked = False Then
                    Can_ResetMessageMonitor(monitor_index, monitor_start)
                Else
                    Can_SetMessageMonitor(monitor_index, monitor_start)
                End If
            Else
                ' When the monitor calls are skipped, the reads below start at 40 + 8 = 48.
                monitor_index += 8
            End If
        Else
            Can_ResetMessageMonitor(monitor_index, monitor_start)
        End If

        Dim temp As Double
        If (ECU_Type <> 0) Then
            Read_24bit(Monitor, monitor_index, "DecPlaces_0", temp)
            LBL_A_Can_InputData.Text = temp
        End If
        ' In test mode the scroll bar follows the input value for the first nine ticks. The
        ' counter then stays at 10, leaving the bar to the user, and unchecking resets it to 0.
        ' Exceptions are swallowed, for example a value outside the scroll bar's range.
        Try
            If CBX_A_Test.Checked = True Then
                delayHSBsim += 1
                If (delayHSBsim < 10) Then
                    VSB_A_Test.Value = temp
                Else
                    delayHSBsim = 10
                End If
            Else
                delayHSBsim = 0
            End If
        Catch ex As Exception
        End Try

        If (ECU_Type <> 0) Then
            ' The decimal places (0 to 3) choose both the format key passed to the reader and the
            ' display format. "Signed" selects the signed 24-bit reader. Any other value leaves
            ' the output label unchanged.
            Select Case NUD_A_DataConversion_UnsigSig_DecimalPlaces.Value
                Case 0
                    If (CMB_A_DataConversion_DataType.SelectedItem = "Signed") Then
                        Read_Int24bit(Monitor, monitor_index, "DecPlaces_0", temp)
                    Else
                        Read_24bit(Monitor, monitor_index, "DecPlaces_0", temp)
                    End If
                    LBL_A_Can_DataOutput.Text = temp
                Case 1
                    If (CMB_A_DataConversion_DataType.SelectedItem = "Signed") Then
                        Read_Int24bit(Monitor, monitor_index, "DecPlaces_1", temp)
                    Else
                        Read_24bit(Monitor, monitor_index, "DecPlaces_1", temp)
                    End If
                    LBL_A_Can_DataOutput.Text = temp.ToString("F1")
                Case 2
                    If (CMB_A_DataConversion_DataType.SelectedItem = "Signed") Then
                        Read_Int24bit(Monitor, monitor_index, "DecPlaces_2", temp)
                    Else
                        Read_24bit(Monitor, monitor_index, "DecPlaces_2", temp)
                    End If
                    LBL_A_Can_DataOutput.Text = temp.ToString("F2")
                Case 3
                    If (CMB_A_DataConversion_DataType.SelectedItem = "Signed") Then
                        Read_Int24bit(Monitor, monitor_index, "DecPlaces_3", temp)
                    Else
                        Read_24bit(Monitor, monitor_index, "DecPlaces_3", temp)
                    End If
                    LBL_A_Can_DataOutput.Text = temp.ToString("F3")
            End Select
        End If

        ' Monitor entries 54 and 55 are shown raw.
        Label1.Text = Monitor(54)
        Label2.Text = Monitor(55)

        If ECU_Type = 0 Or Can_InOut = True Then
            TXB_A_Can_MessEditing_ID.BackColor = SystemColors.Window
        Else
            ' Status entries start at 432 and are offset by the selected memory message, so
            ' selection 2 checks entry 434.
            ReceiveMessageStatus(Monitor, 432 + CMB_A_Can_MemMessSelect.SelectedIndex, TXB_A_Can_MessEditing_ID, CBX_A_Can_MessEditing_Active.Checked, True)
        End If

        ' The track bar value is inverted for display: a value of 10 shows "Start bit = 54".
        LBL_A_Can_MessageDataBitSetting_StartBit.Text = "Start bit = " & 64 - TRB_A_Can_MessageDataBitSetting_StartBit.Value
        LBL_A_Can_MessageDataBitSetting_StopBit.Text = "Stop bit = " & 64 - TRB_A_Can_MessageDataBitSetting_StopBit.Value

        ' And binds tighter than Or, so a write or flash process locks editing even when ECU_Type
        ' is 0. Reading locks it only when an ECU type is set.
        If (ECU_Type <> 0) And ReadingProcess Or WR_Process Or WriteToFlashProcess Then
            simulatorEnableDelay = 0
            simulatorEnable = False
            LBL_A_CanSetupInfo.Visible = False

            LBL_A_Can_MemMessSelect.Enabled = False
            CMB_A_Can_MemMessSelect.Enabled = False
            GBX_A_Can_MessEditing.Enabled = False

        ElseIf IDTrapRunning = True Then

            ' While an ID trap runs, a red warning is shown and memory message editing is locked.
            LBL_A_CanSetupInfo.Text = "ID Trap Running !!!"
            LBL_A_CanSetupInfo.ForeColor = Color.Red
            LBL_A_CanSetupInfo.Visible = True

            LBL_A_Can_MemMessSelect.Enabled = False
            CMB_A_Can_MemMessSelect.Enabled = False
            GBX_A_Can_MessEditing.Enabled = False
        Else

            ' Editing controls are enabled here; the info label only flags that an edit is in
            ' progress.
            If MessageEditing = True Then
                LBL_A_CanSetupInfo.Text = "Selected Memory Message Editing ..."
                LBL_A_CanSetupInfo.ForeColor = Color.OrangeRed
                LBL_A_CanSetupInfo.Visible = True
            Else
                LBL_A_CanSetupInfo.Visible = False
            End If

            LBL_A_Can_MemMessSelect.Enabled = True
            CMB_A_Can_MemMessSelect.Enabled = True
            GBX_A_Can_MessEditing.Enabled = True

        End If

        ' The selection is consumed once and turned into a simulator send request.
        If (IDTrapSelect = True) Then
            IDTrapSelect = False
            simulatorSend = True
        End If

        ' Without an ECU type, the ID list and test panel cannot be used.
        If (ECU_Type = 0) Then
            BTN_A_Can_MessEditing_IDs.Enabled = False
            PNL_A_Test.Enabled = False
        Else
            BTN_A_Can_MessEditing_IDs.Enabled = True
            PNL_A_Test.Enabled = True
        End If

    End Sub

End Class
