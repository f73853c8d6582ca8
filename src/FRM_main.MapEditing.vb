' Handles keyboard and mouse selection on the editable map grid, and applies a typed number to the
' selected cells. All shared state lives in DEF_AWD. AWD_MovingInTable works in two stages. First
' it moves StartCell for a pending arrow flag, or, with no arrow flag, turns the pointer end
' position into EndCell. Then it marks the rectangle between StartCell and EndCell in
' ArrMapEditSelect. AWD_EditNumCellLimit clamps EditNumCell to a range picked by the active table
' flags. It then writes the result into every T_Main cell marked in ArrMapEditSelect, so it
' depends on the selection built by AWD_MovingInTable. Three index layouts appear: SAH/SAL,
' SAF/SAR, and a default layout whose rows are one cell wider.
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the selection from the current StartCell and EndCell. An arrow flag is consumed, so
    ''' one key press moves the cell once. Without an arrow flag, the pointer end position decides
    ''' EndCell. Every cell outside the new rectangle is cleared, and the rectangle is then set
    ''' again.
    ''' </summary>
    Public Sub AWD_MovingInTable()

        ' Runs only when the start point lies inside the grid's pixel area. For example, with
        ' TB_SizeX = 41 and CountCol = 4, StartPointX must be below 40 * 5 + 1 = 201.
        If DEF_AWD.StartPointX >= 0 And DEF_AWD.StartPointX < ((DEF_AWD.TB_SizeX - 1) * (DEF_AWD.CountCol + 1)) + 1 And DEF_AWD.StartPointY >= 0 And DEF_AWD.StartPointY < ((DEF_AWD.TB_SizeY - 1) * (DEF_AWD.CountRow + 1)) + 1 Then

            Dim X, X1, X2, X3, X4, i As Integer

            If DEF_AWD.ArrowRight = True Then
                DEF_AWD.ArrowRight = False
                ' StartIndex keeps the cell as it was before the move. StartCell changes inside
                ' the loops, but the matches are tested against this fixed copy, so at most one
                ' cell matches and the cell moves only once.
                DEF_AWD.StartIndex = DEF_AWD.StartCell
                If DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            ' In the SAH/SAL and SAF/SAR layouts a cell index is OffsetCell + c +
                            ' b * CountCol, so rows follow each other with no gap. With CountCol =
                            ' 4 and OffsetCell = 0, row 1 column 1 is 5 and row 2 column 1 is 9.
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) Then
                                ' The last cell of the last row has nowhere to go to the right, so
                                ' it stays. Anywhere else, +1 also wraps to the next row because
                                ' the rows are contiguous.
                                If c = DEF_AWD.CountCol And b = DEF_AWD.CountRow Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell
                                Else
                                    DEF_AWD.StartCell = DEF_AWD.StartCell + 1
                                End If
                            End If
                        Next
                    Next
                ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) Then
                                If c = DEF_AWD.CountCol And b = DEF_AWD.CountRow Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell
                                Else
                                    DEF_AWD.StartCell = DEF_AWD.StartCell + 1
                                End If
                            End If
                        Next
                    Next
                Else
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            ' The default layout index is OffsetCell + c + b * (CountCol + 1) + 1,
                            ' so every row has one extra index outside the loop. With CountCol = 4
                            ' and OffsetCell = 0, row 1 runs 7 to 10 and row 2 starts at 12.
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) Then
                                ' From the last column, +2 skips the extra index between rows (for
                                ' example 10 to 12 in the layout above). On the last row's last
                                ' column neither branch matches, so the cell stays.
                                If c = DEF_AWD.CountCol And b <> DEF_AWD.CountRow Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell + 2
                                ElseIf c <> DEF_AWD.CountCol Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell + 1
                                End If
                            End If
                        Next
                    Next
                End If
                ' Without Shift the selection collapses to the single new cell. With Shift,
                ' EndCell is kept so the rectangle stretches from the old anchor. The Shift flag
                ' is cleared after each move.
                If DEF_AWD.ShiftPress = False Then
                    DEF_AWD.EndCell = DEF_AWD.StartCell
                End If
                DEF_AWD.ShiftPress = False
                ' The edit box shows the new current cell's text and is focused with all text
                ' selected, so typing replaces the value.
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = DEF_AWD.T_Main(DEF_AWD.StartCell).text
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
            ElseIf DEF_AWD.ArrowLeft = True Then
                DEF_AWD.ArrowLeft = False
                DEF_AWD.StartIndex = DEF_AWD.StartCell
                If DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) Then
                                ' The first cell of the first row is the left edge. Every other
                                ' cell steps back one, wrapping to the end of the previous row.
                                If c = 1 And b = 1 Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell
                                Else
                                    DEF_AWD.StartCell = DEF_AWD.StartCell - 1
                                End If
                            End If
                        Next
                    Next
                ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) Then
                                If c = 1 And b = 1 Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell
                                Else
                                    DEF_AWD.StartCell = DEF_AWD.StartCell - 1
                                End If
                            End If
                        Next
                    Next
                Else
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) Then
                                ' From column 1 of a lower row, -2 skips the extra index back to
                                ' the end of the row above. Row 1 column 1 matches neither branch
                                ' and stays.
                                If c = 1 And b <> 1 Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell - 2
                                ElseIf c <> 1 Then
                                    DEF_AWD.StartCell = DEF_AWD.StartCell - 1
                                End If
                            End If
                        Next
                    Next
                End If
                If DEF_AWD.ShiftPress = False Then
                    DEF_AWD.EndCell = DEF_AWD.StartCell
                End If
                DEF_AWD.ShiftPress = False
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = DEF_AWD.T_Main(DEF_AWD.StartCell).text
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
            ElseIf DEF_AWD.ArrowUp = True Then
                DEF_AWD.ArrowUp = False
                DEF_AWD.StartIndex = DEF_AWD.StartCell
                If DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            ' Moving up subtracts one row stride, CountCol, and is refused on row
                            ' 1.
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) AndAlso b > 1 Then
                                DEF_AWD.StartCell = DEF_AWD.StartCell - DEF_AWD.CountCol
                            End If
                        Next
                    Next
                ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then

                Else
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) = False
                            ' In the default layout the row stride is CountCol + 1, so moving up
                            ' subtracts that many. Nothing happens on row 1.
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) AndAlso b <> 1 Then
                                DEF_AWD.StartCell = DEF_AWD.StartCell - DEF_AWD.CountCol - 1
                            End If
                        Next
                    Next
                End If
                If DEF_AWD.ShiftPress = False Then
                    DEF_AWD.EndCell = DEF_AWD.StartCell
                End If
                DEF_AWD.ShiftPress = False
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = DEF_AWD.T_Main(DEF_AWD.StartCell).text
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
            ElseIf DEF_AWD.ArrowDown = True Then
                DEF_AWD.ArrowDown = False
                DEF_AWD.StartIndex = DEF_AWD.StartCell
                If DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) = False
                            ' Moving down adds one row stride and is refused on the last row.
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b)) AndAlso b < DEF_AWD.CountRow Then
                                DEF_AWD.StartCell = DEF_AWD.StartCell + DEF_AWD.CountCol
                            End If
                        Next
                    Next
                ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then

                Else
                    For b = 1 To DEF_AWD.CountRow
                        For c = 1 To DEF_AWD.CountCol
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) = False
                            If DEF_AWD.StartIndex = ((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) AndAlso b <> DEF_AWD.CountRow Then
                                DEF_AWD.StartCell = DEF_AWD.StartCell + DEF_AWD.CountCol + 1
                            End If
                        Next
                    Next
                End If
                If DEF_AWD.ShiftPress = False Then
                    DEF_AWD.EndCell = DEF_AWD.StartCell
                End If
                DEF_AWD.ShiftPress = False
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = DEF_AWD.T_Main(DEF_AWD.StartCell).text
                TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
            ElseIf DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                For b = 1 To DEF_AWD.CountRow
                    For c = 0 To DEF_AWD.CountCol - 1
                        ' Column c covers pixels ((TB_ComSizeX - 1) * c, (TB_ComSizeX - 1) * (c +
                        ' 1)]. For example, with TB_ComSizeX = 41 an EndPointX of 95 falls in c =
                        ' 2. Row b starts at one row height, so the top band of pixels above row 1
                        ' never matches.
                        If DEF_AWD.EndPointX > ((DEF_AWD.TB_ComSizeX - 1) * c) And DEF_AWD.EndPointX <= (DEF_AWD.TB_ComSizeX - 1) * (c + 1) And DEF_AWD.EndPointY > ((DEF_AWD.TB_SizeY - 1) * b) And DEF_AWD.EndPointY <= (DEF_AWD.TB_SizeY - 1) * (b + 1) Then
                            DEF_AWD.EndCell = (DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b) + 1
                        Else
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 1)) - b) + 1) = False
                        End If
                    Next
                Next
                DEF_AWD.Flag4 = False
            ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then
                For c = 0 To DEF_AWD.CountCol - 1
                    ' These tables are treated as a single row: only EndPointX is tested, and the
                    ' index sits one row stride past OffsetCell + c.
                    If DEF_AWD.EndPointX > ((DEF_AWD.TB_ComSizeX - 1) * c) And DEF_AWD.EndPointX <= (DEF_AWD.TB_ComSizeX - 1) * (c + 1) Then
                        DEF_AWD.EndCell = (DEF_AWD.OffsetCell + c) + DEF_AWD.CountCol + 1
                    Else
                        DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + DEF_AWD.CountCol + 1) = False
                    End If
                Next
                DEF_AWD.Flag4 = False
            Else
                For b = 1 To DEF_AWD.CountRow
                    For c = 1 To DEF_AWD.CountCol
                        ' Here c starts at 1, so the first column band of width TB_SizeX - 1 is
                        ' excluded just as the top band is. The resulting index uses the default
                        ' layout formula.
                        If DEF_AWD.EndPointX > ((DEF_AWD.TB_SizeX - 1) * c) And DEF_AWD.EndPointX <= (DEF_AWD.TB_SizeX - 1) * (c + 1) And DEF_AWD.EndPointY > ((DEF_AWD.TB_SizeY - 1) * b) And DEF_AWD.EndPointY <= (DEF_AWD.TB_SizeY - 1) * (b + 1) Then
                            DEF_AWD.EndCell = (DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1
                        Else
                            DEF_AWD.ArrMapEditSelect((DEF_AWD.OffsetCell + c) + ((b * (DEF_AWD.CountCol + 2)) - b) + 1) = False
                        End If
                    Next
                Next
                DEF_AWD.Flag4 = False
            End If
            ' EditIndex follows the current cell, not the far corner of the selection.
            DEF_AWD.StartIndex = DEF_AWD.StartCell
            DEF_AWD.EditIndex = DEF_AWD.StartCell
            X1 = DEF_AWD.EndCell

            ' The start cell is marked here because the fill loop below does nothing when
            ' StartIndex already equals X1 (a single-cell selection).
            DEF_AWD.ArrMapEditSelect(DEF_AWD.StartIndex) = True
            ' Orders the two corners so that StartIndex is the lower index and X1 the higher one.
            If X1 < DEF_AWD.StartIndex Then
                DEF_AWD.StartIndex = DEF_AWD.EndCell
                X1 = DEF_AWD.StartCell
            End If
            X2 = DEF_AWD.StartIndex
            X3 = X1
            ' Repeatedly subtracting the row stride reduces each corner index to its position
            ' within one row, and subtracting 3 turns it into a column number. For example, with
            ' CountCol = 4 the index 14 goes 14, 10, 6, stops at 6 ≤ 7, and gives column 3. X4 is
            ' the stride the fill loop uses to reach the next row.
            If DEF_AWD.ClickOn_SAH = True Or DEF_AWD.Edit_SAH = True Or DEF_AWD.ClickOn_SAL = True Or DEF_AWD.Edit_SAL = True Then
                Do Until X2 <= DEF_AWD.CountCol + 3
                    X2 = X2 - DEF_AWD.CountCol
                Loop
                X2 = X2 - 3
                Do Until X3 <= DEF_AWD.CountCol + 3
                    X3 = X3 - DEF_AWD.CountCol
                Loop
                X3 = X3 - 3
                X4 = DEF_AWD.CountCol
            ElseIf DEF_AWD.ClickOn_SAF = True Or DEF_AWD.Edit_SAF = True Or DEF_AWD.ClickOn_SAR = True Or DEF_AWD.Edit_SAR = True Then
                Do Until X2 <= DEF_AWD.CountCol + 3
                    X2 = X2 - DEF_AWD.CountCol
                Loop
                X2 = X2 - 3
                Do Until X3 <= DEF_AWD.CountCol + 3
                    X3 = X3 - DEF_AWD.CountCol
                Loop
                X3 = X3 - 3
                X4 = DEF_AWD.CountCol + 1
            Else
                ' The default layout reduces by its own stride, CountCol + 1, and needs no further
                ' offset.
                Do Until X2 <= DEF_AWD.CountCol + 1
                    X2 = X2 - (DEF_AWD.CountCol + 1)
                Loop
                X3 = X1
                Do Until X3 <= DEF_AWD.CountCol + 1
                    X3 = X3 - (DEF_AWD.CountCol + 1)
                Loop
                X4 = DEF_AWD.CountCol + 1
            End If
            ' When the lower-index corner sits in a column to the right of the other, both ends
            ' are shifted by the column difference so the fill runs from top-left to bottom-right.
            ' With CountCol = 4, corners 14 (column 3) and 20 (column 1) become StartIndex 12 and
            ' X1 22, with columns 1 to 3.
            If X3 < X2 Then
                'End Cells are placed higher then Start Cells
                DEF_AWD.StartIndex = DEF_AWD.StartIndex - (X2 - X3)
                X1 = X1 + (X2 - X3)
                X = X2
                X2 = X3
                X3 = X
            End If
            ' Marks X3 - X2 + 1 cells per row, then jumps to the same left column of the next row.
            ' The loop ends only when i lands exactly on X1, which the corner ordering above
            ' arranges.
            i = DEF_AWD.StartIndex
            Do Until i = X1
                For j = X2 To X3
                    DEF_AWD.ArrMapEditSelect(i) = True
                    i += 1
                Next
                i = i - 1
                If i <> X1 Then
                    ' After a row, i is at its right end, so adding X4 - X3 + X2 gives the next
                    ' row's left column. In the example above, i goes 12..14, then 16..18, then
                    ' 20..22, and stops at 22.
                    i = i + (X4 - X3 + X2)
                End If
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Clamps the number being typed to the range of the active table, writes it into every
    ''' selected cell, then saves and reloads the tables. Whenever a clamp applies, EditNumCell is
    ''' reset to 0 while the clamped value is still written.
    ''' </summary>
    Private Sub AWD_EditNumCellLimit()

        Dim txt As String

        Dim NewValue As Integer

        ' Works on a copy so the clamped value can be written even though EditNumCell itself may
        ' be reset.
        NewValue = DEF_AWD.EditNumCell

        ' The header flags are checked before any table flag, so the first matching branch alone
        ' decides the range. The limit under SpeedHeader comes from SpeedMax rather than a
        ' constant.
        If DEF_AWD.SpeedHeader = True Then
            'Limitation on Speed limiter logic
            If NewValue > DEF_AWD.SpeedMax Then
                NewValue = DEF_AWD.SpeedMax
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.PectHeader = True Then
            If NewValue > 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.SteerHeader = True Then
            If NewValue > 32 Then
                NewValue = 32
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.SlipHeader = True Then
            'Limitation on slip limiter logic
            If NewValue > 99 Then
                NewValue = 99
                DEF_AWD.EditNumCell = 0
            End If


        ElseIf DEF_AWD.Edit_LFB = True And Compens_LFB = True Then
            ' Both LFB flags must be set for this range: -100 to 100.
            If NewValue >= 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < -100 Then
                NewValue = -100
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAH_Table = True And multiplier_SAH = True Then
            ' When the multiplier flag is set for a table, only an upper limit of 255 applies.
            ' These values are later shown divided by 100.
            If NewValue > 255 Then
                NewValue = 255
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAH_Table = True And multiplier_SAH = False Then
            If NewValue > 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < -100 Then
                NewValue = -100
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAL_Table = True And multiplier_SAL = True Then
            If NewValue > 255 Then
                NewValue = 255
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAL_Table = True And multiplier_SAL = False Then
            If NewValue > 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < -100 Then
                NewValue = -100
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAF_Table = True And multiplier_SAF = True Then
            If NewValue > 255 Then
                NewValue = 255
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAF_Table = True And multiplier_SAF = False Then
            If NewValue > 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < -100 Then
                NewValue = -100
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAR_Table = True And multiplier_SAR = True Then
            If NewValue > 255 Then
                NewValue = 255
                DEF_AWD.EditNumCell = 0
            End If
        ElseIf DEF_AWD.Edit_SAR_Table = True And multiplier_SAR = False Then
            If NewValue > 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < -100 Then
                NewValue = -100
                DEF_AWD.EditNumCell = 0
            End If
        Else
            ' When no flag matches, the range is 0 to 100.
            If NewValue >= 100 Then
                NewValue = 100
                DEF_AWD.EditNumCell = 0
            ElseIf NewValue < 0 Then
                NewValue = 0
                DEF_AWD.EditNumCell = 0
            End If
        End If

        ' Index 0 of ArrMapEditSelect is never written. Only cells marked by the selection logic
        ' receive the new value.
        For i = 1 To DEF_AWD.ArrMapEditSelect.Length - 1
            If DEF_AWD.ArrMapEditSelect(i) = True Then

                txt = DEF_AWD.T_Main(i).text

                ' A cell whose text contains ">" gets that prefix back in front of the new number.
                If txt.Contains(">") = True Then
                    DEF_AWD.T_Main(i).text = ">" & NewValue

                ElseIf DEF_AWD.Edit_SAH_Table = True And multiplier_SAH = True Then
                    ' Multiplier tables show the value divided by 100 with two decimals, so 150
                    ' becomes 1.50. The separator follows the current culture.
                    DEF_AWD.T_Main(i).text = (NewValue / 100).ToString("F2")

                ElseIf DEF_AWD.Edit_SAL_Table = True And multiplier_SAL = True Then
                    DEF_AWD.T_Main(i).text = (NewValue / 100).ToString("F2")

                ElseIf DEF_AWD.Edit_SAF_Table = True And multiplier_SAF = True Then
                    DEF_AWD.T_Main(i).text = (NewValue / 100).ToString("F2")

                ElseIf DEF_AWD.Edit_SAR_Table = True And multiplier_SAR = True Then
                    DEF_AWD.T_Main(i).text = (NewValue / 100).ToString("F2")
                Else
                    ' Every other cell gets the plain integer, converted to text on assignment.
                    DEF_AWD.T_Main(i).text = NewValue
                End If
            End If
        Next

        ' The tables are saved and then reloaded once, after the whole selection has been written,
        ' not once per cell.
        AWD_SaveTables()
        AWD_LoadTables()

    End Sub

End Class
