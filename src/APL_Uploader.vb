''' <summary>
''' Lets the user pick an upgrade file, parses it into a table of typed byte records, compares its
''' version with the connected ECU, and starts the upload once OK is pressed. Load opens the file
''' dialog and calls Decoder, which fills UploaderArrOut and chooses the confirmation text. OK sends
''' instruction 210 and arms a delayed instruction 252, which Timer1 sends later. State is shared
''' through module-level variables such as UploaderArrOut, UploaderProgress and UploaderActive. The
''' timer treats a cleared UploaderActive as completion, and this form never clears that flag
''' itself.
''' </summary>
Public Class APL_Uploader
    ''' <summary>
    ''' Set by OK and cleared by the timer once Instruction_252_T has been sent; while it is set,
    ''' the timer counts ticks.
    ''' </summary>
    Dim sendStartUploader As Boolean
    ''' <summary>
    ''' Ticks counted since OK was pressed; reset to 0 on every tick while no start is pending.
    ''' </summary>
    Dim sendStartUploaderDelay As Integer
    Private Sub Uploader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UploaderLoad = True                                                                 'Set Uploader is loaded

        OK_Button.Enabled = True                                                            'Enable button OK
        Cancel_Button.Enabled = True                                                        'Enable button Cancel

        ' Resetting to 0 keeps the timer's in-progress branch, which needs a value other than 0
        ' and 100, idle until progress is reported.
        UploaderProgress = 0                                                                'Clear progress
        ProgressBar1.Value = UploaderProgress                                               'Show clear progress
        ' The serial is padded to three digits, so 7 shows as "007".
        LB_Uploader_ECUModel.Text = "ECU model: " + DeviceTypeName(ECU_Type) + ECU_TypeVer(ECU_HwVersion) + ECU_Serial.ToString("D3")
        LB_Uploader_ECUFW.Text = "ECU firmware version: " & ECU_FirmwareRow & "." & ECU_FirmwareVer

        With OpenFileDialog1                                                                'open file parameter
            .DefaultExt = "upg"
            .Filter = "Upload files (*.upg)|*.upg|All Files (*.*)|*.*"
            .FilterIndex = 1
            .FileName = ""
            ' UploaderPath is updated only after a successful parse, so the dialog reopens in the
            ' last folder that worked.
            .InitialDirectory = UploaderPath
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' Any exception from reading the file or from Decoder, such as bad hex or a short
                ' line, lands in the Catch and closes the form with Cancel.
                UploaderArrIn = System.IO.File.ReadAllLines(OpenFileDialog1.FileName)
                Decoder()
                UploaderPath = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
            Catch
                MsgBox("Open file error.")
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            End Try
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills one UploaderArrOut row for each input line after the header. Column 0 holds the kind:
    ''' 0 for "T:", 1 for "U:", 2 for raw hex data and 3 for the end marker.
    ''' </summary>
    Private Sub Decoder()
        Dim i, j As Integer
        Dim hex_byte(15) As Byte
        Dim temp_string As String
        Dim hex_string As String
        Dim leng, bytelength As Integer

        ' The upper bounds give Length+1 rows and 18 columns; input line i goes to row i-1, so row
        ' Length-1 is free for the end marker.
        ReDim UploaderArrOut(UploaderArrIn.Length, 17)

        temp_string = UploaderArrIn(0)                                                      'Check Version of File
        If temp_string.Contains("V:") Then
            ' The 8 characters after the first two positions are taken, so the header is expected
            ' to start with "V:".
            hex_string = temp_string.Substring(2, 8)                ' define hex_string = HEX
            leng = hex_string.Length                                ' calculate length of hex
            ' An even length of 8 gives bytelength 3, so the loop below yields 4 bytes; an odd
            ' length would be padded with a leading zero.
            bytelength = leng \ 2
            If ((leng Mod 2) = 0) Then
                bytelength -= 1
            Else
                hex_string = "0" + hex_string
            End If
            For i = 0 To bytelength                                 ' define bytearray - HEX-bytes
                hex_byte(i) = Convert.ToByte(hex_string.Substring(i * 2, 2), 16)
            Next

            '''*********************************************************
            'Bootloader Version = hex_byte(3) hexbyte(2)
            UploaderType = hex_byte(1) + hex_byte(0) * 256                                      'Define V:T & V:R
            ' For example, "V:0102030A" gives bytes 01 02 03 0A, so UploaderType = 2 + 1*256 =
            ' 258, Row 3 and Ver 10.
            Uploader_Row = hex_byte(2)
            Uploader_Ver = hex_byte(3)
            '''*********************************************************
            For i = 1 To UploaderArrIn.Length - 1
                temp_string = UploaderArrIn(i)
                If temp_string.Contains("T:") Then
                    ' Six hex characters give three bytes in columns 1 to 3; "T:0A0B0C" becomes
                    ' the row 0,10,11,12.
                    hex_string = temp_string.Substring(2, 6)
                    leng = hex_string.Length                                ' calculate length of hex
                    bytelength = leng \ 2
                    If ((leng Mod 2) = 0) Then
                        bytelength -= 1
                    Else
                        hex_string = "0" + hex_string
                    End If
                    For j = 0 To bytelength                                 ' define bytearray - HEX-bytes
                        hex_byte(j) = Convert.ToByte(hex_string.Substring(j * 2, 2), 16)
                    Next
                    UploaderArrOut(i - 1, 0) = 0
                    For j = 1 To bytelength + 1
                        UploaderArrOut(i - 1, j) = hex_byte(j - 1)
                    Next
                ElseIf temp_string.Contains("U:") Then
                    hex_string = temp_string.Substring(2, 6)
                    leng = hex_string.Length                                ' calculate length of hex
                    bytelength = leng \ 2
                    If ((leng Mod 2) = 0) Then
                        bytelength -= 1
                    Else
                        hex_string = "0" + hex_string
                    End If
                    For j = 0 To bytelength                                 ' define bytearray - HEX-bytes
                        hex_byte(j) = Convert.ToByte(hex_string.Substring(j * 2, 2), 16)
                    Next
                    ' Same layout as a "T:" record, but marked with kind 1.
                    UploaderArrOut(i - 1, 0) = 1
                    For j = 1 To bytelength + 1
                        UploaderArrOut(i - 1, j) = hex_byte(j - 1)
                    Next
                Else
                    ' The whole line is hex data. hex_byte holds 16 bytes, so a line longer than
                    ' 32 characters throws and is caught in Load.
                    leng = temp_string.Length                               ' calculate length of hex
                    bytelength = leng \ 2
                    If ((leng Mod 2) = 0) Then
                        bytelength -= 1
                    Else
                        temp_string = "0" + temp_string
                    End If
                    For j = 0 To bytelength                                 ' define bytearray - HEX-bytes
                        hex_byte(j) = Convert.ToByte(temp_string.Substring(j * 2, 2), 16)
                    Next
                    UploaderArrOut(i - 1, 0) = 2
                    ' The byte count goes in column 1 and the data starts at column 2. For
                    ' example, "A1B2C" is padded to "0A1B2C" and gives the row 2,3,10,27,44.
                    UploaderArrOut(i - 1, 1) = bytelength + 1
                    For j = 0 To bytelength
                        UploaderArrOut(i - 1, j + 2) = hex_byte(j)
                    Next
                End If
            Next
            ' The data occupies rows 0 to Length-2, so the end marker directly follows the last
            ' record.
            UploaderArrOut(UploaderArrIn.Length - 1, 0) = 3                                     'Define end of file
            '''*********************************************************
            LB_Uploader_UploadFW.Text = "Upload firmware version: " & Uploader_Row & "." & Uploader_Ver
            ' A higher row, or the same row with an equal or higher version, gets the plain
            ' prompt; anything else is a downgrade. For example, ECU 2.5 with file 2.3 gets the
            ' warning, shifted left to fit the longer text.
            If CUInt(Uploader_Row) > CUInt(ECU_FirmwareRow) Then
                LB_Uploader_Status.Location = New System.Drawing.Point(254, 47)
                LB_Uploader_Status.Text = "Do you really upload the device?"
            ElseIf Uploader_Row = ECU_FirmwareRow Then
                If (CUInt(Uploader_Ver) >= CUInt(ECU_FirmwareVer)) Then
                    LB_Uploader_Status.Location = New System.Drawing.Point(254, 47)
                    LB_Uploader_Status.Text = "Do you really upload the device?"
                Else
                    LB_Uploader_Status.Location = New System.Drawing.Point(200, 47)
                    LB_Uploader_Status.Text = "Uploder file is downgrade, do you really upload the device?"
                End If
            Else
                LB_Uploader_Status.Location = New System.Drawing.Point(200, 47)
                LB_Uploader_Status.Text = "Uploder file is downgrade, do you really upload the device?"
            End If
        Else
            ' Reached when the first line lacks "V:".
            MessageBox.Show("Not compatible uploader file !")                                   'Show messenger
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        UploaderActive = True

        ' Timer1 is started only here, so completion and progress are shown only after OK.
        Timer1.Enabled = True

        ' Both buttons stay disabled until the timer sees completion and re-enables Cancel.
        OK_Button.Enabled = False
        Cancel_Button.Enabled = False
        MonitorActive = False                                                               'Turnoff monitor

        ' This is the first step; instruction 252 follows from the timer after the delay set up on
        ' the next line.
        Instruction_210_T("00000000", 0, "00000000", "00000000", "00000000", "00000000", 0) 'Send instruction enable uploader all device
        sendStartUploader = True
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel                                 'Active default cancel button
        Timer1.Enabled = False                                                              'Turn off timer
        ' UplSerFW is cleared here, as is the loader flag set in Load.
        UplSerFW = False                                                                    'Disable check firmware when upload firmware
        UploaderLoad = False                                                                'Clear flag loader
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Once UploaderActive has been cleared, every tick redraws 100% and refreshes the ECU
        ' labels with the current values.
        If Not UploaderActive Then
            LB_Uploader_Status.Location = New System.Drawing.Point(254, 47)
            LB_Uploader_Status.Text = "Uploading sucessfull 100% !"
            UploaderProgress = 100
            ProgressBar1.Value = UploaderProgress
            Cancel_Button.Enabled = True
            LB_Uploader_ECUModel.Text = "ECU model: " + DeviceTypeName(ECU_Type) + ECU_TypeVer(ECU_HwVersion) + ECU_Serial.ToString("D3")
            LB_Uploader_ECUFW.Text = "ECU firmware version: " & ECU_FirmwareRow & "." & ECU_FirmwareVer
        End If
        ' Only intermediate values are drawn here; 0 and 100 are handled elsewhere.
        If (UploaderProgress <> 0 And (UploaderProgress <> 100)) Then
            ProgressBar1.Value = UploaderProgress
            LB_Uploader_Status.Location = New System.Drawing.Point(254, 47)
            LB_Uploader_Status.Text = "Uploading ..." & UploaderProgress & " %"
        End If
        If sendStartUploader Then                                                               'Send start uploader after timeout
            sendStartUploaderDelay += 1
            ' The count passes 30 on the 31st tick after OK, and that tick sends Instruction_252_T
            ' exactly once.
            If sendStartUploaderDelay > 30 Then
                sendStartUploader = False
                Instruction_252_T()
            End If
        Else
            sendStartUploaderDelay = 0
        End If
    End Sub
End Class
