' Handles editing events for the AWD map tables on the main form: mouse-downs on grid cells and
' header cells, the map user-name box, numeric-limit boxes and the multiplier check boxes. Each of
' the five table MouseDown handlers follows the same pattern. It calls AWD_DeactiveAll, marks the
' clicked cell in the shared ArrMapEditSelect array by its numeric control Name, raises that
' table's ClickOn_/Edit_ flags, records StartCell and EndCell, and loads the clicked value into
' TXB_Awd_Tbc1_Maps_TextBoxEdit with its text selected. A left click works on body cells; a right
' click works on header cells. The check boxes save and then reload the tables.
Imports System.Math
Imports System
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Security
Imports System.Security.AccessControl


Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Brake-table click handler. Apart from the form itself, the sender is read late-bound as a
    ''' control whose Name is numeric text, because that Name is compared with integer indexes into
    ''' ArrMapEditSelect.
    ''' </summary>
    Private Sub AWD_BRK_Table_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' A mouse-down on the bare form has no cell behind it, so nothing is selected or changed.
        If sender.name = "FRM_main" Then
            Exit Sub
        End If

        AWD_DeactiveAll()

        If e.Button <> Windows.Forms.MouseButtons.Right Then
            For row = 1 To CountRow_BRK
                For col = 1 To CountCol_BRK
                    ' The body has a row stride of CountCol_BRK+1 plus a further +1. For example,
                    ' with CountCol_BRK = 16 and OffsetIndex_BRK = 0, row 1 col 1 gives 17+1+1 =
                    ' 19.
                    index = ((CountCol_BRK + 1) * row) + col + 1 + OffsetIndex_BRK
                    ' Name 222 acts as a select-all cell: every body index is marked and All_BRK
                    ' is set. StartIndex is not reassigned on this path, so StartCell and EndCell
                    ' keep the StartIndex from the previous click.
                    If sender.name = 222 Then
                        ArrMapEditSelect(index) = True ' Select only BRK
                        All_BRK = True
                    Else
                        ' StartIndex is set on every pass, but it is the same value each time: the
                        ' clicked Name.
                        StartIndex = sender.name
                        If sender.name = index Then
                            ArrMapEditSelect(index) = True ' Select only BRK
                            ClickOn_BRK = True
                            Edit_BRK = True
                        Else
                            ' Every body cell other than the clicked one is cleared, so a left
                            ' click leaves exactly one brake cell selected.
                            ArrMapEditSelect(index) = False ' Select only BRK
                        End If
                    End If
                Next
            Next
            ' On a body click, StartCell and EndCell hold the cell index. On a header click they
            ' hold the header's text value instead.
            StartCell = StartIndex
            EndCell = StartIndex

            ' The clicked value is copied into the shared edit box and selected so that typing
            ' replaces it.
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        Else

            ' Right click: the speed header cells are Names 223 through 237, covering 15 columns
            ' for Col 2 to 16.
            Dim index As Integer = 223
            For Col = 2 To 16
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only BRK
                    ' With the lock box checked, two linked cells are also marked. For the first
                    ' header, 223, these are 223-34 = 189 and 223-221 = 2.
                    If CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Checked = True Then
                        ArrMapEditSelect(index - 34) = True ' Select only BRK
                        ArrMapEditSelect(index - 221) = True ' Select only BRK
                    End If
                    ClickOn_BRK = True
                    Edit_BRK = True
                    SpeedHeader = True
                    StartCell = sender.text
                    EndCell = sender.text

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 1
            Next

            ' The row header cells start at 239 and step by 17, so the 10 rows are 239, 256, …
            ' 392.
            index = 239
            For row = 1 To 10
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only BRK
                    ClickOn_BRK = True
                    Edit_BRK = True
                    PectHeader = True
                    StartCell = sender.text
                    EndCell = sender.text

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 17
            Next

        End If


    End Sub

    ''' <summary>
    ''' Steering-table (SAH) click handler. It has the same shape as the brake handler, but the row
    ''' stride is CountCol_SAH with no extra +1 and there is no select-all cell.
    ''' </summary>
    Private Sub AWD_SAH_Table_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If sender.name = "FRM_main" Then
            Exit Sub
        End If

        AWD_DeactiveAll()

        If e.Button <> Windows.Forms.MouseButtons.Right Then
            For row = 1 To CountRow_SAH
                For col = 1 To CountCol_SAH
                    ' For example, with CountCol_SAH = 10 and OffsetIndex_SAH = 0, row 1 col 1
                    ' gives index 11.
                    index = CountCol_SAH * row + col + OffsetIndex_SAH
                    StartIndex = sender.name
                    If sender.name = index Then
                        ArrMapEditSelect(index) = True
                        ClickOn_SAH = True
                        Edit_SAH = True
                        Edit_SAH_Table = True
                    Else
                        ArrMapEditSelect(index) = False
                    End If
                Next
            Next
            StartCell = StartIndex
            EndCell = StartIndex

            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        Else

            ' On a right click, the header cells are the 10 indexes from OffsetIndex_SAH+1 through
            ' OffsetIndex_SAH+10.
            Dim index As Integer = OffsetIndex_SAH + 1
            Dim ChainText As String
            For Col = 1 To 10
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only Editing table
                    ClickOn_SAH = True
                    Edit_SAH = True
                    SteerHeader = True

                    ChainText = sender.text
                    ' The header's first character is dropped before use, so "x25" becomes "25".
                    ' Empty header text would make Substring throw, because start index 1 is past
                    ' the end.
                    ChainText = ChainText.Substring(1, ChainText.Length - 1)
                    ' StartCell and EndCell receive the trimmed header text, not an index.
                    StartCell = ChainText
                    EndCell = ChainText

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = ChainText
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 1
            Next

        End If

    End Sub

    ''' <summary>
    ''' SAL table click handler, matching the SAH one over its own CountRow_SAL, CountCol_SAL and
    ''' OffsetIndex_SAL range.
    ''' </summary>
    Private Sub AWD_SAL_Table_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If sender.name = "FRM_main" Then
            Exit Sub
        End If

        AWD_DeactiveAll()

        If e.Button <> Windows.Forms.MouseButtons.Right Then
            For row = 1 To CountRow_SAL
                For col = 1 To CountCol_SAL
                    index = CountCol_SAL * row + col + OffsetIndex_SAL
                    StartIndex = sender.name
                    If sender.name = index Then
                        ArrMapEditSelect(index) = True
                        ClickOn_SAL = True
                        Edit_SAL = True
                        Edit_SAL_Table = True
                    Else
                        ArrMapEditSelect(index) = False
                    End If
                Next
            Next
            StartCell = StartIndex
            EndCell = StartIndex

            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        Else

            Dim index As Integer = OffsetIndex_SAL + 1
            Dim ChainText As String
            For Col = 1 To 10
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only Editing table
                    ClickOn_SAL = True
                    Edit_SAL = True
                    ' The header path sets SteerHeader, the same flag the SAH header path sets.
                    ' Only ClickOn_SAL and Edit_SAL show which of the two tables was clicked.
                    SteerHeader = True

                    ChainText = sender.text
                    ChainText = ChainText.Substring(1, ChainText.Length - 1)
                    StartCell = ChainText
                    EndCell = ChainText

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = ChainText
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 1
            Next
        End If

    End Sub

    ''' <summary>
    ''' SAF table click handler, matching the SAH pattern over the SAF index range. It also sets
    ''' SlipTable on body clicks and SlipHeader on header clicks.
    ''' </summary>
    Private Sub AWD_SAF_Table_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If sender.name = "FRM_main" Then
            Exit Sub
        End If

        AWD_DeactiveAll()

        If e.Button <> Windows.Forms.MouseButtons.Right Then
            For row = 1 To CountRow_SAF
                For col = 1 To CountCol_SAF
                    index = CountCol_SAF * row + col + OffsetIndex_SAF
                    StartIndex = sender.name
                    If sender.name = index Then
                        ArrMapEditSelect(index) = True
                        ClickOn_SAF = True
                        Edit_SAF = True
                        ' SlipTable is shared with the SAR handler; Edit_SAF_Table marks this
                        ' table specifically.
                        SlipTable = True
                        Edit_SAF_Table = True
                    Else
                        ArrMapEditSelect(index) = False
                    End If
                Next
            Next
            StartCell = StartIndex
            EndCell = StartIndex

            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        Else

            Dim index As Integer = OffsetIndex_SAF + 1
            Dim ChainText As String
            For Col = 1 To 10
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only Editing table
                    ClickOn_SAF = True
                    Edit_SAF = True
                    ' SlipHeader is shared with the SAR header path as well.
                    SlipHeader = True

                    ChainText = sender.text
                    ' As in the other header handlers, the first character of the header text is
                    ' removed, and this fails on empty text.
                    ChainText = ChainText.Substring(1, ChainText.Length - 1)
                    StartCell = ChainText
                    EndCell = ChainText

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = ChainText
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 1
            Next
        End If

    End Sub

    ''' <summary>
    ''' SAR table click handler, identical to the SAF one except that it uses the SAR counts, offset
    ''' and flags.
    ''' </summary>
    Private Sub AWD_SAR_Table_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If sender.name = "FRM_main" Then
            Exit Sub
        End If

        AWD_DeactiveAll()

        If e.Button <> Windows.Forms.MouseButtons.Right Then
            For row = 1 To CountRow_SAR
                For col = 1 To CountCol_SAR
                    ' For example, with CountCol_SAR = 10 and OffsetIndex_SAR = 300, row 2 col 3
                    ' gives 20+3+300 = 323.
                    index = CountCol_SAR * row + col + OffsetIndex_SAR
                    StartIndex = sender.name
                    If sender.name = index Then
                        ArrMapEditSelect(index) = True
                        ClickOn_SAR = True
                        Edit_SAR = True
                        SlipTable = True
                        Edit_SAR_Table = True
                    Else
                        ArrMapEditSelect(index) = False
                    End If
                Next
            Next

            StartCell = StartIndex
            EndCell = StartIndex

            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        Else
            Dim index As Integer = OffsetIndex_SAR + 1
            Dim ChainText As String
            For Col = 1 To 10
                If sender.name = index Then
                    ArrMapEditSelect(index) = True ' Select only Editing table
                    ClickOn_SAR = True
                    Edit_SAR = True
                    SlipHeader = True

                    ChainText = sender.text
                    ChainText = ChainText.Substring(1, ChainText.Length - 1)
                    StartCell = ChainText
                    EndCell = ChainText

                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = ChainText
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()

                End If
                index = index + 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the map user name into AwdMap as character codes. The slots start at OffArr_MUN and
    ''' there are Num_MUN of them.
    ''' </summary>
    Private Sub AWD_TXB_Awd_Tbc1_Maps_MapUsName_TextChanged(sender As Object, e As System.EventArgs) Handles TXB_Awd_Tbc1_Maps_MapUsName.TextChanged
        Dim i As Integer
        Dim text As String

        text = TXB_Awd_Tbc1_Maps_MapUsName.Text
        Dim MyLen As Integer

        MyLen = Len(text)
        ' Text longer than Num_MUN is cut back and the caret is moved to the end. Setting Text
        ' raises this handler again, and the second pass sees a length within the limit.
        If (MyLen > Num_MUN) Then
            MyLen = Num_MUN
            text = TXB_Awd_Tbc1_Maps_MapUsName.Text.Substring(0, Num_MUN)   ' This is clearing the characters above Num_MUN
            TXB_Awd_Tbc1_Maps_MapUsName.Text = text
            TXB_Awd_Tbc1_Maps_MapUsName.SelectionStart = Num_MUN
        End If

        ' All Num_MUN slots are zeroed first, so characters from a longer previous name do not
        ' remain after a shorter one.
        For i = 0 To (Num_MUN - 1)
            AwdMap(OffArr_MUN + i) = 0
        Next

        For i = 1 To MyLen
            ' Mid is 1-based, hence i-1. For example, "AB" stores "65" and "66" in the first two
            ' slots and leaves the rest 0.
            AwdMap(OffArr_MUN + i - 1) = CStr(Asc(Mid(text, i, 1)))
        Next


    End Sub


    ''' <summary>
    ''' MapUserNameEnter is True only while the user-name box has focus. The Leave handler below
    ''' resets it.
    ''' </summary>
    Private Sub AWD_TXB_Awd_Tbc1_Maps_MapUsName_Enter(sender As Object, e As System.EventArgs) Handles TXB_Awd_Tbc1_Maps_MapUsName.Enter
        MapUserNameEnter = True
    End Sub


    Private Sub AWD_TXB_Awd_Tbc1_Maps_MapUsName_Leave(sender As Object, e As System.EventArgs) Handles TXB_Awd_Tbc1_Maps_MapUsName.Leave
        MapUserNameEnter = False
    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_Lfb_Tps_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_Lfb_Tps.ValueChanged
        ' Values above 99 are pulled back to 99. The reassignment raises ValueChanged once more,
        ' and that pass finds the value in range and stops.
        If NUD_Awd_Tbc1_Maps_Lfb_Tps.Value > 99 Then NUD_Awd_Tbc1_Maps_Lfb_Tps.Value = 99
    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_BrakeSens_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_BrakeSens.ValueChanged
        ' Caps the value at BrkSensitivMax in the same self-correcting way.
        If NUD_Awd_Tbc1_Maps_BrakeSens.Value > BrkSensitivMax Then NUD_Awd_Tbc1_Maps_BrakeSens.Value = BrkSensitivMax
    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.ValueChanged
        If NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Value > 99 Then NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Value = 99
    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.ValueChanged
        ' Speed inputs are capped at SpeedMax, and a value exactly at SpeedMax is kept.
        If NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Value > SpeedMax Then NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Value = SpeedMax
    End Sub

    Private Sub CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.CheckedChanged

        ' The tables are saved before they are loaded, so whatever AWD_SaveTables captures is in
        ' place before AWD_LoadTables rebuilds them. The load is run twice in a row.
        AWD_SaveTables()
        AWD_LoadTables()
        AWD_LoadTables()

    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.ValueChanged
        If NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Value > 99 Then NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Value = 99
    End Sub

    Private Sub NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.ValueChanged
        If NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Value > SpeedMax Then NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Value = SpeedMax
    End Sub

    Private Sub CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.CheckedChanged

        ' Same save-then-double-load sequence as the high-speed multiplier box.
        AWD_SaveTables()
        AWD_LoadTables()
        AWD_LoadTables()

    End Sub

    Private Sub CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.CheckedChanged

        ' Same save-then-double-load sequence for the front slip multiplier.
        AWD_SaveTables()
        AWD_LoadTables()
        AWD_LoadTables()

    End Sub

    Private Sub CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.CheckedChanged

        ' Same save-then-double-load sequence for the rear slip multiplier.
        AWD_SaveTables()
        AWD_LoadTables()
        AWD_LoadTables()

    End Sub


    Private Sub NUD_Awd_Tbc1_Maps_StartProgram_Speed_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_StartProgram_Speed.ValueChanged
        ' Capped at SpeedMax like the other speed boxes.
        If NUD_Awd_Tbc1_Maps_StartProgram_Speed.Value > SpeedMax Then NUD_Awd_Tbc1_Maps_StartProgram_Speed.Value = SpeedMax
    End Sub


    Private Sub NUD_Awd_Tbc1_Maps_StartProgram_Lock_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_Awd_Tbc1_Maps_StartProgram_Lock.ValueChanged
        ' The lock value is capped at 100, while the other percentage-style boxes here stop at 99.
        If NUD_Awd_Tbc1_Maps_StartProgram_Lock.Value > 100 Then NUD_Awd_Tbc1_Maps_StartProgram_Lock.Value = 100
    End Sub
End Class
