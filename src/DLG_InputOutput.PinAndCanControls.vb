' These are the event handlers and helpers of the input/output dialog that keep its pin and CAN
' message controls consistent and signal when the simulator must send again. Most handlers return
' at once while loadProcess is True, so that filling the controls from a stored setup does not
' trigger edit logic. Otherwise they hand off to shared helpers such as Can_MessageEditingTest,
' Can_SetMessDataBitSetting and Pin_TypeView. The shared flags simulatorSend and
' simulatorResetTransmit are raised here, and SimulatorFillSend_101 consumes them when it packs
' the conversion controls into the Simulator buffer. Pin_TypeView chooses the visible group box
' and the unit text that Pin_MainTick adds to the live readings.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Controls"
#End Region

#Region "Simulator"
	''' <summary>
	''' Packs the data conversion controls into the Simulator byte buffer as message 101. Offsets 1,
	''' 4 and 7 each hold a 24-bit field, so each field spans three bytes. Offsets 10 to 17 hold one
	''' static byte each. Byte 18 carries one active flag per static byte, and bit 0 of byte 19
	''' carries the reset request.
	''' </summary>
	Sub SimulatorFillSend_101()
		Dim writeString As String = "Write"

		' Byte 0 identifies the layout that the following offsets describe.
		Simulator(0) = 101

		' The test value is written unsigned, while the default and time-out fields below are
		' written signed. The offsets step by 3 to leave room for each 24-bit field.
		FUN.ObjectProcess(writeString, Simulator, 1, "UInt24", "DecPlaces_0", VSB_A_Test)

		FUN.ObjectProcess(writeString, Simulator, 4, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_Default)
		FUN.ObjectProcess(writeString, Simulator, 7, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_TimeOut)

		FUN.ObjectProcess(writeString, Simulator, 10, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte0)
		FUN.ObjectProcess(writeString, Simulator, 11, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte1)
		FUN.ObjectProcess(writeString, Simulator, 12, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte2)
		FUN.ObjectProcess(writeString, Simulator, 13, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte3)
		FUN.ObjectProcess(writeString, Simulator, 14, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte4)
		FUN.ObjectProcess(writeString, Simulator, 15, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte5)
		FUN.ObjectProcess(writeString, Simulator, 16, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte6)
		FUN.ObjectProcess(writeString, Simulator, 17, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte7)

		' All eight checkboxes share byte 18, and the bit name selects which bit each one sets.
		' For example, only Byte3_Active checked gives bit 3 set.
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_0", CBX_A_Can_DataConversion_StaticBytes_Byte0_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_1", CBX_A_Can_DataConversion_StaticBytes_Byte1_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_2", CBX_A_Can_DataConversion_StaticBytes_Byte2_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_3", CBX_A_Can_DataConversion_StaticBytes_Byte3_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_4", CBX_A_Can_DataConversion_StaticBytes_Byte4_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_5", CBX_A_Can_DataConversion_StaticBytes_Byte5_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_6", CBX_A_Can_DataConversion_StaticBytes_Byte6_Active)
		FUN.ObjectProcess(writeString, Simulator, 18, "State", "bit_7", CBX_A_Can_DataConversion_StaticBytes_Byte7_Active)

		' The reset flag is copied into the buffer before it is cleared below, so a reset request
		' rides on exactly one filled message.
		FUN.Wtite_Bit_To_Byte(Simulator(19), 0, simulatorResetTransmit)

		' Marks the freshly packed buffer for sending and consumes the pending reset.
		simulatorSend = True
		simulatorResetTransmit = False
	End Sub
#End Region

