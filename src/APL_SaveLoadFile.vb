' Keeps form state and named values as a flat list of "name=value" text lines in the shared
' SaveLoad array. A save starts with SaveSetupArray or SaveIniArray, which reset the array to a
' two-line header (project name, then version) and pass control to a per-type routine. Containers,
' Variables and Arrays then append entries through SaveControls, SaveVariable and SaveArray, and
' SaveFile or File.WriteAllLines writes the array out. Loading runs the other way: LoadFile or
' LoadIniFile replace SaveLoad with the file's lines, the header is checked, and each Load routine
' searches every line for its own name. SaveLoadCnt must match the append position between calls,
' so a save must begin with one of the header routines.
Imports System.IO

Module APL_SaveLoadFile
  ''' <summary>
  ''' Folder for the ini file: a subfolder named after ProjectName under the user's Documents
  ''' folder; nothing here creates it.
  ''' </summary>
  Dim IniPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & ProjectName
  Public SaveLoadIniVersion As String
  Public SaveLoadSetupVersion As String
  ''' <summary>
  ''' When True, caught exceptions show a message box; when False they are dropped without notice.
  ''' </summary>
  Private SaveLoadFileDebug As Boolean = True
  ''' <summary>
  ''' Shared buffer of lines: index 0 holds the project name, index 1 the version, and entries
  ''' follow.
  ''' </summary>
  Public SaveLoad() As String
  ''' <summary>
  ''' Next free index in SaveLoad while saving; the append routines keep it equal to SaveLoad.Length
  ''' after each entry.
  ''' </summary>
  Public SaveLoadCnt As Integer
  Public LoadIniFileOk As Boolean
  Public LoadSetupFileOk As Boolean
  Public LoadFileOk As Boolean

  ''' <summary>
  ''' Number of array elements found by the last Arrays "Load" call.
  ''' </summary>
  Public LoadArrayLength As Integer

  Public LoggerPath As String
  Public UploaderPath As String


#Region "Main routines"
  Public Sub SaveSetupArray(ByVal myType As String)

    SaveLoadCnt = 0
    ' ReDim SaveLoad(1) gives exactly two slots (indices 0 and 1) for the header, so each later
    ' append grows the array by one.
    ReDim SaveLoad(1)
    '-- Pos 0 = Project name
    SaveLoad(SaveLoadCnt) = ProjectName
    SaveLoadCnt += 1
    '-- Pos 1 = SaveLoadVersion
    SaveLoad(SaveLoadCnt) = SaveLoadSetupVersion
    SaveLoadCnt += 1

    ' An unknown type code leaves only the two header lines.
    Select Case myType
      Case "stp"
        SetupFileObjects("Save")
      Case "can"
        CanFileObjects("Save")
      Case "inp"
        InputFileObjects("Save")
      Case "oup"
        OutputFileObjects("Save")
    End Select


  End Sub
  Public Sub LoadSetupArray(ByVal myType As String)
    ' SaveLoad must hold at least two lines, or an IndexOutOfRangeException escapes, since nothing
    ' here catches it; a name or version mismatch loads nothing and gives no message.
    If SaveLoad(0) = ProjectName Then
      If SaveLoad(1) = SaveLoadSetupVersion Then

        Select Case myType
          Case "stp"
            SetupFileObjects("Load")
          Case "can"
            CanFileObjects("Load")
          Case "inp"
            InputFileObjects("Load")
          Case "oup"
            OutputFileObjects("Load")
        End Select

      End If
    End If
  End Sub
  '------------------------------
  Public Sub SaveIniArray()
    SaveLoadCnt = 0
    ReDim SaveLoad(1)
    '-- Pos 0 = Project name
    SaveLoad(SaveLoadCnt) = ProjectName
    SaveLoadCnt += 1
    '-- Pos 1 = SaveLoadVersion
    SaveLoad(SaveLoadCnt) = SaveLoadIniVersion
    SaveLoadCnt += 1
    IniFileObject("Save")
  End Sub
  Public Sub LoadIniAray()
    ' The header is compared against INI.ProjectName rather than ProjectName.
    If SaveLoad(0) = INI.ProjectName Then
      If SaveLoad(1) = SaveLoadIniVersion Then
        INI.IniFileObject("Load")
      End If
    End If
  End Sub
