''' <summary>
''' Edits one CAN message setup through FUN.ObjectProcess against APL_COM.CanMessage: the
''' identifier, four option checkboxes, the start and stop bit of a data field, and a data
''' conversion type. Two trackbars hold the field's ends, where trackbar value v stands for stored
''' bit number 64 - v; the start byte, start bit and bit count inputs and the 64 highlighted bit
''' boxes are derived from them. Trackbar scrolls call SetMessageData, input changes call
''' SetMessDataBitSetting, and the NotValueChange flag stops each direction from re-triggering the
''' other. Load clears that flag only after it has set every control; OK validates the ID and writes
''' values back in the order Load reads them.
''' </summary>
Public Class Dialog_CanMessageSetup

    ''' <summary>
    ''' Holds the 64 bit boxes in creation order; Collection is 1-based, so item i is the box
    ''' BitsSetColour compares with trackbar value i.
    ''' </summary>
    Dim Coll_Bits As New Collection
    ''' <summary>
    ''' Starts True so the input handlers ignore the value changes Load makes; SetMessageData also
    ''' sets it True while it writes the inputs.
    ''' </summary>
    Dim NotValueChange As Boolean = True

    Private Sub Dialog_CanMessageSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim n As Byte

        Dim Temp_B As Byte

        Dim IDstring As String

        Dim Search As Integer
        Dim SearchTop As Integer
        Dim Temp_i As Integer
        Dim Temp_j As Integer
        Dim Temp_k As Integer
        Dim Temp_f As Integer
        Dim Cmd As String
        Dim Data_I As Integer

        Dim FirstID As Boolean = False

        Dim Width As Integer = 20
        Dim Height As Integer = 26
        Dim Top As Integer = 26

        ' Temp_i names the boxes 1 to 64, Temp_f is the running x position and Temp_k the fixed y
        ' position.
        Temp_i = 1
        Temp_j = 3
        Temp_k = 26
        Temp_f = 0
        Cmd = "Read"
        Data_I = 0

        Dim DEF_AWD_Index As Integer
        Temp_f = Temp_j
        ' Builds 64 boxes in eight groups, each group labelled 7 down to 0; Temp_f is never reset,
        ' so all sit in one row, each 19 pixels (Width - 1) right of the last, with borders
        ' overlapping by one pixel.
        For SearchTop = 0 To 7

            For Search = 0 To 7
                With DEF_AWD.textbox
                    .Name = Temp_i
                    .Size = New System.Drawing.Size(Width, Height)
                    .Location = New System.Drawing.Point(Temp_f, Temp_k)
                    .Cursor = Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = 1
                    .TabStop = False
                    .BackColor = Color.White
                    .Text = 7 - Search
                    .Enabled = False
                End With
                PNL_CanMessSet_bits.Controls.Add(DEF_AWD.textbox)
                Coll_Bits.Add(DEF_AWD.textbox)
                Temp_f = Temp_f + (Width - 1)

                Temp_i = Temp_i + 1
                ' A fresh TextBox replaces the one just added, so the next pass configures a new
                ' control rather than moving this one.
                DEF_AWD.textbox = New System.Windows.Forms.TextBox
                DEF_AWD_Index = DEF_AWD_Index + 1
            Next Search
        Next SearchTop
        ' State bits 0 to 3 at index 0 fill the four option checkboxes; the HighToLow one is later
        ' recomputed by SetMessageData from the trackbars.
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "State", "bit_0", Me.CBX_CanMessSet_Identifier_Extended)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "State", "bit_1", Me.CBX_CanMessSet_MessageData_HighToLow)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "State", "bit_2", Me.CBX_CanMessSet_MessageData_Multiplaxer)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "State", "bit_3", Me.CBX_CanMessSet_MultiplexerData_HighToLow)
        Data_I = Data_I + 1
        TXB_CanMessSet_Identifier_ID.Text = Nothing
        ' Reads the four ID bytes, most significant first, into hex text without leading zeros: a
        ' zero byte is skipped while all earlier bytes are zero, and once a nonzero byte is seen
        ' every later one is padded to two digits. Example: 00 00 07 05 gives "705"; 00 01 00 0A
        ' gives "1000A".
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", Temp_B)
        IDstring = Hex(Temp_B)
        If Not Temp_B = 0 Then
            TXB_CanMessSet_Identifier_ID.Text = IDstring
            FirstID = True
        End If
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", Temp_B)
        IDstring = Hex(Temp_B)
        If (Temp_B < 16) And FirstID Then
            IDstring = IDstring.Insert(0, "0")
        End If
        If Not Temp_B = 0 Then
            TXB_CanMessSet_Identifier_ID.Text += IDstring
            FirstID = True
        Else
            If FirstID Then
                TXB_CanMessSet_Identifier_ID.Text += IDstring
            End If
        End If
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", Temp_B)
        IDstring = Hex(Temp_B)
        If (Temp_B < 16) And FirstID Then
            IDstring = IDstring.Insert(0, "0")
        End If
        If Not Temp_B = 0 Then
            TXB_CanMessSet_Identifier_ID.Text += IDstring
            FirstID = True
        Else
            If FirstID Then
                TXB_CanMessSet_Identifier_ID.Text += IDstring
            End If
        End If
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", Temp_B)
        IDstring = Hex(Temp_B)
        If (Temp_B < 16) And FirstID Then
            IDstring = IDstring.Insert(0, "0")
        End If
        ' The last byte is always appended, so an all-zero ID shows "0" rather than an empty box.
        TXB_CanMessSet_Identifier_ID.Text += IDstring

        ' Stored bit numbers are capped at 63 and mirrored into trackbar values 64 - n, so bit 0
        ' becomes 64 and bit 63 becomes 1.
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", n)
        If n > 63 Then n = 63
        Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = 64 - n
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Data_I, "Byte", "-", n)
        If n > 63 Then n = 63
        Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = 64 - n
        If Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value > Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value Then
            Me.CBX_CanMessSet_MessageData_HighToLow.Checked = True
        Else
            Me.CBX_CanMessSet_MessageData_HighToLow.Checked = False
        End If
        ' The data conversion type sits apart at the fixed index 9 and is read with the "Index"
        ' kind into the combo box.
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, 9, "Index", "-", CMB_CanMessSet_DataConversion_Type)

        ' Cleared only after every control is set, so later input edits take effect;
        ' SetMessageData then derives the inputs and the HighToLow checkbox from the trackbars,
        ' replacing the checkbox values set above.
        NotValueChange = False

        BitsSetColour()
        SetMessageData()
        TMR_Main.Enabled = True

    End Sub

    Private Sub Dialog_CanMessageSetup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the label refresh once the form is closed.
        TMR_Main.Enabled = False
    End Sub


    Private Sub TMR_Main_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_Main.Tick
        ' Shows the trackbar positions as stored bit numbers, using the same 64 - value mapping as
        ' Load and OK.
        Label11.Text = ("Start bit = " & (64 - Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value))
        Label12.Text = ("Stop bit = " & (64 - Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value))
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Temp_i As Integer
        Dim Length As Integer
        Dim IDstring As String
        Dim ID1 As String
        Dim ID2 As String
        Dim ID3 As String
        Dim ID4 As String
        Dim Cmd As String
        Dim Index As Integer

        ' An empty ID box pads to "00000000" below, so it writes ID 0.
        Length = TXB_CanMessSet_Identifier_ID.Text.Length
        IDstring = TXB_CanMessSet_Identifier_ID.Text
        Cmd = "Write"
        Index = 0
        ' Writes go in the same order Load reads them: state bits, then four ID bytes high first,
        ' then start bit and stop bit. The data type is stored at its own index 9.
        ' Left-pads the ID with zeros to eight hex digits. Example: "705" becomes "00000705", so
        ' ID4 is "00", ID3 "00", ID2 "07", ID1 "05".
        For Temp_i = 0 To 7
            If Not (Temp_i + Length) >= 8 Then
                IDstring = IDstring.Insert(0, "0")
            End If
        Next Temp_i
        ID1 = IDstring.Substring(6, 2)
        ID2 = IDstring.Substring(4, 2)
        ID3 = IDstring.Substring(2, 2)
        ID4 = IDstring.Substring(0, 2)
        ' Parsing each pair as hex is only a check here; any non-hex character throws, and the sub
        ' exits before anything is written.
        Try
            Convert.ToInt32(ID1, 16)
            Convert.ToInt32(ID2, 16)
            Convert.ToInt32(ID3, 16)
            Convert.ToInt32(ID4, 16)
        Catch ex As Exception
            MsgBox("ID must be hexadecimal")
            Exit Sub
        End Try
        ' Extended IDs allow up to 1F in the top byte, so at most 1FFFFFFF. Standard IDs need the
        ' top two bytes zero and the third at most 7, so at most 7FF. A rejected ID exits before
        ' anything is written, and the dialog stays open.
        If CBX_CanMessSet_Identifier_Extended.Checked Then
            Temp_i = Convert.ToInt32(ID4, 16)
            If Temp_i > 31 Then
                MsgBox("ID must be max 1FFFFFFF")
                Exit Sub
            End If
            ' State bits go first and advance Index to 1, so the ID bytes follow at the positions
            ' Load reads them from.
            WriteStateBits(Cmd, Index)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
            Temp_i = Convert.ToInt32(ID3, 16)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
            Temp_i = Convert.ToInt32(ID2, 16)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
            Temp_i = Convert.ToInt32(ID1, 16)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
        Else
            Temp_i = Convert.ToInt32(ID4, 16)
            If Temp_i > 0 Then
                MsgBox("ID must be max 7FF")
                Exit Sub
            End If
            Temp_i = Convert.ToInt32(ID3, 16)
            If Temp_i > 0 Then
                MsgBox("ID must be max 7FF")
                Exit Sub
            End If
            Temp_i = Convert.ToInt32(ID2, 16)
            If Temp_i > 7 Then
                MsgBox("ID must be max 7FF")
                Exit Sub
            End If
            WriteStateBits(Cmd, Index)
            ' Standard IDs write the top two bytes as zero; Temp_i still holds ID2 from the range
            ' check above, so it becomes the third byte.
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", 0)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", 0)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
            Temp_i = Convert.ToInt32(ID1, 16)
            FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", Temp_i)
        End If

        ' Trackbar values are turned back into stored bit numbers, the inverse of Load: value 64
        ' writes 0 and value 1 writes 63.
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", (64 - Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value))
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "Byte", "-", (64 - Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value))
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, 9, "Index", "-", CMB_CanMessSet_DataConversion_Type)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves without writing anything back.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the four option checkboxes as bits 0 to 3 of one state entry and, through the ByRef
    ''' Index, moves the caller to the next slot, matching Load's Data_I increment.
    ''' </summary>
    Private Sub WriteStateBits(ByVal Cmd As String, ByRef Index As Integer)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "State", "bit_0", Me.CBX_CanMessSet_Identifier_Extended)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "State", "bit_1", Me.CBX_CanMessSet_MessageData_HighToLow)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "State", "bit_2", Me.CBX_CanMessSet_MessageData_Multiplaxer)
        FUN.ObjectProcess(Cmd, APL_COM.CanMessage, Index, "State", "bit_3", Me.CBX_CanMessSet_MultiplexerData_HighToLow)
        Index = Index + 1
    End Sub

    ''' <summary>
    ''' Colours box i yellow when i lies between the two trackbar values inclusive, whichever of the
    ''' two is larger, and white otherwise. Example: start 40, stop 37 marks boxes 37 to 40.
    ''' </summary>
    Public Sub BitsSetColour()
        For i As Integer = 1 To 64
            If (Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value >= i) And (Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value <= i) Then
                Coll_Bits.Item(i).backcolor = Color.Yellow
            ElseIf (Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value <= i) And (Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value >= i) Then
                Coll_Bits.Item(i).backcolor = Color.Yellow
            Else
                Coll_Bits.Item(i).backcolor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Derives the inputs from the trackbars: value v lies in byte (v - 1) \ 8 at bit 7 - (v - 1)
    ''' Mod 8. Example: value 64 gives byte 7 bit 0, value 1 gives byte 0 bit 7; start 40, stop 37
    ''' gives byte 4, bit 0, 4 bits.
    ''' </summary>
    Public Sub SetMessageData()
        ' Raised while the inputs change so their ValueChanged handlers do not push the values
        ' back into the trackbars.
        NotValueChange = True
        NUD_CanMessSet_MessageData_StartByte.Value = (Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value - 1) \ 8
        NUD_CanMessSet_MessageData_StartBit.Value = 7 - ((Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value - 1) Mod 8)
        NUD_CanMessSet_MessageData_NumberOfBits.Value = Math.Abs(Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value - Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value) + 1
        ' HighToLow ends up checked only when the start value is below the stop value.
        If Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value >= Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value Then
            Me.CBX_CanMessSet_MessageData_HighToLow.Checked = False
        Else
            Me.CBX_CanMessSet_MessageData_HighToLow.Checked = True
        End If
        NotValueChange = False
    End Sub

    ''' <summary>
    ''' Inverse of SetMessageData: the start value is StartByte * 8 + 8 - StartBit, so byte 4 bit 0
    ''' gives 40. The stop value extends NumberOfBits - 1 upward when HighToLow is checked and
    ''' downward otherwise, so 40 with 4 bits unchecked gives stop 37.
    ''' </summary>
    Public Sub SetMessDataBitSetting()
        If Not NotValueChange Then
            Try
                If Me.CBX_CanMessSet_MessageData_HighToLow.Checked Then
                    Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = ((NUD_CanMessSet_MessageData_StartByte.Value * 8) + 8) - NUD_CanMessSet_MessageData_StartBit.Value
                    Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value + NUD_CanMessSet_MessageData_NumberOfBits.Value - 1
                Else
                    Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = ((NUD_CanMessSet_MessageData_StartByte.Value * 8) + 8) - NUD_CanMessSet_MessageData_StartBit.Value
                    Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value - NUD_CanMessSet_MessageData_NumberOfBits.Value + 1
                End If
                BitsSetColour()
            Catch ex As Exception
                SetMessageData()
                BitsSetColour()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A change to any of the three inputs recomputes both trackbars; changes made by
    ''' SetMessageData itself are ignored through NotValueChange.
    ''' </summary>
    Private Sub NUD_CanMessSet_MessageData_StartByte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_CanMessSet_MessageData_StartByte.ValueChanged
        SetMessDataBitSetting()
    End Sub

    Private Sub NUD_CanMessSet_MessageData_StartBit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_CanMessSet_MessageData_StartBit.ValueChanged
        SetMessDataBitSetting()
    End Sub

    Private Sub NUD_CanMessSet_MessageData_NumberOfBits_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_CanMessSet_MessageData_NumberOfBits.ValueChanged
        SetMessDataBitSetting()
    End Sub

    Private Sub CBX_CanMessSet_MessageData_HighToLow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_CanMessSet_MessageData_HighToLow.Click
        Dim temp As Integer
        ' By the time Click fires, the checkbox has already toggled, so Checked is the new state;
        ' the ends are swapped to match it. Example: checking with start 40, stop 37 gives start
        ' 37, stop 40.
        If Me.CBX_CanMessSet_MessageData_HighToLow.Checked Then
            If Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value > Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value Then
                temp = Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value
                Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value
                Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = temp
            End If
        Else
            If Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value < Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value Then
                temp = Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value
                Me.TRB_CanMessSet_MessageDataBitSetting_StartBit.Value = Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value
                Me.TRB_CanMessSet_MessageDataBitSetting_StopBit.Value = temp
            End If
        End If
        SetMessageData()
        BitsSetColour()
    End Sub

    Private Sub TRB_CanMessSet_MessageDataBitSetting_StartBit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_CanMessSet_MessageDataBitSetting_StartBit.Scroll
        ' Dragging a trackbar refreshes the inputs under the NotValueChange guard, then recolours
        ' the bit boxes.
        SetMessageData()
        BitsSetColour()
    End Sub

    Private Sub TRB_CanMessSet_MessageDataBitSetting_StopBit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_CanMessSet_MessageDataBitSetting_StopBit.Scroll
        SetMessageData()
        BitsSetColour()
    End Sub

End Class
