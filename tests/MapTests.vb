Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' The Map tab worked through the program's own handlers: a cell click goes through the cell's
''' MouseDown handler, keys through the main form's key handling, the Lock/Unlock box through its
''' Click handler with the Unlock dialog answered when it is shown. Each test starts from the
''' program's new map.
''' </summary>
Public Class MapTests

    ''' <summary>
    ''' The default FRM_main instance from My.Forms, so every test in the class works on the same
    ''' form; the constructor resets its map rather than building a new form.
    ''' </summary>
    Private ReadOnly main As FRM_main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main
    Private Shared ReadOnly unlockDialog As Unlock = Global.ECU_Control_Tool.My.MyProject.Forms.Unlock

    ' Main table, first row and first speed column, and the first byte it is kept in.
    Private Const MainCell As Integer = 19
    ''' <summary>
    ''' The AwdMap byte that the assertions compare with the value typed into MainCell: 2 *
    ''' (CountCol_main - 1) + 1 bytes past OffMap_main, so with a CountCol_main of 10 it would be
    ''' OffMap_main + 19.
    ''' </summary>
    Private Shared ReadOnly MainCellByte As Integer = DEF_AWD.OffMap_main + 2 * (DEF_AWD.CountCol_main - 1) + 1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every Fact. NewAwdMap resets
    ''' the map bytes and AWD_LoadTables then copies them into the Map tab's cells, which is why the
    ''' two calls stay in this order. DoEvents lets the tab change settle before the test acts.
    ''' </summary>
    Public Sub New()
        main.Show()
        main.TBC_Main.SelectedTab = main.TBP_Main_Map
        DEF_AWD.NewAwdMap()
        main.AWD_LoadTables()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Calls Control's protected On* method by reflection, so the control raises its event and the
    ''' program's own handlers run as they would for real input.
    ''' </summary>
    Private Shared Sub Raise(ByVal myControl As Control, ByVal myMethod As String, ByVal myArgs As EventArgs)
        GetType(Control).GetMethod(myMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(myControl, {myArgs})
    End Sub

    Private Shared Sub ClickCell(ByVal myCell As Integer, Optional ByVal myButton As MouseButtons = MouseButtons.Left)
        ' One click at (1, 1) with the given button; the right button is how a table's speed
        ' header is picked.
        Raise(DEF_AWD.T_Main(myCell), "OnMouseDown", New MouseEventArgs(myButton, 1, 1, 1, 0))
    End Sub

    Private Sub Press(ParamArray myKeys As Keys())
        For Each key As Keys In myKeys
            ' &H100 is WM_KEYDOWN; handing it to the form's PreProcessMessage sends each key
            ' through the form's key handling in the order given, as typing does.
            Dim msg As Message = Message.Create(main.Handle, &H100, New IntPtr(key), IntPtr.Zero)
            main.PreProcessMessage(msg)
        Next
    End Sub

    ''' <summary>Clicks the Lock/Unlock box and answers the dialog with OK.</summary>
    Private Sub LockClick(ByVal myPin As String, Optional ByVal mySerial As String = "")
        ' Runs on Application.Idle, which also fires while the modal Unlock dialog waits for
        ' input; the Visible check makes the handler do nothing when no dialog is up.
        Dim answer As EventHandler = Sub(s, e)
                                         If Not unlockDialog.Visible Then Exit Sub
                                         unlockDialog.TB_Unlock_EnterPin.Text = myPin
                                         unlockDialog.TB_Unlock_EnterSerial.Text = mySerial
                                         unlockDialog.OK_Button.PerformClick()
                                     End Sub
        AddHandler Application.Idle, answer
        ' If the box's Click handler opens the dialog modally, this call returns only after OK has
        ' closed it, so the Idle handler can be removed straight after.
        Raise(main.CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock, "OnClick", EventArgs.Empty)
        RemoveHandler Application.Idle, answer
    End Sub

    Private Function Locked() As Boolean
        Return Not DEF_AWD.T_Main(MainCell).Visible And main.LBL_Awd_Tbc1_Maps_MapLocked.Visible
    End Function

    <Fact>
    Public Sub CellTypedByKeysIsKeptInTheMap()
        ClickCell(MainCell)
        Press(Keys.D4, Keys.D2)
        ' 4 then 2 builds 42, and the value reaches both the cell's text and its byte in AwdMap.
        Assert.Equal("42", DEF_AWD.T_Main(MainCell).Text)
        Assert.Equal(42, DEF_AWD.AwdMap(MainCellByte))
    End Sub

    <Fact>
    Public Sub DigitsTypedInTheMapNameGoIntoTheNameNotTheTable()
        ClickCell(MainCell)
        main.TXB_Awd_Tbc1_Maps_MapUsName.Select()
        main.TXB_Awd_Tbc1_Maps_MapUsName.Text = "Track7"
        ' The name box has the focus, so the key press must not reach the table cell picked above.
        Press(Keys.D7)
        ' The name is kept as ASCII at OffArr_MUN followed by a zero byte, hence seven bytes are
        ' read for six letters.
        Assert.Equal("Track7" & ChrW(0), Text.Encoding.ASCII.GetString(DEF_AWD.AwdMap, DEF_AWD.OffArr_MUN, 7))
        Assert.Equal(0, DEF_AWD.AwdMap(MainCellByte))
        ClickCell(MainCell)
    End Sub

    <Fact>
    Public Sub LockWithPinThenOnlyThatPinUnlocks()
        LockClick("1234", "5678")
        Assert.True(Locked())
        Assert.Equal("Serial num select : 5678", main.LBL_Awd_Tbc1_Maps_SerialNumSelect.Text)
        ' Save and Program store the tables first; the PIN and serial must stay in the map.
        main.AWD_SaveTables()
        ' Little-endian three-byte values: PIN 1234 is &H04D2, stored D2 04 00, and serial 5678 is
        ' &H162E, stored 2E 16 00.
        Assert.Equal(New Byte() {&HD2, 4, 0, &H2E, &H16, 0}, DEF_AWD.AwdMap.Skip(DEF_AWD.OffArr_MPin).Take(6).ToArray())

        LockClick("4321")
        Assert.True(Locked())
        ' A wrong PIN leaves the map locked and the stored PIN unchanged.
        Assert.Equal(1234, DEF_AWD.MapPin)

        LockClick("1234")
        Assert.False(Locked())
        ' The right PIN unlocks and clears all six PIN and serial bytes.
        Assert.Equal(New Byte(5) {}, DEF_AWD.AwdMap.Skip(DEF_AWD.OffArr_MPin).Take(6).ToArray())
        Assert.Equal("Serial num select : All", main.LBL_Awd_Tbc1_Maps_SerialNumSelect.Text)
        Assert.True(main.LBL_Awd_Tbc1_Maps_Lfb_Speed.Visible And main.LBL_Awd_Tbc1_Maps_Brake_Speed.Visible)

        ' A negative serial still locks; the next call unlocks again.
        LockClick("7", "-1")
        Assert.True(Locked())
        LockClick("7")
    End Sub

    <Fact>
    Public Sub TypedValuesAreHeldWithinTheirTableLimits()
        ClickCell(MainCell)
        Press(Keys.D1, Keys.D5, Keys.D0)
        ' 1 and 5 give 15; the 0 would make 150, above the main table's 100, so the byte holds
        ' 100.
        Assert.Equal(100, DEF_AWD.AwdMap(MainCellByte))
        ' The clamp starts the number again: 7, then minus gives -7, below the table's 0.
        Press(Keys.D7, Keys.OemMinus)
        Assert.Equal(0, DEF_AWD.AwdMap(MainCellByte))

        ' Steering angle high speed, first cell: -100 to 100, stored as magnitude + 128.
        ClickCell(DEF_AWD.OffsetIndex_SAH + DEF_AWD.CountCol_SAH + 1)
        ' Traced: 5 and 0 give 50, minus gives -50, then 1 gives -501, which is held at -100 and
        ' stored as 100 + 128 = 228.
        Press(Keys.D5, Keys.D0, Keys.Subtract, Keys.D1)
        Assert.Equal(228, DEF_AWD.AwdMap(DEF_AWD.OffMap_SAH_Normal + DEF_AWD.CountCol_SAH))

        ' A speed header (right click on the brake table's first one) stops at SpeedMax.
        ClickCell(DEF_AWD.OffsetIndex_BRK + 2, MouseButtons.Right)
        Press(Keys.D1, Keys.D2, Keys.D3, Keys.D4)
        ' 1234 is above SpeedMax, so the held value is read back as a two-byte number at the start
        ' of the brake table.
        Assert.Equal(DEF_AWD.SpeedMax, BitConverter.ToUInt16(DEF_AWD.AwdMap, DEF_AWD.OffMap_BRK))
    End Sub

    <Fact>
    Public Sub PinOutsideOneTo16777215OrNotANumberChangesNothing()
        ' 16777216 is one above the largest three-byte value; like 0, an empty box and text, it
        ' leaves the map unlocked with the first PIN byte still 0.
        For Each pin As String In {"0", "16777216", "", "pin"}
            LockClick(pin)
            Assert.False(Locked())
            Assert.Equal(0, DEF_AWD.AwdMap(DEF_AWD.OffArr_MPin))
        Next
        ' 16777215 is the largest PIN that fits the three PIN bytes, and it locks.
        LockClick("16777215")
        Assert.True(Locked())
        For Each pin As String In {"0", "", "pin"}
            LockClick(pin)
            Assert.True(Locked())
        Next
        LockClick("16777215")
        Assert.False(Locked())
    End Sub

    <Fact>
    Public Sub SerialZeroOrBlankMeansAll()
        For Each serial As String In {"", "0"}
            LockClick("9", serial)
            Assert.Equal("Serial num select : All", main.LBL_Awd_Tbc1_Maps_SerialNumSelect.Text)
            Assert.Equal(0, DEF_AWD.SerialNumSelect)
            ' A map read or opened with serial 0 shows All as well.
            main.AWD_LoadTables()
            Assert.Equal("Serial num select : All", main.LBL_Awd_Tbc1_Maps_SerialNumSelect.Text)
            LockClick("9")
        Next
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramsNameVersionCopyrightCompanyAndDescription()
        Dim about As AWD_AboutBox_GTR = Global.ECU_Control_Tool.My.MyProject.Forms.AWD_AboutBox_GTR
        Dim program As Assembly = GetType(FRM_main).Assembly
        about.Show()
        ' Each label must match the assembly's metadata or INI's project strings.
        Assert.Equal(INI.ProjectName, about.LabelProductName.Text)
        Assert.Equal("Version " & program.GetName().Version.ToString(), about.LabelVersion.Text)
        Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, about.LabelCopyright.Text)
        Assert.Equal(program.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company, about.LabelCompanyName.Text)
        Assert.Equal(INI.ProjectDescription, about.TextBoxDescription.Text)
        about.OKButton.PerformClick()
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub DiagramDrawsItsLinesKeepsItsBoxesAndCancelCloses()
        Dim diagram As AWD_Diagram = Global.ECU_Control_Tool.My.MyProject.Forms.AWD_Diagram
        diagram.Show()
        Dim container As ShapeContainer = diagram.ShapeContainer1
        Dim line As LineShape = container.Shapes.OfType(Of LineShape)().First()
        Using picture As New Bitmap(container.Width, container.Height)
            container.DrawToBitmap(picture, New Rectangle(0, 0, container.Width, container.Height))
            ' A pixel at the first line's midpoint that differs from the container's background
            ' shows the line was drawn.
            Assert.NotEqual(container.BackColor.ToArgb(), picture.GetPixel((line.X1 + line.X2) \ 2, (line.Y1 + line.Y2) \ 2).ToArgb())
        End Using
        diagram.CBX_Brake_Active_Check.Checked = False
        diagram.CBX_Brake_Active_NoCheck.Checked = True
        ' The form turns the changed boxes back, so both brake options keep their state.
        Assert.True(diagram.CBX_Brake_Active_Check.Checked)
        Assert.False(diagram.CBX_Brake_Active_NoCheck.Checked)
        diagram.Cancel_Button.PerformClick()
        Assert.False(diagram.Visible)
    End Sub

End Class
