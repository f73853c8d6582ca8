' Moves a data-conversion table between the form's NumericUpDown controls and an array through
' FUN.ObjectProcess while building a text summary, sizes the conversion panels and window for the
' selected data type, and rescales table values when their decimal precision changes.
' ReadWriteTable walks the rows and calls ReadWriteTableOut for each, so a row's In and Out values
' are processed one after the other with one shared ByRef offset. A timer runs the simulator as a
' small state machine. It shares the simulatorSend, simulatorRepeatSend, simulatorSendProcess and
' simulationRepeat fields with SimulatorAction and SimulatorTransmitReset, which only raise a
' request that later ticks carry out.
Partial Public Class DLG_InputOutput
    Inherits Form


    ''' <summary>
    ''' myWay is passed unchanged to FUN.ObjectProcess, and myText gathers a summary such as ", In1:
    ''' 1.25 [V], Out1: 3.0 [unit]" for each row. Rows are matched to controls by TabIndex 1 to
    ''' myNum, so a control's TabIndex decides which row it belongs to. A myNum of 0, or a pin type
    ''' text matching none of the four cases, changes neither the array nor the text.
    ''' </summary>
    Public Sub ReadWriteTable(ByVal myWay As String, ByVal myInputPinTypeText As String, ByRef myArray As Array, ByRef myOffset As Integer, ByVal myNum As Byte, ByRef myText As String)
        Dim i As Integer

        Dim part_DataConversion_Table_In As NumericUpDown
        Dim myDataType As String = Nothing

        ' In Visual Basic a string compared with Nothing is compared with the empty string, so an
        ' empty myText also skips the lookup; myDataType then stays Nothing and each row ends with
        ' " []".
        If myText <> Nothing Then
            ' The element two places before myOffset is read, multiplied by 4 and added to
            ' myOffset to index the element whose SiUnit text is used. For example, with myOffset
            ' 20 and a value of 3 at index 18, the unit comes from index 32.
            myDataType = INI.SiUnit(myArray(myOffset + myArray(myOffset + 10 - 12) * 4))
        End If

        ' The four pin types differ only in the decimal places given to ObjectProcess and the unit
        ' label; In values are always processed as "UInt16".
        Select Case myInputPinTypeText
            Case INI.InputPinTypeText(1)
                For i = 1 To myNum
                    ' Linear search for the In control whose TabIndex equals the row number; if
                    ' none matches, no In value is processed for that row, but the Out call below
                    ' still runs.
                    For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                        If part_DataConversion_Table_In.TabIndex = i Then
                            FUN.ObjectProcess(myWay, myArray, myOffset, "UInt16", "DecPlaces_2", part_DataConversion_Table_In)
                            myText &= ", In" & i & ": " & part_DataConversion_Table_In.Value.ToString("F2") & " [V]"
                            Exit For
                        End If
                    Next
                    ' The Out value is handled before the unit is appended, so the unit label
                    ' follows the Out value, not the In value.
                    ReadWriteTableOut(myWay, myArray, myOffset, i, myText)
                    myText &= " [" & myDataType & "]"
                Next
            Case INI.InputPinTypeText(2)
                For i = 1 To myNum
                    For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                        If part_DataConversion_Table_In.TabIndex = i Then
                            FUN.ObjectProcess(myWay, myArray, myOffset, "UInt16", "DecPlaces_1", part_DataConversion_Table_In)
                            myText &= ", In" & i & ": " & part_DataConversion_Table_In.Value.ToString("F1") & " [V]"
                            Exit For
                        End If
                    Next
                    ReadWriteTableOut(myWay, myArray, myOffset, i, myText)
                    myText &= " [" & myDataType & "]"
                Next
            Case INI.InputPinTypeText(3)
                For i = 1 To myNum
                    For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                        If part_DataConversion_Table_In.TabIndex = i Then
                            FUN.ObjectProcess(myWay, myArray, myOffset, "UInt16", "DecPlaces_0", part_DataConversion_Table_In)
                            ' Frequency inputs use zero decimal places, so a value of 50 is
                            ' written as "50 [Hz]".
                            myText &= ", In" & i & ": " & part_DataConversion_Table_In.Value.ToString("F0") & " [Hz]"
                            Exit For
                        End If
                    Next
                    ReadWriteTableOut(myWay, myArray, myOffset, i, myText)
                    myText &= " [" & myDataType & "]"
                Next
            Case INI.InputPinTypeText(4)
                For i = 1 To myNum
                    For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                        If part_DataConversion_Table_In.TabIndex = i Then
                            FUN.ObjectProcess(myWay, myArray, myOffset, "UInt16", "DecPlaces_2", part_DataConversion_Table_In)
                            myText &= ", In" & i & ": " & part_DataConversion_Table_In.Value.ToString("F2") & " [%]"
                            Exit For
                        End If
                    Next
                    ReadWriteTableOut(myWay, myArray, myOffset, i, myText)
                    myText &= " [" & myDataType & "]"
                Next
        End Select
    End Sub


    ''' <summary>
    ''' Finds the Out control whose TabIndex equals myIndex and processes it as "Int16", so output
    ''' values may be negative while inputs use "UInt16". myOffset is the same ByRef variable
    ''' ReadWriteTable uses, so this call continues from wherever the In call left it.
    ''' </summary>
    Public Sub ReadWriteTableOut(ByVal myWay As String, ByRef myArray As Array, ByRef myOffset As Integer, ByRef myIndex As Integer, ByRef myText As String)
        Dim part_DataConversion_Table_Out As NumericUpDown

        For Each part_DataConversion_Table_Out In PNL_A_DataConversion_Table_Out.Controls.OfType(Of NumericUpDown)()
            If part_DataConversion_Table_Out.TabIndex = myIndex Then
                ' The decimal places come from one shared NumericUpDown for the whole Out column.
                ' A value outside 0 to 3 leaves this row's control, array and text untouched, but
                ' the loop still ends at the matching control.
                Select Case NUD_A_DataConversion_Table_DecPlaces.Value
                    Case 0
                        FUN.ObjectProcess(myWay, myArray, myOffset, "Int16", "DecPlaces_0", part_DataConversion_Table_Out)
                        myText &= ", Out" & myIndex & ": " & part_DataConversion_Table_Out.Value.ToString("F0")
                    Case 1
                        FUN.ObjectProcess(myWay, myArray, myOffset, "Int16", "DecPlaces_1", part_DataConversion_Table_Out)
                        myText &= ", Out" & myIndex & ": " & part_DataConversion_Table_Out.Value.ToString("F1")
                    Case 2
                        FUN.ObjectProcess(myWay, myArray, myOffset, "Int16", "DecPlaces_2", part_DataConversion_Table_Out)
                        myText &= ", Out" & myIndex & ": " & part_DataConversion_Table_Out.Value.ToString("F2")
                    Case 3
                        FUN.ObjectProcess(myWay, myArray, myOffset, "Int16", "DecPlaces_3", part_DataConversion_Table_Out)
                        myText &= ", Out" & myIndex & ": " & part_DataConversion_Table_Out.Value.ToString("F3")
                End Select
                Exit For
            End If
        Next
    End Sub


    ''' <summary>
    ''' Chooses between the two-value panel and the table panel from the data type index, then sets
    ''' panel, group box and form widths. Each table step adds ElementSize pixels. A SelectedIndex
    ''' of -1 matches no case and leaves the layout unchanged.
    ''' </summary>
    Public Sub DataType_View()
        Dim ElementSize As UInt16 = 61

        Select Case CMB_A_DataConversion_DataType.SelectedIndex
            Case 0, 1
                PNL_A_DataConversion_UnsigSig.Visible = True
                PNL_A_DataConversion_Table.Visible = False
                Select Case CMB_A_SourceTarget.SelectedItem
                    Case INI.InputOutputSourceTargetText_Bit0
                        GBX_A_DataConversion.Width = GBX_A_Pin_Setting.Width
                        Width = windowWidthPin
                    Case INI.InputOutputSourceTargetText_Bit1
                        Width = windowWidthCan
                End Select
            Case 2, 3, 4
                PNL_A_DataConversion_Table.Visible = True
                PNL_A_DataConversion_UnsigSig.Visible = False
                ' The table panel grows 61 pixels per index step plus a 3-pixel margin; for
                ' example, index 3 gives 61 * 3 + 3 = 186.
                PNL_A_DataConversion_Table.Width = ElementSize * CMB_A_DataConversion_DataType.SelectedIndex + 3
                Select Case CMB_A_SourceTarget.SelectedItem
                    Case INI.InputOutputSourceTargetText_Bit0
                        GBX_A_DataConversion.Width = GBX_A_Pin_Setting.Width
                        Width = windowWidthPin
                    Case INI.InputOutputSourceTargetText_Bit1
                        Width = windowWidthCan
                End Select
            Case 5 To 16
                PNL_A_DataConversion_Table.Visible = True
                PNL_A_DataConversion_UnsigSig.Visible = False
                PNL_A_DataConversion_Table.Width = ElementSize * CMB_A_DataConversion_DataType.SelectedIndex + 3
                Select Case CMB_A_SourceTarget.SelectedItem
                    Case INI.InputOutputSourceTargetText_Bit0
                        ' From index 5 up, the group box and pin window also widen by 61 pixels
                        ' for each step above 4; for example, index 7 adds 183 pixels. CAN windows
                        ' keep windowWidthCan at every index.
                        GBX_A_DataConversion.Width = GBX_A_Pin_Setting.Width + ElementSize * (CMB_A_DataConversion_DataType.SelectedIndex - 4)
                        Width = windowWidthPin + ElementSize * (CMB_A_DataConversion_DataType.SelectedIndex - 4)
                    Case INI.InputOutputSourceTargetText_Bit1
                        Width = windowWidthCan
                End Select
        End Select
    End Sub


    ''' <summary>
    ''' Changes the DecimalPlaces of every In and Out table control while keeping the digits the
    ''' user sees, moving only the decimal point. A value shown as 250 with 0 places becomes 2.50
    ''' with 2 places. In precision follows the pin type text; Out precision follows
    ''' NUD_A_DataConversion_Table_DecPlaces.
    ''' </summary>
    Public Sub DataType_DecimalPlaces(ByVal myText As String)
        Dim operand_double As Double

        Dim part_DataConversion_Table_In As NumericUpDown
        Dim part_DataConversion_Table_Out As NumericUpDown
        Dim myDataConversionTableInDecimal As Integer

        Select Case myText
            Case INI.InputPinTypeText(1)

                For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                    operand_double = CDbl(part_DataConversion_Table_In.Value)
                    ' The current precision is taken from the In01 control. When it already equals
                    ' the target, no case matches and the value is written back unchanged.
                    Select Case NUD_A_DataConversion_Table_In01.DecimalPlaces
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_In.Value / 100)
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_In.Value / 10)
                    End Select
                    part_DataConversion_Table_In.DecimalPlaces = 2
                    ' NumericUpDown rejects a Value outside its Minimum and Maximum with an
                    ' ArgumentOutOfRangeException, so the rescaled value must fit the control's
                    ' range.
                    part_DataConversion_Table_In.Value = CDec(operand_double)
                Next
            Case INI.InputPinTypeText(2)

                For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                    operand_double = CDbl(part_DataConversion_Table_In.Value)
                    Select Case NUD_A_DataConversion_Table_In01.DecimalPlaces
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_In.Value / 10)
                        Case 2
                            operand_double = CDbl(part_DataConversion_Table_In.Value * 10)
                    End Select
                    part_DataConversion_Table_In.DecimalPlaces = 1
                    part_DataConversion_Table_In.Value = CDec(operand_double)
                Next
            Case INI.InputPinTypeText(3)

                For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                    operand_double = CDbl(part_DataConversion_Table_In.Value)
                    Select Case NUD_A_DataConversion_Table_In01.DecimalPlaces
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_In.Value * 10)
                        Case 2
                            operand_double = CDbl(part_DataConversion_Table_In.Value * 100)
                    End Select
                    part_DataConversion_Table_In.DecimalPlaces = 0
                    part_DataConversion_Table_In.Value = CDec(operand_double)
                Next
            Case INI.InputPinTypeText(4)

                For Each part_DataConversion_Table_In In PNL_A_DataConversion_Table.Controls.OfType(Of NumericUpDown)()
                    operand_double = CDbl(part_DataConversion_Table_In.Value)
                    Select Case NUD_A_DataConversion_Table_In01.DecimalPlaces
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_In.Value / 100)
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_In.Value / 10)
                    End Select
                    part_DataConversion_Table_In.DecimalPlaces = 2
                    part_DataConversion_Table_In.Value = CDec(operand_double)
                Next
        End Select

        ' The old Out precision is read once before the loop, so every Out control is converted
        ' from the same starting precision even though the loop changes DecimalPlaces on them.
        myDataConversionTableInDecimal = NUD_A_DataConversion_Table_Out01.DecimalPlaces

        For Each part_DataConversion_Table_Out In PNL_A_DataConversion_Table_Out.Controls.OfType(Of NumericUpDown)()
            ' The outer case is the new precision and the inner case the old one; each step
            ' between them is a factor of 10. For example, going from 1 to 3 places divides 1.5 by
            ' 100, giving 0.015. When old and new are equal, neither DecimalPlaces nor Value is
            ' touched.
            Select Case NUD_A_DataConversion_Table_DecPlaces.Value
                Case 0
                    Select Case myDataConversionTableInDecimal
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 2
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 100)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 3
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 1000)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                    End Select
                Case 1
                    Select Case myDataConversionTableInDecimal
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 2
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 3
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 100)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                    End Select
                Case 2
                    Select Case myDataConversionTableInDecimal
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 100)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 3
                            operand_double = CDbl(part_DataConversion_Table_Out.Value * 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                    End Select
                Case 3
                    Select Case myDataConversionTableInDecimal
                        Case 0
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 1000)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 1
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 100)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                        Case 2
                            operand_double = CDbl(part_DataConversion_Table_Out.Value / 10)
                            part_DataConversion_Table_Out.DecimalPlaces = CInt(NUD_A_DataConversion_Table_DecPlaces.Value)
                            part_DataConversion_Table_Out.Value = CDec(operand_double)
                    End Select
            End Select
        Next
    End Sub


    ' ***************************************
    ' Name: TMR_Simulator_Tick
    ' ***************************************

    Private Sub TMR_Simulator_Tick(sender As Object, e As EventArgs) Handles TMR_Simulator.Tick
        ' Each send is a pair of ticks: frame 100 through APL_CAN, then frame 101. After a
        ' requested pair, one repeat pair follows after a pause. Nothing is sent until the startup
        ' delay below has set simulatorEnable.
        If (simulatorSend Or simulatorRepeatSend) AndAlso simulatorEnable Then
            If simulatorSend Then
                simulationRepeat = 0
                ' A new request made while a repeat is pending cancels that repeat and restarts
                ' the sequence at frame 100. A request made between 100 and 101 of a pair that is
                ' running does not restart it.
                If Me.simulatorRepeatSend Then
                    simulatorRepeatSend = False
                    simulatorSendProcess = 0
                End If

                If simulatorSendProcess = 0 Then
                    APL_CAN.SimulatorFillSend_100()
                    simulatorSendProcess = 1

                ElseIf simulatorSendProcess = 1 Then
                    SimulatorFillSend_101()
                    simulatorSendProcess = 0
                    ' Clearing the request and arming the repeat makes the following ticks take
                    ' the repeat branch, with simulationRepeat already reset to 0.
                    simulatorSend = False
                    simulatorRepeatSend = True

                End If
            Else
                ' Trace: the repeat pair starts on the fifth tick of this branch, sending 100, and
                ' sends 101 on the sixth, then clears simulatorRepeatSend so the cycle stops.
                simulationRepeat += CByte(1)
                If simulationRepeat >= 5 Then
                    ' Clamping at 5 keeps the counter from climbing further while the second frame
                    ' of the repeat is still pending.
                    simulationRepeat = 5
                    If simulatorSendProcess = 0 Then
                        APL_CAN.SimulatorFillSend_100()
                        simulatorSendProcess = 1

                    ElseIf simulatorSendProcess = 1 Then
                        SimulatorFillSend_101()
                        simulatorSendProcess = 0
                        simulatorRepeatSend = False

                    End If
                End If
            End If
        End If

        ' Startup sequence counted in ticks. The simulator is enabled on tick 5 and its first
        ' frame goes out on tick 6, because the send check above has already run on tick 5.
        ' TMR_Main is enabled on tick 9.
        simulatorEnableDelay += CByte(1)
        If simulatorEnableDelay = 5 Then
            ' Bumping straight to 6 means the value 5 is never seen again, so enabling runs only
            ' once. The automatic first send is requested only if the simulator was not already
            ' enabled.
            simulatorEnableDelay += CByte(1)
            If Not simulatorEnable Then
                simulatorEnable = True
                simulatorSend = True
            End If
        ElseIf simulatorEnableDelay = 10 Then
            ' Bumping from 10 to 11 makes the TMR_Main branch run only once.
            simulatorEnableDelay += CByte(1)
            TMR_Main.Enabled = True
        ElseIf simulatorEnableDelay > 10 Then
            ' The increment and decrement cancel out, so the counter stays at 11 from here on and
            ' cannot grow without bound.
            simulatorEnableDelay -= CByte(1)
        End If
    End Sub
    ''' <summary>
    ''' Only raises the request flag; the tick handler sends the 100/101 pair on the next enabled
    ''' ticks and cancels any pending repeat.
    ''' </summary>
    Private Sub SimulatorAction(ByVal sender As Object, ByVal e As EventArgs)
        simulatorSend = True
    End Sub
    ''' <summary>
    ''' Raises the same send request as SimulatorAction and also sets simulatorResetTransmit, which
    ''' nothing in the code shown here reads.
    ''' </summary>
    Private Sub SimulatorTransmitReset(ByVal sender As Object, ByVal e As EventArgs)
        simulatorSend = True
        simulatorResetTransmit = True
    End Sub

End Class
