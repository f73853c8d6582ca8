' Writes the dialog's CAN message settings out and copies the edited message fields back into the
' matching row of the main form's memory panels. It also handles the dialog's cancel and close
' actions. CanOk first calls IDTrapStop. It then passes each setting control to ObjectProcess in
' "Write" mode in a fixed order, with DEF.Can_InOut choosing which controls take part, and finally
' loops over the main form's panels. CanCancel only calls IDTrapStop. CanClosed halts both timers,
' sets the first two Simulator entries and calls Can_ResetMessageMonitor.
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the dialog to the memory slot picked in CMB_A_Can_MemMessSelect. Keep the order of
    ''' the ObjectProcess calls, their type strings and their bit labels as written. Every call
    ''' receives the same CanMessageSetup and timer, and the two DEF.Can_InOut branches pass
    ''' different numbers of controls.
    ''' </summary>
    Public Sub CanOk()


        Dim tmp_cbx As ComboBox
        Dim tmp_txb As TextBox
        Dim tmp_cbx_chk As CheckBox

        Dim Cbx_tmp0 As ComboBox

        Dim tmp_nud As NumericUpDown
        Dim tmp_cbx_lop As CheckBox

        Dim tmp_cbx_Lop1 As ComboBox
        Dim tmp_txb_Lop1 As TextBox
        Dim tmp_cbx_Lop2 As CheckBox

        Dim Cbx_tmp1 As ComboBox
        Dim Cbx_tmp2 As ComboBox

        Dim Cbx_tmp3 As CheckBox

        Dim tmp_nud_Lop As NumericUpDown
        Dim tmp_cbx_Lop3 As CheckBox

        '--1--------------------------------------------------------------------------------------------------
        Dim RxTx_tmp As String = "Write"
        ' Counter passed with every ObjectProcess call. It is 0 for the State flags below and is
        ' raised to 1 before the second group.
        Dim timer As Integer = 0

        ' Runs before anything is written, which is the same first step CanCancel takes.
        IDTrapStop()

        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_0", CBX_A_Can_MessageData_Active)

        ' When DEF.Can_InOut is False, bit_1 comes from the input little-endian box and bit_4 is
        ' also written. Otherwise bit_1 comes from the output box and only bits 0 to 3 are
        ' written.
        If DEF.Can_InOut = False Then
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_1", CBX_A_Can_DataInput_LittleEdian)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_4", CBX_A_Can_DataConversion_Special_Previous)
        Else
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_1", CBX_A_Can_DataOutput_LittleEdian)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_2", CBX_A_DataConversion_UnsigSig_OffsetFirst)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_3", CBX_A_DataConversion_UnsigSig_OutputInvert)
        End If
        '--2--------------------------------------------------------------------------------------------------
        timer = timer + 1

        ' From here timer is 1. The selected slot index is written first, then the two bit
        ' positions.
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Index", "-", CMB_A_Can_MemMessSelect)
        ' The track bar values are subtracted from 64 rather than passed as they are. For example,
        ' a start bit of 10 is written as 54, and a value of 64 is written as 0.
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Byte", "-", (64 - TRB_A_Can_MessageDataBitSetting_StartBit.Value))
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Byte", "-", (64 - TRB_A_Can_MessageDataBitSetting_StopBit.Value))

        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Index", "-", CMB_A_DataConversion_DataType)
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_DecimalPlaces)
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Multiplier)
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Divider)
        ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Int16", "DecPlaces_0", NUD_A_DataConversion_UnsigSig_Offset)

        ' The input direction writes two Int24 values. The output direction writes eight UInt08
        ' static bytes, then their eight enable flags as bit_0 to bit_7 in the same byte order.
        If DEF.Can_InOut = False Then
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_Default)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "Int24", "DecPlaces_0", NUD_A_Can_DataConversion_Special_TimeOut)
        Else
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte0)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte1)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte2)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte3)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte4)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte5)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte6)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "UInt08", "DecPlaces_0", NUD_A_Can_DataConversion_StaticBytes_Byte7)

            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_0", CBX_A_Can_DataConversion_StaticBytes_Byte0_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_1", CBX_A_Can_DataConversion_StaticBytes_Byte1_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_2", CBX_A_Can_DataConversion_StaticBytes_Byte2_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_3", CBX_A_Can_DataConversion_StaticBytes_Byte3_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_4", CBX_A_Can_DataConversion_StaticBytes_Byte4_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_5", CBX_A_Can_DataConversion_StaticBytes_Byte5_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_6", CBX_A_Can_DataConversion_StaticBytes_Byte6_Active)
            ObjectProcess(RxTx_tmp, CanMessageSetup, timer, "State", "bit_7", CBX_A_Can_DataConversion_StaticBytes_Byte7_Active)
        End If


        ' This is the same test as the earlier DEF.Can_InOut = False, because False compares equal
        ' to 0. The first branch fills the receive panels and the other fills the transmit panels.
        If DEF.Can_InOut = 0 Then
            ' Each main-form panel holds its controls per memory row, with TabIndex used as the
            ' row number. Every control whose TabIndex equals the selected slot gets the edited
            ' value, and if none matches, nothing changes.
            For Each tmp_cbx In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If tmp_cbx.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    ' Setting SelectedIndex throws ArgumentOutOfRangeException when the dialog's
                    ' index is not below the target combo's item count.
                    tmp_cbx.SelectedIndex = CMB_A_Can_MessEditing_Can.SelectedIndex
                End If
            Next
            For Each tmp_txb In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of TextBox)()
                If tmp_txb.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_txb.Text = TXB_A_Can_MessEditing_ID.Text
                End If
            Next
            For Each tmp_cbx_chk In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If tmp_cbx_chk.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    ' CheckState is converted to Boolean, so both Checked and Indeterminate give
                    ' True and only Unchecked gives False.
                    tmp_cbx_chk.Checked = CBX_A_Can_MessEditing_Extended.CheckState
                End If
            Next
            ' This one panel holds the length combo, the time box and the active flag for each
            ' row, and OfType tells them apart only by control type.
            For Each Cbx_tmp0 In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of ComboBox)()
                If Cbx_tmp0.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    Cbx_tmp0.SelectedIndex = CMB_A_Can_MessEditing_Length.SelectedIndex
                End If
            Next
            For Each tmp_nud In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of NumericUpDown)()
                If tmp_nud.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    ' Setting Value throws ArgumentOutOfRangeException if the dialog's value lies
                    ' outside the target control's Minimum and Maximum.
                    tmp_nud.Value = NUD_A_Can_MessEditing_Time.Value
                End If
            Next
            For Each tmp_cbx_lop In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of CheckBox)()
                If tmp_cbx_lop.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_cbx_lop.Checked = CBX_A_Can_MessEditing_Active.CheckState
                End If
            Next
        Else
            ' The transmit side uses separate panels for length, frequency and repeat time. It
            ' also copies the frequency and delay settings, which the receive side does not.
            For Each tmp_cbx_Lop1 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.OfType(Of ComboBox)()
                If tmp_cbx_Lop1.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_cbx_Lop1.SelectedIndex = CMB_A_Can_MessEditing_Can.SelectedIndex
                End If
            Next
            For Each tmp_txb_Lop1 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of TextBox)()
                If tmp_txb_Lop1.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_txb_Lop1.Text = TXB_A_Can_MessEditing_ID.Text
                End If
            Next
            For Each tmp_cbx_Lop2 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1.Controls.OfType(Of CheckBox)()
                If tmp_cbx_Lop2.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_cbx_Lop2.Checked = CBX_A_Can_MessEditing_Extended.CheckState
                End If
            Next

            For Each Cbx_tmp1 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.OfType(Of ComboBox)()
                If Cbx_tmp1.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    Cbx_tmp1.SelectedIndex = CMB_A_Can_MessEditing_Length.SelectedIndex
                End If
            Next
            For Each Cbx_tmp2 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.OfType(Of ComboBox)()
                If Cbx_tmp2.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    Cbx_tmp2.SelectedIndex = CMB_A_Can_MessEditing_Freq.SelectedIndex
                End If
            Next
            ' The repeat-time panel holds both a CheckBox and a NumericUpDown for each row. OfType
            ' picks the delay flag here and the time value in the next loop.
            For Each Cbx_tmp3 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of CheckBox)()
                If Cbx_tmp3.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    Cbx_tmp3.Checked = CBX_A_Can_MessEditing_Delay.CheckState
                End If
            Next
            For Each tmp_nud_Lop In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1.Controls.OfType(Of NumericUpDown)()
                If tmp_nud_Lop.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_nud_Lop.Value = NUD_A_Can_MessEditing_Time.Value
                End If
            Next
            For Each tmp_cbx_Lop3 In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Page1.Controls.OfType(Of CheckBox)()
                If tmp_cbx_Lop3.TabIndex = CMB_A_Can_MemMessSelect.SelectedIndex Then
                    tmp_cbx_Lop3.Checked = CBX_A_Can_MessEditing_Active.CheckState
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes none of the settings and only performs the IDTrapStop step that CanOk also starts
    ''' with.
    ''' </summary>
    Public Sub CanCancel()
        IDTrapStop()
    End Sub

    Public Sub CanClosed()
        Const Memory_Mess As Integer = 40
        Dim timer As Integer = 0

        ' Both timers are disabled first, so no further Tick events run while the state below is
        ' reset.
        TMR_Main.Enabled = False
        TMR_Simulator.Enabled = False

        ' Sets the first two Simulator entries to 100 and 0 and raises simulatorSend before the
        ' monitor reset.
        Simulator(0) = 100
        Simulator(1) = 0

        simulatorSend = True
        ' Passes the constant 40 together with a timer count of 0.
        Can_ResetMessageMonitor(Memory_Mess, timer)
    End Sub

End Class
