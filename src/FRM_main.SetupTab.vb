' Handles the setup tab of the main form. Changing the firmware selection rebuilds the map name
' list, sets the map selector and hand brake choices, shows a set number of CAN receive and
' transmit rows, and then restores the earlier map selection if it still fits. CanReceiveVisible
' walks several panels and hides each control whose TabIndex is past a count, using ObjectVisible.
' The ECU user name is kept in a fixed-length array of character codes that is written from the
' text box and read back into it. The clutch temperature and all-maps checkboxes together decide
' which limp mode controls show, and the Set buttons pass start and stop bit values to a dialog
' through shared DEF fields.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region "texts and Ini Files"

#Region "Setup Tab"
    ''' <summary>
    ''' The current map index is saved first because clearing the map combo later resets its
    ''' SelectedIndex to -1, and the saved value is needed to restore the selection after the list
    ''' is rebuilt.
    ''' </summary>
    Private Sub CMB_Tbc1_Setup1_AWD_FirmwareSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndexChanged
        mapSelectActual = CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex
        Select Case CMB_Tbc1_Setup1_AWD_FirmwareSelection.SelectedIndex
            Case 0
                ' ReDim takes an upper bound, so 15 gives 16 names at indices 0 to 15. Without
                ' Preserve, any earlier names are discarded.
                ReDim INI.MapName(15)
                INI.MapName(0) = "Map - 1"
                INI.MapName(1) = "Map - 2"
                INI.MapName(2) = "Map - 3"
                INI.MapName(3) = "Map - 4"
                INI.MapName(4) = "Map - 5"
                INI.MapName(5) = "Map - 6"
                INI.MapName(6) = "Map - 7"
                INI.MapName(7) = "Map - 8"
                INI.MapName(8) = "Map - 9"
                INI.MapName(9) = "Map - 10"
                INI.MapName(10) = "Map - 11"
                INI.MapName(11) = "Map - 12"
                INI.MapName(12) = "Map - 13"
                INI.MapName(13) = "Map - 14"
                INI.MapName(14) = "Map - 15"
                INI.MapName(15) = "Map - 16"
                LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Text = "Map Selector (1; 16; 1)"
                PNL_Tbc1_Setup1_AWD_InputDataConversion.Visible = True
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Clear()
                ' The selector items are the Integers 1 to 13. SelectedIndex 0 below selects 1,
                ' and the hand brake's SelectedIndex 1 selects 2.
                For i = 1 To 13
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.SelectedIndex = 0
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Clear()
                For i = 1 To 13
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.SelectedIndex = 1
                ' Shows receive rows with TabIndex 0 to 12 and transmit rows with TabIndex 0 to 7,
                ' and hides the rest.
                CanReceiveVisible(13, 8)
            Case 1
                ' Upper bound 10 gives 11 entries: eight numbered maps at indices 0 to 7 and three
                ' named modes at indices 8 to 10.
                ReDim INI.MapName(10)
                INI.MapName(0) = "Map - 1"
                INI.MapName(1) = "Map - 2"
                INI.MapName(2) = "Map - 3"
                INI.MapName(3) = "Map - 4"
                INI.MapName(4) = "Map - 5"
                INI.MapName(5) = "Map - 6"
                INI.MapName(6) = "Map - 7"
                INI.MapName(7) = "Map - 8"
                INI.MapName(8) = "Sport"
                INI.MapName(9) = "Track"
                INI.MapName(10) = "Normal"
                LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Text = "Map Selector (1; 8; 1)"
                PNL_Tbc1_Setup1_AWD_InputDataConversion.Visible = False
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Clear()
                ' Only the values 1 and 2 are offered here. The hand brake default below, at index
                ' 1, is therefore the last item.
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.SelectedIndex = 0
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Clear()
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.SelectedIndex = 1
                CanReceiveVisible(2, 8)
            Case 2
                ' Same layout as the previous case, with a different name at index 8.
                ReDim INI.MapName(10)
                INI.MapName(0) = "Map - 1"
                INI.MapName(1) = "Map - 2"
                INI.MapName(2) = "Map - 3"
                INI.MapName(3) = "Map - 4"
                INI.MapName(4) = "Map - 5"
                INI.MapName(5) = "Map - 6"
                INI.MapName(6) = "Map - 7"
                INI.MapName(7) = "Map - 8"
                INI.MapName(8) = "Gravel"
                INI.MapName(9) = "Track"
                INI.MapName(10) = "Normal"
                LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Text = "Map Selector (1; 8; 1)"
                PNL_Tbc1_Setup1_AWD_InputDataConversion.Visible = False
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Clear()
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.SelectedIndex = 0
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Clear()
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.SelectedIndex = 1
                CanReceiveVisible(2, 8)
            Case 3
                ' Same layout again, with different names at indices 8 and 10.
                ReDim INI.MapName(10)
                INI.MapName(0) = "Map - 1"
                INI.MapName(1) = "Map - 2"
                INI.MapName(2) = "Map - 3"
                INI.MapName(3) = "Map - 4"
                INI.MapName(4) = "Map - 5"
                INI.MapName(5) = "Map - 6"
                INI.MapName(6) = "Map - 7"
                INI.MapName(7) = "Map - 8"
                INI.MapName(8) = "Rear"
                INI.MapName(9) = "Track"
                INI.MapName(10) = "Front"
                LBL_Tbc1_Setup1_AWD_InputDataConversion_MapSel.Text = "Map Selector (1; 8; 1)"
                PNL_Tbc1_Setup1_AWD_InputDataConversion.Visible = False
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Clear()
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector.SelectedIndex = 0
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Clear()
                For i = 1 To 2
                    CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.Items.Add(i)
                Next
                CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake.SelectedIndex = 1
                CanReceiveVisible(2, 8)
            ' For index 4, or any index outside 0 to 3 including -1, nothing in the Select runs.
            ' The map list below is then rebuilt from the names already in INI.MapName, and the
            ' label, panel and CAN rows stay as they were.
            Case 4
        End Select
        CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Clear()
        ' Length counts the elements, so the last index is Length - 1. With 16 names, r runs from
        ' 0 to 15.
        For r = 0 To INI.MapName.Length - 1
            Me.CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Add(INI.MapName(r))
        Next

        ' Example: map 14 was selected (index 13) and firmware 1 is chosen. The list now has 11
        ' items, so 10 < 13 and the selection falls back to the first map. If nothing was
        ' selected, mapSelectActual is -1 and takes the Else branch.
        If CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.Items.Count - 1 < mapSelectActual Then
            CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = 0
        Else
            ' The flag is set before the index is assigned. It is therefore already true when the
            ' assignment raises the map combo's SelectedIndexChanged event.
            DEF.ChangeFirmware = True
            CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect.SelectedIndex = mapSelectActual
        End If

        ' Assigning True raises CheckedChanged only for boxes that were unchecked. For clutch
        ' temperature, that runs ClutchTempVisible and LimpModeAll.
        If CBX_Tbc1_Appl1_AWD_Input_SetEnableAfterFirmwareChange.Checked = True Then
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake.Checked = True
            CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Visibility depends only on each control's TabIndex inside its own panel, so the rows of each
    ''' panel must be numbered from 0 in display order. The first count applies to every receive
    ''' panel and the second to every transmit panel. Example: myRecNumVisible = 2 shows the receive
    ''' controls with TabIndex 0 and 1.
    ''' </summary>
    Public Sub CanReceiveVisible(ByVal myRecNumVisible As Int32, ByVal myTransNumVisible As Int32)
        ' OfType filters each panel's direct child controls by type. The receive panels are
        ' handled type by type through to the check boxes.
        For Each Item As System.Windows.Forms.Label In Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of System.Windows.Forms.Label)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.ComboBox In Me.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.OfType(Of System.Windows.Forms.ComboBox)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.TextBox In Me.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of System.Windows.Forms.TextBox)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.CheckBox In Me.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.ComboBox In Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of System.Windows.Forms.ComboBox)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.NumericUpDown In Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of System.Windows.Forms.NumericUpDown)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        For Each Item As System.Windows.Forms.CheckBox In Me.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ObjectVisible(Item, myRecNumVisible)
        Next
        ' From here on, the transmit panels use myTransNumVisible in place of the receive count.
        For Each Item As System.Windows.Forms.Label In Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.OfType(Of System.Windows.Forms.Label)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.ComboBox In Me.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.OfType(Of System.Windows.Forms.ComboBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.TextBox In Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of System.Windows.Forms.TextBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.CheckBox In Me.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.ComboBox In Me.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.OfType(Of System.Windows.Forms.ComboBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.ComboBox In Me.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.OfType(Of System.Windows.Forms.ComboBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.CheckBox In Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.NumericUpDown In Me.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of System.Windows.Forms.NumericUpDown)()
            ObjectVisible(Item, myTransNumVisible)
        Next
        For Each Item As System.Windows.Forms.CheckBox In Me.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.OfType(Of System.Windows.Forms.CheckBox)()
            ObjectVisible(Item, myTransNumVisible)
        Next
    End Sub
    ''' <summary>
    ''' myObject is typed Object, so TabIndex and Visible are resolved by late binding at run time,
    ''' and any control type can be passed. The parameter is ByRef but is never reassigned. Example:
    ''' with myNum = 8, TabIndex 7 is shown and TabIndex 8 is hidden. A myNum of 0 or less hides
    ''' every control, because no TabIndex is negative.
    ''' </summary>
    Public Sub ObjectVisible(ByRef myObject As Object, ByVal myNum As Int32)
        If myObject.TabIndex <= (myNum - 1) Then
            myObject.Visible = True
        Else
            myObject.Visible = False
        End If
    End Sub
    Private Sub BTN_Setup_Test_Click(sender As Object, e As EventArgs) Handles BTN_Setup_Test.Click
        ' Only clears MonitorActive; nothing else happens on this click.
        MonitorActive = False
    End Sub

    Private Sub BTN_Setup_Uploader_Click(sender As Object, e As EventArgs) Handles BTN_Setup_Uploader.Click
        UploaderStart()
    End Sub
    ''' <summary>
    ''' Mirrors the text box into EcuUserName as one character code per element, with unused
    ''' elements set to 0. EcuUserName must hold at least EcuUserNameNumChar elements.
    ''' </summary>
    Private Sub TXB_Setup_EcuUserName_TextChanged(sender As Object, e As EventArgs) Handles TXB_Setup_EcuUserName.TextChanged
        Dim Index, NumChar As Int32
        Dim Text1 As String
        Text1 = TXB_Setup_EcuUserName.Text
        NumChar = Len(Text1)
        ' Writing the shortened text back raises TextChanged again. The nested call sees text
        ' within the limit and fills the array, and then this call finishes with the same values.
        If NumChar > EcuUserNameNumChar Then
            NumChar = EcuUserNameNumChar
            Text1 = TXB_Setup_EcuUserName.Text.Substring(0, EcuUserNameNumChar)
            TXB_Setup_EcuUserName.Text = Text1
            ' Assigning Text moves the caret to the start, so it is put back at the end for
            ' continued typing.
            TXB_Setup_EcuUserName.SelectionStart = EcuUserNameNumChar
        End If
        ' The whole array is zeroed first, so a name that becomes shorter leaves no old codes
        ' behind it.
        For Index = 0 To EcuUserNameNumChar - 1
            EcuUserName(Index) = 0
        Next
        ' Mid is 1-based while the array is 0-based, hence Index - 1. Example: "AB" writes 65 and
        ' 66 to elements 0 and 1 and leaves the rest at 0.
        For Index = 1 To NumChar
            EcuUserName(Index - 1) = (Asc(Mid(Text1, Index, 1)))
        Next
    End Sub
    ''' <summary>
    ''' Inverse of the text handler above. It skips every zero element, not only trailing ones, so a
    ''' zero between codes is dropped and the characters after it close the gap.
    ''' </summary>
    Sub Setup_EcuUserNameRead()
        Dim tempName As String
        Dim Index As Int32
        tempName = ""
        For Index = 0 To EcuUserName.Length - 1
            If EcuUserName(Index) <> 0 Then tempName = tempName & Chr(EcuUserName(Index))
        Next
        INI.ECU_Name = tempName
        ' Setting Text raises TextChanged, which rewrites EcuUserName from this string with any
        ' zeros moved to the end. MeNameReady is set only after that has happened.
        TXB_Setup_EcuUserName.Text = tempName
        MeNameReady = True
    End Sub
    ''' <summary>
    ''' The order matters. ClutchTempVisible shows or hides the per-map limp box together with the
    ''' clutch controls, and LimpModeAll then hides it again when All Maps is checked. In the
    ''' reverse order, both limp boxes could be visible at once.
    ''' </summary>
    Private Sub CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.CheckedChanged
        ClutchTempVisible()
        LimpModeAll()
    End Sub

    ''' <summary>
    ''' The monitor label, its panel, the limp mode group and the per-map limp box all follow the
    ''' clutch temperature checkbox together.
    ''' </summary>
    Public Sub ClutchTempVisible()
        If CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Checked = True Then
            LBL_Awd_Monitor01_Uni4.Visible = True
            PNL_Awd_Monitor01_Uni4B.Visible = True
            GBX_Tbc1_Setup1_AWD_LimpMode.Visible = True
            CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = True
        Else
            LBL_Awd_Monitor01_Uni4.Visible = False
            PNL_Awd_Monitor01_Uni4B.Visible = False
            GBX_Tbc1_Setup1_AWD_LimpMode.Visible = False
            CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = False
        End If
    End Sub
    Private Sub CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.CheckedChanged
        LimpModeAll()
    End Sub
    ''' <summary>
    ''' Never shows both limp mode checkboxes. With All Maps checked, the all-maps box appears only
    ''' while clutch temperature is enabled. With All Maps unchecked, the per-map box appears only
    ''' while clutch temperature is enabled.
    ''' </summary>
    Public Sub LimpModeAll()
        If CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps.Checked = True Then
            If CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Checked = True Then
                CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Visible = True
                CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = False
            Else
                CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Visible = False
                CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = False
            End If
        Else
            CBX_Awd_Tbc1_Maps_MemoryAwd_LimpModeAll.Visible = False
            ' The per-map box simply follows the clutch temperature checkbox, which matches the
            ' two branches above.
            CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp.Checked
        End If
    End Sub

    ''' <summary>
    ''' DEF.StartBitValue and DEF.StopBitValue carry the current values to DLG_InOut2 and back. They
    ''' are copied into the controls only on OK, so Cancel leaves the controls unchanged. Assigning
    ''' a Value outside a NumericUpDown's Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_MapSelector.Click
        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector.Value = DEF.StopBitValue
        End If
    End Sub
    ''' <summary>
    ''' Same DEF hand-off through DLG_InOut2 as the map selector, applied to the Tps start and stop
    ''' controls.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_Tps.Click

        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same hand-off, applied to the brake power start and stop controls.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_BrakePower.Click
        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same hand-off, applied to the clutch temperature start and stop controls.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_ClutchTemp.Click
        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same hand-off, applied to the longitudinal G start and stop controls.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLong.Click
        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same hand-off. The stop value here is read from, and written back to,
    ''' NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_GLat.Click
        DEF.StartBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Value
        DEF.StopBitValue = NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Value
        If DLG_InOut2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt.Value = DEF.StopBitValue
        End If
    End Sub


#End Region



#End Region


End Class
