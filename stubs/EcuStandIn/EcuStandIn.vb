' EcuStandIn.vb -- a STAND-IN for the AWD ECU device: a test double that speaks the ECU's side of
' the serial protocol of src/APL_COM.vb so the program's jobs can run here. It is not the real
' ECU and not its firmware; it was worked out from src/APL_COM.vb and its callers only.
'
' Frame, both ways:  DE DA L I P1..Pn C   L = n + 2, I = instruction,
'                    C = (256 - (L + I + P1 + .. + Pn) Mod 256) Mod 256
' (SerialPort_Transmitter sends myCount = n + 1, so L = myCount + 1.)
'
' Answers: 200 identify; 201 read / 202 write of 8-byte packets of a page (P0, P1) in its memory;
' 203 nothing; 210 streams one round of 210 frames (sequence + 8 bytes, ascending, for each bit
' of the mask) every max(50, 10 * time) ms until a request with an empty mask; 220 ack; 252 boot
' loader / upload; 254 keep-alive, also sent by itself every 100 ms of idle line.
'
' Usage: mono EcuStandIn.exe PTY [options]     (../start-ecu.sh builds it and passes options on)
'   --type N          device type, default 0x21 (AWD01; 0x11 NGTR05 is the other accepted code)
'   --fw R.V[.T[.X]]  firmware row.version[.test[.res]], default 1.0.0.0 (test <> 0: test firmware)
'   --serial N        24-bit serial number, default 1
'   --boot R.V        uploader (boot loader) row.version, default 1.0
'   --hw P.H          PCB version.HW version, default 1.0 (HW 0 = "A")
'   --monitor FILE    monitor input file (below); re-read whenever it changes
'   --memory FILE     memory loaded at start, saved after writes ("page P0 P1 HEX" per line)
'   --bad-byte[=N]    store byte N (default 0) of every written page inverted: verify fails
'   -v                print the frames received and sent (not the 210/254 stream)
'
' Monitor file, one item per line, '#' starts a comment, numbers decimal or 0x hex:
'   OFFSET V [V ...]          Monitor bytes OFFSET, OFFSET+1, ... (0..255); sequence s sends 8s..8s+7
'   mux SEQ OFFSET V [V ...]  bytes of the table behind multiplexed sequence SEQ (12 MonitorIdTrap,
'                             28 Monitor_28, 31 MonitorBoot); SEQ then sends [chunk index, 7 bytes],
'                             one chunk per round, round robin (Instruction_210_R copies them)
'   id ID [LEN] [FREQ] [ext]  a CAN ID for the ID trap: LEN default 8, FREQ default 10 (0 = offline),
'                             ext if written or ID > 0x7FF. While the last simulator packet of
'                             command 100 has the trap-running bit (byte 1 bit 2), sequence 12 sends
'                             the table Dialog_IDTrap reads: [count, per ID: ID (32-bit LE),
'                             ext << 4 | LEN, 0, FREQ]
Imports System.IO
Imports System.Linq
Imports System.Threading
Imports System.Collections.Generic

