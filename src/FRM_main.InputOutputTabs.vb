' Drives the input/output configuration tabs of the main form. One set of click handlers edits a
' start and stop bit pair for each CAN signal, and another set adds, copies, edits and removes
' records in the input and output lists. The bit-pair handlers pass values through the shared
' DEF.StartBitValue and DEF.StopBitValue fields into the modal DLG_InOut2 dialog, and copy them
' back only when it returns OK. The list handlers first set INI.InputOutput_Select,
' INI.InputOutput_Action and INI.InputOutput_SelectedIndex and load the chosen record from
' INI.EcuFlashSetting into INI.InputOutputSetup. They then show DLG_InputOutput and, on OK, hand
' the action to INI.EcuFlashVersion_1 with the section offset, after which the list view is
' rebuilt through InputOutput_OverviewVersion1.
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region " Input/Output Configuration "

#Region "            CAN Bus Data To ECU            "

    ''' <summary>
    ''' Round trip for the steering-angle bit range. Both spinner values go into the shared DEF
    ''' fields, DLG_InOut2 edits them, and they come back only on OK, so Cancel leaves the spinners
    ''' as they were. Convert.ToByte rounds a fractional value to the nearest integer and throws
    ''' OverflowException outside 0 to 255.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_StAngle.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Value)

        ' The dialog is modal, and DEF keeps whatever was last written to it even after Cancel,
        ' which is why every handler here reloads both fields right before showing it.
        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Setting a NumericUpDown value outside its Minimum to Maximum range throws
            ' ArgumentOutOfRangeException, so the values the dialog returns have to fit these
            ' spinners' limits.
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip as the steering-angle handler, applied to the front-left speed pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFL.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip, applied to the front-right speed pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedFR.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip, applied to the rear-left speed pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRL.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip, applied to the rear-right speed pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_SpeedRR.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip, applied to the foot-brake pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_FootBrake.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake.Value = DEF.StopBitValue
        End If

    End Sub

    ''' <summary>
    ''' Same round trip, applied to the hand-brake pair; this is the last input-side signal that
    ''' uses DLG_InOut2.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_InputDataConv_Set_HandBrake.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake.Value = DEF.StopBitValue
        End If
    End Sub

#End Region

