Imports System.Reflection

''' <summary>
''' The Setup, Input, Output and CAN tabs worked through the program's own handlers; a modal window
''' a handler opens is answered when it is shown. The input and output lists start from the tables
''' the program's own INI routines build (nothing in the program calls them yet): hardware type 33,
''' one base input and one base output.
''' </summary>
Public Class SetupInOutTests

    ''' <summary>
    ''' Default instances from My.Forms, shared by every test; the constructor only shows the main
    ''' form, so each test sets up the state it checks.
    ''' </summary>
    Private ReadOnly main As FRM_main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main
    ''' <summary>
    ''' The input/output dialog the Add, Copy and Edit handlers open; the acts fill it through this
    ''' reference, not through the form Modal passes them.
    ''' </summary>
    Private ReadOnly dlg As DLG_InputOutput = Global.ECU_Control_Tool.My.MyProject.Forms.DLG_InputOutput

    Public Sub New()
        main.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Unlike MapTests' Raise, this calls the form's own private handler by name, passing the form
    ''' as sender and EventArgs.Empty when no args are given; a wrong name makes GetMethod return
    ''' Nothing and the call fail.
    ''' </summary>
    Friend Shared Sub Raise(ByVal myForm As Object, ByVal myHandler As String, Optional ByVal myArgs As EventArgs = Nothing)
        myForm.GetType().GetMethod(myHandler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(myForm, {myForm, If(myArgs, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs myTrigger and answers the modal windows it opens, in turn, with myActs; a window left
    ''' open by its act (or with no act) is closed. Returns each window's title and texts.
    ''' </summary>
    Private Shared Function Modal(ByVal myTrigger As Action, ParamArray myActs As Action(Of Form)()) As List(Of String)
        ' seen gets one text per modal window, errors collects what the acts or the message loop
        ' throw, and last is the window handled most recently.
        Dim seen As New List(Of String), errors As New List(Of Exception), last As Form = Nothing
        Dim answer As EventHandler =
            Sub(s, e)
                ' The window to answer is the last visible modal form still open.
                Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                ' Idle fires many times while one window is up, so each window is acted on once;
                ' last goes back to Nothing when none is shown, so the same dialog shown again
                ' later is handled again.
                If f Is last Then Exit Sub
                last = f
                If f Is Nothing Then Exit Sub
                ' The window's title followed by the values of its non-public String fields, which
                ' is where tests find message text such as Notice, Question or Select Input....
                seen.Add(String.Join(" ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f))).Prepend(f.Text)))
                Try
                    ' The nth window gets the nth act; windows beyond the acts get none and are
                    ' only closed.
                    If seen.Count <= myActs.Length Then myActs(seen.Count - 1)(f)
                Catch ex As Exception
                    errors.Add(ex)
                End Try
                ' Closing ends the modal loop, so the trigger can return even when an act left the
                ' window open.
                If f.Visible Then f.Close()
            End Sub
        ' An exception in a dialog's Load would otherwise end the application (Mono) and hang here.
        Dim failed As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)
        AddHandler Application.Idle, answer
        AddHandler Application.ThreadException, failed
        Try
            myTrigger()
        Finally
            RemoveHandler Application.Idle, answer
            RemoveHandler Application.ThreadException, failed
        End Try
        ' Checked only after the trigger has returned, back on the test's own call path.
        Assert.Empty(errors)
        Return seen
    End Function

    Private Sub ListsFromTheProgramsTables()
        ' The program's INI routines, run in this order, set up the tables and choice lists behind
        ' both lists and the dialog.
        INI.IniEcuReadFlash_Typ33Hw1()
        INI.InputOutputRead()
        INI.FillInputDataType()
        INI.FillOutputDataType()
        INI.FillSiUnit()
        ' One base input and one base output, each with one name, as the lists' first rows.
        INI.InputNumAllNew = 1 : INI.InputBasicNum = 1 : INI.InputBasicNameText = {"Base In"}
        INI.OutputNumAllNew = 1 : INI.OutputBasicNum = 1 : INI.OutputBasicNameText = {"Base Out"}
        ' ReDim with upper bound 4096 gives 4097 zeroed bytes before EcuFlashVersion_1 writes into
        ' them.
        ReDim INI.EcuFlashSetting(4096)
        INI.EcuFlashVersion_1("New", 0)
        ' The CAN source needs at least one bus name, and the item is added only once because dlg
        ' is shared.
        If dlg.CMB_A_Can_MessEditing_Can.Items.Count = 0 Then dlg.CMB_A_Can_MessEditing_Can.Items.Add("CAN1")
        main.Input_Overview()
        main.Output_Overview()
        ' Mono's ListView reports selected rows only once it has a window.
        Assert.NotEqual(IntPtr.Zero, main.LVW_Input.Handle)
        Assert.NotEqual(IntPtr.Zero, main.LVW_Output.Handle)
    End Sub

    Private Sub Pick(ByVal myList As ListView, ByVal myRow As Integer)
        myList.SelectedItems.Clear()
        ' Rows are counted from 1; 0 leaves nothing selected, which the Copy and Edit checks rely
        ' on.
        If myRow > 0 Then myList.Items(myRow - 1).Selected = True
    End Sub

    Private Function Names(ByVal myList As ListView) As String()
        ' The second column of each row holds the entry's name.
        Return myList.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(1).Text).ToArray()
    End Function

    ''' <summary>
    ''' Fills name, pin index and type index, then calls the dialog's OK handler directly; the form
    ''' argument is unused since the dialog is the shared dlg.
    ''' </summary>
    Private Function OkWith(ByVal myName As String, Optional ByVal myPin As Integer = 0, Optional ByVal myType As Integer = 0) As Action(Of Form)
        Return Sub(f)
                   dlg.TXB_A_Name.Text = myName
                   dlg.CMB_A_Pin_Pin.SelectedIndex = myPin
                   dlg.CMB_A_Pin_Type.SelectedIndex = myType
                   Raise(dlg, "BTN_Ok_Click")
               End Sub
    End Function

    Private Shared Function BitsSetTo(ByVal myStart As Integer, ByVal myStop As Integer, ByVal myButton As String) As Action(Of Form)
        Return Sub(f)
                   Dim bits As DLG_InOut2 = f
                   ' The bar runs opposite to the bit number, so bit 10 is value 54 and bit 3 is
                   ' value 61.
                   bits.TRB_A_Can_MessageDataBitSetting_StartBit.Value = 64 - myStart
                   bits.TRB_A_Can_MessageDataBitSetting_StopBit.Value = 64 - myStop
                   ' Calling the scroll handler lets the dialog take up the new bar values as
                   ' after a drag, before the chosen button is handled.
                   Raise(bits, "TRB_A_Can_MessageDataBitSetting_StopBit_Scroll")
                   Raise(bits, myButton)
               End Sub
    End Function

    <Fact>
    Public Sub SetOpensTheBitDialogAndOkPutsStartAndStopIntoTheRow()
        main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Value = 20
        Modal(Sub() Raise(main, "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat_Click"),
              Sub(f)
                  ' The Set button hands the row's current start, 20, to the dialog.
                  Assert.Equal("Start Bit = 20", CType(f, DLG_InOut2).LBL_A_Can_MessageDataBitSetting_StartBit.Text)
                  BitsSetTo(10, 3, "OK_Button_Click")(f)
              End Sub)
        ' OK writes bits 10 and 3 back into the row's start and stop boxes.
        Assert.Equal({10D, 3D}, {main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Value, main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Value})
        Modal(Sub() Raise(main, "BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode_Click"), BitsSetTo(40, 47, "OK_Button_Click"))
        ' Either order of start and stop is passed back unchanged.
        Assert.Equal({40D, 47D}, {main.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Value, main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Value})
    End Sub

    <Fact>
    Public Sub CancelHandsNoBitsBack()
        main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Value = 5
        main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Value = 6
        Modal(Sub() Raise(main, "BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps_Click"), BitsSetTo(30, 31, "Cancel_Button_Click"))
        ' Cancel leaves the row's 5 and 6 as they were.
        Assert.Equal({5D, 6D}, {main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Value, main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Value})
    End Sub

    <Fact>
    Public Sub SetupOptionsActAsTheirHandlersSay()
        main.CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndex = 1
        ' Firmware index 1 renames map 8 and leaves two choices in the map selector; index 0
        ' brings back sixteen map names.
        Assert.Equal("Sport", INI.MapName(8))
        Assert.Equal(2, main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Count)
        main.CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndex = 0
        Assert.Equal(16, INI.MapName.Length)
        main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Checked = True
        main.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Checked = True
        main.TBC_Main.SelectedTab = main.TBP_Main_Map
        ' The Map tab shows the all-maps limp box instead of the per-map one once the option is
        ' set.
        Assert.True(main.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Visible)
        Assert.False(main.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible)
        ' The user name and monitor flag are shared state, so they are saved here and put back at
        ' the end.
        Dim name As String = main.TXB_Setup_EcuUserName.Text, monitor As Boolean = APL_COM.MonitorActive
        main.TXB_Setup_EcuUserName.Text = "Rally"
        ' The name is kept as ASCII bytes: R a l l y are 82 97 108 108 121, then a zero.
        Assert.Equal({82, 97, 108, 108, 121, 0}, DEF_AWD.EcuUserName.Take(6).Select(Function(b) CInt(b)).ToArray())
        APL_COM.MonitorActive = True
        Raise(main, "BTN_Setup_Test_Click")
        ' The Test button's handler ends with monitoring off.
        Assert.False(APL_COM.MonitorActive)
        main.TXB_Setup_EcuUserName.Text = name
        APL_COM.MonitorActive = monitor
    End Sub

    <Fact>
    Public Sub InputListAddCopyEditRemove()
        ListsFromTheProgramsTables()
        Modal(Sub() Raise(main, "BTN_Input_Add_Click"), OkWith("Wiper", 1))
        Modal(Sub() Raise(main, "BTN_Input_Copy_Click"),
              Sub(f)
                  ' Picking the last CopyTo entry adds the copy at the end rather than replacing
                  ' an entry.
                  dlg.CMB_A_CopyTo.SelectedIndex = dlg.CMB_A_CopyTo.Items.Count - 1
                  OkWith("Horn", 2)(f)
              End Sub)
        Assert.Equal({"Base In", "Wiper", "Horn"}, Names(main.LVW_Input))
        Pick(main.LVW_Input, 2)
        Modal(Sub() Raise(main, "BTN_Input_Edit_Click"),
              Sub(f)
                  Assert.Equal("Wiper", dlg.TXB_A_Name.Text)
                  OkWith("Wiper 2", 1, 1)(f)
              End Sub)
        ' Type 1 is shown in the fourth column as Analog 0-30V with PullDef.
        Assert.StartsWith("PullDef, Analog 0-30V", main.LVW_Input.Items(1).SubItems(3).Text)
        Pick(main.LVW_Input, 2)
        Modal(Sub() Raise(main, "BTN_Input_Remove_Click"), Sub(f) CType(f, Dialog_UserYN).OK_Button.PerformClick())
        Assert.Equal({"Base In", "Horn"}, Names(main.LVW_Input))
        ' Horn moves up to row 2 and keeps the pin text of pin index 2.
        Assert.Equal("Pin A_42", main.LVW_Input.Items(1).SubItems(2).Text)
        ' Copying onto the last entry replaces it, as onto any other.
        Pick(main.LVW_Input, 1)
        Modal(Sub() Raise(main, "BTN_Input_Copy_Click"),
              Sub(f)
                  dlg.CMB_A_CopyTo.SelectedIndex = 1
                  OkWith("Base copy", 3)(f)
              End Sub)
        Assert.Equal({"Base In", "Base copy"}, Names(main.LVW_Input))
    End Sub

    <Fact>
    Public Sub BaseInputIsNotRemovedAndCopyOrEditNeedARow()
        ListsFromTheProgramsTables()
        Pick(main.LVW_Input, 1)
        ' The base input cannot be removed: the handler shows a Notice with no OK button.
        Dim notice = Modal(Sub() Raise(main, "BTN_Input_Remove_Click"), Sub(f) Assert.False(CType(f, Dialog_UserYN).OK_Button.Visible))
        Assert.StartsWith("Notice", notice.Single())
        Assert.Equal({"Base In"}, Names(main.LVW_Input))
        Pick(main.LVW_Input, 0)
        ' With no row picked, Copy and Edit each show one message asking for a row and open
        ' nothing else.
        Assert.Contains("Select Input...", Modal(Sub() Raise(main, "BTN_Input_Copy_Click")).Single())
        Assert.Contains("Select Input...", Modal(Sub() Raise(main, "BTN_Input_Edit_Click")).Single())
    End Sub

    <Fact>
    Public Sub RemoveFindsTheRowPastEntriesOfOtherLengthsAndNoKeepsIt()
        ListsFromTheProgramsTables()
        Modal(Sub() Raise(main, "BTN_Input_Add_Click"), OkWith("Wiper", 1))
        Modal(Sub() Raise(main, "BTN_Input_Add_Click"),
              Sub(f)
                  dlg.CMB_A_Pin_Type.SelectedIndex = 1
                  dlg.CMB_A_DataConversion_DataType.SelectedIndex = 5
                  OkWith("Throttle", 2, 1)(f)
              End Sub)
        ' Each entry in EcuFlashSetting starts with its length byte, and the next entry follows it
        ' directly.
        Dim lengths = {14, 26, 44}
        Dim at As Integer = INI.OffsetAdrInput + 1
        For Each expected In lengths
            Assert.Equal(expected, CInt(INI.EcuFlashSetting(at)))
            ' Traced: 14 at OffsetAdrInput + 1, then 26 at OffsetAdrInput + 16, then 44 at
            ' OffsetAdrInput + 43.
            at += INI.EcuFlashSetting(at) + 1
        Next
        Pick(main.LVW_Input, 3)
        ' Remove must step over the 14- and 26-byte entries to reach the third; Cancel on the
        ' question keeps it.
        Dim question = Modal(Sub() Raise(main, "BTN_Input_Remove_Click"), Sub(f) CType(f, Dialog_UserYN).Cancel_Button.PerformClick())
        Assert.StartsWith("Question", question.Single())
        ' The entry found is copied into InputOutputSetup: length 44 at byte 0 and the name at
        ' byte 33.
        Assert.Equal(44, CInt(INI.InputOutputSetup(0)))
        Assert.Equal("Throttle", Text.Encoding.ASCII.GetString(INI.InputOutputSetup, 33, 8))
        Assert.Equal({"Base In", "Wiper", "Throttle"}, Names(main.LVW_Input))
    End Sub

    <Fact>
    Public Sub OutputAddPutsTheNewOutputIntoTheList()
        ListsFromTheProgramsTables()
        Modal(Sub() Raise(main, "BTN_Output_Add_Click"),
              Sub(f)
                  ' The title numbers the new output after the one base output.
                  Assert.Equal("Add Output 2 - New", dlg.Text)
                  OkWith("Fan")(f)
              End Sub)
        Assert.Equal({"Base Out", "Fan"}, Names(main.LVW_Output))
        ' The new row is left selected.
        Assert.True(main.LVW_Output.Items(1).Selected)
    End Sub

    <Fact>
    Public Sub CanMessageInputTakesTheReceiveMessageItListsAndKeepsItsBits()
        ListsFromTheProgramsTables()
        ' First receive and transmit messages, which the dialog's CAN choices are built from.
        main.TXB_Tbc1_Can1_MemReceiveMess_ID_00.Text = "1A0"
        main.TXB_Tbc1_Can1_MemTransmitMess_ID_00.Text = "3B0"
        main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Value = 10
        Dim bitBoxes As Integer
        Modal(Sub() Raise(main, "BTN_Input_Add_Click"),
              Sub(f)
                  dlg.CMB_A_SourceTarget.SelectedIndex = 1
                  ' SourceTarget 1 lists the receive messages, and the first one's ID is loaded
                  ' into the editor.
                  Assert.StartsWith("1. CAN1,  ID (hex): 1A0", dlg.CMB_A_Can_MemMessSelect.Text)
                  Assert.Equal("1A0", dlg.TXB_A_Can_MessEditing_ID.Text)
                  ' The dialog's simulator sends the edited message (frames 100 and 101).
                  APL_COM.Simulator(0) = 0
                  ' Waits up to about a second, letting the message loop run, for the simulator
                  ' counter to reach 100.
                  For i As Integer = 1 To 100
                      If APL_COM.Simulator(0) >= 100 Then Exit For
                      Application.DoEvents()
                      Threading.Thread.Sleep(10)
                  Next
                  Assert.InRange(APL_COM.Simulator(0), 100, 101)
                  ' The number of bit boxes shown, to compare when the entry is opened again.
                  bitBoxes = dlg.PNL_A_Can__bits.Controls.Count
                  dlg.TRB_A_Can_MessageDataBitSetting_StartBit.Value = 50
                  dlg.TRB_A_Can_MessageDataBitSetting_StopBit.Value = 43
                  OkWith("Pedal")(f)
              End Sub)
        dlg.TRB_A_Can_MessageDataBitSetting_StartBit.Value = 1      ' as another item leaves them
        dlg.TRB_A_Can_MessageDataBitSetting_StopBit.Value = 1
        Pick(main.LVW_Input, 2)
        Modal(Sub() Raise(main, "BTN_Input_Edit_Click"),
              Sub(f)
                  ' Edit reloads the bits stored with the entry, not those left in the shared
                  ' dialog.
                  Assert.Equal({50, 43}, {dlg.TRB_A_Can_MessageDataBitSetting_StartBit.Value, dlg.TRB_A_Can_MessageDataBitSetting_StopBit.Value})
                  Assert.Equal(bitBoxes, dlg.PNL_A_Can__bits.Controls.Count)
                  Raise(dlg, "BTN_Cancel_Click")
              End Sub)
    End Sub

    <Fact>
    Public Sub CanMessagesAreEditedKeptInTheCanPageAndTheCanFile()
        Dim id As TextBox = main.TXB_Tbc1_Can1_MemReceiveMess_ID_01
        id.Text = "fffff"
        ' The Leave handler is invoked with the box itself as sender, which Raise cannot pass; it
        ' opens one message and clamps the ID.
        Dim clamp = Modal(Sub() main.GetType().GetMethod("TXB_Tbc1_Can1_MemReceiveMess_ID_Leave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {id, EventArgs.Empty}))
        Assert.Contains("ID (hex) Must Be Max 7FF", clamp.Single())
        Assert.Equal("7FF", id.Text)
        main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Checked = True
        main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Value = 2.5D
        main.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.SelectedIndex = 4
        ' Write fills WriteMCU_B from the CAN page and SaveSetupArray stores the page in the can
        ' file; ToArray keeps a copy of the buffer.
        WriteRead_ECU.EcuObjects_B("Write")
        APL_SaveLoadFile.SaveSetupArray("can")
        Dim written = APL_COM.WriteMCU_B.ToArray()
        id.Text = "1"
        main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Checked = False
        main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Value = 0
        ' Loading the can file must restore the values changed above.
        APL_SaveLoadFile.LoadSetupArray("can")
        ' Invariant formatting keeps 2.5 as 2.5 whatever the machine's culture.
        Assert.Equal({"7FF", "True", "2.5"}, {id.Text, main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00.Checked.ToString(), main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00.Value.ToString("0.0", Globalization.CultureInfo.InvariantCulture)})
        id.Text = "1"
        ' Feeding the written bytes back as if read from the ECU checks the ECU path too.
        Array.Copy(written, APL_COM.ReadMCU_B, written.Length)
        WriteRead_ECU.EcuObjects_B("Read")
        Assert.Equal({"7FF", "4"}, {id.Text, main.CMB_Tbc1_Can1_MemTransmitMess_Freq_00.SelectedIndex.ToString()})
    End Sub

    <Fact>
    Public Sub ReceiveMessageColourFollowsTheEcusStatusBit()
        Dim box As New TextBox, type As Integer = APL_COM.ECU_Type
        APL_COM.ECU_Type = 33
        APL_COM.Monitor(54) = 2
        ' With status byte 2 at Monitor(54) and ECU type 33, index 432 shows Lime and 433
        ' Moccasin; False as the fourth argument shows Pink.
        APL_CAN.ReceiveMessageStatus(APL_COM.Monitor, 432, box, True, True)
        Assert.Equal(Color.Lime, box.BackColor)
        APL_CAN.ReceiveMessageStatus(APL_COM.Monitor, 433, box, True, True)
        Assert.Equal(Color.Moccasin, box.BackColor)
        APL_CAN.ReceiveMessageStatus(APL_COM.Monitor, 432, box, False, True)
        Assert.Equal(Color.Pink, box.BackColor)
        ' ECU type is shared, so it is put back.
        APL_COM.ECU_Type = type
    End Sub

    ''' <summary>The ECU's ID trap table: a count, then per ID the ID (4 bytes), ext/length, 0, frequency.</summary>
    Private Shared Sub EcuReportsTrap(ParamArray myIds As Integer()())
        ' Each ID takes seven bytes after the count: the ID from 1 + 7 * i, ext/length at 5 + 7 *
        ' i and frequency at 7 + 7 * i, while 6 + 7 * i is not written; for the second ID these
        ' are 8, 12 and 14.
        APL_COM.MonitorIdTrap(0) = myIds.Length
        For i As Integer = 0 To myIds.Length - 1
            BitConverter.GetBytes(myIds(i)(0)).CopyTo(APL_COM.MonitorIdTrap, 1 + 7 * i)
            APL_COM.MonitorIdTrap(5 + 7 * i) = myIds(i)(1)
            APL_COM.MonitorIdTrap(7 + 7 * i) = myIds(i)(2)
        Next
    End Sub

    <Fact>
    Public Sub IdTrapRunsListsStopsHandsBackAndClears()
        Dim trap As Dialog_IDTrap = Global.ECU_Control_Tool.My.MyProject.Forms.Dialog_IDTrap
        Raise(main, "BTN_Tbc1_Can1_Can2_IDT_Click")
        Assert.True(trap.Visible)
        Raise(trap, "BTN_IDTrap_Run_Click")
        ' Run sets the low six bits of Simulator(1) to &H35.
        Assert.Equal(&H35, APL_COM.Simulator(1) And &H3F)
        EcuReportsTrap({&H1A0, 8, 10}, {&H18FF0001, &H18, 20}, {&H7E8, 2, 0})
        ' The timer tick reads the trap table and lists each ID in hex.
        Raise(trap, "TMR_Main_Tick")
        Assert.Equal({"1A0", "18FF0001", "7E8"}, trap.LVW_IDTrap.Items.Cast(Of ListViewItem)().Select(Function(x) x.Text).ToArray())
        Assert.Equal("Offline: 1", trap.LBL_IDTrap_Offline.Text)
        Raise(trap, "BTN_IDTrap_Stop_Click")
        Assert.EndsWith("Stopped", trap.Text)
        ' Stop clears the 4 bit of Simulator(1).
        Assert.Equal(0, APL_COM.Simulator(1) And 4)
        trap.LVW_IDTrap.Items(1).Selected = True
        ' Double-clicking the second row hands its ID, extended flag and length to the shared
        ' input/output dialog.
        Raise(trap, "LVW_IDTrap_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal({"18FF0001", "True", "8"}, {dlg.TXB_A_Can_MessEditing_ID.Text, dlg.CBX_A_Can_MessEditing_Extended.Checked.ToString(), dlg.CMB_A_Can_MessEditing_Length.SelectedIndex.ToString()})
        Raise(trap, "BTN_IDTrap_Clear_Click")
        Assert.Empty(trap.LVW_IDTrap.Items)
        trap.Close()
    End Sub

    <Fact>
    Public Sub IdTrapColumnsSortBothWays()
        Dim trap As Dialog_IDTrap = Global.ECU_Control_Tool.My.MyProject.Forms.Dialog_IDTrap
        trap.Show()
        ' IDTrapList rows are filled directly, four numbers each, with IDTrapTotal giving three
        ' rows in use.
        APL_CAN.IDTrapTotal = 3
        Dim rows = {New Integer() {&H7E8, 0, 2, 0}, New Integer() {&H1A0, 0, 8, 10}, New Integer() {&H3B0, 1, 4, 50}}
        For r As Integer = 0 To 2
            For c As Integer = 0 To 3
                APL_CAN.IDTrapList(r, c) = rows(r)(c)
            Next
        Next
        ' Clicks a column header and returns the IDs in their new order; the array literals below
        ' call it left to right, so the clicks happen in sequence.
        Dim order = Function(myColumn As Integer) As String
                        Raise(trap, "LVW_IDTrap_ColumnClick", New ColumnClickEventArgs(myColumn))
                        Return String.Join(",", trap.LVW_IDTrap.Items.Cast(Of ListViewItem)().Select(Function(x) x.Text))
                    End Function
        ' A second click on the same column reverses the order, as the two clicks on column 3 and
        ' on column 4 show.
        Assert.Equal({"1A0,3B0,7E8", "7E8,3B0,1A0", "1A0,3B0,7E8", "7E8,3B0,1A0"}, {order(0), order(1), order(3), order(3)})
        Assert.Equal({"3B0,1A0,7E8", "7E8,1A0,3B0", "7E8,1A0,3B0", "3B0,7E8,1A0"}, {order(4), order(4), order(2), order(2)})
        trap.Close()
    End Sub

End Class
