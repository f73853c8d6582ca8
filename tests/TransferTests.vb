Public Class TransferTests

    Private Shared ReadOnly Main As FRM_main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main

    ''' <summary>
    ''' Starts a job of the main form, then runs the program's serial loop against the port until
    ''' done() holds. The job's MonitorStop goes to the form's own port, which is closed here and so
    ''' forgets the ECU; the fake one behind the port is still there.
    ''' </summary>
    Public Shared Sub RunJob(port As EcuLinkTests.FakePort, job As Action, done As Func(Of Boolean))
        job()
        APL_COM.ECU_Type = &H21
        Dim portObject As Object = port
        For i = 1 To 5000
            APL_COM.SerialPort(portObject)
            APL_COM.DataReceive(portObject)
            If done() Then Return
        Next
        Throw New TimeoutException($"the transfer did not end: {APL_COM.WR_StatusLB}, sent {String.Join(" ", port.Sent.Select(Function(f) f(0)).Distinct())}")
    End Sub

    ''' <summary>Runs action and answers each message box it opens with answer; returns their texts.</summary>
    Public Shared Function Answering(answer As DialogResult, action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Timer With {.Interval = 20, .Enabled = True}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        box.DialogResult = answer
                    Next
                End Sub
            action()
        End Using
        Return texts
    End Function

    ''' <summary>An identified AWD ECU on the Map tab, with the default map in the form.</summary>
    Private Shared Function ConnectedWithNewMap() As EcuLinkTests.FakePort
        Dim port = EcuLinkTests.StartDisconnected()
        Main.TBC_Main.SelectedTab = Main.TBP_Main_Map
        EcuLinkTests.Feed(port, EcuLinkTests.Identify(&H21))
        APL_COM.FirstReadStart = False
        DEF_AWD.SerialNumSelect = 0
        DEF_AWD.NewAwdMap()
        Main.AWD_LoadTables()
        Return port
    End Function

    Private Shared Function WriteEnded() As Boolean
        Return Not APL_COM.WR_Process AndAlso Not APL_COM.ReadingProcess AndAlso Not APL_COM.AllReadingProcessEnd
    End Function

    <Fact>
    Public Sub ProgramThenReadGivesTheMapBack()
        Dim port = ConnectedWithNewMap()
        DEF_AWD.AwdMap(33) = 57      ' the first cell of the main table
        Main.AWD_LoadTables()
        RunJob(port, AddressOf Main.Program, AddressOf WriteEnded)
        Assert.Equal("  Verifying OK ", APL_COM.WR_StatusLB)
        Assert.Equal(57, port.Memory(4 * 256)(32))     ' page (4, map 0), whose byte 0 is AwdMap(1)

        DEF_AWD.AwdMap(33) = 9
        Main.AWD_LoadTables()
        RunJob(port, AddressOf Main.Read, AddressOf WriteEnded)
        Assert.Equal(57, DEF_AWD.AwdMap(33))
    End Sub

    <Fact>
    Public Sub VerifyComparesTheEcuMapWithTheForm()
        Dim port = ConnectedWithNewMap()
        RunJob(port, AddressOf Main.Program, AddressOf WriteEnded)
        Dim verify = Sub() RunJob(port, AddressOf Main.Verify, Function() WriteEnded() AndAlso Not APL_COM.VerifyFlag)
        Assert.Equal({"Map is equal."}, Answering(DialogResult.OK, verify))
        DEF_AWD.AwdMap(33) = 58
        Assert.Equal({"Map is not equal !!!"}, Answering(DialogResult.OK, verify))
    End Sub

    <Fact>
    Public Sub MapLockedToAnotherSerialIsNotSent()
        Dim port = ConnectedWithNewMap()
        DEF_AWD.SerialNumSelect = 999
        Assert.Equal({"Map can not be programmed into this ECU serial number"},
                     Answering(DialogResult.OK, Sub() RunJob(port, AddressOf Main.Program, Function() True)))
        Assert.DoesNotContain(port.Sent, Function(f) f(0) = 202)
    End Sub

    <Fact>
    Public Sub MapWithAnInvalidHeaderIsRefused()
        Dim port = ConnectedWithNewMap()
        DEF_AWD.AwdMap(2) = 200     ' the first speed header above the second one
        Main.AWD_LoadTables()
        Assert.Equal({"Invalid header"}, Answering(DialogResult.OK, Sub() RunJob(port, AddressOf Main.Program, Function() True)))
        Assert.DoesNotContain(port.Sent, Function(f) f(0) = 202)
    End Sub

    <Fact>
    Public Sub SetupFileSavedThenOpenedGivesTheValuesBack()
        EcuLinkTests.StartDisconnected()
        Dim coil = Main.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps
        coil.Value = 77
        APL_SaveLoadFile.SaveSetupArray("stp")
        Dim saved = APL_SaveLoadFile.SaveLoad.ToArray()
        coil.Value = 5
        APL_SaveLoadFile.LoadSetupArray("stp")
        Assert.Equal(77, coil.Value)

        ' A file of another version is not loaded.
        saved(1) = "Version 002"
        APL_SaveLoadFile.SaveLoad = saved
        coil.Value = 5
        APL_SaveLoadFile.LoadSetupArray("stp")
        Assert.Equal(5, coil.Value)
    End Sub

    <Fact>
    Public Sub MapFileSavedThenOpenedGivesTheMapBack()
        ConnectedWithNewMap()
        DEF_AWD.AwdMap(33) = 61
        Main.AWD_CodeMapFile()
        Dim saved = APL_SaveLoadFile.SaveLoad.ToArray()
        DEF_AWD.AwdMap(33) = 0
        Main.AWD_DecodeMapFile()
        Assert.Equal(61, DEF_AWD.AwdMap(33))

        saved(0) = "AWD Map Version 2"
        APL_SaveLoadFile.SaveLoad = saved
        DEF_AWD.AwdMap(33) = 0
        Assert.Equal({"File not compatible !"}, Answering(DialogResult.OK, AddressOf Main.AWD_DecodeMapFile))
        Assert.Equal(0, DEF_AWD.AwdMap(33))
    End Sub

End Class
