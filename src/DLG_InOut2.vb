''' <summary>
''' Lets the user pick a run of bits within a 64-bit CAN data field using two track bars, colours
''' that span on a grid of 64 bit boxes, and writes the choice back to DEF. Load builds the grid and
''' seeds the bars from DEF.StartBitValue and DEF.StopBitValue. Load and each scroll then run the
''' same chain: Can_SetMessageData derives the byte, bit, length and direction fields from the bars,
''' Can_SetMessDataBitSetting rebuilds the bars from those fields, Can_BitsSetColour repaints, and
''' BitValue stores the result. The shared valueChangeDisable flag keeps the rebuild step idle while
''' the fields are being written.
''' </summary>
Public Class DLG_InOut2

    ''' <summary>
    ''' Holds the 64 bit boxes in creation order, so the 1-based Item(i) is the box named i and
    ''' matches track bar value i.
    ''' </summary>
    Dim c_MessageBitsSetting As New Collection
    Dim loadProcess As Boolean
    ''' <summary>
    ''' True while Can_SetMessageData writes the fields; Can_SetMessDataBitSetting does nothing
    ''' while it is set.
    ''' </summary>
    Dim valueChangeDisable As Boolean = True
    ''' <summary>
    ''' Upper limit for the reported number of bits; a wider span is cut to this length before the
    ''' bars are rebuilt.
    ''' </summary>
    Dim numOfBitsMax As Byte = 24

    Private Sub DLG_InOut2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim XPosInc As Integer = 20
        Dim YPosInc As Integer = 26
        Dim PosCount As Integer = 1
        Dim XPosStart As Integer = 3
        Dim YPosStart As Integer = 26
        Dim XPos As Integer
        Dim MaxLoop As Integer
        XPos = 0
        XPos = XPosStart
        ' Eight bytes of eight boxes, laid out left to right in one row; each box sits 19 pixels
        ' right of the last, so neighbouring single borders overlap.
        For MainLoop = 0 To 7
            For SubLoop = 0 To 7
                ' DEF_AWD.textbox is filled in and added, then replaced with a fresh TextBox, so
                ' each pass adds a distinct control.
                With DEF_AWD.textbox
                    .Name = PosCount
                    .Size = New Size(XPosInc, YPosInc)
                    .Location = New Point(XPos, YPosStart)
                    .Cursor = System.Windows.Forms.Cursors.Arrow
                    .TextAlign = HorizontalAlignment.Center
                    .ShortcutsEnabled = False
                    .BorderStyle = BorderStyle.FixedSingle
                    .TabStop = False
                    .BackColor = Color.White
                    ' Labels run from 7 down to 0 within each byte, with the most significant bit
                    ' on the left.
                    .Text = 7 - SubLoop
                    .Enabled = False
                End With
                PNL_A_Can__bits.Controls.Add(DEF_AWD.textbox)
                c_MessageBitsSetting.Add(DEF_AWD.textbox)
                XPos = XPos + (XPosInc - 1)
                PosCount = PosCount + 1
                DEF_AWD.textbox = New System.Windows.Forms.TextBox
                MaxLoop += 1
            Next SubLoop
        Next
        ' DEF counts positions from the other end, so 64 minus the stored value gives the bar
        ' value; BitValue applies the same conversion back.
        TRB_A_Can_MessageDataBitSetting_StartBit.Value = 64 - DEF.StartBitValue
        TRB_A_Can_MessageDataBitSetting_StopBit.Value = 64 - DEF.StopBitValue
        Can_SetMessageData()
        Can_SetMessDataBitSetting()
        Can_BitsSetColour()
        BitValue()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TRB_A_Can_MessageDataBitSetting_StartBit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_A_Can_MessageDataBitSetting_StartBit.Scroll
        If loadProcess = True Then Exit Sub
        Can_SetMessageData()
        Can_SetMessDataBitSetting()
        Can_BitsSetColour()
        BitValue()
    End Sub

    Private Sub TRB_A_Can_MessageDataBitSetting_StopBit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRB_A_Can_MessageDataBitSetting_StopBit.Scroll
        If loadProcess = True Then Exit Sub
        Can_SetMessageData()
        Can_SetMessDataBitSetting()
        Can_BitsSetColour()
        BitValue()
    End Sub

    Sub Can_SetMessageData()
        valueChangeDisable = True
        ' Bar value v maps to byte (v-1)\8 and bit 7-((v-1) Mod 8); for v = 10 that gives byte 1,
        ' bit 6.
        NUD_A_Can_MessageData_StartByte.Value = (((TRB_A_Can_MessageDataBitSetting_StartBit.Value - 1) \ 8))      'SEETING THE VALUE OF MESSAGE START BYTE
        NUD_A_Can_MessageData_StartBit.Value = (7 - (((TRB_A_Can_MessageDataBitSetting_StartBit.Value - 1) Mod 8)))  'SEETING THE VALUE OF MESSAGE START BIT
        ' The length counts both ends, so bars at 10 and 3 give 8 bits.
        Dim numOfBits As Byte = CByte(Math.Abs((TRB_A_Can_MessageDataBitSetting_StartBit.Value - TRB_A_Can_MessageDataBitSetting_StopBit.Value)) + 1)
        If numOfBits > numOfBitsMax Then numOfBits = numOfBitsMax
        NUD_A_Can_MessageData_NumberOfBits.Value = numOfBits            'SEETING THE VALUE OF MESSAGE  NUMBER OF BITS
        ' The direction is high-to-low only when the start bar sits below the stop bar.
        If TRB_A_Can_MessageDataBitSetting_StartBit.Value >= TRB_A_Can_MessageDataBitSetting_StopBit.Value Then
            CBX_A_Can_MessageData_HighToLow.Checked = False
        Else
            CBX_A_Can_MessageData_HighToLow.Checked = True
        End If
        valueChangeDisable = False
    End Sub
    'FUCTION FOR CAN DATA: sets the BITS SETING from the message data
    Sub Can_SetMessDataBitSetting()
        ' After Can_SetMessageData the flag is False, so the normal chain reaches the code below.
        If valueChangeDisable = True Then Exit Sub
        Try
            If CBX_A_Can_MessageData_HighToLow.Checked = True Then
                ' Inverse of the mapping in Can_SetMessageData: byte 1, bit 6 gives 1*8+8-6 = 10,
                ' the same bar value.
                TRB_A_Can_MessageDataBitSetting_StartBit.Value = ((NUD_A_Can_MessageData_StartByte.Value * 8) + 8) - NUD_A_Can_MessageData_StartBit.Value
                ' Stop is placed Number of bits away from start in the chosen direction; when the
                ' length was capped at 24, this pulls the stop bar in toward start.
                TRB_A_Can_MessageDataBitSetting_StopBit.Value = ((TRB_A_Can_MessageDataBitSetting_StartBit.Value) + NUD_A_Can_MessageData_NumberOfBits.Value) - 1
            Else
                TRB_A_Can_MessageDataBitSetting_StartBit.Value = ((NUD_A_Can_MessageData_StartByte.Value * 8) + 8) - NUD_A_Can_MessageData_StartBit.Value
                TRB_A_Can_MessageDataBitSetting_StopBit.Value = ((TRB_A_Can_MessageDataBitSetting_StartBit.Value) - NUD_A_Can_MessageData_NumberOfBits.Value) + 1
            End If
            Can_BitsSetColour()
        Catch ex As Exception
            Can_SetMessageData()
            Can_BitsSetColour()
        End Try
    End Sub
    'FUCTION FOR does CAN bits coluring
    Sub Can_BitsSetColour()
        For i As Integer = 1 To 64
            ' Either ordering of the two bars counts, so box i is yellow whenever it lies between
            ' them inclusive.
            If TRB_A_Can_MessageDataBitSetting_StartBit.Value >= i And TRB_A_Can_MessageDataBitSetting_StopBit.Value <= i Then
                c_MessageBitsSetting.Item(i).backcolor = Color.Yellow
            ElseIf TRB_A_Can_MessageDataBitSetting_StartBit.Value <= i And TRB_A_Can_MessageDataBitSetting_StopBit.Value >= i Then
                c_MessageBitsSetting.Item(i).backcolor = Color.Yellow
            Else
                c_MessageBitsSetting.Item(i).backcolor = Color.White
            End If
        Next
    End Sub

    Sub BitValue()
        ' Stores the bars back in DEF form and shows them on the labels.
        DEF.StartBitValue = 64 - TRB_A_Can_MessageDataBitSetting_StartBit.Value
        DEF.StopBitValue = 64 - TRB_A_Can_MessageDataBitSetting_StopBit.Value
        LBL_A_Can_MessageDataBitSetting_StartBit.Text = "Start Bit = " & DEF.StartBitValue
        LBL_A_Can_MessageDataBitSetting_StopBit.Text = "Stop Bit = " & DEF.StopBitValue
    End Sub
End Class
