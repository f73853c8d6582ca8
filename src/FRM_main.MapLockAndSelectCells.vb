' Locks and unlocks the AWD map with a PIN and an optional serial, and drives mouse selection and
' pointer highlighting in the map tables. The lock checkbox handler checks the table headers, then
' opens the Unlock dialog. On OK it writes or clears six PIN/serial bytes in AwdMap, then saves
' and hides or shows the tables. A timer tick decides when AwdTablePaint runs and moves violet
' highlights for four pointer cells. AwdTablePaint tracks a left-button drag in form client
' coordinates and calls AWD_SelectCells, which maps the drag into seven tables in turn through
' shared fields before AWD_PaintCels repaints.
Imports System.Threading
Imports System.Drawing.Imaging

Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region "Main panel"

#End Region '"Main panel"

#Region "Main panel events"

    ''' <summary>
    ''' Selection is cleared and the tables saved before anything else, so the header check and the
    ''' PIN bytes work on the current table contents.
    ''' </summary>
    Private Sub CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Click
        Dim k As Integer
        Dim NumInBuf As Integer
        Dim strIN As String
        Dim Num As Integer
        Dim buf() As Byte
        Dim Val As UInt32

        ' deactive all selected cell
        AWD_DeactiveAll()
        ' save table
        AWD_SaveTables()

        ' The loop bound is inclusive, so indexes 0 through T_MainCnt are all checked; one bad
        ' header is enough to refuse the operation.
        CheckHeadesflag = False
        For NumInBuf = 0 To T_MainCnt
            If T_Main_CheckHeader(NumInBuf) Then
                CheckHeadesflag = True
            End If
        Next

        If CheckHeadesflag Then
            MessageBox.Show("Invalid header")
            ' The click has already toggled Checked, so flipping it again puts the checkbox back
            ' to the state it had before the click.
            CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = Not CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked
            Exit Sub
        End If

        ' Checked is the post-click state, and it is reverted here so the checkbox changes only
        ' after a valid PIN; a now-Checked box means the map was unlocked, so the dialog asks for
        ' a PIN and serial to lock it.
        If CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked Then
            CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = False
            Unlock.Text = "Lock map"
            Unlock.LB_Unlock_EnterSerial.Visible = True
            Unlock.TB_Unlock_EnterSerial.Visible = True
        Else
            CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = True
            Unlock.Text = "Unlock map"
            Unlock.LB_Unlock_EnterSerial.Visible = False
            Unlock.TB_Unlock_EnterSerial.Visible = False
        End If
        Unlock.ShowDialog(Me)
        If Unlock.DialogResult = Windows.Forms.DialogResult.OK Then
            ' pin position
            k = OffArr_MPin
            strIN = Unlock.TB_Unlock_EnterPin.Text
            ' A non-numeric PIN ends the handler with the checkbox left in its reverted state.
            If Integer.TryParse(strIN, Num) Then
                ' Checked is False only on the locking path set up above; otherwise the dialog was
                ' an unlock request.
                If CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = False Then
                    ' The PIN must fit the three bytes it is stored in, so only 1 to 16777215 is
                    ' accepted; out-of-range input does nothing and the map stays unlocked.
                    If Num > 0 And Num < 16777216 Then
                        MapPin = Num
                        ' convert num to byte
                        Val = CUInt(Num)
                        ' The three low bytes go to OffArr_MPin onward in BitConverter order,
                        ' which is low byte first on little-endian hosts; for example, 70000
                        ' (0x011170) is stored as 0x70, 0x11, 0x01.
                        buf = BitConverter.GetBytes(Val)
                        ' pin
                        AwdMap(k) = buf(0)
                        AwdMap(k + 1) = buf(1)
                        AwdMap(k + 2) = buf(2)
                        strIN = Unlock.TB_Unlock_EnterSerial.Text
                        If Integer.TryParse(strIN, Num) Then
                            ' The serial is cut to 24 bits to fit its three bytes, e.g. 16777217
                            ' (0x1000001) becomes 1 and -1 becomes 16777215.
                            Val = CUInt(Num And &HFFFFFF)
                            buf = BitConverter.GetBytes(Val)
                            AwdMap(k + 3) = buf(0)
                            AwdMap(k + 4) = buf(1)
                            AwdMap(k + 5) = buf(2)
                        Else
                            ' A serial that does not parse is stored as 0, which the label below
                            ' shows as "All".
                            Val = 0
                            buf = BitConverter.GetBytes(Val)
                            AwdMap(k + 3) = buf(0)
                            AwdMap(k + 4) = buf(1)
                            AwdMap(k + 5) = buf(2)
                        End If

                        ' Val holds the stored serial from either branch, so the label and
                        ' SerialNumSelect always match the bytes just written.
                        If Val = 0 Then
                            LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial num select : All"
                        Else
                            LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial num select : " & Val
                        End If
                        SerialNumSelect = Val
                        ' The checkbox is set to locked only after the PIN bytes are written; the
                        ' tables are saved before being hidden.
                        CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = True
                        AWD_SaveTables()
                        AWD_HideTables()
                    End If
                ElseIf Num = MapPin Then
                    ' Unlocking needs the entered PIN to equal MapPin; a wrong PIN gives no
                    ' message and the map stays locked.
                    AWD_ShowTables()
                    CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = False
                    ' All six PIN and serial bytes are zeroed, so a later check sees no PIN and no
                    ' serial restriction.
                    AwdMap(k) = 0
                    AwdMap(k + 1) = 0
                    AwdMap(k + 2) = 0
                    MapPin = 0
                    AwdMap(k + 3) = 0
                    AwdMap(k + 4) = 0
                    AwdMap(k + 5) = 0
                    LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial num select : All"
                    SerialNumSelect = 0
                    AWD_SaveTables()

                    ' While the logger is playing, the map memory group stays disabled even after
                    ' unlocking.
                    If LoggerPlay Then
                        GBX_Awd_Tbc1_Maps_MemoryAwd.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Painting is throttled: a request clears paintAwdTable, sets a countdown of 5 and paints, and
    ''' the next five ticks also paint, so each request gives six repaints.
    ''' </summary>
    Private Sub TMR_AwdSelectCells_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TMR_AwdSelectCells.Tick

        ' The comparison is exact, so holding left and right together does not request a paint;
        ' requests only count while the map tab is shown.
        If (MouseButtons = Windows.Forms.MouseButtons.Left Or MouseButtons = Windows.Forms.MouseButtons.Right) AndAlso TBC_Main.SelectedTab Is TBP_Main_Map Then
            paintAwdTable = True
        End If

        'paint Awd table
        If paintAwdTableDelay > 0 Then
            ' While the countdown runs, new requests stay pending in paintAwdTable and are taken
            ' once it reaches zero, so a held button keeps painting every tick.
            paintAwdTableDelay -= 1
            Call AwdTablePaint()
        ElseIf paintAwdTable Then
            paintAwdTable = False
            paintAwdTableDelay = 5
            Call AwdTablePaint()
        End If

        ' Each of the four pointers highlights one T_Main cell; a pointer value of 0 counts as
        ' False and means no highlight.
        If CBX_Tbc1_Appl1_AWD_TablesView_BlockPoint.Checked = False Then
            If Pointer1 Then
                ' The old cell is restored before the new color is saved, so if the pointer has
                ' not moved, colorMem1 gets the real color instead of violet.
                T_Main(pointerMem1).backcolor = colorMem1
                colorMem1 = T_Main(Pointer1).backcolor
                pointerMem1 = Pointer1
                T_Main(Pointer1).backcolor = Color.Violet
            Else
                ' With no pointer, the last highlighted cell gets its saved color back.
                T_Main(pointerMem1).backcolor = colorMem1
            End If
            If Pointer2 Then
                T_Main(pointerMem2).backcolor = colorMem2
                colorMem2 = T_Main(Pointer2).backcolor
                pointerMem2 = Pointer2
                T_Main(Pointer2).backcolor = Color.Violet
            Else
                T_Main(pointerMem2).backcolor = colorMem2
            End If
            If Pointer3 Then
                T_Main(pointerMem3).backcolor = colorMem3
                colorMem3 = T_Main(Pointer3).backcolor
                pointerMem3 = Pointer3
                T_Main(Pointer3).backcolor = Color.Violet
            Else
                T_Main(pointerMem3).backcolor = colorMem3
            End If
            If Pointer4 Then
                T_Main(pointerMem4).backcolor = colorMem4
                colorMem4 = T_Main(Pointer4).backcolor
                pointerMem4 = Pointer4
                T_Main(Pointer4).backcolor = Color.Violet
            Else
                T_Main(pointerMem4).backcolor = colorMem4
            End If
        Else 'simple
            ' With BlockPoint checked, all four highlights are removed and no new ones are drawn.
            T_Main(pointerMem1).backcolor = colorMem1
            T_Main(pointerMem2).backcolor = colorMem2
            T_Main(pointerMem3).backcolor = colorMem3
            T_Main(pointerMem4).backcolor = colorMem4
        End If
    End Sub