#Region "            Input Overview            "

    Private Sub BTN_Input_CanIdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Input_CanIdList.Click

    End Sub

    ''' <summary>
    ''' The number of input records is stored at INI.EcuFlashSetting(INI.OffsetAdrInput), so the new
    ''' record gets the 1-based index count + 1; with 4 existing records it becomes record 5.
    ''' </summary>
    Private Sub BTN_Input_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Input_Add.Click
        INI.InputOutput_Select = "Input"
        INI.InputOutput_Action = "Add"
        ' CByte throws OverflowException when the sum exceeds 255, which happens when the count is
        ' already 255.
        INI.InputOutput_SelectedIndex = CByte(INI.EcuFlashSetting(INI.OffsetAdrInput) + 1)

        ' Clears the shared edit buffer so the dialog starts from a cleared record and not from
        ' the last record loaded by another handler.
        Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)

        If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only an OK result changes the flash settings; the action string and the input
            ' section offset are passed together to EcuFlashVersion_1.
            INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrInput)
            Input_Overview()
            ' List rows are zero-based while record numbers start at 1, so record 5 is row 4.
            LVW_Input.Items(INI.InputOutput_SelectedIndex - 1).Selected = True
            LVW_Input.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies an existing input record into the edit buffer and opens the dialog with action
    ''' "Copy". Any failure inside the Try ends in the same message: no selected row
    ''' (SelectedItems(0) is out of range), row text that is not a number, or a number above 255 for
    ''' CByte.
    ''' </summary>
    Private Sub BTN_Input_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Input_Copy.Click
        Try
            Dim AdrTmp As Integer
            Dim i As Integer

            INI.InputOutput_Select = "Input"
            INI.InputOutput_Action = "Copy"
            ' The text of the selected row's first column is read as the 1-based record number.
            INI.InputOutput_SelectedIndex = CByte(Convert.ToInt32(LVW_Input.SelectedItems(0).Text))
            AdrTmp = INI.OffsetAdrInput + 1  '3+1

            ' Walks the variable-length records. Each record begins with a length byte L followed
            ' by L bytes, so the next record starts L + 1 bytes further on. With records starting
            ' at 4 and record 1 having L = 5, record 2 starts at 4 + 5 + 1 = 10. If the selected
            ' number is larger than the count, the loop runs out with AdrTmp just past the last
            ' record.
            For i = 1 To INI.EcuFlashSetting(INI.OffsetAdrInput)
                If i = INI.InputOutput_SelectedIndex Then
                    Exit For
                Else
                    AdrTmp = AdrTmp + INI.EcuFlashSetting(AdrTmp) + 1
                End If
            Next

            Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)
            ' Copies the whole record including its length byte, which is EcuFlashSetting(AdrTmp)
            ' + 1 bytes; a length byte of 7 gives 8 bytes. Array.Copy throws if that range runs
            ' past the end of either array.
            Array.Copy(INI.EcuFlashSetting, AdrTmp, INI.InputOutputSetup, 0, INI.EcuFlashSetting(AdrTmp) + 1)

            If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
                INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrInput)
            End If
            ' The list is rebuilt whether or not the dialog returned OK.
            Input_Overview()
            ' The row is chosen by INI.InputOutput_SelectedIndexCopy, which this handler does not
            ' assign, and not by the index of the source record.
            LVW_Input.Items(INI.InputOutput_SelectedIndexCopy - 1).Selected = True
            LVW_Input.Focus()
        Catch ex As Exception
            MessageBox.Show("Select Input...")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same record lookup as Copy but passes "Edit", so the record keeps its number and
    ''' that same row is reselected afterwards. The select and action fields are set before the Try,
    ''' so they change even when no row is selected.
    ''' </summary>
    Private Sub BTN_Input_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Input_Edit.Click
        INI.InputOutput_Select = "Input"
        INI.InputOutput_Action = "Edit"
        Try
            Dim AdrTmp As Integer
            Dim i As Integer

            INI.InputOutput_SelectedIndex = CByte(Convert.ToInt32(LVW_Input.SelectedItems(0).Text))
            AdrTmp = INI.OffsetAdrInput + 1  '3+1

            For i = 1 To INI.EcuFlashSetting(INI.OffsetAdrInput)
                If i = INI.InputOutput_SelectedIndex Then
                    Exit For
                Else
                    AdrTmp = AdrTmp + INI.EcuFlashSetting(AdrTmp) + 1
                End If
            Next

            Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)
            Array.Copy(INI.EcuFlashSetting, AdrTmp, INI.InputOutputSetup, 0, INI.EcuFlashSetting(AdrTmp) + 1)

            ' As with Copy, the list rebuild and reselection below run even if the dialog was
            ' cancelled.
            If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
                INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrInput)
            End If
            Input_Overview()
            LVW_Input.Items(INI.InputOutput_SelectedIndex - 1).Selected = True
            LVW_Input.Focus()
        Catch ex As Exception
            MessageBox.Show("Select Input...")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected input record the same way as Edit, then asks for confirmation before
    ''' EcuFlashVersion_1 carries out "Remove". The edit buffer is filled before the protection
    ''' check, so it holds the record even when deletion is refused.
    ''' </summary>
    Private Sub BTN_Input_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Input_Remove.Click
        Try
            Dim AdrTmp As Integer
            Dim i As Integer

            INI.InputOutput_Select = "Input"
            INI.InputOutput_Action = "Remove"
            INI.InputOutput_SelectedIndex = CByte(Convert.ToInt32(LVW_Input.SelectedItems(0).Text))
            AdrTmp = INI.OffsetAdrInput + 1  '3+1

            For i = 1 To INI.EcuFlashSetting(INI.OffsetAdrInput)
                If i = INI.InputOutput_SelectedIndex Then
                    Exit For
                Else
                    AdrTmp = AdrTmp + INI.EcuFlashSetting(AdrTmp) + 1
                End If
            Next

            Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)
            Array.Copy(INI.EcuFlashSetting, AdrTmp, INI.InputOutputSetup, 0, INI.EcuFlashSetting(AdrTmp) + 1)

            ' Records numbered 1 to INI.InputBasicNum cannot be deleted. With InputBasicNum = 6,
            ' record 6 gets the notice and record 7 gets the delete question.
            If INI.InputOutput_SelectedIndex < (INI.InputBasicNum + 1) Then
                ' Dialog_UserYN is one reused form, so its OK button visibility, title and text
                ' are set again in each branch; here OK is hidden and the dialog's result is
                ' ignored.
                Dialog_UserYN.OK_Button.Visible = False
                Dialog_UserYN.Text = "Notice .."
                Dialog_UserYN.LBL_MainText.Text = "It Is Not Possible To Delete The Base Item !"
                Dialog_UserYN.ShowDialog()
            Else
                Dialog_UserYN.OK_Button.Visible = True
                Dialog_UserYN.Text = "Question .."
                Dialog_UserYN.LBL_MainText.Text = "Permanently Delete This Item ?"

                ' Only OK passes the removal on; any other result makes no call to
                ' EcuFlashVersion_1.
                If Dialog_UserYN.ShowDialog = Windows.Forms.DialogResult.OK Then
                    INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrInput)
                End If
            End If

            ' The list is rebuilt in every outcome, and no row is reselected afterwards.
            Input_Overview()
        Catch ex As Exception
            MessageBox.Show("Select Input...")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds LVW_Input through InputOutput_OverviewVersion1; the "Input" string matches the
    ''' value the input handlers store in INI.InputOutput_Select.
    ''' </summary>
    Sub Input_Overview()
        InputOutput_OverviewVersion1(LVW_Input, "Input")
    End Sub

