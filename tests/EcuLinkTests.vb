Public Class EcuLinkTests

    ''' <summary>A serial port for APL_COM.DataReceive: it hands over the queued bytes and keeps what is written.</summary>
    Public Class FakePort
        Public ReadOnly Incoming As New Queue(Of Byte)
        Public ReadOnly Written As New List(Of Byte)
        Public ReadOnly Property IsOpen As Boolean = True
        Public ReadOnly Property BytesToRead As Integer
            Get
                Return Incoming.Count
            End Get
        End Property
        Public Function ReadByte() As Integer
            Return Incoming.Dequeue()
        End Function
        Public Sub Write(data As Byte(), offset As Integer, count As Integer)
            Written.AddRange(data.Skip(offset).Take(count))
        End Sub
    End Class

    ''' <summary>A frame as the ECU sends it: DE DA, length (instruction, parameters and checksum), instruction, parameters, checksum.</summary>
    Public Shared Function Frame(instruction As Byte, ParamArray params As Byte()) As Byte()
        Dim f As New List(Of Byte) From {&HDE, &HDA, CByte(params.Length + 2), instruction}
        f.AddRange(params)
        f.Add(CByte((256 - f.Skip(2).Sum(Function(b) CInt(b)) Mod 256) Mod 256))
        Return f.ToArray()
    End Function

    ''' <summary>The identify answer: type, firmware 1.5, serial 42, uploader 1.2, PCB 1, HW version 0.</summary>
    Public Shared Function Identify(type As Byte) As Byte()
        Return Frame(200, type, 0, 1, 5, 0, 0, 42, 0, 0, 1, 2, 1, 0)
    End Function

    ''' <summary>Feeds the bytes to the program's receiver as the serial port handler does.</summary>
    Public Shared Function Feed(bytes As Byte()) As FakePort
        Dim port As New FakePort
        For Each b In bytes
            port.Incoming.Enqueue(b)
        Next
        Dim portObject As Object = port
        APL_COM.DataReceive(portObject)
        Return port
    End Function

    Private Shared Sub StartDisconnected()
        Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main.Show()
        Application.DoEvents()
        APL_COM.ECU_Type = 0
        APL_COM.DeviceAccept = False
        APL_COM.SP1_Sync = 0
    End Sub

    <Fact>
    Public Sub IdentifyOfTheAwdDeviceIsAccepted()
        StartDisconnected()
        Feed(Identify(&H21))
        Assert.Equal(&H21, APL_COM.ECU_Type)
        Assert.True(APL_COM.DeviceAccept)
        Assert.Equal(42, APL_COM.ECU_Serial)
        Assert.Equal(5, APL_COM.ECU_FirmwareVer)
    End Sub

    <Fact>
    Public Sub IdentifyOfAnotherDeviceIsRefused()
        StartDisconnected()
        Feed(Identify(34))
        Assert.False(APL_COM.DeviceAccept)
        Assert.Equal(252, APL_COM.SP1_TransmitB_NumInstr)
    End Sub

    <Fact>
    Public Sub FrameWithWrongChecksumIsIgnored()
        StartDisconnected()
        Dim bad = Identify(&H21)
        bad(bad.Length - 1) += CByte(1)
        Feed(bad)
        Assert.Equal(0, APL_COM.ECU_Type)
        Assert.False(APL_COM.DeviceAccept)
    End Sub

End Class
