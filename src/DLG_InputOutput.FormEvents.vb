' Handles the load, close, move and activation events of an input/output setup dialog, plus two
' combo-box handlers. Load resets every editor to defaults and, on the first load of an instance
' only, attaches simulator handlers and builds two rows of 64 bit text boxes. It then fills the
' lists for the "Input" or "Output" mode in INI.InputOutput_Select and the "Add", "Copy" or "Edit"
' action, reads the stored data over those defaults, and starts both timers.
' Dialog_InputOutput_ActiveLocation is set True only at the end of Load and cleared on close, so
' DLG_LocationChanged saves the window position only while the dialog is fully open.
' DLG_Deactivate and DLG_Activated share CanSetupDeactivate to decide when the ID trap dialog is
' raised.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' False on a new instance and set True once both bit rows exist. It guards the handler wiring
    ''' and the text box building, so reloading the same instance neither subscribes SimulatorAction
    ''' twice nor adds a second set of 128 boxes.
    ''' </summary>
    Private dialogControlsBuilt As Boolean

    ''' <summary>
    ''' The order matters: defaults are set first, the lists are filled next, and
    ''' ReadWriteData("Read") runs after both, so stored values replace the defaults and can select
    ''' items in the newly filled lists. loadProcess stays True until the CAN refresh calls have
    ''' finished and just before the timers start.
    ''' </summary>
    Private Sub DLG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//// Initialize ////
        Dim TEXT_WIDTH As Integer = 20
        Dim TEXT_HEIGHT As Integer = 26
        Dim textbox_cnt As Integer = 1
        Dim LOCATION_X_START As Integer = 3
        Dim location_y As Integer = 26
        Dim location_x_cnt As Integer = 0
        Dim i As Integer
        Dim ii As Integer
        loadProcess = True
        Dim k As Integer
        '//// Restore the window position ////
        MoveFormToLastOrCenter(Me, Dialog_InputOutput_LocationX, Dialog_InputOutput_LocationY)
        '//// Reset the PNL Data conversion ////
        PNL_A_DataConversion_UnsigSig.Location = PNL_A_DataConversion_Table.Location 'Restore the PNL that might be shifted by Copy function.
        GBX_A_DataConversion.Height = 208 'Reset the height of the data conversion group
        ' The copy-target label and combo are hidden by default, and only the "Copy" branches
        ' below show them again.
        LBL_A_CopyTo.Visible = False
        CMB_A_CopyTo.Visible = False
        ' The name box starts disabled; the Add, Copy and Edit branches enable it only where a
        ' user name may be typed.
        TXB_A_Name.Enabled = False
        CBX_A_Active.Checked = False
        '// Unsigned or signed data
        NUD_A_DataConversion_UnsigSig_Multiplier.Value = 1
        NUD_A_DataConversion_UnsigSig_Divider.Value = 1
        NUD_A_DataConversion_UnsigSig_Offset.Value = 0
        NUD_A_DataConversion_UnsigSig_DecimalPlaces.Value = 0
        CBX_A_DataConversion_UnsigSig_OffsetFirst.Checked = False
        CBX_A_DataConversion_UnsigSig_OutputInvert.Checked = False
        '// Data Table
        Dim targets As IEnumerable(Of NumericUpDown) = PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown) 'find all NumericUpDown controls in the panel
        ' DecimalPlaces is reset before Value so every table cell starts as a whole-number 0.
        For Each target In targets
            target.DecimalPlaces = 0
            target.Value = 0
        Next
        Dim targets_Out As IEnumerable(Of NumericUpDown) = PNL_A_DataConversion_Table_Out.Controls.OfType(Of NumericUpDown) 'find all NumericUpDown controls in the panel
        For Each target_Out In targets_Out
            target_Out.DecimalPlaces = 0
            target_Out.Value = 0
        Next
        NUD_A_DataConversion_Table_DecPlaces.Value = 0

        '// Pin Reset
        CMB_A_Unit.SelectedIndex = 0
        CMB_A_Pin_Type.SelectedIndex = 0

        VSB_A_Test.Value = 0
        delayHSBsim = 5
        simulatorEnableDelay = 0
        simulatorEnable = False

        '// Add handlers for simulator
        If Not dialogControlsBuilt Then
            For Each item As NumericUpDown In GBX_A_Can_MessEditing.Controls.OfType(Of NumericUpDown)()
                AddHandler item.ValueChanged, AddressOf SimulatorAction
            Next
            For Each item As ComboBox In GBX_A_Can_MessEditing.Controls.OfType(Of ComboBox)()
                AddHandler item.SelectedIndexChanged, AddressOf SimulatorAction
            Next
            For Each item As CheckBox In GBX_A_Can_MessEditing.Controls.OfType(Of CheckBox)()
                AddHandler item.CheckedChanged, AddressOf SimulatorAction
            Next
            For Each gbx As GroupBox In PNL_A.Controls.OfType(Of GroupBox)()
                For Each item As CheckBox In gbx.Controls.OfType(Of CheckBox)()
                    AddHandler item.CheckedChanged, AddressOf SimulatorAction
                Next
                For Each item As NumericUpDown In gbx.Controls.OfType(Of NumericUpDown)()
                    AddHandler item.ValueChanged, AddressOf SimulatorAction
                Next
                For Each item As ComboBox In gbx.Controls.OfType(Of ComboBox)()
                    AddHandler item.SelectedIndexChanged, AddressOf SimulatorAction
                Next
            Next
            For Each datacorver As Panel In GBX_A_DataConversion.Controls.OfType(Of Panel)()
                For Each item As CheckBox In datacorver.Controls.OfType(Of CheckBox)()
                    AddHandler item.CheckedChanged, AddressOf SimulatorAction
                Next
                For Each item As NumericUpDown In datacorver.Controls.OfType(Of NumericUpDown)()
                    AddHandler item.ValueChanged, AddressOf SimulatorAction
                Next
            Next
            ' The static-byte check boxes go to SimulatorTransmitReset instead of SimulatorAction.
            For Each item As CheckBox In PNL_A_Can_DataConversion_StaticBytes.Controls.OfType(Of CheckBox)()
                AddHandler item.CheckedChanged, AddressOf SimulatorTransmitReset
            Next
        End If
        ' These flags are only ever set here, never cleared; they record that the ID trap or
        ' simulator window was showing when this dialog loaded.
        If Dialog_IDTrap.Visible Then
            idTrapVisibleFlag = True
        End If
        If AWD_Simulator.Visible Then
            simulatorVisibleFlag = True
        End If

        '//// Reset Pin ////
        PNL_A_Pin.Location = New Point(62, 126)
        ' This is the same point that CMB_A_SourceTarget_SelectedIndexChanged gives
        ' GBX_A_DataConversion in pin mode.
        GBX_A_Pin_Setting.Location = New Point(67, 444)
        For Each item As NumericUpDown In GBX_A_Pin_Setting.Controls.OfType(Of NumericUpDown)()
            item.Value = 0
        Next
        RBN_A_Pin_Seting_ActiveLow.Checked = True

        '//// Reset Can data measure panel ////
        LBL_A_CanSetupInfo.Visible = False
        PNL_A_CanStatus.Visible = False
        TXB_A_Can_MessEditing_ID.BackColor = SystemColors.Window
        ' "X" is a placeholder until the CAN helpers at the end of Load fill in real data.
        LBL_A_Can_InputData.Text = "X"
        LBL_A_Can_DataOutput.Text = "X"
        CBX_A_Can_DataInput_LittleEdian.Visible = False
        CBX_A_Can_DataOutput_LittleEdian.Visible = False
        LBL_A_Can_DataInputLimit.Visible = False
        LBL_A_Can_DataOutputLimit.Visible = False
        GBX_A_Can_MessageDataBitSetting.Visible = False

        PNL_A_Can_DataConversion_Special.Visible = False
        MessageEditing = False
        valueChangeDisable = False
        'Paint CAN data bits
        location_x_cnt = LOCATION_X_START
        '// Monitor
        If Not dialogControlsBuilt Then
            For i = 0 To 7
                For ii = 0 To 7
                    With DEF_AWD.textbox
                        .Name = textbox_cnt
                        .Size = New Size(TEXT_WIDTH, TEXT_HEIGHT)
                        .Location = New Point(location_x_cnt, location_y)
                        .Cursor = Cursors.Arrow
                        .TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                        .ShortcutsEnabled = False
                        .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                        .TabStop = False
                        .BackColor = Color.White
                        .Text = "x"
                        .Enabled = False
                    End With
                    PNL_A_CanSetup_MessageMonitor.Controls.Add(DEF_AWD.textbox) 'Add the textbox to the controls collection
                    ' The monitor boxes are recorded in creation order, the same order as their
                    ' names.
                    c_MessageBitsMonitor.Add(DEF_AWD.textbox, Nothing)
                    location_x_cnt = location_x_cnt + (TEXT_WIDTH - 1) 'Next bit location
                    textbox_cnt = textbox_cnt + 1
                    DEF_AWD.textbox = New TextBox
                    k = k + 1
                Next
            Next
            'Paint CAN message setting
            textbox_cnt = 1
            location_x_cnt = LOCATION_X_START
            For i = 0 To 7
                For ii = 0 To 7
                    With DEF_AWD.textbox
                        .Name = textbox_cnt
                        .Size = New Size(TEXT_WIDTH, TEXT_HEIGHT)
                        .Location = New Point(location_x_cnt, location_y)
                        .Cursor = Cursors.Arrow
                        .TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                        .ShortcutsEnabled = False
                        .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                        .TabStop = False
                        .BackColor = Color.White
                        ' With ii = 0 the text is "7" and with ii = 7 it is "0", so box 1 is
                        ' labelled bit 7 of byte 0, box 8 is bit 0 of byte 0 and box 9 is bit 7 of
                        ' byte 1.
                        .Text = 7 - ii 'Paint the bit number
                        .Enabled = False
                    End With
                    PNL_A_Can__bits.Controls.Add(DEF_AWD.textbox) 'Add the textbox to the controls collection
                    c_MessageBitsSetting.Add(DEF_AWD.textbox, Nothing)
                    location_x_cnt = location_x_cnt + (TEXT_WIDTH - 1) 'Next bit location
                    textbox_cnt = textbox_cnt + 1
                    DEF_AWD.textbox = New TextBox
                    k = k + 1
                Next
            Next
            dialogControlsBuilt = True
        End If

        '//// Paint input / output setup for Input(Input data from pin) ////
        Select Case INI.InputOutput_Select
            Case "Input"
                LBL_A_SourceTarget.Text = "Source"
                GBX_A_Pin_DataInput.Text = "Data From Pin"
                GBX_A_Pin_DataOutput.Text = "Data To System"
                '/// Source Target List
                CMB_A_Pin_Pin.Items.Clear()
                CMB_A_SourceTarget.Items.Clear()
                For i = 0 To INI.InputSourceText.Length - 1
                    CMB_A_SourceTarget.Items.Add(INI.InputSourceText(i))
                Next
                ' Setting this index raises CMB_A_SourceTarget_SelectedIndexChanged, which lays
                ' out the pin or CAN panels for the first entry before the stored data is read.
                CMB_A_SourceTarget.SelectedIndex = 0
                For i = 0 To INI.InputPinText.Length - 1
                    CMB_A_Pin_Pin.Items.Add(INI.InputPinText(i))
                Next
                CMB_A_Pin_Pin.SelectedIndex = 0
                '// Data Conversion Data Type
                CMB_A_DataConversion_DataType.Items.Clear()
                For i = 0 To INI.InputDataType.Length - 1
                    CMB_A_DataConversion_DataType.Items.Add(INI.InputDataType(i))
                Next
                CMB_A_DataConversion_DataType.SelectedIndex = 0
                '// Display
                PNL_A_CanStatus.Visible = True
                LBL_A_Can_MemMessSelect.Text = FRM_main.GBX_Tbc1_Can1_MemReceiveMess.Text & " Select"
                ' This is called just before CanMessageList is copied into the combo; the Output
                ' branch calls CanTransmitList at the same point.
                FRM_main.CanReceiveList()
                ' CMB_A_Can_MemMessSelect list
                CMB_A_Can_MemMessSelect.Items.Clear()
                For i = 0 To CanMessageList.Length - 1
                    CMB_A_Can_MemMessSelect.Items.Add(CanMessageList(i))
                Next
                CMB_A_Can_MemMessSelect.SelectedIndex = 0
                CMB_A_Can_MessEditing_Freq.Visible = False
                LBL_A_Can_MessEditing_Freq.Visible = False
                CBX_A_Can_MessEditing_Delay.Visible = False
                LBL_A_Can_MessEditing_Delay.Visible = False

                ' In input mode the field is a timeout with steps of 0.01 s. The frequency and
                ' delay controls are hidden above, so the time field and the Active label and
                ' check box move left into their space.
                NUD_A_Can_MessEditing_Time.DecimalPlaces = 2
                NUD_A_Can_MessEditing_Time.Maximum = 2.55D ' 255 * 0.01
                NUD_A_Can_MessEditing_Time.Increment = 0.01D
                NUD_A_Can_MessEditing_Time.Width = 60
                NUD_A_Can_MessEditing_Time.Location = New Point(243, 37)
                LBL_A_Can_MessEditing_Time.Text = "Timeout [s]"
                LBL_A_Can_MessEditing_Time.Location = New Point(242, 21)
                LBL_A_Can_MessEditing_Active.Location = New Point(315, 21)
                CBX_A_Can_MessEditing_Active.Location = New Point(325, 39)
                GBX_A_Can_MessageDataBitSetting.Visible = True
                CBX_A_Can_DataInput_LittleEdian.Visible = True
                GBX_A_Can_DataOutput.Text = "Data Output To Control System"
                LBL_A_Can_DataOutputLimit.Visible = True
                ' Special Event Trigger Setting
                PNL_A_Can_DataConversion_Special.Visible = True
                ' CMB_A_CopyTo_SelectedIndexChanged reads this flag to choose between the Input
                ' and Output name lists.
                Can_InOut = False '//// False input (receive), True output (transmit) ////
                Select Case INI.InputOutput_Action
                    Case "Add"
                        TXB_A_Name.Text = "New"
                        TXB_A_Name.Enabled = True
                    ' The copy list holds the basic names first, then one entry per user slot,
                    ' then "--- Add New ---" last. InputOutput_SelectedIndex is therefore 1-based
                    ' over the same order. For example, with 3 basic names and 5 slots, index 4
                    ' selects position 3, the first user slot, and "--- Add New ---" is at
                    ' position 8.
                    Case "Copy"
                        '// Select menu name Items
                        CMB_A_CopyTo.Items.Clear()
                        If INI.InputBasicNum > 0 Then
                            For i = 0 To INI.InputBasicNameText.Length - 1
                                CMB_A_CopyTo.Items.Add(INI.InputBasicNameText(i))
                            Next
                        End If
                        For i = 0 To INI.InputUserNameText.Length - 1
                            ' In VB an empty string compares equal to Nothing, so both null and
                            ' empty slots are shown as "Empty...".
                            If INI.InputUserNameText(i) <> Nothing Then
                                CMB_A_CopyTo.Items.Add(INI.InputUserNameText(i))
                            Else
                                CMB_A_CopyTo.Items.Add("Empty...")
                            End If
                        Next
                        ' Indexes 1 to InputBasicNum are basic entries, so index 3 reads
                        ' InputBasicNameText(2). Basic names are fixed, so the box is disabled.
                        If INI.InputOutput_SelectedIndex <= INI.InputBasicNum Then
                            TXB_A_Name.Text = INI.InputBasicNameText(INI.InputOutput_SelectedIndex - 1)
                            TXB_A_Name.Enabled = False
                        End If
                        CMB_A_CopyTo.Items.Add("--- Add New ---")
                        ' This assignment raises CMB_A_CopyTo_SelectedIndexChanged, which sets the
                        ' name box again for the chosen position.
                        CMB_A_CopyTo.SelectedIndex = INI.InputOutput_SelectedIndex - 1
                        LBL_A_CopyTo.Visible = True
                        CMB_A_CopyTo.Visible = True
                    ' Basic entries keep their fixed name; user entries get an editable name box,
                    ' and their text comes from the stored data read later.
                    Case "Edit"
                        If INI.InputOutput_SelectedIndex <= INI.InputBasicNum Then
                            TXB_A_Name.Text = INI.InputBasicNameText(INI.InputOutput_SelectedIndex - 1)
                            TXB_A_Name.Enabled = False
                        Else
                            TXB_A_Name.Enabled = True
                        End If
                End Select
                '// Paint input / output setup for Output (Output data to pin) ////
            Case "Output"
                LBL_A_SourceTarget.Text = "Target"
                GBX_A_Pin_DataInput.Text = "Data From System"
                GBX_A_Pin_DataOutput.Text = "Data To Output"
                '/// Target List
                CMB_A_Pin_Pin.Items.Clear()
                CMB_A_SourceTarget.Items.Clear()
                For i = 0 To INI.OutputTargetText.Length - 1
                    CMB_A_SourceTarget.Items.Add(INI.OutputTargetText(i))
                Next
                CMB_A_SourceTarget.SelectedIndex = 0
                For i = 0 To INI.OutputPinText.Length - 1
                    CMB_A_Pin_Pin.Items.Add(INI.OutputPinText(i))
                Next
                CMB_A_Pin_Pin.SelectedIndex = 0
                '// Data Conversion Data Type
                CMB_A_DataConversion_DataType.Items.Clear()
                For i = 0 To INI.OutputDataType.Length - 1
                    CMB_A_DataConversion_DataType.Items.Add(INI.OutputDataType(i))
                Next
                CMB_A_DataConversion_DataType.SelectedIndex = 0
                LBL_A_Can_MemMessSelect.Text = FRM_main.GBX_Tbc1_Can1_MemTransmitMess.Text & " Select"
                FRM_main.CanTransmitList()
                CMB_A_Can_MemMessSelect.Items.Clear()
                For i = 0 To CanMessageList.Length - 1
                    CMB_A_Can_MemMessSelect.Items.Add(CanMessageList(i))
                Next
                CMB_A_Can_MemMessSelect.SelectedIndex = 0
                CMB_A_Can_MessEditing_Freq.Visible = True
                LBL_A_Can_MessEditing_Freq.Visible = True
                CBX_A_Can_MessEditing_Delay.Visible = True
                LBL_A_Can_MessEditing_Delay.Visible = True

                ' In output mode the same field is a limit time with steps of 0.1 s. It is wider,
                ' and the Active controls sit further right to leave room for the frequency and
                ' delay controls shown above.
                NUD_A_Can_MessEditing_Time.DecimalPlaces = 1
                NUD_A_Can_MessEditing_Time.Maximum = 25.5D ' 255 * 0.1
                NUD_A_Can_MessEditing_Time.Increment = 0.1D
                NUD_A_Can_MessEditing_Time.Width = 80
                LBL_A_Can_MessEditing_Time.Text = "Limit Time [s]"
                LBL_A_Can_MessEditing_Time.Location = New Point(352, 21)
                NUD_A_Can_MessEditing_Time.Location = New Point(353, 37)
                LBL_A_Can_MessEditing_Active.Location = New Point(440, 21)
                CBX_A_Can_MessEditing_Active.Location = New Point(452, 39)
                LBL_A_Can_DataInputLimit.Visible = True
                GBX_A_Can_DataOutput.Text = "Data Output To CAN Stream"
                CBX_A_Can_DataOutput_LittleEdian.Visible = True
                Can_InOut = True '//// False input (receive), True output (transmit) ////
                Select Case INI.InputOutput_Action
                    Case "Add"
                        TXB_A_Name.Text = "New"
                        TXB_A_Name.Enabled = True
                    ' This mirrors the Input copy branch but uses the Output name lists and
                    ' OutputBasicNum.
                    Case "Copy"    '//// Copy PARAMETER
                        '// Select menu name Items
                        CMB_A_CopyTo.Items.Clear()
                        If INI.OutputBasicNum > 0 Then
                            For i = 0 To INI.OutputBasicNameText.Length - 1
                                CMB_A_CopyTo.Items.Add(INI.OutputBasicNameText(i))
                            Next
                        End If
                        For i = 0 To INI.OutputUserNameText.Length - 1
                            If INI.OutputUserNameText(i) <> Nothing Then
                                CMB_A_CopyTo.Items.Add(INI.OutputUserNameText(i))
                            Else
                                CMB_A_CopyTo.Items.Add("Empty...")
                            End If
                        Next
                        If INI.InputOutput_SelectedIndex <= INI.OutputBasicNum Then
                            TXB_A_Name.Text = INI.OutputBasicNameText(INI.InputOutput_SelectedIndex - 1)
                            TXB_A_Name.Enabled = False
                        End If
                        CMB_A_CopyTo.Items.Add("--- Add New ---")
                        CMB_A_CopyTo.SelectedIndex = INI.InputOutput_SelectedIndex - 1
                        LBL_A_CopyTo.Visible = True
                        CMB_A_CopyTo.Visible = True
                    Case "Edit"
                        If INI.InputOutput_SelectedIndex <= INI.OutputBasicNum Then
                            TXB_A_Name.Text = INI.OutputBasicNameText(INI.InputOutput_SelectedIndex - 1)
                            TXB_A_Name.Enabled = False
                        Else
                            TXB_A_Name.Enabled = True
                        End If
                End Select
        End Select
        ' The title reads, for example, "Edit Input 4 - " followed by the current name.
        Me.Text = INI.InputOutput_Action & " " & INI.InputOutput_Select & " " & INI.InputOutput_SelectedIndex & " - " & TXB_A_Name.Text
        ' The read runs after the lists are filled so the stored selections can match their items.
        ' The CAN helpers follow so they work from the loaded settings.
        ReadWriteData("Read") 'Call the read data sub
        Can_MessageEditingFill()
        Can_BitsSetColour()
        Can_SetMessageData()
        loadProcess = False
        ' loadProcess is already False before either timer starts.
        TMR_Simulator.Enabled = True
        '/ Reset the data and start the timer
        TMR_Main.Enabled = True
        '// Temporary solution
        Select Case CMB_A_SourceTarget.SelectedItem
            Case "Connector Pin"
                Pin_PullingTypeReload()
        End Select
        ' Only from here on does DLG_LocationChanged store moves.
        Dialog_InputOutput_ActiveLocation = True
    End Sub

    Private Sub DLG_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TMR_Main.Enabled = False
        ' The simulator timer sends for this dialog only; Load starts it again.
        TMR_Simulator.Enabled = False
        ' Clearing this stops DLG_LocationChanged from storing positions after the dialog closes.
        Dialog_InputOutput_ActiveLocation = False
    End Sub


    ''' <summary>
    ''' The stored X and Y are what Load passes to MoveFormToLastOrCenter the next time the dialog
    ''' opens.
    ''' </summary>
    Private Sub DLG_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        If Dialog_InputOutput_ActiveLocation = True Then
            Dialog_InputOutput_LocationX = Me.Location.X
            Dialog_InputOutput_LocationY = Me.Location.Y
        End If
    End Sub

    ''' <summary>
    ''' The ID trap dialog is raised only when all of these hold: IDTrapDeactivate is set; this
    ''' dialog was deactivated since it was last active (CanSetupDeactivate); IDTrapVisibleTick is
    ''' above 5; and Dialog_IDTrap is still among Application.OpenForms. On success IDTrapDeactivate
    ''' is cleared and IDTrapBringToFrontCanSetup is set.
    ''' </summary>
    Private Sub DLG_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If IDTrapDeactivate And CanSetupDeactivate Then
            If IDTrapVisibleTick > 5 Then
                If Application.OpenForms.OfType(Of Form).Contains(Dialog_IDTrap) Then
                    Dialog_IDTrap.BringToFront()
                    IDTrapDeactivate = False
                    IDTrapBringToFrontCanSetup = True
                End If
            End If
        End If

        ' This is cleared on every activation, so raising the ID trap again needs another
        ' DLG_Deactivate first.
        CanSetupDeactivate = False
    End Sub


    Private Sub DLG_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        CanSetupDeactivate = True
    End Sub

    ''' <summary>
    ''' The selection is compared with the two INI source/target texts, and any other item changes
    ''' nothing. The Bit0 text gives the pin layout and the Bit1 text gives the CAN layout. The Bit0
    ''' branch leaves the form width and the conversion group width as they were.
    ''' </summary>
    Private Sub CMB_A_SourceTarget_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_A_SourceTarget.SelectedIndexChanged
        Select Case CMB_A_SourceTarget.SelectedItem
            Case INI.InputOutputSourceTargetText_Bit0
                PNL_A_Pin.Visible = True
                ' In pin layout the conversion group takes the point where Load places
                ' GBX_A_Pin_Setting.
                GBX_A_DataConversion.Location = New Point(67, 444)
                LBL_A_Can_MemMessSelect.Visible = False
                CMB_A_Can_MemMessSelect.Visible = False
                PNL_A_CanStatus.Visible = False
                GBX_A_Can_MessEditing.Visible = False
                PNL_A_Can_Message.Visible = False
                GBX_A_Can_DataInput.Visible = False
                GBX_A_Can_DataOutput.Visible = False
                PNL_A_Can_DataConversion_Special.Visible = False
                Pin_TypeView()
            Case INI.InputOutputSourceTargetText_Bit1
                LBL_A_Can_MemMessSelect.Visible = True
                CMB_A_Can_MemMessSelect.Visible = True
                PNL_A_CanStatus.Visible = True
                GBX_A_Can_MessEditing.Visible = True
                PNL_A_Can_Message.Visible = True
                GBX_A_Can_DataInput.Visible = True
                GBX_A_Can_DataOutput.Visible = True
                ' In CAN layout the conversion group moves below the CAN panels and widens to
                ' 1028, and the form takes windowWidthCan.
                GBX_A_DataConversion.Location = New Point(267, 511)
                GBX_A_DataConversion.Width = 1028
                PNL_A_Can_DataConversion_Special.Visible = True
                GBX_A_DataConversion.Visible = True
                PNL_A_Pin.Visible = False
                GBX_A_Pin_Setting.Visible = False
                Me.Width = windowWidthCan

        End Select

    End Sub

    Private Sub CMB_A_CopyTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_A_CopyTo.SelectedIndexChanged
        ' The combo position is 0-based, so a position below the basic count (InputBasicNum or
        ' OutputBasicNum) is a basic entry. For example, with a count of 3, positions 0 to 2 are basic.
        If CMB_A_CopyTo.SelectedIndex >= 0 AndAlso CMB_A_CopyTo.SelectedIndex < If(Can_InOut, INI.OutputBasicNum, INI.InputBasicNum) Then
            TXB_A_Name.Text = If(Can_InOut, INI.OutputBasicNameText(CMB_A_CopyTo.SelectedIndex), INI.InputBasicNameText(CMB_A_CopyTo.SelectedIndex))
            TXB_A_Name.Enabled = False
        Else
            TXB_A_Name.Enabled = True
        End If
        ' "--- Add New ---" is always the last item, so this overrides any branch above; with 3
        ' basic names and 5 slots it is position 8. When SelectedIndex is -1 on an empty list, -1
        ' also equals Count - 1, so the name box is enabled and set to "New".
        If CMB_A_CopyTo.SelectedIndex = CMB_A_CopyTo.Items.Count - 1 Then
            TXB_A_Name.Enabled = True
            TXB_A_Name.Text = "New"
        End If

    End Sub


End Class