#End Region
#Region "Save,Load Ini files"
  Public Sub SaveIniFile()
    Try
      Dim tmpText As String = "*.ini"
      ' For example, project "Foo" gives Documents\Foo\Foo.ini. If that folder doesn't exist,
      ' WriteAllLines throws and only the debug message appears.
      tmpText = Path.Combine(IniPath, ProjectName & ".ini")

      ' Rebuilds SaveLoad from scratch, so any earlier buffer contents are discarded.
      SaveIniArray()

      File.WriteAllLines(tmpText, SaveLoad)

    Catch ex As Exception
      If SaveLoadFileDebug Then
        MessageBox.Show("Error on SaveLoad_SaveIniFile")
      End If
    End Try
  End Sub

  Public Sub LoadIniFile()
    LoadIniFileOk = False
    Try
      Dim tmpText As String = Path.Combine(IniPath, ProjectName & ".ini")

      If File.Exists(tmpText) Then
        SaveLoad = File.ReadAllLines(tmpText)
        '-- Load disk values into windows forms etc.
        LoadIniAray()
        ' Set once the file is read, even when the header check in LoadIniAray rejected it; a
        ' missing file leaves it False with no message.
        LoadIniFileOk = True
      End If
    Catch ex As Exception
      If SaveLoadFileDebug Then
        MessageBox.Show("Error on SaveLoad_LoadIniFile")
      End If
    End Try
  End Sub
#End Region
  Public Sub TutorialFileObjects(ByVal myWay As String)
    '---- > So much string ;(
    'Path = Window -> Always the same name ProjectName
    'Filename, FileVersion -> End with a Form
    'Values to store -> TextBoxes, Labels , ListView, etc.
  End Sub
#Region "Routines FileObject Save/Load"
  ''' <summary>
  ''' myFileName is only read as the dialog's starting name; only myInitialDirectory is written
  ''' back. Writes SaveLoad as it stands, so the caller must build it first, e.g. with
  ''' SaveSetupArray.
  ''' </summary>
  Public Sub SaveFile(ByVal myDefaultExt As String, ByVal myFilter As String, ByRef myInitialDirectory As String, ByRef myFileName As String)
    Try
      Dim SaveFileDialog1 As New SaveFileDialog()
      With SaveFileDialog1
        .DefaultExt = (myDefaultExt)
        .Filter = (myFilter)
        .FilterIndex = 1
        .FileName = myFileName
        .InitialDirectory = myInitialDirectory
        .OverwritePrompt = True

      End With
      ' Cancel writes nothing and leaves myInitialDirectory unchanged.
      If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
        myInitialDirectory = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        Dim myFile As String = (SaveFileDialog1.FileName)
        File.WriteAllLines(myFile, SaveLoad)

      End If

    Catch ex As Exception
      If SaveLoadFileDebug Then
        MessageBox.Show("Error on APL_SaveLoadFile_SaveFile!")
      End If
    End Try
  End Sub
  ''' <summary>
  ''' Only reads lines into SaveLoad; the header check and restoring values are left to the caller,
  ''' e.g. LoadSetupArray. LoadFileOk tells whether a file was read.
  ''' </summary>
  Public Sub LoadFile(ByVal myDefaultExt As String, ByVal myFilter As String, ByRef myInitialDirectory As String, ByRef myFilename As String)
    LoadFileOk = False
    Try
      Dim OpenFileDialog1 As New OpenFileDialog()
      With OpenFileDialog1
        .DefaultExt = (myDefaultExt)
        .Filter = (myFilter)
        .FilterIndex = 1
        .FileName = ("")
        .InitialDirectory = myInitialDirectory
      End With
      If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
        myInitialDirectory = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        ' Both the folder and the bare file name return to the caller through ByRef.
        myFilename = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
        SaveLoad = File.ReadAllLines(OpenFileDialog1.FileName)
        LoadFileOk = True
      End If
    Catch ex As Exception
      If SaveLoadFileDebug Then
        MessageBox.Show("Error on APL_SaveLoadFile_LoadFile!")
      End If
    End Try
  End Sub

#Region "Variables"
  ''' <summary>
  ''' Any myWay other than "Save" or "Load" does nothing; the same holds for Containers and Arrays.
  ''' </summary>
  Public Sub Variables(ByVal myWay As String, ByRef myVariable As Object, ByVal myName As String)
    '-------------Save Single Variable Object
    '-------------Load  Single Variable Object
    Select Case myWay
      Case "Save"
        SaveVariable(myVariable, myName)
      Case "Load"
        LoadVariable(myVariable, myName)
    End Select
  End Sub
