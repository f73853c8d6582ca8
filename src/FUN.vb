''' <summary>
''' Shared helpers that move fields between byte arrays (ECU pages, maps, CAN messages, input and
''' output records) and controls or variables. Numbers of more than one byte are little-endian,
''' low byte first, as BitConverter and the converters in APL_COM use them.
''' </summary>
Module FUN

    ''' <summary>
    ''' Moves one field between myArray at myIndex and myObject. myWay "Write" takes the value of
    ''' myObject into the array; any other way ("Read") puts the array's value into myObject.
    ''' Fields of whole bytes move myIndex past them. "State" and "Checked" (CheckBox and
    ''' RadioButton, format "bit_0" to "bit_7") share a byte and leave myIndex where it is; the
    ''' caller steps past that byte. "LowNibbleIndex" and "Low3bitIndex" keep the flag bits above
    ''' them and then step past the byte. Numbers are scaled by 10^N for a format "DecPlaces_N".
    ''' </summary>
    ''' <remarks>
    ''' Kinds and their targets: "Index" ComboBox.SelectedIndex; "IndexFreq" the Hz of the selected
    ''' item ("100Hz" stores 100); "Byte"/"UInt08", "16bitValue"/"UInt16", "Int16",
    ''' "24bitValue"/"UInt24", "Int24" a NumericUpDown, a scroll bar or a number variable;
    ''' "32bitHex" a TextBox with a hex CAN ID in four bytes; "Char" a TextBox's text in the number
    ''' of bytes given as format, padded with zeros; "Array" the whole Byte array given as target.
    ''' On Read, numbers are held inside a control's Minimum..Maximum, and a stored combo index
    ''' that matches no item leaves the selection as it is.
    ''' </remarks>
    Public Sub ObjectProcess(ByVal myWay As String, ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myType As String, ByVal myFormat As String, ByRef myObject As Object)
        Dim write As Boolean = (myWay = "Write")
        Dim size As Integer = 0
        Dim signed As Boolean = False

        Select Case myType
            Case "State", "Checked"
                Dim mask As Integer = 1 << FormatDigits(myFormat)
                If write Then
                    If myObject.Checked Then
                        myArray(myIndex) = myArray(myIndex) Or mask
                    Else
                        myArray(myIndex) = myArray(myIndex) And Not mask
                    End If
                Else
                    myObject.Checked = (myArray(myIndex) And mask) <> 0
                End If
                Exit Sub

            Case "Index", "LowNibbleIndex", "Low3bitIndex", "IndexFreq"
                Dim box As ComboBox = myObject
                Dim mask As Integer = &HFF
                If myType = "LowNibbleIndex" Then mask = &HF
                If myType = "Low3bitIndex" Then mask = &H7
                If write Then
                    Dim value As Integer = box.SelectedIndex
                    If myType = "IndexFreq" Then value = Val(CStr(box.SelectedItem))
                    myArray(myIndex) = (myArray(myIndex) And (&HFF Xor mask)) Or (value And mask)
                Else
                    Dim value As Integer = myArray(myIndex) And mask
                    If myType = "IndexFreq" Then
                        Dim stored As Integer = value
                        value = -1
                        For i As Integer = 0 To box.Items.Count - 1
                            If Val(CStr(box.Items(i))) = stored Then value = i
                        Next
                    End If
                    If value >= 0 And value < box.Items.Count Then box.SelectedIndex = value
                End If
                myIndex += 1
                Exit Sub

            Case "32bitHex"
                If write Then
                    PutBytes(myArray, myIndex, 4, CLng(Val("&H" & Trim(myObject.Text))))
                Else
                    myObject.Text = Hex(GetBytes(myArray, myIndex, 4, False))
                End If
                myIndex += 4
                Exit Sub

            Case "Char"
                Dim count As Integer = CInt(myFormat)
                If write Then
                    Dim text As String = myObject.Text
                    For i As Integer = 0 To count - 1
                        If i < text.Length Then myArray(myIndex + i) = Asc(text(i)) And &HFF Else myArray(myIndex + i) = 0
                    Next
                Else
                    Dim text As String = Nothing
                    ReadCharToText(myArray, myIndex, count, text)
                    myObject.Text = text
                End If
                myIndex += count
                Exit Sub

            Case "Array"
                Dim data As Byte() = myObject
                If write Then
                    Array.Copy(data, 0, myArray, myIndex, data.Length)
                Else
                    Array.Copy(myArray, myIndex, data, 0, data.Length)
                End If
                myIndex += data.Length
                Exit Sub

            Case "Byte", "UInt08"
                size = 1
            Case "16bitValue", "UInt16"
                size = 2
            Case "Int16"
                size = 2 : signed = True
            Case "24bitValue", "UInt24"
                size = 3
            Case "Int24"
                size = 3 : signed = True
            Case Else
                Throw New ArgumentException("Unknown ObjectProcess type: " & myType)
        End Select

        ' Number kinds: the target is a NumericUpDown, a scroll bar or a plain variable.
        Dim scale As Decimal = CDec(10 ^ FormatDigits(myFormat))
        Dim isControl As Boolean = TypeOf myObject Is NumericUpDown Or TypeOf myObject Is ScrollBar
        If write Then
            Dim value As Decimal = If(isControl, CDec(myObject.Value), CDec(myObject))
            PutBytes(myArray, myIndex, size, CLng(Math.Round(value * scale)))
        Else
            Dim value As Decimal = GetBytes(myArray, myIndex, size, signed) / scale
            If isControl Then MinMaxValue(myObject, value) Else myObject = value
        End If
        myIndex += size
    End Sub

    ''' <summary>
    ''' Reads one byte at myIndex into myValue and steps myIndex past it.
    ''' </summary>
    Public Sub Read_Byte(ByVal myArray As Byte(), ByRef myIndex As Integer, ByRef myValue As Byte)
        myValue = myArray(myIndex)
        myIndex += 1
    End Sub

    ''' <summary>
    ''' Reads an unsigned 16-bit number, divided by 10^N for "DecPlaces_N", and steps myIndex by 2.
    ''' </summary>
    Public Sub Read_16bit(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myFormat As String, ByRef myValue As Double)
        myValue = ReadScaled(myArray, myIndex, 2, False, myFormat)
    End Sub

    ''' <summary>
    ''' Reads a signed 16-bit number, divided by 10^N for "DecPlaces_N", and steps myIndex by 2.
    ''' </summary>
    Public Sub Read_Int16bit(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myFormat As String, ByRef myValue As Double)
        myValue = ReadScaled(myArray, myIndex, 2, True, myFormat)
    End Sub

    ''' <summary>
    ''' Reads an unsigned 24-bit number, divided by 10^N for "DecPlaces_N", and steps myIndex by 3.
    ''' </summary>
    Public Sub Read_24bit(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myFormat As String, ByRef myValue As Double)
        myValue = ReadScaled(myArray, myIndex, 3, False, myFormat)
    End Sub

    ''' <summary>
    ''' Reads a signed 24-bit number, divided by 10^N for "DecPlaces_N", and steps myIndex by 3.
    ''' </summary>
    Public Sub Read_Int24bit(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myFormat As String, ByRef myValue As Double)
        myValue = ReadScaled(myArray, myIndex, 3, True, myFormat)
    End Sub

    ''' <summary>
    ''' Reads an unsigned 32-bit number, divided by 10^N for "DecPlaces_N", and steps myIndex by 4.
    ''' </summary>
    Public Sub Read_32bit(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal myFormat As String, ByRef myValue As Double)
        myValue = ReadScaled(myArray, myIndex, 4, False, myFormat)
    End Sub

    ''' <summary>
    ''' Sets myValue to bit myBit (0 to 7) of myByte.
    ''' </summary>
    Public Sub Read_Bit_From_Byte(ByVal myByte As Byte, ByVal myBit As Integer, ByRef myValue As Boolean)
        myValue = (myByte And (1 << myBit)) <> 0
    End Sub

    ''' <summary>
    ''' Sets myValue to bit number myIndex of myArray, counted across the array: bit myIndex Mod 8
    ''' of byte myIndex \ 8. For example 432 is bit 0 of byte 54.
    ''' </summary>
    Public Sub Read_Bit_From_Array(ByVal myArray As Byte(), ByVal myIndex As Integer, ByRef myValue As Boolean)
        Read_Bit_From_Byte(myArray(myIndex \ 8), myIndex Mod 8, myValue)
    End Sub

    ''' <summary>
    ''' Sets (myValue True) or clears bit myBit (0 to 7) of myByte, leaving the other bits.
    ''' A CheckState passed as myValue counts as True unless Unchecked.
    ''' </summary>
    Public Sub Wtite_Bit_To_Byte(ByRef myByte As Byte, ByVal myBit As Integer, ByVal myValue As Boolean)
        If myValue Then myByte = myByte Or (1 << myBit) Else myByte = myByte And Not (1 << myBit)
    End Sub

    ''' <summary>
    ''' Builds myText from myLength bytes starting at myStart, one character per byte, ending at the
    ''' first zero byte (names are padded with zeros).
    ''' </summary>
    Public Sub ReadCharToText(ByVal myArray As Byte(), ByVal myStart As Integer, ByVal myLength As Integer, ByRef myText As String)
        myText = ""
        For i As Integer = myStart To myStart + myLength - 1
            If myArray(i) = 0 Then Exit For
            myText &= Chr(myArray(i))
        Next
    End Sub

    ''' <summary>
    ''' Stores a signed value from -128 to 127 in myByte as two's complement, e.g. -1 gives &amp;HFF.
    ''' </summary>
    Public Sub ConvertInt8ToByte(ByRef myByte As Byte, ByVal myValue As Integer)
        myByte = CByte(myValue And &HFF)
    End Sub

    ''' <summary>
    ''' Copies myList into myTemp and sorts rows 0 to myTotal - 1 of myTemp by column myColumn,
    ''' ascending when myAscending is True and descending when False. Whole rows (columns 0 to
    ''' myColumns) move together and rows with equal keys keep their order. myList is not changed.
    ''' </summary>
    Public Sub SortArray(ByVal myList As Integer(,), ByVal myTemp As Integer(,), ByVal myColumns As Integer, ByVal myColumn As Integer, ByVal myTotal As Integer, ByVal myAscending As Boolean)
        Array.Copy(myList, myTemp, myList.Length)
        For i As Integer = 1 To myTotal - 1
            Dim j As Integer = i
            Do While j > 0 AndAlso If(myAscending, myTemp(j, myColumn) < myTemp(j - 1, myColumn), myTemp(j, myColumn) > myTemp(j - 1, myColumn))
                For c As Integer = 0 To myColumns
                    Dim swap As Integer = myTemp(j, c)
                    myTemp(j, c) = myTemp(j - 1, c)
                    myTemp(j - 1, c) = swap
                Next
                j -= 1
            Loop
        Next
    End Sub

    ''' <summary>
    ''' Puts myValue into a NumericUpDown or scroll bar, held inside its Minimum..Maximum.
    ''' </summary>
    Public Sub MinMaxValue(ByVal myControl As Object, ByVal myValue As Decimal)
        myControl.Value = Math.Min(Math.Max(myValue, CDec(myControl.Minimum)), CDec(myControl.Maximum))
    End Sub

    ''' <summary>
    ''' Places myForm at the saved position myX, myY. With no saved position (0, 0), or when the
    ''' saved top-left corner is on no screen, the form is centred on the primary screen instead.
    ''' </summary>
    Public Sub MoveFormToLastOrCenter(ByVal myForm As Form, ByVal myX As Integer, ByVal myY As Integer)
        Dim saved As New Point(myX, myY)
        myForm.StartPosition = FormStartPosition.Manual
        If (myX <> 0 Or myY <> 0) AndAlso Screen.AllScreens.Any(Function(s) s.WorkingArea.Contains(saved)) Then
            myForm.Location = saved
        Else
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            myForm.Location = New Point(area.Left + (area.Width - myForm.Width) \ 2, area.Top + (area.Height - myForm.Height) \ 2)
        End If
    End Sub

    ''' <summary>
    ''' The number after the last "_" of a format ("bit_7" gives 7, "DecPlaces_2" gives 2), or 0
    ''' for "-".
    ''' </summary>
    Private Function FormatDigits(ByVal myFormat As String) As Integer
        Return CInt(Val(Mid(myFormat, InStrRev(myFormat, "_") + 1)))
    End Function

    ''' <summary>
    ''' Stores the low mySize bytes of myValue at myIndex, low byte first. Negative values give
    ''' their two's complement.
    ''' </summary>
    Private Sub PutBytes(ByVal myArray As Byte(), ByVal myIndex As Integer, ByVal mySize As Integer, ByVal myValue As Long)
        For i As Integer = 0 To mySize - 1
            myArray(myIndex + i) = CByte((myValue >> (8 * i)) And &HFF)
        Next
    End Sub

    ''' <summary>
    ''' Reads mySize bytes at myIndex, low byte first, as an unsigned or two's complement number.
    ''' </summary>
    Private Function GetBytes(ByVal myArray As Byte(), ByVal myIndex As Integer, ByVal mySize As Integer, ByVal mySigned As Boolean) As Long
        Dim value As Long = 0
        For i As Integer = mySize - 1 To 0 Step -1
            value = (value << 8) Or myArray(myIndex + i)
        Next
        If mySigned AndAlso value >= (1L << (8 * mySize - 1)) Then value -= 1L << (8 * mySize)
        Return value
    End Function

    ''' <summary>
    ''' Reads a number for the Read_ helpers, divides it by 10^N for "DecPlaces_N" and steps
    ''' myIndex past it.
    ''' </summary>
    Private Function ReadScaled(ByVal myArray As Byte(), ByRef myIndex As Integer, ByVal mySize As Integer, ByVal mySigned As Boolean, ByVal myFormat As String) As Double
        ReadScaled = GetBytes(myArray, myIndex, mySize, mySigned) / 10 ^ FormatDigits(myFormat)
        myIndex += mySize
    End Function

End Module
