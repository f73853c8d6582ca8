' Builds the cell grids of the AWD map screen at run time. Seven tables of bordered TextBoxes are
' created one after another: three on the PNL_Map_AWD panel and four inside two group boxes. The
' labels, check boxes and numeric inputs that belong to each table are moved to sit around its
' grid. Every cell, whatever its table, goes into the single list DEF_AWD.T_Main, and before each
' table the number of cells made so far is stored in that table's DEF_AWD.OffsetIndex field, so
' later code can find a table's cells inside the shared list. After the grids are built, all cells
' are made read-only, the header-check array is sized to the cell count, and the map selector
' combo box is refilled from INI.MapName while DEF_AWD.ChangeTablesFlag is still set.
Imports System.Math
Imports System
Imports System.IO.FileStream
Imports System.Drawing.Color
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region "AWD"
#End Region

#Region "AWD TABLES"

    ''' <summary>
    ''' Expects DEF_AWD.textbox to already hold a fresh TextBox, because each loop configures that
    ''' object before replacing it; if it is Nothing, the first With block fails. Cells are appended
    ''' to T_Main and do not replace what the list already holds.
    ''' </summary>
    Public Sub AWD_CreateTables()

        ' Idx keeps counting across all seven tables, so every cell gets a different numeric Name,
        ' starting at "1" for the top-left cell of the main table.
        Dim Idx As Integer 'tb index
        ' j is the running X pixel position of the next cell in the current row; i is used only
        ' for the combo box fill at the end.
        Dim i As Integer, j As Integer
        Dim Rows As Integer, Cols As Integer
        Dim OffsetX As Integer, OffsetY As Integer
        Dim CountX As Integer, CountY As Integer
        Dim TB_sizeX As Integer, TB_sizeY As Integer
        ' TbCount is the number of cells this call has made so far; its value just before a table
        ' is built becomes that table's OffsetIndex.
        Dim TbCount As Integer
        Dim GBX_winforms As GroupBox

        Dim pnl As Panel
    
        pnl = PNL_Map_AWD
        Idx = 1
        j = 0

        ' Raised for the whole build and lowered only as the last step, so an exception partway
        ' through leaves it True.
        DEF_AWD.ChangeTablesFlag = True

        'MAIN TABLE INITIALIZATION

        OffsetX = DEF_AWD.OffX_main
        OffsetY = DEF_AWD.OffY_main

        CountX = DEF_AWD.CountCol_main
        CountY = DEF_AWD.CountRow_main
        TB_sizeX = DEF_AWD.TB_SizeX
        TB_sizeY = DEF_AWD.TB_SizeY

        ' Captions sit 18 pixels above the grid's top edge and are positioned from OffsetX, so
        ' changing a table's OffX/OffY values in DEF_AWD moves its caption controls along with the
        ' grid.
        LBL_Awd_Tbc1_Maps_Main_Tps.Location = New Point(OffsetX, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_Main_Speed.Location = New Point(OffsetX + 227, OffsetY - 18) 


        j = OffsetX

        ' Both loop bounds are inclusive, so the main table gets CountRow_main + 1 rows and
        ' CountCol_main + 1 columns, the extra row and column being headers; for example, counts
        ' of 10 and 12 give 11 × 13 = 143 cells.
        For Rows = 0 To CountY
            For Cols = 0 To CountX
                ' DEF_AWD.textbox works as a staging object: it is filled in here, added to the
                ' panel and the list, then replaced by a new TextBox for the next cell.
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    ' Row 0 and column 0 are the header cells and take HeadersColor; the top-left
                    ' corner cell matches both conditions and is colored as a header too.
                    If Rows = 0 Or Cols = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                ' Added to the panel, so Location is measured from the panel's client area.
                pnl.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWDMainTableMouseDown

                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                ' The step is one pixel less than the cell width, so the FixedSingle borders of
                ' neighbouring cells overlap into a single line; with TB_SizeX 40 and OffsetX 10,
                ' the cells start at x = 10, 49, 88.
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
            Next
            ' The same one-pixel overlap is applied vertically, and j returns to the table's left
            ' edge for the next row.
            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX
        Next

        'LFB TABLE INITIALIZATION

        OffsetX = DEF_AWD.OffX_LFB
        OffsetY = DEF_AWD.OffY_LFB

        CountX = DEF_AWD.CountCol_LFB
        CountY = DEF_AWD.CountRow_LFB
        TB_sizeX = DEF_AWD.TB_SizeX
        TB_sizeY = DEF_AWD.TB_SizeY

        LBL_Awd_Tbc1_Maps_Lfb.Location = New Point(OffsetX, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_Lfb_Speed.Location = New Point(OffsetX + 227, OffsetY - 18)
        ' The LFB check boxes and numeric input are placed at fixed distances from the LFB grid's
        ' origin, so they follow any change to OffX_LFB/OffY_LFB.
        CBX_Awd_Tbc1_Maps_Lfb_Active.Location = New Point(OffsetX + 444, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Location = New Point(OffsetX + 280, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_Lfb_Tps.Location = New Point(OffsetX + (227 + 149), OffsetY + (130 - 82))
        NUD_Awd_Tbc1_Maps_Lfb_Tps.Location = New Point(OffsetX + (148 + 297), OffsetY + (130 - 85))


        ' The LFB cells begin at this position among the cells added by this call, directly after
        ' all the main-table cells.
        DEF_AWD.OffsetIndex_LFB = TbCount

        j = OffsetX

        For Rows = 0 To CountY
            For Cols = 0 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    If Rows = 0 Or Cols = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                pnl.Controls.Add(DEF_AWD.textbox)
                ' The layout matches the main table, but these cells report clicks to their own
                ' handler.
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_LFB_Table_MouseDown

                ' LFB cells go into the same T_Main list as the main table rather than into a list
                ' of their own.
                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
                
            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next

        'BRK TABLE INITIALIZATION

        OffsetX = DEF_AWD.OffX_BRK
        OffsetY = DEF_AWD.OffY_BRK

        CountX = DEF_AWD.CountCol_BRK
        CountY = DEF_AWD.CountRow_BRK
        TB_sizeX = DEF_AWD.TB_SizeX
        TB_sizeY = DEF_AWD.TB_SizeY

        ' The brake table's captions follow the same pattern, sitting 18 pixels above the grid and
        ' offset horizontally from OffX_BRK.
        LBL_Awd_Tbc1_Maps_Brake.Location = New Point(OffsetX, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Location = New Point(OffsetX + 100, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Location = New Point(OffsetX + 280, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_Brake_Speed.Location = New Point(OffsetX + 227, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_Brake_Active.Location = New Point(OffsetX + 444, OffsetY - 18)  
        LBL_Awd_Tbc1_Maps_BrakeSens.Location = New Point(OffsetX + (227 + 112), OffsetY + (233 - 109))
        NUD_Awd_Tbc1_Maps_BrakeSens.Location = New Point(OffsetX + (148 + 297), OffsetY + (233 - 112))

        ' The brake cells follow the LFB cells in T_Main; this count marks where they begin.
        DEF_AWD.OffsetIndex_BRK = TbCount

        j = OffsetX

        For Rows = 0 To CountY
            For Cols = 0 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    If Rows = 0 Or Cols = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                pnl.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_BRK_Table_MouseDown

                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next



        ' The map name box has no grid; it is placed from its own OffX_MUN/OffY_MUN pair, with its
        ' label 18 pixels above.
        LBL_Awd_Tbc1_Maps_MapUserName.Location = New Point(DEF_AWD.OffX_MUN, DEF_AWD.OffY_MUN - 18)
        TXB_Awd_Tbc1_Maps_MapUsName.Location = New Point(DEF_AWD.OffX_MUN, DEF_AWD.OffY_MUN)

        'SAH TABLES INIT
        OffsetX = DEF_AWD.OffX_SAH
        OffsetY = DEF_AWD.OffY_SAH

        CountX = DEF_AWD.CountCol_SAH
        CountY = DEF_AWD.CountRow_SAH
        ' The four remaining tables use TB_ComSizeX for the cell width but keep the shared
        ' TB_SizeY height.
        TB_sizeX = DEF_AWD.TB_ComSizeX
        TB_sizeY = DEF_AWD.TB_SizeY


        LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond.Location = New Point(OffsetX, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.Location = New Point(OffsetX + 200, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active.Location = New Point(OffsetX + 300, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Location = New Point(OffsetX, OffsetY + (130 - 62))
        NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps.Location = New Point(OffsetX + (74), OffsetY + (130 - 65))
        LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Location = New Point(OffsetX + (135), OffsetY + (130 - 62))
        NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Location = New Point(OffsetX + (232), OffsetY + (130 - 65))

        ' The SAH cells follow the brake cells in T_Main; this count marks where they begin.
        DEF_AWD.OffsetIndex_SAH = TbCount

        GBX_winforms = GBX_Awd_Tbc1_Maps_SteeringAngle
        j = OffsetX

        For Rows = 0 To CountY
            ' Columns start at 1, so these tables have exactly CountCol columns and no header
            ' column; for example, CountRow 1 and CountCol 6 give 2 × 6 = 12 cells.
            For Cols = 1 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    ' Only the first row is colored as a header here, since there is no header
                    ' column.
                    If Rows = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                ' Added to the steering-angle group box, so Location is relative to that box
                ' rather than to PNL_Map_AWD.
                GBX_winforms.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_SAH_Table_MouseDown


                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1

            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next

        'SAL TABLES INIT
        OffsetX = DEF_AWD.OffX_SAL
        OffsetY = DEF_AWD.OffY_SAL

        CountX = DEF_AWD.CountCol_SAL
        CountY = DEF_AWD.CountRow_SAL
        TB_sizeX = DEF_AWD.TB_ComSizeX
        TB_sizeY = DEF_AWD.TB_SizeY


        LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond.Location = New Point(OffsetX, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.Location = New Point(OffsetX + 200, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active.Location = New Point(OffsetX + 300, OffsetY - 18)
        LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Location = New Point(OffsetX, OffsetY + (130 - 62))
        NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps.Location = New Point(OffsetX + (74), OffsetY + (130 - 65))
        LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Location = New Point(OffsetX + (135), OffsetY + (130 - 62))
        NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Location = New Point(OffsetX + (232), OffsetY + (130 - 65))

        DEF_AWD.OffsetIndex_SAL = TbCount

        ' SAL shares the steering-angle group box with SAH; the two grids are kept apart only by
        ' their offsets.
        GBX_winforms = GBX_Awd_Tbc1_Maps_SteeringAngle
        j = OffsetX

        For Rows = 0 To CountY
            For Cols = 1 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    If Rows = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                GBX_winforms.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_SAL_Table_MouseDown

                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next

        'SAF TABLES INIT

        OffsetX = DEF_AWD.OffX_SAF
        OffsetY = DEF_AWD.OffY_SAF

        CountX = DEF_AWD.CountCol_SAF
        CountY = DEF_AWD.CountRow_SAF
        TB_sizeX = DEF_AWD.TB_ComSizeX
        TB_sizeY = DEF_AWD.TB_SizeY


        LBL_Awd_Tbc1_Maps_SlipAxle_Front.Location = New Point(OffsetX, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority.Location = New Point(OffsetX + 90, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.Location = New Point(OffsetX + 200, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active.Location = New Point(OffsetX + 300, OffsetY - 18)

        DEF_AWD.OffsetIndex_SAF = TbCount

        ' Both slip-axle tables go into GBX_Awd_Tbc1_Maps_SlipAxle.
        GBX_winforms = GBX_Awd_Tbc1_Maps_SlipAxle
        j = OffsetX

        For Rows = 0 To CountY
            For Cols = 1 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    If Rows = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                GBX_winforms.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_SAF_Table_MouseDown

                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next


        'SAR TABLES INIT
        OffsetX = DEF_AWD.OffX_SAR
        OffsetY = DEF_AWD.OffY_SAR

        CountX = DEF_AWD.CountCol_SAR
        CountY = DEF_AWD.CountRow_SAR
        TB_sizeX = DEF_AWD.TB_ComSizeX
        TB_sizeY = DEF_AWD.TB_SizeY


        LBL_Awd_Tbc1_Maps_SlipAxle_Rear.Location = New Point(OffsetX, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority.Location = New Point(OffsetX + 90, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.Location = New Point(OffsetX + 200, OffsetY - 18)
        CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active.Location = New Point(OffsetX + 300, OffsetY - 18)

        ' The SAR cells come last in T_Main; this count marks where they begin.
        DEF_AWD.OffsetIndex_SAR = TbCount

        GBX_winforms = GBX_Awd_Tbc1_Maps_SlipAxle
        j = OffsetX

        For Rows = 0 To CountY
            For Cols = 1 To CountX
                With DEF_AWD.textbox
                    .Name = CStr(Idx)
                    .Size = New Size(TB_sizeX, TB_sizeY)
                    .Location = New Point(j, OffsetY)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False

                    If Rows = 0 Then
                        .BackColor = DEF_AWD.HeadersColor
                    Else
                        .BackColor = White
                    End If

                End With

                GBX_winforms.Controls.Add(DEF_AWD.textbox)
                AddHandler DEF_AWD.textbox.MouseDown, AddressOf AWD_SAR_Table_MouseDown

                DEF_AWD.T_Main.Add(DEF_AWD.textbox)
                j = j + (TB_sizeX - 1)
                Idx = Idx + 1
                DEF_AWD.textbox = New TextBox
                TbCount += 1
            Next

            OffsetY = OffsetY + (TB_sizeY - 1)
            j = OffsetX

        Next

        ' OffsetX still holds DEF_AWD.OffX_SAR from the last table, so these start-program
        ' controls line up with the SAR grid, while their Y values are fixed numbers that ignore
        ' any table offset. Moving this block above another table's section would align them with
        ' that table instead.
        LBL_Awd_Tbc1_Maps_StartProgram_Lock.Location = New Point(OffsetX + 20, 9 + 12)
        NUD_Awd_Tbc1_Maps_StartProgram_Lock.Location = New Point(OffsetX + 74, 8 + 11)
        LBL_Awd_Tbc1_Maps_StartProgram_Speed.Location = New Point(OffsetX + 145, 9 + 12)
        NUD_Awd_Tbc1_Maps_StartProgram_Speed.Location = New Point(OffsetX + 232, 8 + 11)
        CBX_Awd_Tbc1_Maps_StartProgram_Active.Location = New Point(OffsetX + 300, 20)
        CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Location = New Point(OffsetX + 300, 20 + 4)

        ' T_MainCnt is increased by one per cell on top of whatever value it already had; it is
        ' not reset in this method.
        For Each tb As TextBox In DEF_AWD.T_Main
            DEF_AWD.T_MainCnt += 1
            ' Mono leaves the focus in a clicked cell (Select on the hidden edit box does not take it away as on Windows), so typed keys would also go into the cell's text.
            tb.ReadOnly = True
            ' Mono gives every TextBox an Undo/Cut/Copy/Paste menu that ShortcutsEnabled off does not drop; on a header right-click it opened and took the typed keys.
            tb.ContextMenu = Nothing
        Next
        ' ReDim uses T_MainCnt as the upper bound, giving indices 0 to T_MainCnt, and without
        ' Preserve it clears earlier contents. When T_MainCnt starts at 0, every cell name from 1
        ' to the cell count is a valid index.
        ReDim DEF_AWD.T_Main_CheckHeader(DEF_AWD.T_MainCnt)

        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Clear()
        ' Adds one item per INI.MapName entry, in array order, after the list has been emptied.
        For i = 0 To INI.MapName.Length - 1
            CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Add(INI.MapName(i))
        Next
        ' An empty MapName array makes this assignment throw ArgumentOutOfRangeException. Any
        ' SelectedIndexChanged handler runs at this point, while ChangeTablesFlag is still True.
        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = 0

        ' Cleared only after the combo box selection, so everything triggered during the build
        ' still sees the flag raised.
        DEF_AWD.ChangeTablesFlag = False

    End Sub

#End Region

End Class