#End Region

#Region "Containers"
  Public Sub Containers(ByVal myWay As String, ByRef myContainer As Control)
    ' Only direct children are visited; controls inside a nested panel or group need their own
    ' Containers call.
    For Each myCntrl As Control In myContainer.Controls
      '-------------Save Group Control Objects (Containers)
      '-------------Load Group Control Objects (Containers)
      Select Case myWay
        Case "Save"
          SaveControls(myCntrl)
        Case "Load"
          LoadControls(myCntrl)
      End Select
    Next
  End Sub
#End Region

#Region "Arrays"
  Public Sub Arrays(ByVal myWay As String, ByVal myArray As Array, ByVal myName As String)
    Select Case myWay
      Case "Save"
        SaveArray(myArray, myName)
      Case "Load"
        ' The counter is reset so that LoadArray's count covers this call only.
        LoadArrayLength = 0
        LoadArray(myArray, myName)
    End Select
  End Sub
#End Region
#End Region

#Region "Main Routines Heaven"
#Region "Save"
  ''' <summary>
  ''' Each entry takes one line. A CheckBox stores its numeric CheckState (0, 1 or 2), a ComboBox
  ''' its SelectedIndex (-1 when nothing is selected), and a RadioButton True or False. Other
  ''' control types add nothing.
  ''' </summary>
  Public Sub SaveControls(ByVal myCntrl As Object)
    '-- Save Control Values
    If TypeOf myCntrl Is CheckBox Then
      ' ReDim Preserve SaveLoad(SaveLoad.Length) adds one slot at the end. With length 3 and
      ' SaveLoadCnt 3, the array grows to length 4 and the entry lands at index 3. If SaveLoadCnt
      ' drifted from the length, the write would go out of range.
      ReDim Preserve SaveLoad(SaveLoad.Length)
      SaveLoad(SaveLoadCnt) = myCntrl.Name & "=" & myCntrl.CheckState
      SaveLoadCnt += 1
    End If
    If TypeOf myCntrl Is NumericUpDown Then
      ReDim Preserve SaveLoad(SaveLoad.Length)
      SaveLoad(SaveLoadCnt) = myCntrl.Name & "=" & myCntrl.Value
      SaveLoadCnt += 1
    End If
    If TypeOf myCntrl Is ComboBox Then
      ReDim Preserve SaveLoad(SaveLoad.Length)
      SaveLoad(SaveLoadCnt) = myCntrl.Name & "=" & myCntrl.SelectedIndex
      SaveLoadCnt += 1
    End If
    If TypeOf myCntrl Is TextBox Then
      ReDim Preserve SaveLoad(SaveLoad.Length)
      ' Text containing "=" splits into more than two parts on load and is then skipped; text with
      ' line breaks is spread across several file lines.
      SaveLoad(SaveLoadCnt) = myCntrl.Name & "=" & myCntrl.text
      SaveLoadCnt += 1
    End If
    If TypeOf myCntrl Is RadioButton Then
      ReDim Preserve SaveLoad(SaveLoad.Length)
      SaveLoad(SaveLoadCnt) = myCntrl.Name & "=" & myCntrl.Checked
      SaveLoadCnt += 1
    End If
  End Sub

  Public Sub SaveVariable(ByVal myVariable As Object, ByVal myName As String)
    '-- Save a variable Value
    ReDim Preserve SaveLoad(SaveLoad.Length)
    SaveLoad(SaveLoadCnt) = myName & "=" & myVariable
    SaveLoadCnt += 1
  End Sub
  Public Sub SaveArray(ByVal myArray As Array, ByVal myName As String)
    '-- Save the Array Values
    For i As Integer = 0 To myArray.Length - 1
      ReDim Preserve SaveLoad(SaveLoad.Length)
      ' Element 0 of an array named "Gain" holding 1.5 becomes "Gain(0)=1.5"; a Nothing element
      ' throws here, outside any Try.
      SaveLoad(SaveLoadCnt) = myName & "(" & i & ")" & "=" & myArray(i).ToString
      SaveLoadCnt += 1
    Next
  End Sub
#End Region

#Region "Load"
  ''' <summary>
  ''' Picks the typed loader by runtime type. Each loader scans the SaveLoad lines and takes the
  ''' first whose text before "=" equals the control's Name.
  ''' </summary>
  Public Sub LoadControls(ByRef myCntrl As Object)
    '-- Load Controls Values
    If TypeOf myCntrl Is CheckBox Then LoadCheckbox(myCntrl)
    If TypeOf myCntrl Is NumericUpDown Then LoadNumericUpDown(myCntrl)
    If TypeOf myCntrl Is ComboBox Then LoadComboBox(myCntrl)
    If TypeOf myCntrl Is TextBox Then LoadTextBox(myCntrl)
    If TypeOf myCntrl Is RadioButton Then LoadRadioButton(myCntrl)
  End Sub
  Public Sub LoadCheckbox(ByRef myCBX As CheckBox)
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpText As String
      Dim tmpString() As String
      Dim tmpValue As Double
      Dim tmpBoolean As Boolean

      Try
        tmpText = SaveLoad(i)
        tmpString = tmpText.Split("=")
        ' Only lines with exactly one "=" qualify.
        If UBound(tmpString) = 1 Then
          tmpText = tmpString(0)

          If tmpText = myCBX.Name Then
            '-- the string we are searching for has been found
            tmpText = tmpString(1)
            ' Non-numeric text throws on conversion; the Catch shows the message and the loop
            ' moves on to the next line.
            tmpValue = tmpText
            ' 1 sets Checked and 0 clears it. An Indeterminate state saved as 2 is ignored and the
            ' search continues, so a later line with the same name can still apply.
            If (tmpValue = 0) Or (tmpValue = 1) Then
              tmpBoolean = tmpValue
              myCBX.Checked = tmpBoolean
              Exit For
            End If
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadCheckbox")
        End If
      End Try
    Next
    '-----------------------------------
  End Sub

  Public Sub LoadNumericUpDown(ByRef myNUD As NumericUpDown)
    '-- Load NumericUpDown Values
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpText As String
      Dim tmpString() As String
      Dim tmpValue As Double

      Try
        tmpText = SaveLoad(i)
        tmpString = tmpText.Split("=")
        If UBound(tmpString) = 1 Then
          tmpText = tmpString(0)


          If tmpText = myNUD.Name Then
            tmpText = tmpString(1)
            tmpValue = tmpText

            '---- what if out of bounds
            If tmpValue > myNUD.Maximum Then
              tmpValue = myNUD.Maximum
            End If
            If tmpValue < myNUD.Minimum Then
              tmpValue = myNUD.Minimum
            End If

            myNUD.Value = tmpValue
            Exit For
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadNumericUpDown")
        End If
        ' Unlike the other control loaders, an error here ends the search.
        Exit For
      End Try
      '-----------------------------------
    Next
  End Sub

  Public Sub LoadComboBox(ByRef myCMB As ComboBox)
    '-- Load Combo Select Value
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpText As String
      Dim tmpString() As String
      Dim tmpValue As Integer

      Try
        tmpText = SaveLoad(i)
        tmpString = tmpText.Split("=")
        If UBound(tmpString) = 1 Then
          tmpText = tmpString(0)


          If tmpText = myCMB.Name Then
            tmpText = tmpString(1)
            tmpValue = tmpText
            ' -1 means no selection was saved, so the current selection is kept. An index past the
            ' item count throws and is caught, and scanning continues.
            If tmpValue <> -1 Then myCMB.SelectedIndex = tmpValue
            Exit For
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadComboBox")
        End If
      End Try
      '-----------------------------------
    Next
  End Sub

  Public Sub LoadTextBox(ByRef myCMB As TextBox)
    '-- Load TextBox Value
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpText As String
      Dim tmpString() As String
      Dim tmpValue As String

      Try
        tmpText = SaveLoad(i)
        tmpString = tmpText.Split("=")
        If UBound(tmpString) = 1 Then
          tmpText = tmpString(0)


          If tmpText = myCMB.Name Then
            tmpText = tmpString(1)
            tmpValue = tmpText
            ' The first matching line wins; later duplicates are never read.
            myCMB.Text = tmpValue
            Exit For
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadComboBox")
        End If
      End Try
      '-----------------------------------
    Next
  End Sub

  Public Sub LoadRadioButton(ByRef myRBN As RadioButton)
    '-- Load RadioButton Value
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpText As String
      Dim tmpString() As String
      Dim tmpValue As Boolean

      Try
        tmpText = SaveLoad(i)
        tmpString = tmpText.Split("=")
        If UBound(tmpString) = 1 Then
          tmpText = tmpString(0)


          If tmpText = myRBN.Name Then
            tmpText = tmpString(1)
            ' Converts "True"/"False" back to Boolean; any other text throws and is caught.
            tmpValue = tmpText
            myRBN.Checked = tmpValue
            Exit For
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadRadiobutton")
        End If
      End Try
      '-----------------------------------
    Next
  End Sub

  Public Sub LoadVariable(ByRef myVariable As Object, ByVal myName As String)
    '-- Load a Saved Value
    For i As Integer = 0 To SaveLoad.Length - 1
      Dim tmpString() As String
      Try
        tmpString = SaveLoad(i).Split("=")
        If UBound(tmpString) = 1 Then
          If tmpString(0) = myName Then
            ' The caller's variable receives the raw String, whatever type it held before, so the
            ' caller must convert it.
            myVariable = tmpString(1)
            Exit For
          End If
        End If
      Catch ex As Exception
        If SaveLoadFileDebug Then
          MessageBox.Show("Error on SaveLoad_LoadVariable")
        End If
        Exit For
      End Try
    Next
  End Sub
  ''' <summary>
  ''' Arrays are references, so elements written here are visible to the caller even though myArray
  ''' is passed ByVal. For each index, every line is scanned for "name(i)"; missing indices keep
  ''' their old values and are not counted in LoadArrayLength.
  ''' </summary>
  Public Sub LoadArray(ByVal myArray As Array, ByVal myName As String)
    '-- Load the Array Values
    For i As Integer = 0 To myArray.Length - 1
      Dim tmpString() As String
      For j As Integer = 0 To SaveLoad.Length - 1
        Try
          tmpString = SaveLoad(j).Split("=")
          If UBound(tmpString) = 1 Then
            If tmpString(0) = myName & "(" & i & ")" Then
              myArray(i) = tmpString(1)
              LoadArrayLength += 1
              Exit For
            End If
          End If
        Catch ex As Exception
          If SaveLoadFileDebug Then
            MessageBox.Show("Error on SaveLoad_LoadArray")
          End If
          ' Any error abandons the whole load, leaving later elements untouched.
          Exit Sub
        End Try
      Next
    Next
  End Sub
#End Region
#End Region
End Module
