' Repaints the background colours of the map-editor cells in DEF_AWD.T_Main and reloads data when
' another map is picked in the selector combo box. AWD_PaintCels walks one running offset through
' each table's block of cells. In each block it gives header cells and data cells their own colour
' rules, driven by the edit selection in ArrMapEditSelect and the header check state. After
' painting, it stores the colours found at the four pointerMem positions. The combo-box handler
' ignores events raised while tables or firmware are being switched, and otherwise calls Read.
Imports System.IO.Ports
Partial Public Class FRM_main
    Inherits Form

    ''' <summary>
    ''' Each block is painted row by row from its OffsetIndex + 1, so the layout in T_Main must
    ''' match these loop shapes exactly, or later cells get the wrong role. Main grid example:
    ''' OffsetIndex_main = 100, CountCol_main = 3, CountRow_main = 2. The header row is 101..104 and
    ''' the first row header is 105, with data at 106..108. The second row header is 109, with data
    ''' at 110..112.
    ''' </summary>
    Sub AWD_PaintCels()

        Dim offset, i, j, sah, saha, sal, saf, sar, lfb, sarm, q, c As Integer

        offset = DEF_AWD.OffsetIndex_main + 1
        ' The header row holds CountCol + 1 cells, because it includes the corner cell above the
        ' row headers.
        For c = 1 To DEF_AWD.CountCol_main + 1 'fisrst col
            ' Header priority: edit selection wins over the check flag, and HeadersColorRepare is
            ' used only when both T_Main_CheckHeader and the global CheckHeadesflag are set.
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' Each row is one row-header cell followed by CountCol_main data cells, so the offset
        ' advances by CountCol_main + 1 per row.
        For i = 1 To DEF_AWD.CountRow_main  ' _main
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
            ' Data cells have only two states: edit-selected or plain.
            For j = 1 To DEF_AWD.CountCol_main
                If DEF_AWD.ArrMapEditSelect(offset) = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
                Else
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
                End If
                offset = offset + 1
            Next
        Next

        ' The offset jumps to this table's own base, so any gap between blocks in T_Main is left
        ' untouched.
        offset = DEF_AWD.OffsetIndex_LFB + 1
        For lfb = 1 To DEF_AWD.CountCol_LFB + 1 'fisrst col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' This row-header cell always gets HeadersColor, whatever its edit selection or check
        ' state.
        DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
        offset = offset + 1

        ' This table has a single data row of CountCol_LFB cells after its row header.
        For i = 1 To DEF_AWD.CountCol_LFB
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
            Else
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
            End If
            offset = offset + 1
        Next

        offset = DEF_AWD.OffsetIndex_BRK + 1
        ' Like the main grid, this header row includes the corner cell, giving CountCol_BRK + 1
        ' cells.
        For saha = 1 To DEF_AWD.CountCol_BRK + 1 'first col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' Row headers here react only to edit selection, never to the header check state.
        For sarm = 1 To DEF_AWD.CountRow_BRK    ' _BRK  
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
            For j = 1 To DEF_AWD.CountCol_BRK
                If DEF_AWD.ArrMapEditSelect(offset) = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
                Else
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
                End If
                offset = offset + 1
            Next
        Next

        offset = DEF_AWD.OffsetIndex_SAH + 1
        ' This table and the ones below have no corner cell: the header row is exactly CountCol
        ' cells.
        For saha = 1 To DEF_AWD.CountCol_SAH 'first col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' Rows here have no row-header cell, so the block is CountRow_SAH × CountCol_SAH data
        ' cells directly after the header row.
        For sah = 1 To DEF_AWD.CountRow_SAH
            For saha = 1 To DEF_AWD.CountCol_SAH
                If DEF_AWD.ArrMapEditSelect(offset) = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
                Else
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
                End If
                offset = offset + 1
            Next
        Next

        offset = DEF_AWD.OffsetIndex_SAL + 1
        For sal = 1 To DEF_AWD.CountCol_SAL 'first col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' Same layout as the block above, with no row headers; for example 2 rows × 4 columns
        ' paints 8 consecutive data cells.
        For q = 1 To DEF_AWD.CountRow_SAL
            For sal = 1 To DEF_AWD.CountCol_SAL
                If DEF_AWD.ArrMapEditSelect(offset) = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
                Else
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
                End If
                offset = offset + 1
            Next
        Next

        offset = DEF_AWD.OffsetIndex_SAF + 1
        For saf = 1 To DEF_AWD.CountCol_SAF 'fisrst col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next

        ' A single data row follows the header row, with no row header.
        For j = 1 To DEF_AWD.CountCol_SAF
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
            Else
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
            End If
            offset = offset + 1
        Next

        offset = DEF_AWD.OffsetIndex_SAR + 1
        For sar = 1 To DEF_AWD.CountCol_SAR 'fisrst col
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorEdit
            ElseIf DEF_AWD.T_Main_CheckHeader(offset) = True Then
                If DEF_AWD.CheckHeadesflag = True Then
                    DEF_AWD.T_Main(offset).backcolor = DEF_AWD.HeadersColorRepare
                Else
                    DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
                End If
            Else
                DEF_AWD.T_Main(offset).BackColor = DEF_AWD.HeadersColor
            End If
            offset = offset + 1
        Next
        ' One data row of CountCol_SAR cells follows the header row.
        For j = 1 To DEF_AWD.CountCol_SAR
            If DEF_AWD.ArrMapEditSelect(offset) = True Then
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColorEdit
            Else
                DEF_AWD.T_Main(offset).backcolor = DEF_AWD.CellColor
            End If
            offset = offset + 1
        Next

        ' Read only after all blocks are painted, so these keep the freshly assigned colours at
        ' the pointerMem positions.
        colorMem1 = DEF_AWD.T_Main(pointerMem1).backcolor
        colorMem2 = DEF_AWD.T_Main(pointerMem2).backcolor
        colorMem3 = DEF_AWD.T_Main(pointerMem3).backcolor
        colorMem4 = DEF_AWD.T_Main(pointerMem4).backcolor

    End Sub
    ''' <summary>
    ''' Reloads map data when the user picks a map, unless the change came from code that is
    ''' switching tables or firmware.
    ''' </summary>
    Private Sub CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndexChanged
        ' While tables are being changed, index changes are ignored entirely, and the flag is left
        ' for that code to clear.
        If DEF_AWD.ChangeTablesFlag = True Then
            Exit Sub
        End If
        ' A firmware change suppresses exactly one selection event: the flag is cleared here, so
        ' the next change goes through to Read.
        If DEF.ChangeFirmware = True Then
            DEF.ChangeFirmware = False
            Exit Sub
        End If
        ' The flag is set before Read so that Read runs with AwdMapSelectorActive already True.
        AwdMapSelectorActive = True
        Read()
    End Sub
End Class
