Public Class Dialog_IDTrap
    Dim activeLocation As Boolean
    Dim sortIDInvert As Boolean
    Dim sortExtInvert As Boolean
    Dim sortLengthInvert As Boolean
    Dim sortFreqInvert As Boolean

    Private Sub Dialog_IDTrap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = IDTrapCanName + " ID Trap - Stoped"

        'Set the form location
        MoveFormToLastOrCenter(Me, Dialog_IDTrap_LocationX, Dialog_IDTrap_LocationY)

        ' This is set only after the form is placed, so location events raised while the form is
        ' created and moved do not overwrite the stored position.
        activeLocation = True

        'Show the list
        If IDTrapTotal Then
            If IDTrapMemList Then
                IDListShow(IDTrapListMem) 'Show all the member
            Else
                IDListShow(IDTrapList) 'Show all the member
            End If
        End If

    End Sub

    Private Sub Dialog_IDTrap_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The trap is stopped on every close, including the OK, Cancel and title-bar closes.
        IDTrapStop() 'Stop by the close
    End Sub

    Private Sub Dialog_IDTrap_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        If activeLocation Then
            Dialog_IDTrap_Def.Dialog_IDTrap_LocationX = Me.Location.X
            Dialog_IDTrap_Def.Dialog_IDTrap_LocationY = Me.Location.Y
        End If
    End Sub

    Private Sub Dialog_IDTrap_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        IDTrapDeactivate = True
        IDTrapVisibleTick = 0
    End Sub

    Private Sub TMR_Main_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_Main.Tick

        Dim DataCount As Integer = 0  'The data read counter
        Dim ValReal As Double
        Dim ValByte As Byte
        Dim ValInt As Byte
        Dim ValFreq As Byte
        Dim ValOnlineBit As Boolean
        Dim lvw As New ListViewItem

        'Check if the device is running
        If IDTrapRunning Then
            ' The list is disabled while running, and the double-click handler copies an ID only
            ' when stopped.
            LVW_IDTrap.Enabled = False

            'Read the counter of total ID Trap
            Read_Byte(MonitorIdTrap, DataCount, IDTrapTotal)

            ' Each row is read in a fixed order: the 32-bit ID, the Ext/Length byte, then the
            ' frequency byte after DataCount is moved on one more. If IDTrapTotal is 0, no rows
            ' are read and the list is redrawn empty.
            For i As Integer = 0 To IDTrapTotal - 1

                'Read the id 32Bit Data
                Read_32bit(MonitorIdTrap, DataCount, "DecPlaces_0", ValReal)

                'Read the Ext/Length Byte Data
                Read_Byte(MonitorIdTrap, DataCount, ValByte)

                'Fill the ID array
                IDTrapList(i, 0) = ValReal

                'Read the Online Bit
                Read_Bit_From_Byte(ValByte, 4, ValOnlineBit)
                ' True is stored as 1 and False as 0, and IDListShow shows "Yes" only for 1.
                IDTrapList(i, 1) = Convert.ToInt32(ValOnlineBit)

                'Extract the length value
                ValInt = 15
                ' The online bit is read before this mask because the mask overwrites ValByte. The
                ' mask keeps only the low 4 bits, so the length is 0 to 15. For example, &H1A
                ' becomes &H0A, which is 10.
                ValByte = ValByte And ValInt
                IDTrapList(i, 2) = ValByte

                'Read the Frequency Byte Data
                DataCount += 1
                Read_Byte(MonitorIdTrap, DataCount, ValFreq)

                'Fill the Frequency array
                IDTrapList(i, 3) = ValFreq

            Next

            IDListShow(IDTrapList) 'Show all the member
        End If
    End Sub

    'If double click on a element, will clear the textbox and send to ID Trap code in Hex and if it is a extended ID
    Private Sub LVW_IDTrap_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LVW_IDTrap.MouseDoubleClick

        'Select only when not running
        If IDTrapRunning = False Then

            DLG_InputOutput.TXB_A_Can_MessEditing_ID.Text = CStr(LVW_IDTrap.SelectedItems(0).Text)

            ' SubItems(2) holds "Yes" when array column 1 is 1.
            If LVW_IDTrap.SelectedItems(0).SubItems(2).Text = "Yes" Then
                DLG_InputOutput.CBX_A_Can_MessEditing_Extended.Checked = True
            Else
                DLG_InputOutput.CBX_A_Can_MessEditing_Extended.Checked = False
            End If

            ' The length, 0 to 15, is used directly as the combo index, so the combo items must
            ' start at length 0 and be in order.
            DLG_InputOutput.CMB_A_Can_MessEditing_Length.SelectedIndex = CInt(LVW_IDTrap.SelectedItems(0).SubItems(3).Text)

        End If

        ' This flag is set on every double-click, running or not.
        IDTrapSelect = True

    End Sub

    'Sort the ID list by the clicked column and show it in the ListView
    Private Sub LVW_IDTrap_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVW_IDTrap.ColumnClick

        ' VB bounds are upper indexes, so this array has IDTrapRow + 1 rows and IDTrapColumn + 1
        ' columns.
        Dim tempArray(IDTrapRow, IDTrapColumn) As Integer

        ' List columns 0 (hex) and 1 (decimal) both show the ID, so both sort on array column 0.
        ' List columns 2 to 4 sort on array columns 1 to 3.
        Select Case e.Column

            Case 0, 1 'Sort by ID
                If sortIDInvert Then
                    sortIDInvert = False
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 0, IDTrapTotal, False)
                Else
                    sortIDInvert = True
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 0, IDTrapTotal, True)
                End If

            Case 2 'Sort by Extended
                If sortExtInvert Then
                    sortExtInvert = False
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 1, IDTrapTotal, False)
                Else
                    sortExtInvert = True
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 1, IDTrapTotal, True)
                End If

            Case 3 'Sort by Length
                ' For Length and Frequency, the flag passed on the first click is the opposite of
                ' the one used for ID and Extended.
                If sortLengthInvert Then
                    sortLengthInvert = False
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 2, IDTrapTotal, True)
                Else
                    sortLengthInvert = True
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 2, IDTrapTotal, False)
                End If


            Case 4 'Sort by Frequency
                If sortFreqInvert Then
                    sortFreqInvert = False
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 3, IDTrapTotal, True)
                Else
                    sortFreqInvert = True
                    SortArray(IDTrapList, tempArray, IDTrapColumn, 3, IDTrapTotal, False)
                End If

        End Select
        
        ' IDTrapListMem must hold at least IDTrapList.Length elements. The sorted copy is what
        ' Load shows on reopen until Run or Clear resets IDTrapMemList.
        Array.Copy(tempArray, IDTrapListMem, IDTrapList.Length) 'Copy the array

        IDTrapMemList = True
        IDListShow(tempArray)


    End Sub

    'Show all the member of a array in the Listview
    Sub IDListShow(ByVal myArray As Array)
        Dim tempString As String
        Dim tempString2 As String
        Dim tempString3 As String
        Dim tempString4 As String
        Dim lvw As New ListViewItem
        Dim OfflineCounter As Byte
        Dim OnlineCounter As Byte

        LVW_IDTrap.Items.Clear() 'Clear all the Listview

        ' Only the first IDTrapTotal rows are shown, whatever the array size.
        For i As Integer = 0 To (IDTrapTotal - 1) Step 1

            lvw.Text = Hex(myArray(i, 0))    'Add the first column to the list
            tempString = myArray(i, 0)

            'Online Value
            If myArray(i, 1) = 1 Then
                tempString2 = "Yes"
            Else
                tempString2 = " "
            End If

            'Length Value
            tempString3 = myArray(i, 2)

            'Frequency Value
            tempString4 = myArray(i, 3)

            ' A frequency of 0 marks the ID as offline, and anything else counts as online.
            If tempString4 = "0" Then
                lvw.ForeColor = Color.Red ' Offline
                OfflineCounter += 1
            Else
                lvw.ForeColor = Color.Blue 'Online
                OnlineCounter += 1
            End If

            ' The item must be added before Items(i) can take its subitems.
            LVW_IDTrap.Items.Add(lvw)

            LVW_IDTrap.Items(i).SubItems.Add(tempString)
            LVW_IDTrap.Items(i).SubItems.Add(tempString2)
            LVW_IDTrap.Items(i).SubItems.Add(tempString3)
            LVW_IDTrap.Items(i).SubItems.Add(tempString4)
            ' An item can belong to only one list, so each row needs a new one.
            lvw = New ListViewItem

        Next

        LBL_IDTrap_Total.Text = "Total: " & CStr(IDTrapTotal)
        LBL_IDTrap_Online.Text = "Online: " & CStr(OnlineCounter)
        LBL_IDTrap_Offline.Text = "Offline: " & CStr(OfflineCounter)


    End Sub

    'Start the ID Trap
    Private Sub BTN_IDTrap_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_IDTrap_Run.Click
        Me.Text = IDTrapCanName + " ID Trap - Running..."
        IDTrapTotal = 0
        IDTrapMemList = False
        ' Clear stays disabled while the trap is running.
        BTN_IDTrap_Clear.Enabled = False
        IDTrapRunning = True
        IDTrapClear = False

        'Send a fill send 100ms
        SimulatorFillSend_100()

        TMR_Main.Enabled = True


    End Sub

    'Stop the ID Trap
    Private Sub BTN_IDTrap_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_IDTrap_Stop.Click
        IDTrapStop()

    End Sub

    'Clear the ID Trap Lits
    Private Sub BTN_IDTrap_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_IDTrap_Clear.Click
        Me.Text = IDTrapCanName + " ID Trap - Cleared"
        LVW_IDTrap.Items.Clear()

        IDTrapTotal = 0
        IDTrapMemList = False
        LBL_IDTrap_Total.Text = "Total: 0"
        LBL_IDTrap_Online.Text = "Online: 0"
        LBL_IDTrap_Offline.Text = "Offline: 0"
        IDTrapClear = True

        'Send a fill send 100ms
        SimulatorFillSend_100()


    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