#End Region

#End Region

#Region " Input/Output Configuration "

#Region "               Input Data (CAN-msg) to Output Data  "

    ''' <summary>
    ''' The output-side bit ranges use the same DLG_InOut2 dialog and DEF fields as the input side.
    ''' Because the dialog is modal, only one range is being edited at any time.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_Lock.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same output-side round trip, applied to the power-on maps pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_PwrOnMaps.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the coil-current pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_CoilCurr.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the map-selection pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_MapSel.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the clutch-temperature pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_ClutchTemp.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the front-axle slip pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_FrontAxisSlip.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the rear-axle slip pair.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_RearAxisSlip.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip.Value = DEF.StopBitValue
        End If
    End Sub

    ''' <summary>
    ''' Same round trip, applied to the limp-mode pair, the last of the output signals.
    ''' </summary>
    Private Sub BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tbc1_Setup1_AWD_OutputDataToCan_Set_LimpMode.Click
        DEF.StartBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Value)
        DEF.StopBitValue = Convert.ToByte(NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Value)

        If DLG_InOut2.ShowDialog = Windows.Forms.DialogResult.OK Then
            NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode.Value = DEF.StartBitValue
            NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode.Value = DEF.StopBitValue
        End If
    End Sub

#End Region

#Region "            Output Overview            "

    Private Sub BTN_Output_CanIdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Output_CanIdList.Click

    End Sub

    ''' <summary>
    ''' Mirrors the input Add, but the count comes from INI.OffsetAdrOutput and
    ''' INI.InputOutput_Select is set to "Output". The same CByte limit applies when the output
    ''' count is 255.
    ''' </summary>
    Private Sub BTN_Output_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Output_Add.Click
        INI.InputOutput_Select = "Output"
        INI.InputOutput_Action = "Add"
        ' The new output record gets the 1-based number count + 1 in the output section.
        INI.InputOutput_SelectedIndex = CByte(INI.EcuFlashSetting(INI.OffsetAdrOutput) + 1)
        Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)

        If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The output section offset is passed here, so EcuFlashVersion_1 works on the output
            ' records and not the input ones.
            INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrOutput)
            Output_Overview()
            LVW_Output.Items(INI.InputOutput_SelectedIndex - 1).Selected = True
            LVW_Output.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the input Copy against the output section; every failure inside the Try ends in the
    ''' "Select Output..." message.
    ''' </summary>
    Private Sub BTN_Output_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Output_Copy.Click
        Try
            Dim AdrTmp As Integer
            Dim i As Integer

            INI.InputOutput_Select = "Output"
            INI.InputOutput_Action = "Copy"
            INI.InputOutput_SelectedIndex = CByte(Convert.ToInt32(LVW_Output.SelectedItems(0).Text))
            AdrTmp = INI.OffsetAdrOutput + 1  '3+1

            ' Same length-byte walk as on the input side, starting one byte after the output
            ' count.
            For i = 1 To INI.EcuFlashSetting(INI.OffsetAdrOutput)
                If i = INI.InputOutput_SelectedIndex Then
                    Exit For
                Else
                    AdrTmp = AdrTmp + INI.EcuFlashSetting(AdrTmp) + 1
                End If
            Next

            Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)
            ' Copies the length byte plus the L bytes that follow it into the shared edit buffer.
            Array.Copy(INI.EcuFlashSetting, AdrTmp, INI.InputOutputSetup, 0, INI.EcuFlashSetting(AdrTmp) + 1)

            If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
                INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrOutput)
            End If
            Output_Overview()
            ' As on the input side, the row is chosen by INI.InputOutput_SelectedIndexCopy, which
            ' is not assigned here.
            LVW_Output.Items(INI.InputOutput_SelectedIndexCopy - 1).Selected = True
            LVW_Output.Focus()
        Catch ex As Exception
            MessageBox.Show("Select Output...")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the input Edit for outputs; the select and action fields are set before the Try, so
    ''' they are set even if the lookup fails.
    ''' </summary>
    Private Sub BTN_Output_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Output_Edit.Click
        INI.InputOutput_Select = "Output"
        INI.InputOutput_Action = "Edit"
        Try
            Dim AdrTmp As Integer
            Dim i As Integer

            INI.InputOutput_SelectedIndex = CByte(Convert.ToInt32(LVW_Output.SelectedItems(0).Text))
            AdrTmp = INI.OffsetAdrOutput + 1  '3+1

            For i = 1 To INI.EcuFlashSetting(INI.OffsetAdrOutput)
                If i = INI.InputOutput_SelectedIndex Then
                    Exit For
                Else
                    AdrTmp = AdrTmp + INI.EcuFlashSetting(AdrTmp) + 1
                End If
            Next

            Array.Clear(INI.InputOutputSetup, 0, INI.InputOutputSetup.Length)
            Array.Copy(INI.EcuFlashSetting, AdrTmp, INI.InputOutputSetup, 0, INI.EcuFlashSetting(AdrTmp) + 1)

            If DLG_InputOutput.ShowDialog = Windows.Forms.DialogResult.OK Then
                INI.EcuFlashVersion_1(INI.InputOutput_Action, INI.OffsetAdrOutput)
            End If
            Output_Overview()
            ' Reselects the edited record's row; its 1-based number minus one gives the row.
            LVW_Output.Items(INI.InputOutput_SelectedIndex - 1).Selected = True
            LVW_Output.Focus()
        Catch ex As Exception
            MessageBox.Show("Select Output...")
        End Try
    End Sub

    Private Sub BTN_Output_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Output_Remove.Click

    End Sub

    ''' <summary>
    ''' Rebuilds LVW_Output through the shared overview routine using the "Output" tag.
    ''' </summary>
    Sub Output_Overview()
        InputOutput_OverviewVersion1(LVW_Output, "Output")
    End Sub

#End Region

#Region "            Power Output Overview            "

    Private Sub BTN_PwrOutput_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PwrOutput_Add.Click

    End Sub

    Private Sub BTN_PwrOutput_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PwrOutput_Copy.Click

    End Sub

    Private Sub BTN_PwrOutput_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PwrOutput_Edit.Click

    End Sub

    Private Sub BTN_PwrOutput_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PwrOutput_Remove.Click

    End Sub

    ''' <summary>
    ''' Rebuilds LVW_PwrOutput through the same shared routine using the "PwrOutput" tag; no handler
    ''' here sets INI.InputOutput_Select to that value.
    ''' </summary>
    Sub PwrOutput_Overview()
        InputOutput_OverviewVersion1(LVW_PwrOutput, "PwrOutput")
    End Sub

#End Region

#End Region

End Class
