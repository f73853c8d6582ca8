' Controls the AWD map and setup screens of the main form. It shows, hides, enables and disables
' the map tables along with their labels, checkboxes and group boxes, and it tracks which table
' cells are selected for editing. Selection lives in DEF_AWD.ArrMapEditSelect, a flag array
' indexed by the numeric Name of each cell control, and in a set of DEF_AWD edit and header flags.
' Each mouse-down handler first calls AWD_DeactiveAll to clear everything. It then marks the
' clicked cell, header or whole table and loads that cell's text, fully selected, into
' TXB_Awd_Tbc1_Maps_TextBoxEdit. AWD_DeactiveAll uses DEF_AWD.CountCol, CountRow and OffsetCell as
' scratch fields, loading each table's geometry before each clearing call.
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region "Var"
#End Region

#Region "awd  Map"

    Sub AWD_HideTables()
        ' Walks cell controls 1 through 403 of DEF_AWD.T_Main, the same range used by the show,
        ' disable and enable routines below.
        For d = 1 To 402 + 1
            DEF_AWD.T_Main(d).visible = False
        Next

        LBL_Awd_Tbc1_Maps_Main_Tps.Visible = False                              ' Label Title Tables
        LBL_Awd_Tbc1_Maps_Main_Speed.Visible = False                             ' Label Title Tables

        LBL_Awd_Tbc1_Maps_Lfb.Visible = False
        LBL_Awd_Tbc1_Maps_Lfb_Speed.Visible = False
        CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Visible = False                       ' CheckBox LFB Table As Compens
        CBX_Awd_Tbc1_Maps_Lfb_Active.Visible = False
        LBL_Awd_Tbc1_Maps_Lfb_Tps.Visible = False
        NUD_Awd_Tbc1_Maps_Lfb_Tps.Visible = False


        LBL_Awd_Tbc1_Maps_Brake.Visible = False
        CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Visible = False
        CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Visible = False
        LBL_Awd_Tbc1_Maps_Brake_Speed.Visible = False
        CBX_Awd_Tbc1_Maps_Brake_Active.Visible = False
        LBL_Awd_Tbc1_Maps_BrakeSens.Visible = False
        NUD_Awd_Tbc1_Maps_BrakeSens.Visible = False

        GBX_Awd_Tbc1_Maps_SteeringAngle.Visible = False                         ' Hide Comp Steering Angle
        GBX_Awd_Tbc1_Maps_SlipAxle.Visible = False                              ' Hide Comp Slip Axle

        ' The locked label works the opposite way to the tables: it becomes visible exactly when
        ' the maps are hidden.
        LBL_Awd_Tbc1_Maps_MapLocked.Visible = True
    End Sub

    Sub AWD_ShowTables()
        For d = 1 To 402 + 1
            DEF_AWD.T_Main(d).visible = True
        Next

        LBL_Awd_Tbc1_Maps_Main_Tps.Visible = True                              ' Label Title Tables
        LBL_Awd_Tbc1_Maps_Main_Speed.Visible = True                             ' Label Title Tables

        LBL_Awd_Tbc1_Maps_Lfb.Visible = True
        LBL_Awd_Tbc1_Maps_Lfb_Speed.Visible = True
        CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Visible = True                       ' CheckBox LFB Table As Compens
        CBX_Awd_Tbc1_Maps_Lfb_Active.Visible = True
        LBL_Awd_Tbc1_Maps_Lfb_Tps.Visible = True
        NUD_Awd_Tbc1_Maps_Lfb_Tps.Visible = True


        LBL_Awd_Tbc1_Maps_Brake.Visible = True
        CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Visible = True
        CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Visible = True
        LBL_Awd_Tbc1_Maps_Brake_Speed.Visible = True
        CBX_Awd_Tbc1_Maps_Brake_Active.Visible = True
        LBL_Awd_Tbc1_Maps_BrakeSens.Visible = True
        NUD_Awd_Tbc1_Maps_BrakeSens.Visible = True

        GBX_Awd_Tbc1_Maps_SteeringAngle.Visible = True                         ' Show Comp Steering Angle
        GBX_Awd_Tbc1_Maps_SlipAxle.Visible = True                              ' Show Comp Slip Axle

        ' The locked label is hidden again, because the tables it stands in for are back on
        ' screen.
        LBL_Awd_Tbc1_Maps_MapLocked.Visible = False
    End Sub

    Sub AWD_DisableTables()
        For d = 1 To 402 + 1
            DEF_AWD.T_Main(d).enabled = False
        Next


        LBL_Awd_Tbc1_Maps_Main_Tps.Enabled = False                              ' Label Title Tables
        LBL_Awd_Tbc1_Maps_Main_Speed.Enabled = False                             ' Label Title Tables

        LBL_Awd_Tbc1_Maps_Lfb.Enabled = False
        LBL_Awd_Tbc1_Maps_Lfb_Speed.Enabled = False
        CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Enabled = False                       ' CheckBox LFB Table As Compens
        CBX_Awd_Tbc1_Maps_Lfb_Active.Enabled = False
        LBL_Awd_Tbc1_Maps_Lfb_Tps.Enabled = False
        NUD_Awd_Tbc1_Maps_Lfb_Tps.Enabled = False


        LBL_Awd_Tbc1_Maps_Brake.Enabled = False
        CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Enabled = False
        CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Enabled = False
        LBL_Awd_Tbc1_Maps_Brake_Speed.Enabled = False
        CBX_Awd_Tbc1_Maps_Brake_Active.Enabled = False
        LBL_Awd_Tbc1_Maps_BrakeSens.Enabled = False
        NUD_Awd_Tbc1_Maps_BrakeSens.Enabled = False

        GBX_Awd_Tbc1_Maps_SteeringAngle.Enabled = False                         ' Disable Comp Steering Angle
        GBX_Awd_Tbc1_Maps_SlipAxle.Enabled = False                              ' Disable Comp Slip Axle

        ' Disabling also covers the start-program group and the map name and selection controls,
        ' which AWD_HideTables does not touch.
        GBX_Awd_Tbc1_Maps_StartProgram.Enabled = False
        LBL_Awd_Tbc1_Maps_MapLocked.Enabled = False
        TXB_Awd_Tbc1_Maps_MapUsName.Enabled = False
        LBL_Awd_Tbc1_Maps_MapUserName.Enabled = False
        LBL_Awd_Tbc1_Maps_SerialNumSelect.Enabled = False
        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Enabled = False

        ' While the lock/unlock checkbox is ticked, the memory group box stays usable even with
        ' the tables disabled; it is disabled only when that box is clear.
        If CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = True Then
            GBX_Awd_Tbc1_Maps_MemoryAwd.Enabled = True
        Else
            GBX_Awd_Tbc1_Maps_MemoryAwd.Enabled = False                             ' For don't write Eprom when enable awd tables
        End If
    End Sub

    Sub AWD_EnableTables()
        For d = 1 To 402 + 1
            DEF_AWD.T_Main(d).enabled = True
        Next

        LBL_Awd_Tbc1_Maps_Main_Tps.Enabled = True                              ' Label Title Tables
        LBL_Awd_Tbc1_Maps_Main_Speed.Enabled = True                             ' Label Title Tables

        LBL_Awd_Tbc1_Maps_Lfb.Enabled = True
        LBL_Awd_Tbc1_Maps_Lfb_Speed.Enabled = True
        CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.Enabled = True                       ' CheckBox LFB Table As Compens
        CBX_Awd_Tbc1_Maps_Lfb_Active.Enabled = True
        LBL_Awd_Tbc1_Maps_Lfb_Tps.Enabled = True
        NUD_Awd_Tbc1_Maps_Lfb_Tps.Enabled = True


        LBL_Awd_Tbc1_Maps_Brake.Enabled = True
        CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp.Enabled = True
        CBX_Awd_Tbc1_Maps_Brake_SlipRearComp.Enabled = True
        LBL_Awd_Tbc1_Maps_Brake_Speed.Enabled = True
        CBX_Awd_Tbc1_Maps_Brake_Active.Enabled = True
        LBL_Awd_Tbc1_Maps_BrakeSens.Enabled = True
        NUD_Awd_Tbc1_Maps_BrakeSens.Enabled = True

        GBX_Awd_Tbc1_Maps_SteeringAngle.Enabled = True                         ' Enable Comp Steering Angle
        GBX_Awd_Tbc1_Maps_SlipAxle.Enabled = True                              ' Enable Comp Slip Axle

        GBX_Awd_Tbc1_Maps_StartProgram.Enabled = True
        LBL_Awd_Tbc1_Maps_MapLocked.Enabled = True
        TXB_Awd_Tbc1_Maps_MapUsName.Enabled = True
        LBL_Awd_Tbc1_Maps_MapUserName.Enabled = True
        LBL_Awd_Tbc1_Maps_SerialNumSelect.Enabled = True
        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Enabled = True
        ' Unlike AWD_DisableTables, this enables the memory group box whatever the state of the
        ' lock/unlock checkbox.
        GBX_Awd_Tbc1_Maps_MemoryAwd.Enabled = True
    End Sub

