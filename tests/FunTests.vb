''' <summary>
''' Round trips through FUN.ObjectProcess on real controls, and the other FUN helpers.
''' </summary>
Public Class FunTests

    ''' <summary>
    ''' Writes with myWrite, checks the bytes, clears the controls with myClear, reads back and
    ''' writes again, which must give the same bytes.
    ''' </summary>
    Private Shared Sub RoundTrip(ByVal myExpected As Byte(), ByVal myWrite As Action(Of String, Byte()), ByVal myClear As Action)
        ' The first write fills a zeroed buffer sized to the expected bytes. After the controls
        ' are cleared, the same buffer is the source for the read, so the read has to restore
        ' every control from those bytes alone.
        Dim first(myExpected.Length - 1) As Byte
        myWrite("Write", first)
        Assert.Equal(myExpected, first)
        myClear()
        myWrite("Read", first)
        ' A fresh zeroed buffer for the second write means that any value the read failed to
        ' restore shows up as a byte mismatch instead of being carried over from the first pass.
        Dim second(myExpected.Length - 1) As Byte
        myWrite("Write", second)
        Assert.Equal(myExpected, second)
    End Sub

    <Fact>
    Public Sub BitsAndLowIndexShareOneByte()
        Dim active As New CheckBox With {.Checked = True}
        Dim ext As New CheckBox With {.Checked = False}
        Dim high As New RadioButton With {.Checked = True}
        Dim length As New ComboBox
        Dim pulling As New ComboBox
        For i As Integer = 0 To 15 : length.Items.Add(i) : pulling.Items.Add(i) : Next
        length.SelectedIndex = 9
        pulling.SelectedIndex = 5
        Dim last As Integer
        ' Expected bytes traced: the first byte is bit 7 from active (0x80), bit 4 clear from ext,
        ' and index 9 in the low nibble, giving 0x89. The second byte is bit 7 from high (0x80)
        ' with index 5 in the low three bits, giving 0x85.
        RoundTrip({&H89, &H85},
                  Sub(way, arr)
                      Dim index As Integer = 0
                      ' The bit entries write into the current byte and leave index where it is.
                      ' Only the two index entries move on, which is why five calls end with last
                      ' at 2.
                      FUN.ObjectProcess(way, arr, index, "State", "bit_7", active)
                      FUN.ObjectProcess(way, arr, index, "State", "bit_4", ext)
                      FUN.ObjectProcess(way, arr, index, "LowNibbleIndex", "-", length)
                      FUN.ObjectProcess(way, arr, index, "Checked", "bit_7", high)
                      FUN.ObjectProcess(way, arr, index, "Low3bitIndex", "-", pulling)
                      last = index
                  End Sub,
                  Sub()
                      ' Each control is set to the opposite of its starting state, so a read that
                      ' skipped any of them would fail the assertions below.
                      active.Checked = False : ext.Checked = True : high.Checked = False
                      length.SelectedIndex = 0 : pulling.SelectedIndex = 0
                  End Sub)
        Assert.Equal(2, last)
        Assert.True(active.Checked)
        Assert.False(ext.Checked)
        Assert.Equal(9, length.SelectedIndex)
    End Sub

    <Fact>
    Public Sub IndexAndFrequencyComboBoxes()
        Dim freq As New ComboBox
        freq.Items.AddRange(New Object() {"100Hz", "50Hz", "25Hz", "20Hz", "10Hz", "5Hz", "2Hz", "1Hz"})
        freq.SelectedIndex = 2
        Dim speed As New ComboBox
        speed.Items.AddRange(New Object() {"125k", "250k", "500k"})
        speed.SelectedIndex = 1
        ' IndexFreq stores the number in the selected text (25 for "25Hz"), not the position 2.
        ' Index stores the selected position itself (1 for "250k").
        RoundTrip({25, 1},
                  Sub(way, arr)
                      Dim index As Integer = 0
                      FUN.ObjectProcess(way, arr, index, "IndexFreq", "-", freq)
                      FUN.ObjectProcess(way, arr, index, "Index", "-", speed)
                  End Sub,
                  Sub()
                      freq.SelectedIndex = 0 : speed.SelectedIndex = 0
                  End Sub)
        ' A stored value that matches no item leaves the selection as it is.
        FUN.ObjectProcess("Read", New Byte() {7, 9}, 0, "IndexFreq", "-", freq)
        ' The literals 0 and 1 are passed where a variable index goes, so nothing receives the
        ' advanced index. Value 9 is past the three speed items, and 7 matches no frequency item.
        FUN.ObjectProcess("Read", New Byte() {7, 9}, 1, "Index", "-", speed)
        Assert.Equal("25Hz", freq.SelectedItem)
        Assert.Equal(1, speed.SelectedIndex)
    End Sub

    <Theory>
    <InlineData("UInt08", "DecPlaces_2", 2, 1.23, "7B")>
    <InlineData("UInt16", "DecPlaces_1", 1, 6553.5, "FF-FF")>
    <InlineData("Int16", "DecPlaces_3", 3, -1.5, "24-FA")>
    <InlineData("UInt24", "DecPlaces_0", 0, 70000.0, "70-11-01")>
    <InlineData("Int24", "DecPlaces_0", 0, -1000.0, "18-FC-FF")>
    Public Sub ScaledNumbersOnNumericUpDown(ByVal myType As String, ByVal myFormat As String, ByVal myPlaces As Integer, ByVal myValue As Double, ByVal myHex As String)
        ' The limits are wide enough for every case's value, negatives included, so setting Value
        ' does not throw.
        Dim box As New NumericUpDown With {.Minimum = -100000, .Maximum = 100000, .DecimalPlaces = myPlaces, .Value = CDec(myValue)}
        ' The expected bytes are written low byte first. For example, Int16 with three places
        ' gives -1.5 as -1500, which is 0xFA24 in two's complement and so is written as 24 FA.
        ' Likewise 70000 is 0x011170, written as 70 11 01.
        Dim expected As Byte() = myHex.Split("-"c).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
        Dim last As Integer
        RoundTrip(expected,
                  Sub(way, arr)
                      Dim index As Integer = 0
                      FUN.ObjectProcess(way, arr, index, myType, myFormat, box)
                      last = index
                  End Sub,
                  Sub() box.Value = 0)
        ' The index advances by the width of the type: 1, 2 or 3 bytes.
        Assert.Equal(expected.Length, last)
        Assert.Equal(CDec(myValue), box.Value)
    End Sub

    <Fact>
    Public Sub NumbersIntoVariablesScrollBarsAndClamping()
        ' Six bytes: two for the 16-bit value, three for the 24-bit value and one for the byte.
        Dim arr(5) As Byte
        Dim index As Integer = 0
        Dim number As Integer = 40000
        Dim bar As New VScrollBar With {.Maximum = 300, .Value = 258}
        FUN.ObjectProcess("Write", arr, index, "16bitValue", "DecPlaces_0", number)
        FUN.ObjectProcess("Write", arr, index, "24bitValue", "DecPlaces_0", bar)
        ' The expression 64 - 60 is passed as the plain value 4, which becomes the last byte.
        FUN.ObjectProcess("Write", arr, index, "Byte", "-", 64 - 60)
        ' 40000 is 0x9C40, written as 40 9C, and the bar's 258 is 0x000102, written as 02 01 00.
        Assert.Equal(New Byte() {&H40, &H9C, 2, 1, 0, 4}, arr)
        index = 0
        number = 0
        ' The bar's Maximum is lowered below the stored 258 before the read, so the read has to
        ' hold the value at 100.
        bar.Maximum = 100
        FUN.ObjectProcess("Read", arr, index, "16bitValue", "DecPlaces_0", number)
        FUN.ObjectProcess("Read", arr, index, "24bitValue", "DecPlaces_0", bar)
        Assert.Equal(40000, number)
        Assert.Equal(100, bar.Value)
        ' A stored value below a NumericUpDown's Minimum is held at the Minimum.
        Dim box As New NumericUpDown With {.Minimum = 1, .Maximum = 16, .Value = 5}
        FUN.ObjectProcess("Read", New Byte() {0}, 0, "UInt08", "DecPlaces_0", box)
        Assert.Equal(1D, box.Value)
    End Sub

    <Fact>
    Public Sub HexIdCharsAndArrays()
        Dim id As New TextBox With {.Text = "1FFFFFFF"}
        Dim name As New TextBox With {.Text = "Pump"}
        Dim data As Byte() = {1, 2, 3}
        Dim last As Integer
        RoundTrip({&HFF, &HFF, &HFF, &H1F, &H50, &H75, &H6D, &H70, 0, 0, 1, 2, 3},
                  Sub(way, arr)
                      Dim index As Integer = 0
                      FUN.ObjectProcess(way, arr, index, "32bitHex", "-", id)
                      FUN.ObjectProcess(way, arr, index, "Char", "6", name)
                      FUN.ObjectProcess(way, arr, index, "Array", "EcuUserName", data)
                      last = index
                  End Sub,
                  Sub()
                      id.Text = "" : name.Text = "" : data(0) = 0 : data(1) = 0 : data(2) = 0
                  End Sub)
        Assert.Equal(13, last)
        Assert.Equal("1FFFFFFF", id.Text)
        Assert.Equal("Pump", name.Text)
        Assert.Equal(New Byte() {1, 2, 3}, data)
    End Sub

    <Fact>
    Public Sub ReadHelpersAndBits()
        ' Read in order: 34 12 is 4660, and one decimal place gives 466. FE FF as signed is -2. FF
        ' FF FF 00 is 0x00FFFFFF, which is 16777215. Together these take 2 + 2 + 4 = 8 bytes.
        Dim arr As Byte() = {&H34, &H12, &HFE, &HFF, &HFF, &HFF, &HFF, 0, &H80}
        Dim index As Integer = 0
        Dim value As Double
        FUN.Read_16bit(arr, index, "DecPlaces_1", value)
        Assert.Equal(466.0, value)
        FUN.Read_Int16bit(arr, index, "DecPlaces_0", value)
        Assert.Equal(-2.0, value)
        FUN.Read_32bit(arr, index, "DecPlaces_0", value)
        Assert.Equal(16777215.0, value)
        Assert.Equal(8, index)
        Dim flag As Boolean
        ' Bit 8 * 8 + 7 is bit 7 of byte 8, which is set in 0x80.
        FUN.Read_Bit_From_Array(arr, 8 * 8 + 7, flag)
        Assert.True(flag)
        Dim b As Byte = &H80
        ' Unchecked clears bit 7 of 0x80 and True then sets bit 1, leaving 0x02. The call accepts
        ' both a CheckState and a Boolean as the bit value.
        FUN.Wtite_Bit_To_Byte(b, 7, CheckState.Unchecked)
        FUN.Wtite_Bit_To_Byte(b, 1, True)
        Assert.Equal(CByte(2), b)
        ' -100 is stored as its two's complement byte, 256 - 100 = 156.
        FUN.ConvertInt8ToByte(b, -100)
        Assert.Equal(CByte(156), b)
    End Sub

    <Fact>
    Public Sub SortArrayBothDirections()
        Dim list(4, 3) As Integer
        Dim ids As Integer() = {30, 10, 20}
        For i As Integer = 0 To 2
            ' Column 3 holds the id plus one, so the assertions can show that each row's other
            ' columns move with its key.
            list(i, 0) = ids(i) : list(i, 3) = ids(i) + 1
        Next
        list(3, 0) = 5 ' beyond the total, so it stays in place
        Dim temp(4, 3) As Integer
        FUN.SortArray(list, temp, 3, 0, 3, True)
        Assert.Equal({10, 20, 30, 5}, {temp(0, 0), temp(1, 0), temp(2, 0), temp(3, 0)})
        Assert.Equal({11, 21, 31}, {temp(0, 3), temp(1, 3), temp(2, 3)})
        ' list still holds 30 first after both sorts, so the sorted rows go only into temp.
        FUN.SortArray(list, temp, 3, 0, 3, False)
        Assert.Equal({30, 20, 10}, {temp(0, 0), temp(1, 0), temp(2, 0)})
        Assert.Equal(30, list(0, 0))
    End Sub

    <Fact>
    Public Sub MinMaxValueHoldsBothLimits()
        Dim box As New NumericUpDown With {.Minimum = 1, .Maximum = 16}
        Dim bar As New HScrollBar With {.Minimum = 0, .Maximum = 255}
        FUN.MinMaxValue(box, 40)
        FUN.MinMaxValue(bar, -3)
        Assert.Equal(16D, box.Value)
        Assert.Equal(0, bar.Value)
        FUN.MinMaxValue(box, -1)
        FUN.MinMaxValue(bar, 300)
        Assert.Equal(1D, box.Value)
        Assert.Equal(255, bar.Value)
    End Sub

    <Fact>
    Public Sub MoveFormToLastOrCenterPlacesTheForm()
        Using form As New Form With {.Size = New Size(300, 200)}
            ' The point 120, 80 lies on screen, so the form is placed there as given. The point
            ' -5000, 9000 lies outside, so the form is centred in the primary screen's working
            ' area, using integer halves.
            FUN.MoveFormToLastOrCenter(form, 120, 80)
            Assert.Equal(New Point(120, 80), form.Location)
            FUN.MoveFormToLastOrCenter(form, -5000, 9000)
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            Assert.Equal(New Point(area.Left + (area.Width - 300) \ 2, area.Top + (area.Height - 200) \ 2), form.Location)
        End Using
    End Sub

End Class