Module EcuStandIn
    ReadOnly Gate As New Object
    Dim rx, tx As FileStream
    Dim verbose As Boolean
    Dim devType As Integer = &H21, serial As Integer = 1
    ReadOnly Fw() As Integer = {1, 0, 0, 0}, BootVer() As Integer = {1, 0}, Hw() As Integer = {1, 0}
    ReadOnly Mem As New SortedDictionary(Of Integer, Byte())     ' key P0 * 256 + P1 -> page bytes
    Dim memFile As String, dirty As Boolean, lastStore As DateTime, badByte As Integer = -1
    ReadOnly Mon(255) As Byte
    ReadOnly Mux As New Dictionary(Of Integer, List(Of Byte)), MuxNext As New Dictionary(Of Integer, Integer)
    ReadOnly Trap As New List(Of Byte)
    Dim monFile As String, monStamp As DateTime, monMask As UInteger, monPeriod As Integer = 50
    Dim trapRunning As Boolean, lastTx, lastRx As DateTime
    Dim bootRows, bootPage As Integer, bootData As New List(Of Byte)

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: EcuStandIn PTY [--type N] [--fw R.V[.T[.X]]] [--serial N] [--boot R.V] [--hw P.H] [--monitor FILE] [--memory FILE] [--bad-byte[=N]] [-v]")
            Environment.Exit(2)
        End If
        For i = 1 To args.Length - 1
            Dim a = args(i), v = If(i + 1 < args.Length, args(i + 1), "0")
            Select Case a
                Case "--type" : devType = Num(v) : i += 1
                Case "--fw" : Parts(v, Fw) : i += 1
                Case "--serial" : serial = Num(v) And &HFFFFFF : i += 1
                Case "--boot" : Parts(v, BootVer) : i += 1
                Case "--hw" : Parts(v, Hw) : i += 1
                Case "--monitor" : monFile = v : i += 1
                Case "--memory" : memFile = v : i += 1
                Case "--bad-byte" : badByte = 0
                Case "-v" : verbose = True
                Case Else
                    If Not a.StartsWith("--bad-byte=") Then Console.Error.WriteLine("unknown option " & a) : Environment.Exit(2)
                    badByte = Num(a.Substring(11))
            End Select
        Next
        LoadMemory()
        LoadMonitor()
        rx = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 8)
        tx = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 8)
        Console.WriteLine("ECU stand-in on {0}: type 0x{1:X2}, firmware {2}, serial {3}, boot loader {4}, PCB.HW {5}{6}",
                          args(0), devType, String.Join(".", Fw), serial, String.Join(".", BootVer), String.Join(".", Hw),
                          If(badByte >= 0, ", bad byte at " & badByte, ""))
        AddHandler Console.CancelKeyPress, Sub(s, e)
                                               SyncLock Gate
                                                   If dirty Then SaveMemory()
                                               End SyncLock
                                           End Sub
        Dim ticker As New Thread(AddressOf Tick) With {.IsBackground = True}
        ticker.Start()
        Dim buf(255) As Byte
        Try
            Do
                Dim n = rx.Read(buf, 0, buf.Length)
                If n <= 0 Then Thread.Sleep(20)
                For k = 0 To n - 1 : Feed(buf(k)) : Next
            Loop
        Catch ex As IOException
            Console.WriteLine("serial line closed: " & ex.Message)
            SyncLock Gate
                If dirty Then SaveMemory()
            End SyncLock
        End Try
    End Sub

    ' ---- framing, as SerialPort_Receiver / SerialPort_Transmitter do it ----
    Dim fst, need As Integer, fr As New List(Of Byte)
    Sub Feed(b As Byte)
        Select Case fst
            Case 0 : If b = &HDE Then fst = 1
            Case 1 : fst = If(b = &HDA, 2, If(b = &HDE, 1, 0))
            Case 2 : fr.Clear() : fr.Add(b) : need = b : fst = If(b >= 2, 3, 0)
            Case 3
                fr.Add(b) : need -= 1
                If need > 0 Then Return
                fst = 0
                If fr.Sum(Function(x) CInt(x)) Mod 256 <> 0 Then Console.WriteLine("bad checksum: DE DA " & Hx(fr)) : Return
                SyncLock Gate
                    lastRx = Now
                    Try
                        Handle(fr(1), fr.Skip(2).Take(fr.Count - 3).ToArray())
                    Catch ex As Exception
                        Console.WriteLine("frame {0} [{1}] not handled: {2}", fr(1), Hx(fr.Skip(2)), ex.Message)
                    End Try
                End SyncLock
        End Select
    End Sub

    Sub Send(ins As Integer, ParamArray p() As Byte)
        Dim f(p.Length + 4) As Byte
        f(0) = &HDE : f(1) = &HDA : f(2) = p.Length + 2 : f(3) = ins
        p.CopyTo(f, 4)
        f(f.Length - 1) = (256 - f.Skip(2).Sum(Function(x) CInt(x)) Mod 256) Mod 256
        SyncLock Gate
            tx.Write(f, 0, f.Length) : tx.Flush()
            lastTx = Now
        End SyncLock
        If verbose AndAlso ins <> 210 AndAlso ins <> 254 Then Console.WriteLine("  -> " & Hx(f))
    End Sub

    ' ---- instructions from the program ----
    Sub Handle(ins As Integer, p() As Byte)
        If verbose Then Console.WriteLine("  <- {0} [{1}]", ins, Hx(p))
        Dim n = If(p.Length >= 4, p(2) + p(3) * 256, 0)
        Select Case ins
            Case 200    ' identify: read back by Instruction_200_R
                Console.WriteLine("200 identify")
                Send(200, Ident())
            Case 201    ' read packet n of page (P0, P1): 201 P0 P1 nL nH + 8 bytes
                If n = 0 Then Console.WriteLine("201 read page ({0},{1})", p(0), p(1))
                Send(201, p.Take(4).Concat(Packet(p(0), p(1), n)).ToArray())
            Case 202    ' write: FF FF opens (answer packet 0); packet n stored, answer n + 1
                If n = &HFFFF Then
                    Console.WriteLine("202 write page ({0},{1})", p(0), p(1)) : n = 0
                ElseIf p.Length >= 12 Then
                    Store(p(0), p(1), n, p.Skip(4).Take(8).ToArray()) : n += 1
                End If
                Send(202, p(0), p(1), n And 255, n >> 8)
            Case 203    ' end of a read or write job; no answer
                Console.WriteLine("203 end of read/write ({0})", Hx(p))
                If dirty Then SaveMemory()
            Case 210    ' monitor: flags, time, mask of sequences 0-7, 8-15, 16-23, 24-31
                Dim mask = CUInt(p(2)) Or CUInt(p(3)) << 8 Or CUInt(p(4)) << 16 Or CUInt(p(5)) << 24
                If mask <> monMask Then Console.WriteLine("210 monitor flags 0x{0:X2} time {1} mask 0x{2:X8}{3}", p(0), p(1), mask, If(mask = 0, " (stop)", ""))
                monMask = mask : monPeriod = Math.Max(50, 10 * p(1))
            Case 220    ' simulator packet (24 bytes; the program sends one more, stale, byte)
                Console.WriteLine("220 simulator: " & Hx(p.Take(24)) & If(p.Length > 24, " (+" & (p.Length - 24) & ")", ""))
                If p.Length > 1 AndAlso p(0) = 100 AndAlso ((p(1) And 4) <> 0) <> trapRunning Then
                    trapRunning = Not trapRunning
                    Console.WriteLine("    ID trap " & If(trapRunning, "running", "stopped"))
                End If
                Send(220)
            Case 252 : Boot(p)
            Case 254 : Send(254)
            Case Else : Console.WriteLine("instruction {0} ignored [{1}]", ins, Hx(p))
        End Select
    End Sub

    Function Ident() As Byte()   ' type (16-bit LE), firmware row/ver/test/res, serial (24-bit LE), boot row/ver, PCB, HW
        Return New Byte() {devType And 255, devType >> 8, Fw(0), Fw(1), Fw(2), Fw(3),
                           serial And 255, (serial >> 8) And 255, serial >> 16, BootVer(0), BootVer(1), Hw(0), Hw(1)}
    End Function

    ' ---- boot loader (Instruction_252_R / _T) ----
    Sub Boot(p() As Byte)
        Select Case p(0)
            Case 254    ' enter: 1 + identity without PCB/HW
                Console.WriteLine("252 enter boot loader")
                bootRows = 0 : bootData.Clear()
                Send(252, New Byte() {1}.Concat(Ident().Take(11)).ToArray())
            Case 2 : Send(252, 2)      ' the program goes on: ready
            Case 10, 20                 ' start of eeprom / flash at an address: ask for page 0
                Console.WriteLine("252 {0} at {1}", If(p(0) = 10, "eeprom", "flash"), Hx(p.Skip(1).Take(3)))
                bootPage = 0
                Send(252, If(p(0) = 10, 21, 11), 0, 0)
            Case 11, 21                 ' page: offset (16-bit), byte count, 64 (11) or 16 (21) bytes
                Dim len = Math.Min(CInt(p(3)), p.Length - 4)
                If p(1) + p(2) * 256 = bootPage Then
                    bootData.AddRange(p.Skip(4).Take(len)) : bootRows += (len + 15) \ 16 : bootPage += 1
                End If
                Send(252, p(0), bootPage And 255, bootPage >> 8)
            Case 255
                If bootRows = 0 Then Console.WriteLine("252 leave boot loader") : Return
                Console.WriteLine("252 end of upload: {0} rows, {1} bytes, sum {2} (0x{2:X})", bootRows, bootData.Count, bootData.Sum(Function(x) CLng(x)))
                bootRows = 0 : bootData.Clear()
            Case Else : Console.WriteLine("252 sub-command {0} ignored", p(0))
        End Select
    End Sub

    ' ---- memory ----
    Function Packet(a As Integer, b As Integer, n As Integer) As Byte()
        Dim r(7) As Byte, pg As Byte() = Nothing
        If Mem.TryGetValue(a * 256 + b, pg) AndAlso pg.Length > n * 8 Then Array.Copy(pg, n * 8, r, 0, Math.Min(8, pg.Length - n * 8))
        Return r
    End Function

    Sub Store(a As Integer, b As Integer, n As Integer, d() As Byte)
        Dim pg As Byte() = Nothing
        If Not Mem.TryGetValue(a * 256 + b, pg) Then pg = New Byte() {}
        If pg.Length < n * 8 + 8 Then Array.Resize(pg, n * 8 + 8)
        Mem(a * 256 + b) = pg
        For i = 0 To 7
            pg(n * 8 + i) = If(n * 8 + i = badByte, d(i) Xor &HFF, d(i))
        Next
        If badByte >= 0 AndAlso badByte \ 8 = n Then Console.WriteLine("    stored byte {0} of page ({1},{2}) wrong on purpose (--bad-byte)", badByte, a, b)
        dirty = True : lastStore = Now
    End Sub

    Sub LoadMemory()
        If memFile Is Nothing OrElse Not File.Exists(memFile) Then Return
        For Each line In File.ReadAllLines(memFile)
            Dim t = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If t.Length <> 4 OrElse t(0) <> "page" Then Continue For
            Mem(Num(t(1)) * 256 + Num(t(2))) = Enumerable.Range(0, t(3).Length \ 2).Select(Function(i) Convert.ToByte(t(3).Substring(2 * i, 2), 16)).ToArray()
        Next
        Console.WriteLine("memory {0}: {1} page(s) loaded", memFile, Mem.Count)
    End Sub

    Sub SaveMemory()
        dirty = False
        If memFile Is Nothing Then Return
        File.WriteAllLines(memFile, Mem.Select(Function(kv) String.Format("page {0} {1} {2}", kv.Key >> 8, kv.Key And 255, BitConverter.ToString(kv.Value).Replace("-", ""))))
        Console.WriteLine("memory saved to " & memFile)
    End Sub

    ' ---- monitor stream (until a request with an empty mask), keep-alive, file watching ----
    Sub Tick()
        Dim nextRound = Now
        Do
            Thread.Sleep(10)
            SyncLock Gate
                Dim t = Now
                If monMask <> 0 AndAlso t >= nextRound Then Round() : nextRound = t.AddMilliseconds(monPeriod)
                ' keep-alive when idle, once a program has spoken (it resets the program's SP1_TimerTick)
                If lastRx > Date.MinValue AndAlso (t - lastTx).TotalMilliseconds >= 100 Then Send(254)
                If monFile IsNot Nothing AndAlso File.GetLastWriteTimeUtc(monFile) <> monStamp Then LoadMonitor()
                If dirty AndAlso (t - lastStore).TotalSeconds > 1 Then SaveMemory()
            End SyncLock
        Loop
    End Sub

    Sub Round()   ' one 210 frame (sequence + 8 bytes) per set bit, ascending, so the highest ends it
        For seq = 0 To 31
            If ((monMask >> seq) And 1UI) = 0 Then Continue For
            Dim d(8) As Byte, tbl As List(Of Byte) = Nothing
            d(0) = seq
            If seq = 12 AndAlso trapRunning Then tbl = Trap Else Mux.TryGetValue(seq, tbl)
            If tbl Is Nothing Then
                Array.Copy(Mon, seq * 8, d, 1, 8)
            Else
                Dim size = If(seq = 12, 513, If(seq = 28, 44, 33))    ' MonitorIdTrap, Monitor_28, MonitorBoot
                Dim idx = 0
                MuxNext.TryGetValue(seq, idx)
                idx = idx Mod Math.Max(1, Math.Min((tbl.Count + 6) \ 7, size \ 7))
                d(1) = idx : MuxNext(seq) = idx + 1
                For i = 0 To 6
                    If idx * 7 + i < tbl.Count Then d(2 + i) = tbl(idx * 7 + i)
                Next
            End If
            Send(210, d)
        Next
    End Sub

    Sub LoadMonitor()
        Array.Clear(Mon, 0, Mon.Length) : Mux.Clear() : Trap.Clear() : Trap.Add(0)
        If monFile Is Nothing Then Return
        monStamp = File.GetLastWriteTimeUtc(monFile)
        Dim ln = 0
        Try
            For Each line In File.ReadAllLines(monFile)
                ln += 1
                Dim t = line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab, ","c}, StringSplitOptions.RemoveEmptyEntries)
                If t.Length = 0 Then Continue For
                Select Case t(0).ToLowerInvariant()
                    Case "id"
                        Dim id = Num(t(1)), ext = t.Any(Function(x) x.ToLowerInvariant() = "ext")
                        Dim nums = t.Skip(2).Where(Function(x) x.ToLowerInvariant() <> "ext").Select(Function(x) Num(x)).ToArray()
                        If Trap(0) >= 73 Then Continue For   ' (513 - 1) \ 7 records fit in MonitorIdTrap
                        Trap.AddRange(BitConverter.GetBytes(CUInt(id)))
                        Trap.Add(If(ext OrElse id > &H7FF, &H10, 0) Or (If(nums.Length > 0, nums(0), 8) And 15))
                        Trap.Add(0) : Trap.Add(If(nums.Length > 1, nums(1), 10) And 255)
                        Trap(0) += 1
                    Case "mux"
                        Dim seq = Num(t(1)), off = Num(t(2))
                        If seq <> 12 AndAlso seq <> 28 AndAlso seq <> 31 Then Throw New Exception("mux sequence must be 12, 28 or 31")
                        If Not Mux.ContainsKey(seq) Then Mux(seq) = New List(Of Byte)
                        For k = 3 To t.Length - 1
                            While Mux(seq).Count <= off + k - 3 : Mux(seq).Add(0) : End While
                            Mux(seq)(off + k - 3) = Num(t(k)) And 255
                        Next
                    Case Else
                        Dim off = Num(t(0))
                        For k = 1 To t.Length - 1 : Mon(off + k - 1) = Num(t(k)) And 255 : Next
                End Select
            Next
            Console.WriteLine("monitor file {0} loaded ({1} trap ID(s))", monFile, Trap(0))
        Catch ex As Exception
            Console.WriteLine("monitor file {0} line {1}: {2}", monFile, ln, ex.Message)
        End Try
    End Sub

    ' ---- helpers ----
    Function Num(s As String) As Integer
        s = s.Trim().ToLowerInvariant()
        Return If(s.StartsWith("0x"), Convert.ToInt32(s.Substring(2), 16), Integer.Parse(s))
    End Function

    Sub Parts(v As String, arr() As Integer)
        Dim s = v.Split("."c)
        For i = 0 To Math.Min(s.Length, arr.Length) - 1 : arr(i) = Num(s(i)) : Next
    End Sub

    Function Hx(b As IEnumerable(Of Byte)) As String
        Return String.Join(" ", b.Select(Function(x) x.ToString("X2")))
    End Function
End Module