#End Region '"Main panel events"

    ''' <summary>
    ''' The cursor position is read at each call instead of taken from mouse events, so this works
    ''' when called from the timer tick.
    ''' </summary>
    Public Sub AwdTablePaint()
        Dim p As Point = MousePosition
        p = PointToClient(p)

        ' Take the cursor position.

        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' The drag start is recorded only on the first call of a press; later calls while the
            ' button is held move only the end point.
            If LeftMouseDown = False Then
                LeftMouseDown = True
                MouseStartX = p.X
                MouseStartY = p.Y
            End If
            MouseEndX = p.X
            MouseEndY = p.Y
            Call AWD_SelectCells()
        Else
            ' On release, the per-table click and select-all flags are cleared, so the next press
            ' starts a fresh selection in every table.
            LeftMouseDown = False

            ClickOn_main = False
            ClickOn_LFB = False
            ClickOn_BRK = False
            ClickOn_SAH = False
            ClickOn_SAL = False
            ClickOn_SAF = False
            ClickOn_SAR = False

            All_main = False
            All_LFB = False
            All_BRK = False
            All_SAH = False
            All_SAL = False
            All_SAF = False
            All_SAR = False
        End If

        ' Cells are repainted on every call, whether or not a button is held.
        AWD_PaintCels()
    End Sub

    ''' <summary>
    ''' The seven tables are handled in a fixed order: main, LFB, BRK, SAH, SAL, SAF and SAR. Before
    ''' each table's calls, its size, cell offset and drag corners are loaded into shared fields.
    ''' </summary>
    Private Sub AWD_SelectCells()
        EditNumCell = 0

        ' select main table cells
        CountCol = CountCol_main
        CountRow = CountRow_main
        OffsetCell = OffsetIndex_main
        ' The form coordinates become table coordinates by subtracting the tab control's location,
        ' a 4/22 pixel margin and the table's own offset. For example, MouseStartX 300, location
        ' 10 and OffX_main 50 give 236.
        StartPointX = MouseStartX - TBC_Main.Location.X - 4 - OffX_main
        StartPointY = MouseStartY - TBC_Main.Location.Y - 22 - OffY_main
        EndPointX = MouseEndX - TBC_Main.Location.X - 4 - OffX_main
        EndPointY = MouseEndY - TBC_Main.Location.Y - 22 - OffY_main
        If ClickOn_main Then
            AWD_MovingInTable()
        ElseIf Edit_main And ArrowPress Then
            AWD_MovingInTable()
            ' ArrowPress is cleared by the first table in the order that is in edit mode, so one
            ' arrow key moves the cursor in only that table.
            ArrowPress = False
        ElseIf All_main = False Then
            ' A table that was not clicked and is not in select-all mode has its selection
            ' cleared; the three main tables use AWD_DeactivTable.
            AWD_DeactivTable()
        End If

        ' select LFB table cells
        CountCol = CountCol_LFB
        CountRow = CountRow_LFB
        OffsetCell = OffsetIndex_LFB
        StartPointX = MouseStartX - TBC_Main.Location.X - 4 - OffX_LFB
        StartPointY = MouseStartY - TBC_Main.Location.Y - 22 - OffY_LFB
        EndPointX = MouseEndX - TBC_Main.Location.X - 4 - OffX_LFB
        EndPointY = MouseEndY - TBC_Main.Location.Y - 22 - OffY_LFB
        If ClickOn_LFB Then
            AWD_MovingInTable()
        ElseIf Edit_LFB And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_LFB = False Then
            AWD_DeactivTable()
        End If

        ' select BRK table cells
        CountCol = CountCol_BRK
        CountRow = CountRow_BRK
        OffsetCell = OffsetIndex_BRK
        StartPointX = MouseStartX - TBC_Main.Location.X - 4 - OffX_BRK
        StartPointY = MouseStartY - TBC_Main.Location.Y - 22 - OffY_BRK
        EndPointX = MouseEndX - TBC_Main.Location.X - 4 - OffX_BRK
        EndPointY = MouseEndY - TBC_Main.Location.Y - 22 - OffY_BRK
        If ClickOn_BRK Then
            AWD_MovingInTable()
        ElseIf Edit_BRK And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_BRK = False Then
            AWD_DeactivTable()
        End If

        ' select SAH table cells
        CountCol = CountCol_SAH : CountRow = CountRow_SAH : OffsetCell = OffsetIndex_SAH
        ' The steering-angle tables are measured from their group box with a 6/64 pixel margin;
        ' SAL uses 65 on the Y axis.
        StartPointX = MouseStartX - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.X - 6 - OffX_SAH
        StartPointY = MouseStartY - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.Y - 64 - OffY_SAH
        EndPointX = MouseEndX - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.X - 6 - OffX_SAH
        EndPointY = MouseEndY - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.Y - 64 - OffY_SAH
        If ClickOn_SAH Then
            AWD_MovingInTable()
        ElseIf Edit_SAH And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_SAH = False Then
            ' The four smaller tables use AWD_DeactivTable_comp for clearing instead of
            ' AWD_DeactivTable.
            AWD_DeactivTable_comp()
        End If

        ' select SAL table cells
        CountCol = CountCol_SAL
        CountRow = CountRow_SAL
        OffsetCell = OffsetIndex_SAL
        StartPointX = MouseStartX - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.X - 6 - OffX_SAL
        StartPointY = MouseStartY - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.Y - 65 - OffY_SAL
        EndPointX = MouseEndX - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.X - 6 - OffX_SAL
        EndPointY = MouseEndY - GBX_Awd_Tbc1_Maps_SteeringAngle.Location.Y - 65 - OffY_SAL
        If ClickOn_SAL Then
            AWD_MovingInTable()
        ElseIf Edit_SAL And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_SAL = False Then
            AWD_DeactivTable_comp()
        End If

        ' select SAF table cells
        CountCol = CountCol_SAF
        CountRow = CountRow_SAF
        OffsetCell = OffsetIndex_SAF
        ' The slip-axle tables SAF and SAR are measured from the SlipAxle group box with the same
        ' 6/64 margin.
        StartPointX = MouseStartX - GBX_Awd_Tbc1_Maps_SlipAxle.Location.X - 6 - OffX_SAF
        StartPointY = MouseStartY - GBX_Awd_Tbc1_Maps_SlipAxle.Location.Y - 64 - OffY_SAF
        EndPointX = MouseEndX - GBX_Awd_Tbc1_Maps_SlipAxle.Location.X - 6 - OffX_SAF
        EndPointY = MouseEndY - GBX_Awd_Tbc1_Maps_SlipAxle.Location.Y - 64 - OffY_SAF
        If ClickOn_SAF Then
            AWD_MovingInTable()
        ElseIf Edit_SAF And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_SAF = False Then
            AWD_DeactivTable_comp()
        End If

        ' select SAR table cells
        CountCol = CountCol_SAR
        CountRow = CountRow_SAR
        OffsetCell = OffsetIndex_SAR
        StartPointX = MouseStartX - GBX_Awd_Tbc1_Maps_SlipAxle.Location.X - 6 - OffX_SAR
        StartPointY = MouseStartY - GBX_Awd_Tbc1_Maps_SlipAxle.Location.Y - 64 - OffY_SAR
        EndPointX = MouseEndX - GBX_Awd_Tbc1_Maps_SlipAxle.Location.X - 6 - OffX_SAR
        EndPointY = MouseEndY - GBX_Awd_Tbc1_Maps_SlipAxle.Location.Y - 64 - OffY_SAR
        If ClickOn_SAR Then
            AWD_MovingInTable()
        ElseIf Edit_SAR And ArrowPress Then
            AWD_MovingInTable()
            ArrowPress = False
        ElseIf All_SAR = False Then
            AWD_DeactivTable_comp()
        End If
    End Sub

End Class