#Region "Pin Function"
	' Pin is changed. Pulling function can be different for pin. Reload pulling.
	Private Sub CMB_A_Pin_Pin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Pin_Pin.SelectedIndexChanged
		' While stored values are being applied, the pulling list is not rebuilt, so a loaded
		' pulling choice is not overwritten.
		If loadProcess = True Then
			Exit Sub
		Else
			Pin_PullingTypeReload()
		End If
	End Sub

	' Pin mode is changed to input or pin mode is changed from input to output.
	Private Sub CMB_A_Pin_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Pin_Type.SelectedIndexChanged
		' Changing the type swaps the visible group box and unit, and may resize the window.
		Pin_TypeView()
	End Sub

	Private Sub CMB_A_DataConversion_DataType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_DataConversion_DataType.SelectedIndexChanged
		DataType_View()
	End Sub

	Private Sub NUD_A_DataConversion_Table_DecPlaces_ValueChanged(sender As Object, e As EventArgs) Handles NUD_A_DataConversion_Table_DecPlaces.ValueChanged
		' Rerunning Pin_TypeView for a conversion type also reapplies DataType_DecimalPlaces with
		' the new value.
		Pin_TypeView()
	End Sub

	''' <summary>
	''' Refreshes the pulling and type lists for the chosen pin. The current pin and type indices
	''' are first stored in InputOutputSetup, and that same setup array is then handed to both INI
	''' fill calls.
	''' </summary>
	Sub Pin_PullingTypeReload()
		Const writeString As String = "Write"
		Const index0String As String = "-"

		Dim activePulling As Byte
		Dim pullingArray(7) As String

		' Bytes 5 and 8 of InputOutputSetup receive the pin and type combo indices before the INI
		' calls read the setup.
		FUN.ObjectProcess(writeString, InputOutputSetup, 5, "Index", index0String, CMB_A_Pin_Pin)
		FUN.ObjectProcess(writeString, InputOutputSetup, 8, "Index", index0String, CMB_A_Pin_Type)

		INI.FillPinPulling(InputOutput_Select, pullingArray, InputOutputSetup, 0, activePulling)

		' Whatever activePulling held before is replaced by the type combo's index, and that index
		' is what FillType is given.
		activePulling = CMB_A_Pin_Type.SelectedIndex

		INI.FillType(InputOutput_Select, pullingArray, InputOutputSetup, 0, activePulling)
	End Sub

	Sub Pin_TypeView()
		' The selected item is matched by text against INI.InputPinTypeText. Entry 0 shows the pin
		' settings, and entries 1 to 4 show data conversion. An item matching none of them leaves
		' the view unchanged.
		Select Case CMB_A_Pin_Type.SelectedItem
			Case INI.InputPinTypeText(0)
				GBX_A_Pin_Setting.Visible = True
				GBX_A_DataConversion.Visible = False
				inputOutputUnit = "V"
				' Only the pin-settings case sets the window width.
				Me.Width = windowWidthPin

			Case INI.InputPinTypeText(1)
				GBX_A_DataConversion.Visible = True
				GBX_A_Pin_Setting.Visible = False
				inputOutputUnit = "V"
				DataType_View()
				DataType_DecimalPlaces(INI.InputPinTypeText(1))

			Case INI.InputPinTypeText(2)
				GBX_A_DataConversion.Visible = True
				GBX_A_Pin_Setting.Visible = False
				inputOutputUnit = "V"
				DataType_View()
				DataType_DecimalPlaces(INI.InputPinTypeText(2))

			Case INI.InputPinTypeText(3)
				GBX_A_DataConversion.Visible = True
				GBX_A_Pin_Setting.Visible = False
				' The unit is "V" for entries 0 to 2, "Hz" for entry 3 and "%" for entry 4, and
				' Pin_MainTick shows it next to the input value.
				inputOutputUnit = "Hz"
				DataType_View()
				DataType_DecimalPlaces(INI.InputPinTypeText(3))

			Case INI.InputPinTypeText(4)
				GBX_A_DataConversion.Visible = True
				GBX_A_Pin_Setting.Visible = False
				inputOutputUnit = "%"
				DataType_View()
				DataType_DecimalPlaces(INI.InputPinTypeText(4))
		End Select
	End Sub

	''' <summary>
	''' Refreshes the live labels from dataInputValue and dataOutputValue. The unit "N/A" suppresses
	''' the suffix; for example, 12 with unit "bar" shows "12 bar", but with "N/A" it shows "12".
	''' </summary>
	Sub Pin_MainTick()
		LBL_A_Pin_DataInput.Text = CStr(dataInputValue) & " " & inputOutputUnit

		If CMB_A_Unit.SelectedItem = "N/A" Then
			LBL_A_Pin_DataOutput.Text = CStr(dataOutputValue)
		Else
			LBL_A_Pin_DataOutput.Text = CStr(dataOutputValue) & " " & CMB_A_Unit.SelectedItem
		End If
	End Sub
#End Region

#Region "Can Messages"
	Private Sub CMB_A_Can_MemMessSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Can_MemMessSelect.SelectedIndexChanged
		If loadProcess = True Then
			Exit Sub
		End If

		' The combo can hold more entries than CanMessageList. When the selection falls within the
		' list, the combo is rebuilt from the list alone and the selection is restored. For
		' example, with 5 items, a list of 4 and index 2 selected, the result is 4 items with
		' index 2 still selected. A selection on an extra entry leaves the items as they are.
		If CMB_A_Can_MemMessSelect.Items.Count > APL_CAN.CanMessageList.Length Then
			Dim selectedIndex As Integer

			selectedIndex = CMB_A_Can_MemMessSelect.SelectedIndex
			If selectedIndex < APL_CAN.CanMessageList.Length Then
				CMB_A_Can_MemMessSelect.Items.Clear()
				For i As Integer = 0 To APL_CAN.CanMessageList.Length - 1
					CMB_A_Can_MemMessSelect.Items.Add(APL_CAN.CanMessageList(i))
				Next

				' Setting SelectedIndex raises this handler again. On that pass the item count
				' equals the list length, so the rebuild is skipped.
				CMB_A_Can_MemMessSelect.SelectedIndex = selectedIndex
			End If
		End If

		' The index is stored before Can_MessageEditingFill runs.
		memMessSelectedindex = CMB_A_Can_MemMessSelect.SelectedIndex
		Can_MessageEditingFill()
	End Sub

	Private Sub CMB_A_Can_MessEditing_Can_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Can_MessEditing_Can.SelectedIndexChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()

		' Entry 0 hides the ID button, and the other entries are the ones
		' BTN_A_Can_MessEditing_IDs_Click maps to bus flags.
		If CMB_A_Can_MessEditing_Can.SelectedIndex = 0 Then
			BTN_A_Can_MessEditing_IDs.Visible = False
		Else
			BTN_A_Can_MessEditing_IDs.Visible = True
		End If
	End Sub

	Private Sub TXB_A_Can_MessEditing_ID_TextChanged(sender As Object, e As EventArgs) Handles TXB_A_Can_MessEditing_ID.TextChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub TXB_A_Can_MessEditing_ID_Leave(sender As Object, e As EventArgs) Handles TXB_A_Can_MessEditing_ID.Leave
		If loadProcess = True Then
			Exit Sub
		End If

		Dim id As String

		' The typed ID goes through TestMaxID together with the Extended state and is written back
		' to the box. Any limit applied to id therefore shows in the field.
		id = sender.text
		Call APL_CAN.TestMaxID((CBX_A_Can_MessEditing_Extended.CheckState), id)
		sender.text = id

		' Leaving the ID box asks the simulator to send with the new ID.
		simulatorSend = True
	End Sub

	Private Sub CBX_A_Can_MessEditing_Extended_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_A_Can_MessEditing_Extended.CheckedChanged
		If loadProcess = True Then
			Exit Sub
		End If

		Call APL_CAN.TestMaxID(sender.CheckState(), TXB_A_Can_MessEditing_ID.Text)

		Can_MessageEditingTest()

		simulatorSend = True
	End Sub

	Private Sub CMB_A_Can_MessEditing_Length_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Can_MessEditing_Length.SelectedIndexChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub CMB_A_Can_MessEditing_Freq_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_A_Can_MessEditing_Freq.SelectedIndexChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub CBX_A_Can_MessEditing_Delay_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_A_Can_MessEditing_Delay.CheckedChanged
		' The label is updated before the loadProcess check, so it matches the checkbox even while
		' a setup is loading.
		If CBX_A_Can_MessEditing_Delay.Checked = True Then
			LBL_A_Can_MessEditing_Time.Text = "Delay Time [s]"
		Else
			LBL_A_Can_MessEditing_Time.Text = "Limit Time [s]"
		End If
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub NUD_A_Can_MessEditing_Time_ValueChanged_1(sender As Object, e As EventArgs) Handles NUD_A_Can_MessEditing_Time.ValueChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub CBX_A_Can_MessEditing_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_A_Can_MessEditing_Active.CheckedChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_MessageEditingTest()
	End Sub

	Private Sub BTN_A_Can_MessEditing_IDs_Click(sender As Object, e As EventArgs) Handles BTN_A_Can_MessEditing_IDs.Click
		' Entries 1 to 4 become two flags equal to the index minus 1, with Select0 as the low bit.
		' Index 1 gives False/False and index 4 gives True/True. Any other index leaves both flags
		' unchanged.
		IDTrapCanName = CMB_A_Can_MessEditing_Can.SelectedItem

		Select Case CMB_A_Can_MessEditing_Can.SelectedIndex
			Case 1
				IDTrapCanSelect0 = False
				IDTrapCanSelect1 = False
			Case 2
				IDTrapCanSelect0 = True
				IDTrapCanSelect1 = False
			Case 3
				IDTrapCanSelect0 = False
				IDTrapCanSelect1 = True
			Case 4
				IDTrapCanSelect0 = True
				IDTrapCanSelect1 = True
		End Select

		' A dialog that is already open is brought forward instead of being shown again.
		If Dialog_IDTrap.Visible = True Then
			Dialog_IDTrap.Activate()
		Else
			Dialog_IDTrap.Show()
		End If
	End Sub

	Private Sub CBX_A_Can_MessageData_Active_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_A_Can_MessageData_Active.CheckedChanged
		' A reset is requested only when Can_InOut is set.
		If Can_InOut = True Then
			simulatorResetTransmit = True
		End If
	End Sub

	Private Sub NUD_A_Can_MessageData_StartByte_ValueChanged(sender As Object, e As EventArgs) Handles NUD_A_Can_MessageData_StartByte.ValueChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_SetMessDataBitSetting()
	End Sub

	Private Sub NUD_A_Can_MessageData_StartBit_ValueChanged(sender As Object, e As EventArgs) Handles NUD_A_Can_MessageData_StartBit.ValueChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_SetMessDataBitSetting()
	End Sub

	Private Sub NUD_A_Can_MessageData_NumberOfBits_ValueChanged(sender As Object, e As EventArgs) Handles NUD_A_Can_MessageData_NumberOfBits.ValueChanged
		If loadProcess = True Then
			Exit Sub
		End If
		Can_SetMessDataBitSetting()
	End Sub

	Private Sub CBX_A_Can_MessageData_HighToLow_Click(sender As Object, e As EventArgs) Handles CBX_A_Can_MessageData_HighToLow.Click
		Dim bitSwap As Integer

		If loadProcess = True Then
			Exit Sub
		End If

		' Checked means the start bit must be at or above the stop bit, and unchecked means at or
		' below, in bit numbers (64 minus the slider value, so the sliders run the other way). For
		' example, start 3 and stop 10 with the box checked become start 10 and stop 3.
		If CBX_A_Can_MessageData_HighToLow.Checked = True Then
			If TRB_A_Can_MessageDataBitSetting_StartBit.Value > TRB_A_Can_MessageDataBitSetting_StopBit.Value Then
				bitSwap = TRB_A_Can_MessageDataBitSetting_StartBit.Value
				TRB_A_Can_MessageDataBitSetting_StartBit.Value = TRB_A_Can_MessageDataBitSetting_StopBit.Value
				TRB_A_Can_MessageDataBitSetting_StopBit.Value = bitSwap
			End If
		Else
			If TRB_A_Can_MessageDataBitSetting_StartBit.Value < TRB_A_Can_MessageDataBitSetting_StopBit.Value Then
				bitSwap = TRB_A_Can_MessageDataBitSetting_StartBit.Value
				TRB_A_Can_MessageDataBitSetting_StartBit.Value = TRB_A_Can_MessageDataBitSetting_StopBit.Value
				TRB_A_Can_MessageDataBitSetting_StopBit.Value = bitSwap
			End If
		End If

		' After any swap, the message data and the bit colours are redrawn from the corrected
		' slider positions.
		Can_SetMessageData()
		Can_BitsSetColour()
	End Sub

	''' <summary>
	''' Scroll fires only for user moves, so the Value swaps in the HighToLow handler do not
	''' re-enter this handler. The message data is updated first, then the bit setting, then the
	''' colours.
	''' </summary>
	Private Sub TRB_A_Can_MessageDataBitSetting_StartBit_Scroll(sender As Object, e As EventArgs) Handles TRB_A_Can_MessageDataBitSetting_StartBit.Scroll
		If loadProcess = True Then
			Exit Sub
		End If
		Can_SetMessageData()
		Can_SetMessDataBitSetting()

		Can_BitsSetColour()

		' Moving the range while Can_InOut is set requests a transmit reset in the next simulator
		' fill.
		If Can_InOut = True Then
			simulatorResetTransmit = True
		End If
	End Sub

	Private Sub TRB_A_Can_MessageDataBitSetting_StopBit_Scroll(sender As Object, e As EventArgs) Handles TRB_A_Can_MessageDataBitSetting_StopBit.Scroll
		If loadProcess = True Then
			Exit Sub
		End If
		Can_SetMessageData()
		Can_SetMessDataBitSetting()

		Can_BitsSetColour()

		If Can_InOut = True Then
			simulatorResetTransmit = True
		End If
	End Sub
#End Region

#Region "Data Conversion"
	Private Sub CBX_A_Can_DataConversion_Special_Previous_CheckedChanged(sender As Object, e As EventArgs) Handles CBX_A_Can_DataConversion_Special_Previous.CheckedChanged
		' When the previous-value option is checked, the time-out field is disabled, and
		' unchecking it enables the field again.
		If CBX_A_Can_DataConversion_Special_Previous.Checked = True Then
			NUD_A_Can_DataConversion_Special_TimeOut.Enabled = False
		Else
			NUD_A_Can_DataConversion_Special_TimeOut.Enabled = True
		End If
	End Sub
#End Region

End Class
