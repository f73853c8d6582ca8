Public Class EcuLinkTests

    ''' <summary>
    ''' A serial port for APL_COM with an ECU behind it: it hands over the queued bytes, and answers
    ''' the page reads (201) and writes (202) that the program sends from its own memory.
    ''' </summary>
    Public Class FakePort
        Public ReadOnly Incoming As New Queue(Of Byte)
        Public ReadOnly Sent As New List(Of Byte())
        Public ReadOnly Memory As New Dictionary(Of Integer, Byte())
        Public Property baudrate As Integer = 57600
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
            Dim f = data.Skip(offset + 3).Take(count - 4).ToArray()    ' instruction and parameters
            Sent.Add(f)
            If f(0) <> 201 AndAlso f(0) <> 202 Then Return
            Dim page As Integer = f(1) * 256 + f(2), n As Integer = f(3) + f(4) * 256
            If Not Memory.ContainsKey(page) Then Memory(page) = New Byte(4095) {}
            Dim answer As New List(Of Byte)(f.Skip(1).Take(2))
            If f(0) = 201 Then
                answer.AddRange({f(3), f(4)})
                answer.AddRange(Memory(page).Skip(n * 8).Take(8))
            Else
                If n = &HFFFF Then n = 0 Else Array.Copy(f, 5, Memory(page), n * 8, 8) : n += 1
                answer.AddRange({CByte(n And 255), CByte(n >> 8)})
            End If
            For Each b In Frame(f(0), answer.ToArray())
                Incoming.Enqueue(b)
            Next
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
    Public Shared Sub Feed(port As FakePort, bytes As Byte())
        For Each b In bytes
            port.Incoming.Enqueue(b)
        Next
        Dim portObject As Object = port
        APL_COM.DataReceive(portObject)
    End Sub

    ''' <summary>
    ''' Shows the main form and leaves the program with no ECU identified. The form's own port is
    ''' opened on a pty with nothing behind it (through stubs/ptyioctl.so, as with the stand-in), as
    ''' a connected program has it.
    ''' </summary>
    Public Shared Function StartDisconnected() As FakePort
        Dim main = Global.ECU_Control_Tool.My.MyProject.Forms.FRM_main
        main.Show()
        Application.DoEvents()
        If Not main.SerialPort1.IsOpen Then main.SerialPort1.PortName = "/dev/ptmx" : main.SerialPort1.Open()
        APL_COM.ECU_Type = 0
        APL_COM.DeviceAccept = False
        APL_COM.SP1_Sync = 0
        APL_COM.WR_Process = False
        APL_COM.ReadingProcess = False
        Return New FakePort
    End Function

    <Fact>
    Public Sub IdentifyOfTheAwdDeviceIsAccepted()
        Dim port = StartDisconnected()
        Feed(port, Identify(&H21))
        Assert.Equal(&H21, APL_COM.ECU_Type)
        Assert.True(APL_COM.DeviceAccept)
        Assert.Equal(42, APL_COM.ECU_Serial)
        Assert.Equal(5, APL_COM.ECU_FirmwareVer)
    End Sub

    <Fact>
    Public Sub IdentifyOfAnotherDeviceIsRefused()
        Dim port = StartDisconnected()
        Feed(port, Identify(34))
        Assert.False(APL_COM.DeviceAccept)
        Assert.Equal(252, APL_COM.SP1_TransmitB_NumInstr)
    End Sub

    <Fact>
    Public Sub FrameWithWrongChecksumIsIgnored()
        Dim port = StartDisconnected()
        Dim bad = Identify(&H21)
        bad(bad.Length - 1) += CByte(1)
        Feed(port, bad)
        Assert.Equal(0, APL_COM.ECU_Type)
        Assert.False(APL_COM.DeviceAccept)
    End Sub

End Class