#End Region

#Region "awd  Setup"

    ''' <summary>
    ''' Greys out the setup inputs, including the whole setup and CAN panels; in Windows Forms a
    ''' disabled panel disables its child controls too.
    ''' </summary>
    Sub AWD_DisableSetup()

        NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Enabled = False       ' Setup 1 AWD Coil Power Maps
        NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Enabled = False       ' Setup 1 AWD Coil Power Start
        CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Enabled = False             ' Setup 1 AWD Burnout Mode CheckBox
        NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Enabled = False       ' Setup 1 AWD Burnout Mode Time 
        CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Enabled = False                         ' Combobox Monitor Freq Refresh
        NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Enabled = False    ' Setup 1 Awd Limp Mode Temp Max Setpoint
        ' Setup 1 Awd Limp Mode Temp Min Setpoint
        NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Enabled = False
        CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Enabled = False

        PNL_Setup.Enabled = False
        GBX_Tbc1_Setup1_AWD_InputDataConversion.Enabled = False
        GBX_Tbc1_Setup1_AWD_OutputData.Enabled = False
        PNL_Can.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enables exactly the same controls that AWD_DisableSetup turns off.
    ''' </summary>
    Sub AWD_EnableSetup()

        NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps.Enabled = True        ' Setup 1 AWD Coil Power Maps
        NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart.Enabled = True       ' Setup 1 AWD Coil Power Start
        CBX_Awd_Tbc1_Setup_BurnOutMode_Active.Enabled = True             ' Setup 1 AWD Burnout Mode CheckBox
        NUD_Awd_Tbc1_Setup_BurnOutMode_Time.Enabled = True       ' Setup 1 AWD Burnout Mode Time 
        CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh.Enabled = True                         ' Combobox Monitor Freq Refresh
        NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp.Enabled = True    ' Setup 1 Awd Limp Mode Temp Max Setpoint
        ' Setup 1 Awd Limp Mode Temp Min Setpoint
        NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp.Enabled = True
        CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Enabled = True

        PNL_Setup.Enabled = True
        GBX_Tbc1_Setup1_AWD_InputDataConversion.Enabled = True
        GBX_Tbc1_Setup1_AWD_OutputData.Enabled = True
        PNL_Can.Enabled = True
    End Sub

#End Region

#Region "Select_Map"

    ''' <summary>
    ''' Clears the edit flags of one main-style table whose geometry the caller has already stored
    ''' in CountCol, CountRow and OffsetCell. Despite the names, the outer variable col counts rows
    ''' and the inner variable row counts columns. The index reduces to OffsetCell + inner + outer *
    ''' (CountCol + 1) + 1, the same formula the mouse-down handlers use to mark cells. With
    ''' CountCol 4 and OffsetCell 0, outer 2 and inner 3 give 0 + 3 + 12 - 2 + 1 = 14.
    ''' </summary>
    Sub AWD_DeactivTable()

        For col = 1 To DEF_AWD.CountRow
            For row = 1 To DEF_AWD.CountCol
                DEF_AWD.ArrMapEditSelect(DEF_AWD.OffsetCell + row + (col * (DEF_AWD.CountCol + 2)) - (col) + 1) = False
            Next
        Next

    End Sub

    ''' <summary>
    ''' Variant for the compensation tables. Their rows are exactly CountCol apart with no extra
    ''' slot, so the index is OffsetCell + inner + outer * CountCol. With CountCol 10 and OffsetCell
    ''' 0, outer 1 and inner 1 already land on 11.
    ''' </summary>
    Sub AWD_DeactivTable_comp()

        For col = 1 To DEF_AWD.CountRow
            For row = 1 To DEF_AWD.CountCol
                DEF_AWD.ArrMapEditSelect(DEF_AWD.OffsetCell + row + (col * DEF_AWD.CountCol)) = False
            Next
        Next

    End Sub

    ''' <summary>
    ''' Clears every selection and edit flag on the AWD map screen so that each click starts from
    ''' nothing selected.
    ''' </summary>
    Sub AWD_DeactiveAll()
        DEF_AWD.EditNumCell = 0
        DEF_AWD.Edit_main = False

        ' Each table is cleared by copying its own column count, row count and offset into the
        ' shared CountCol, CountRow and OffsetCell and then calling a clearing routine, so these
        ' three assignments must come before every call. On return the shared fields hold the SAR
        ' values, and any code that needs another table's geometry has to load it again.
        DEF_AWD.CountCol = DEF_AWD.CountCol_main
        DEF_AWD.CountRow = DEF_AWD.CountRow_main
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_main
        AWD_DeactivTable()

        DEF_AWD.Edit_LFB = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_LFB
        DEF_AWD.CountRow = DEF_AWD.CountRow_LFB
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_LFB
        AWD_DeactivTable()

        DEF_AWD.Edit_BRK = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_BRK
        DEF_AWD.CountRow = DEF_AWD.CountRow_BRK
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_BRK
        AWD_DeactivTable()

        DEF_AWD.Edit_SAH = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_SAH
        DEF_AWD.CountRow = DEF_AWD.CountRow_SAH
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_SAH
        ' The four compensation tables use the CountCol-stride layout, so they are cleared through
        ' AWD_DeactivTable_comp.
        AWD_DeactivTable_comp()

        DEF_AWD.Edit_SAL = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_SAL
        DEF_AWD.CountRow = DEF_AWD.CountRow_SAL
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_SAL
        AWD_DeactivTable_comp()

        DEF_AWD.Edit_SAF = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_SAF
        DEF_AWD.CountRow = DEF_AWD.CountRow_SAF
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_SAF
        AWD_DeactivTable_comp()

        DEF_AWD.Edit_SAR = False
        DEF_AWD.CountCol = DEF_AWD.CountCol_SAR
        DEF_AWD.CountRow = DEF_AWD.CountRow_SAR
        DEF_AWD.OffsetCell = DEF_AWD.OffsetIndex_SAR
        AWD_DeactivTable_comp()

        ''' Deactive Titles of tables ''''''''''''''''''''''''

        Dim x As Integer = 2
        ' Header cells are cleared by fixed index. Cells 2 to 16 are the top header of the main
        ' table, the same range the right-click search in AWDMainTableMouseDown scans.
        For col = 2 To 16
            DEF_AWD.ArrMapEditSelect(x) = False     ' Deact Title Table Main
            x += 1
        Next

        x = 18
        ' Ten cells from 18 upward in steps of 17 (18, 35 and so on up to 171), the column the
        ' main handler marks together with PectHeader.
        For col = 1 To 10
            DEF_AWD.ArrMapEditSelect(x) = False
            x += 17
        Next

        ' Cells 189 to 203 here and 223 to 237 below are the headers that the lock checkbox ties
        ' to cells 2 to 16, at offsets of 187 and 221.
        Dim x1 As Integer = 189
        For col = 2 To 16
            DEF_AWD.ArrMapEditSelect(x1) = False
            x1 += 1
        Next

        Dim x5 As Integer = 223
        For col = 2 To 16
            DEF_AWD.ArrMapEditSelect(x5) = False
            x5 += 1
        Next

        Dim x6 As Integer = 239
        ' Five cells: 239, 256, 273, 290 and 307.
        For col = 1 To 5
            DEF_AWD.ArrMapEditSelect(x6) = False
            x6 += 17
        Next

        ''' Deactive table compens  ''''''

        Dim x2 As Integer = DEF_AWD.OffsetIndex_SAH + 1
        ' AWD_DeactivTable_comp starts at OffsetCell + CountCol + 1. The ten cells right after
        ' each compensation offset are therefore cleared by these loops, one loop per table.
        For col = 1 To 10
            DEF_AWD.ArrMapEditSelect(x2) = False
            x2 += 1
        Next

        Dim x3 As Integer = DEF_AWD.OffsetIndex_SAL + 1
        For col = 1 To 10
            DEF_AWD.ArrMapEditSelect(x3) = False
            x3 += 1
        Next


        Dim x4 As Integer = DEF_AWD.OffsetIndex_SAF + 1
        For col = 1 To 10
            DEF_AWD.ArrMapEditSelect(x4) = False
            x4 += 1
        Next

        Dim x7 As Integer = DEF_AWD.OffsetIndex_SAR + 1
        For col = 1 To 10
            DEF_AWD.ArrMapEditSelect(x7) = False
            x7 += 1
        Next

        ' Drops the remaining header and mode flags, including Compens_LFB, so the next handler
        ' sees no active header or table.
        DEF_AWD.Edit_SAH_Table = False
        DEF_AWD.Edit_SAL_Table = False
        DEF_AWD.Edit_SAF_Table = False
        DEF_AWD.Edit_SAR_Table = False

        DEF_AWD.SpeedHeader = False
        DEF_AWD.PectHeader = False
        DEF_AWD.SteerHeader = False
        DEF_AWD.SlipHeader = False
        DEF_AWD.SlipTable = False
        Compens_LFB = False
    End Sub

    ''' <summary>
    ''' Selection handler for main-table cells. The sender's Name is a number equal to the cell's
    ''' slot in ArrMapEditSelect and is compared late-bound against integers. Because plain
    ''' EventArgs carry no button, the button comes from the form's MouseButtons property, which
    ''' reads the mouse state at the moment the handler runs.
    ''' </summary>
    Private Sub AWDMainTableMouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ''''''''''''''''''''''''
        ' Deactiv ALL
        '''''''''''''''''''''''

        AWD_DeactiveAll()

        ' The right button selects a header cell; any other button selects one data cell or the
        ' whole table.
        If MouseButtons = System.Windows.Forms.MouseButtons.Right Then
            Dim x As Integer = 2
            For col = 2 To 16
                If sender.name = x Then
                    DEF_AWD.ArrMapEditSelect(x) = True
                    ' With the lock checkbox ticked, the matching cells in the other headers at x
                    ' + 187 and x + 221 are selected as well. Right-clicking cell 5, for example,
                    ' marks cells 5, 192 and 226.
                    If CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Checked Then
                        DEF_AWD.ArrMapEditSelect(x + 187) = True
                        DEF_AWD.ArrMapEditSelect(x + 221) = True
                    End If

                    DEF_AWD.ClickOn_main = True
                    DEF_AWD.Edit_main = True
                    DEF_AWD.SpeedHeader = True
                    ' For header clicks, StartCell and EndCell hold the cell's text, whereas
                    ' data-cell clicks store the cell index in them.
                    DEF_AWD.StartCell = sender.text
                    DEF_AWD.EndCell = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
                    ' Focusing the edit box and selecting all its text lets the next keystrokes
                    ' replace the value directly.
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
                End If
                x += 1
            Next
            ' If the sender matches neither header list, nothing is marked and the earlier reset
            ' leaves the table unselected.
            x = 18
            For col = 1 To 10
                If sender.name = x Then
                    DEF_AWD.ArrMapEditSelect(x) = True
                    DEF_AWD.ClickOn_main = True
                    DEF_AWD.Edit_main = True
                    DEF_AWD.PectHeader = True
                    DEF_AWD.StartCell = sender.text
                    DEF_AWD.EndCell = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
                End If
                x += 17
            Next
        Else
            For row = 1 To DEF_AWD.CountRow_main
                For col = 1 To DEF_AWD.CountCol_main
                    ' Data cell index for this row and column, with each row one slot wider than
                    ' CountCol_main. With CountCol_main 4 and offset 0, row 1 column 1 gives ((5 *
                    ' 1) + 1) + 1 = 7.
                    DEF_AWD.index = (((DEF_AWD.CountCol_main + 1) * row) + col) + 1 + DEF_AWD.OffsetIndex_main
                    ' Cell 1 is the corner; clicking it selects every data cell and sets All_main.
                    If sender.name = 1 Then
                        DEF_AWD.ArrMapEditSelect(DEF_AWD.index) = True
                        DEF_AWD.All_main = True
                    Else
                        ' StartIndex takes the sender's Name on every pass. When the corner is
                        ' clicked it is not assigned here, so StartCell and EndCell receive
                        ' whatever StartIndex held before.
                        DEF_AWD.StartIndex = sender.name
                        If sender.name = DEF_AWD.index Then
                            DEF_AWD.ArrMapEditSelect(DEF_AWD.index) = True
                            DEF_AWD.ClickOn_main = True
                            DEF_AWD.Edit_main = True
                        End If
                    End If
                Next
            Next
            DEF_AWD.StartCell = DEF_AWD.StartIndex
            DEF_AWD.EndCell = DEF_AWD.StartIndex

            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        End If
    End Sub

    Private Sub AWD_MainTable_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
    End Sub

    Private Sub AWD_LFB_Table_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' This routine also handles the form's own MouseDown. When the form itself is the sender,
        ' it returns before AWD_DeactiveAll runs, so clicks on empty form area keep the current
        ' selection.
        If sender.name = "FRM_main" Then Exit Sub

        '''''''''''''''''''''''''
        ' Deactiv ALL
        '''''''''''''''''''''''

        AWD_DeactiveAll()
        ' The button comes from the MouseEventArgs here, and only the top header 189 to 203 is
        ' searched; this table has no second header loop like the main one.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim x As Integer = 189
            For col = 2 To 16
                If sender.name = x Then
                    DEF_AWD.ArrMapEditSelect(x) = True
                    ' The lock links back to the main header at x - 187 and on to x + 34.
                    ' Right-clicking cell 190 therefore marks 190, 3 and 224, the same three cells
                    ' the main handler marks from cell 3.
                    If CBX_Tbc1_Appl1_AWD_TablesView_LockMapHeadSpeed.Checked Then
                        DEF_AWD.ArrMapEditSelect(x - 187) = True
                        DEF_AWD.ArrMapEditSelect(x + 34) = True
                    End If

                    DEF_AWD.ClickOn_LFB = True
                    DEF_AWD.Edit_LFB = True
                    DEF_AWD.SpeedHeader = True
                    DEF_AWD.StartCell = sender.text
                    DEF_AWD.EndCell = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
                    TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
                End If
                x += 1
            Next
        Else
            For row = 1 To DEF_AWD.CountRow_LFB
                For col = 1 To DEF_AWD.CountCol_LFB

                    DEF_AWD.index = (((DEF_AWD.CountCol_LFB + 1) * row) + col) + 1 + DEF_AWD.OffsetIndex_LFB

                    ' Cell 188 is this table's corner; clicking it selects every LFB data cell and
                    ' sets All_LFB.
                    If sender.name = 188 Then
                        DEF_AWD.ArrMapEditSelect(DEF_AWD.index) = True
                        DEF_AWD.All_LFB = True
                    Else
                        DEF_AWD.StartIndex = sender.name
                        If sender.name = DEF_AWD.index Then
                            DEF_AWD.ArrMapEditSelect(DEF_AWD.index) = True
                            DEF_AWD.ClickOn_LFB = True
                            DEF_AWD.Edit_LFB = True
                        Else
                            ' Here non-matching cells are also set to False explicitly, while the
                            ' main handler relies only on the reset done by AWD_DeactiveAll.
                            DEF_AWD.ArrMapEditSelect(DEF_AWD.index) = False
                        End If
                    End If
                Next
            Next
            DEF_AWD.StartCell = DEF_AWD.StartIndex
            DEF_AWD.EndCell = DEF_AWD.StartIndex
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = sender.text
            TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            TXB_Awd_Tbc1_Maps_TextBoxEdit.SelectAll()
        End If
    End Sub

#End Region

End Class
