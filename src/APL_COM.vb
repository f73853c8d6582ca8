Imports ECU_Control_Tool.DEF_Type

''' <summary>
''' Holds the shared state and the framed serial protocol for the connected device. Outgoing frames
''' are staged in one of two one-frame queues: SP1_TransmitA holds replies that DataReceive sends at
''' once, and SP1_TransmitB holds requests that the SerialPort tick sends. Incoming bytes are
''' assembled by SerialPort_Receiver and dispatched by SerialPort_InstructionsMenu to the
''' Instruction_*_R handlers. Those handlers update the fields below and usually stage the next
''' frame on queue A.
''' </summary>
Module APL_COM
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   INSTRUCTION SET PORT_1
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public ECU_TypeVer(255) As String
    ''' <summary>
    ''' Device type decoded from a 200 reply or from an uploader identity reply. 0 means no device
    ''' is identified, and SerialPort keeps queuing identity requests while it stays 0.
    ''' </summary>
    Public ECU_Type As Integer
    ''' <summary>
    ''' Copy of ECU_Type taken each time a 200 reply is parsed. Later resets of ECU_Type to 0 leave
    ''' it unchanged.
    ''' </summary>
    Public ECU_TypeMem As Integer
    ''' <summary>
    ''' The four firmware fields are single bytes taken in reply order: row, version, test, res.
    ''' </summary>
    Public ECU_FirmwareRow As Byte
    Public ECU_FirmwareVer As Byte
    Public ECU_FirmwareTest As Byte
    Public ECU_FirmwareRes As Byte
    ''' <summary>
    ''' Serial number built from three reply bytes by ConvertBytesToUInt24, so it ranges from 0 to
    ''' 16777215.
    ''' </summary>
    Public ECU_Serial As Integer
    Public ECU_PcbVersion As Byte
    Public ECU_HwVersion As Byte

    ''' <summary>
    ''' Uploader row and version arrive in both the 200 reply and the uploader identity reply.
    ''' </summary>
    Public Uploader_Row As Byte
    Public Uploader_Ver As Byte

    ''' <summary>
    ''' GetDeviceTypeAccept sets this to ECU_Type only when that type is listed in AcceptableDevice.
    ''' A miss keeps the previous value, so acceptance is tested as ECU_Type &lt;&gt;
    ''' DeviceTypeAccept rather than by a flag.
    ''' </summary>
    Public DeviceTypeAccept As Integer
    Public DeviceTypeName() As String
    ''' <summary>
    ''' Must be filled before any identity reply is handled, because GetDeviceTypeAccept reads its
    ''' Length.
    ''' </summary>
    Public AcceptableDevice() As Integer

    ''' <summary>
    ''' Six characters that WriteToFlashCoder splits into three two-character pairs and stores, last
    ''' pair first, as the address of the first uploader row.
    ''' </summary>
    Public CAN_FlasHAddr As String = "000600"

    ''' <summary>
    ''' IniStart is raised when an accepted device answers 200 and is cleared, together with
    ''' IniFinished, when a rejected one does. SerialPort starts the first read only once
    ''' IniFinished is true.
    ''' </summary>
    Public IniStart As Boolean
    Public IniFinished As Boolean

    ''' <summary>
    ''' Name of the port SetSerialPort opens. It is replaced by a newly seen port name unless the
    ''' user picked a port.
    ''' </summary>
    Public SP1_Name As String = "COM"
    ''' <summary>
    ''' Baud rate applied whenever SetSerialPort opens the port. SerialPort copies the rate reached
    ''' while hunting back into it.
    ''' </summary>
    Public SP1_BaudRate As Integer
    ''' <summary>
    ''' Port names seen at the last scan, 32 slots, padded with "COM". SetSerialPort switches to a
    ''' port only when its name is absent here.
    ''' </summary>
    Public SP1_NameMem(31) As String
    Public SP1_Status As Boolean = False
    ''' <summary>
    ''' Counts ticks while the port is closed. Once it passes 30, SerialPort retries the open and
    ''' resets it.
    ''' </summary>
    Public SP1_ConnectRepeater As Integer
    ''' <summary>
    ''' Queue A is a one-frame slot. CntInstr is the parameter count plus one, NumInstr is the
    ''' instruction number and ParamArr holds the parameters. SendFlag asks DataReceive to frame and
    ''' write the slot right after the byte that triggered it, and a second fill before sending
    ''' overwrites the first.
    ''' </summary>
    Public SP1_TransmitA_CntInstr As Integer = 0
    Public SP1_TransmitA_NumInstr As Integer = 0
    Public SP1_TransmitA_ParamArr(255) As Integer
    Public SP1_TransmitA_SendFlag As Boolean = False
    ''' <summary>
    ''' Queue B has the same layout as queue A, but SerialPort sends it on its tick once any
    ''' SendDelay has run out.
    ''' </summary>
    Public SP1_TransmitB_CntInstr As Integer = 0
    Public SP1_TransmitB_NumInstr As Integer = 0
    Public SP1_TransmitB_ParamArr(255) As Integer
    Public SP1_TransmitB_SendFlag As Boolean = False
    ''' <summary>
    ''' Payload of the last received frame. Index 0 holds the length byte minus one, index 1 the
    ''' instruction number, and parameters start at index 2.
    ''' </summary>
    Public SP1_Instruct_R(256) As Byte
    ''' <summary>
    ''' Receiver state: 0 waits for &amp;HDE, 1 waits for &amp;HDA, 2 reads the length byte, and 3
    ''' reads the payload and then the checksum.
    ''' </summary>
    Public SP1_Sync As Integer = 0
    ''' <summary>
    ''' Running sum of the length byte, payload and checksum. It is kept at or below 256 by
    ''' subtracting 256 once it passes 256.
    ''' </summary>
    Public SP1_Checksum As Integer = 0
    ''' <summary>
    ''' SP1_Pntr is the write index into SP1_Instruct_R. SP1_Cntr counts the payload bytes still
    ''' expected before the checksum.
    ''' </summary>
    Public SP1_Pntr As Integer = 0
    Public SP1_Cntr As Integer = 0
    ''' <summary>
    ''' Set when a frame passes its checksum. The receiver drops further bytes until
    ''' SerialPort_InstructionsMenu clears it.
    ''' </summary>
    Public SP1_InstrFlag_R As Boolean = False
    ''' <summary>
    ''' Ticks since the last recognised reply. SerialPort increments it and changes the baud rate
    ''' once it passes 80 before a device is accepted.
    ''' </summary>
    Public SP1_TimerTick As Integer = 0
    Public T_ComSendFlag As Boolean = False
    ''' <summary>
    ''' When true, the next SetSerialPort opens SP1_Name as it stands and then clears this flag.
    ''' </summary>
    Public TsbPortUserSelect As Boolean

    ''' <summary>
    ''' When true, port write and read failures show message boxes.
    ''' </summary>
    Private SerialPort_Debug As Boolean = False
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END OF INSTRUCTION SET PORT_1
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   Read Write
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Dst_Arr_A As Integer = 0
    ''' <summary>
    ''' Dst_Arr_A to Dst_Arr_F are sent as the first parameter of 201 and 202 requests for blocks A
    ''' to F.
    ''' </summary>
    Public Dst_Arr_B As Integer = 0
    Public Dst_Arr_C As Integer = 0
    Public Dst_Arr_D As Integer = 0
    Public Dst_Arr_E As Integer = 0
    Public Dst_Arr_F As Integer = 0

    ''' <summary>
    ''' Copied into index 0 of both ReadMCU_* and WriteMCU_* by Instruction_201_T and
    ''' Instruction_202_T, and sent as the second request parameter. Verification compares index 0
    ''' as well.
    ''' </summary>
    Public Dst_Arr_A0 As Integer = 0
    Public Dst_Arr_B0 As Integer = 0
    Public Dst_Arr_C0 As Integer = 0
    Public Dst_Arr_D0 As Integer = 0
    Public Dst_Arr_E0 As Integer = 0
    Public Dst_Arr_F0 As Integer = 0

    ''' <summary>
    ''' Number of 8-byte packets in each block. The arrays below are sized from these values once,
    ''' at module initialisation. So RW_Paket_A = 1 gives 9-byte arrays (index 0 plus 8 data bytes),
    ''' and a later change here does not resize them.
    ''' </summary>
    Public RW_Paket_A As Integer = 1
    Public RW_Paket_B As Integer = 1
    Public RW_Paket_C As Integer = 1
    Public RW_Paket_D As Integer = 1
    Public RW_Paket_E As Integer = 1
    Public RW_Paket_F As Integer = 1

    ''' <summary>
    ''' Blocks read back from the device. Index 0 is the header byte, and packet n fills indexes
    ''' n*8+1 to n*8+8.
    ''' </summary>
    Public ReadMCU_A(RW_Paket_A * 8) As Byte
    Public ReadMCU_B(RW_Paket_B * 8) As Byte
    Public ReadMCU_C(RW_Paket_C * 8) As Byte
    Public ReadMCU_D(RW_Paket_D * 8) As Byte
    Public ReadMCU_E(RW_Paket_E * 8) As Byte
    Public ReadMCU_F(RW_Paket_F * 8) As Byte

    ''' <summary>
    ''' Blocks to send. They use the same layout as ReadMCU_* and are compared with them element by
    ''' element when a write is verified.
    ''' </summary>
    Public WriteMCU_A(RW_Paket_A * 8) As Byte
    Public WriteMCU_B(RW_Paket_B * 8) As Byte
    Public WriteMCU_C(RW_Paket_C * 8) As Byte
    Public WriteMCU_D(RW_Paket_D * 8) As Byte
    Public WriteMCU_E(RW_Paket_E * 8) As Byte
    Public WriteMCU_F(RW_Paket_F * 8) As Byte
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END OF Read Write
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   Read Write PARAMETERS
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public WritingProcess As Boolean = False
    ''' <summary>
    ''' True while a block read runs. It blocks simulator sends, and when it turns false with
    ''' VerifyFlag set, SerialPort runs the map comparison.
    ''' </summary>
    Public ReadingProcess As Boolean = False
    ''' <summary>
    ''' Marks a write that must be read back and verified. Instruction_202_T sets it, and it is
    ''' cleared when the verify read ends or fails.
    ''' </summary>
    Public WR_Process As Boolean = False

    ''' <summary>
    ''' WR_Start is the first block (0 to 5 for A to F) and WR_Count is the number of blocks. WR_Num
    ''' is the offset of the current block from WR_Start, and WR_Paket is the packet count of the
    ''' current block.
    ''' </summary>
    Public WR_Start As Integer
    Public WR_Count As Integer
    Public WR_Paket As Integer
    Public WR_Num As Integer
    ''' <summary>
    ''' Status text and progress percentage, updated by the read, write and upload handlers.
    ''' </summary>
    Public WR_StatusLB As String
    Public WR_StatusPB As Integer
    ''' <summary>
    ''' One-shot flag raised when the last block of a read finishes or a verify fails; SerialPort
    ''' consumes it.
    ''' </summary>
    Public AllReadingProcessEnd As Boolean

    ''' <summary>
    ''' ColorPBRW takes one of these three colours: aqua while reading or writing, lime after a good
    ''' verify, red after a bad one.
    ''' </summary>
    Public RW_ColorPB As Object = System.Drawing.Color.Aqua
    Public VOK_ColorPB As Object = System.Drawing.Color.Lime
    Public VKO_ColorPB As Object = System.Drawing.Color.Red
    Public ColorPBRW
    ''' <summary>
    ''' Raised when an accepted device answers 200 and cleared when a rejected one does. While it is
    ''' false, SerialPort keeps hunting for the device.
    ''' </summary>
    Public FirstReadStart As Boolean
    ''' <summary>
    ''' Sent as the two parameters of instruction 203 once every block of a read has arrived.
    ''' </summary>
    Public WR_ProcessEndParam1 As Byte
    Public WR_ProcessEndParam2 As Byte
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END OF Read Write PARAMETERS
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   Write to Flash
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public VerifyFlag As Boolean
    ''' <summary>
    ''' Number of ticks to hold back queue B after MonitorStop. While it is above zero, SerialPort
    ''' also keeps SP1_TimerTick at 0.
    ''' </summary>
    Public SendDelay As Integer
    ''' <summary>
    ''' WriteToFlashStart asks SerialPort to begin an upload, and WriteToFlashDelay counts that
    ''' start's ticks. WriteToFlashProcess is set when the uploader entry frame is queued and
    ''' cleared when a block read completes; while it is set, upload progress also drives
    ''' WR_StatusPB.
    ''' </summary>
    Public WriteToFlashStart As Boolean
    Public WriteToFlashDelay As Integer
    Public WriteToFlashProcess As Boolean
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END OF Write to Flash
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   SIMULATOR VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Simulator() As Byte
    ' CAN message being edited in Dialog_CanMessageSetup: flags, ID (4 bytes, high first),
    ' start bit, stop bit, and the data conversion type at index 9.
    Public CanMessage(9) As Byte
    ''' <summary>
    ''' SimulatorSend requests one 220 frame. SimulatorReturn is true once the device has
    ''' acknowledged the last frame or the SimulatorReturnSet countdown has run out.
    ''' </summary>
    Public SimulatorSend As Boolean
    Public SimulatorReturn As Boolean
    Public SimulatorReturnSet As Byte
    Public SimulatorLoad As Boolean
    Public SimulatorDelay As Integer
    ''' <summary>
    ''' Upper bound of the first dimension of the three arrays below, so each has 6 rows.
    ''' </summary>
    Public Simulator_RadioBut As Integer = 5
    Public Simulator_ArrNameEnaCB(Simulator_RadioBut, 7) As Boolean
    Public Simulator_ArrNUDValue(Simulator_RadioBut, 7) As Integer
    Public Simulator_ArrOnOFFCB(Simulator_RadioBut, 31) As Boolean
    Public SimTest01 As Integer
    Public SimulatorMirr() As Byte
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END SIMULATOR VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   MONITOR VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Monitor(256) As Byte
    ''' <summary>
    ''' Seven-byte records taken from monitor slot 28 (Monitor bytes 224 to 231) and indexed by that
    ''' slot's first byte. Its 44 bytes hold records 0 to 5.
    ''' </summary>
    Public Monitor_28(43) As Byte
    ''' <summary>
    ''' Start of the monitor slot whose first byte selects the Monitor_28 record; 224 is slot 28
    ''' times 8.
    ''' </summary>
    Public Monitor_28_Addr As Integer = 224
    ''' <summary>
    ''' Counts complete monitor cycles and is reset when a device is accepted.
    ''' </summary>
    Public MonitorPaket As Integer
    ''' <summary>
    ''' While true, SerialPort re-sends the monitor request every 101 ticks after a 30-tick start
    ''' delay.
    ''' </summary>
    Public MonitorActive As Boolean
    ''' <summary>
    ''' Records gathered from the slot at MonitorIdTrapAddr (96, which is slot 12). Record k of 7
    ''' bytes lands at k*7, so record numbers up to 72 fit in the 513 bytes.
    ''' </summary>
    Public MonitorIdTrap(512) As Byte
    Public MonitorIdTrapAddr As Integer = 96
    ''' <summary>
    ''' Sequence number of the last slot in a monitor cycle, set by Instruction_210_T. Its arrival
    ''' completes the cycle.
    ''' </summary>
    Public MonitorEndSeqNum As Integer
    ''' <summary>
    ''' Records from the slot at MonitorBootAddr (248, which is slot 31); 33 entries hold records 0
    ''' to 3. This slot is refreshed only when the request ends at 31, which SerialPort uses while
    ''' MonitorBootRead is non-zero.
    ''' </summary>
    Public MonitorBoot(32) As Integer
    Public MonitorBootAddr As Integer = 248
    ''' <summary>
    ''' Ticks since monitoring became active, capped at 30.
    ''' </summary>
    Public MonitorFirstDelay As Integer
    ''' <summary>
    ''' MonitorFromEcuRefresh is raised when a monitor cycle completes. MonitorToEcuRefresh counts
    ''' ticks between monitor requests and is preset to 101 while monitoring is inactive, so the
    ''' first request goes out as soon as the start delay ends.
    ''' </summary>
    Public MonitorFromEcuRefresh As Boolean
    Public MonitorToEcuRefresh As Integer
    ''' <summary>
    ''' A non-zero value selects the monitor request ending at slot 31 instead of the one ending at
    ''' slot 28.
    ''' </summary>
    Public MonitorBootRead As Byte
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END MONITOR VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   LogFile_Logger
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public LogFile_Cnt As Integer
    Public LogFile_RW(1) As String
    Public LogPaketLast As Integer
    Public LogActive As Boolean
    Public LogWrite As Integer
    Public LogStart As Boolean
    Public LogTime As Date
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END LogFile_Logger
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   PLAYER_LOGGER
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public LoggerPlay As Boolean
    Public LogData_R() As Object
    Public LogStop As Boolean
    Public LoggerMove As Boolean
    Public LoggerDecoderFault As Boolean
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    END PLAYER_LOGGER
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' UPLOADER VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public UploaderArrIn() As String
    ''' <summary>
    ''' Device type the upload plan is tagged with; SerialPort sets it to ECU_Type before entering
    ''' the uploader. The uploader identity reply must match it.
    ''' </summary>
    Public UploaderType As Integer
    ''' <summary>
    ''' Upload plan with one row per command and 18 columns. Column 0 is the row type: 0 and 1 are
    ''' address commands, 2 is data and 3 is end. Column 1 holds an address byte or a data length,
    ''' and columns 2 to 17 hold up to 16 data bytes. UploaderRowInRange rejects every row until the
    ''' plan has at least 18 columns.
    ''' </summary>
    Public UploaderArrOut(1, 1) As Byte
    ''' <summary>
    ''' UploaderAdr is the first data row of the current run. UploaderAdrNext equals it until a page
    ''' meets a non-data row, and then holds that row.
    ''' </summary>
    Public UploaderAdr As Integer
    Public UploaderAdrNext As Integer
    ''' <summary>
    ''' Page number last served, or -1 after an address command so the next page request is treated
    ''' as new.
    ''' </summary>
    Public UploaderLastPage As Integer
    ''' <summary>
    ''' Upload progress in percent, capped at 100.
    ''' </summary>
    Public UploaderProgress As Integer
    ''' <summary>
    ''' True from the start of an upload until an end command is sent. While true, silence on the
    ''' port forces 57600 instead of toggling the rate, and simulator frames and the first read are
    ''' held back.
    ''' </summary>
    Public UploaderActive As Boolean = False
    Public UploaderLoad As Boolean
    ''' <summary>
    ''' UplSerFW is raised, with AplSerFW cleared and AplSerFWTim reset, when an accepted device
    ''' answers in uploader mode while no upload runs. An accepted 200 reply sets AplSerFW.
    ''' </summary>
    Public UplSerFW As Boolean
    Public AplSerFW As Boolean
    Public AplSerFWTim As Integer
    Public UpdateShow As Boolean
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   END UPLOADER VARIABLES
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   SERIAL PORT
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public DeviceAccept As Boolean
    ''' <summary>
    ''' When RxD_Debug is true, DataReceive copies each raw byte into RxD_Data at RxD_Cnt.
    ''' </summary>
    Public RxD_Debug As Boolean = False
    Public RxD_Data(255) As Byte
    Public RxD_Cnt As Byte
    Public RxD_Index As Byte
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    END SERIAL PORT
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Sub GetDeviceTypeName()
        ' Fills a 35-entry table of display names indexed by DEF_CommonType values. Both MCA09
        ' variants share "MCA09", and unlisted indexes stay Nothing.
        ReDim DeviceTypeName(34)
        DeviceTypeName(DEF_Type.DEF_CommonType.NGTR_) = "NGTR-"
        DeviceTypeName(DEF_Type.DEF_CommonType.PDM_) = "PDM-"
        DeviceTypeName(DEF_Type.DEF_CommonType.MCA08) = "MCA08"
        DeviceTypeName(DEF_Type.DEF_CommonType.MCA09_K) = "MCA09"
        DeviceTypeName(DEF_Type.DEF_CommonType.MCA09_Z) = "MCA09"
        DeviceTypeName(DEF_Type.DEF_CommonType.NGTR05) = "NGTR05"
        DeviceTypeName(DEF_Type.DEF_CommonType.AWD01) = "AWD01"
        DeviceTypeName(DEF_Type.DEF_CommonType.CANMODULE) = "CANMOD03"
    End Sub

    ''' <summary>
    ''' Maps hardware version numbers 0 to 24 to the letters A to Z without I, so 8 gives "J" and 24
    ''' gives "Z". Other indexes stay Nothing.
    ''' </summary>
    Public Sub GetEcuTypeHwVer()
        ECU_TypeVer(0) = "A"
        ECU_TypeVer(1) = "B"
        ECU_TypeVer(2) = "C"
        ECU_TypeVer(3) = "D"
        ECU_TypeVer(4) = "E"
        ECU_TypeVer(5) = "F"
        ECU_TypeVer(6) = "G"
        ECU_TypeVer(7) = "H"
        ECU_TypeVer(8) = "J"
        ECU_TypeVer(9) = "K"
        ECU_TypeVer(10) = "L"
        ECU_TypeVer(11) = "M"
        ECU_TypeVer(12) = "N"
        ECU_TypeVer(13) = "O"
        ECU_TypeVer(14) = "P"
        ECU_TypeVer(15) = "Q"
        ECU_TypeVer(16) = "R"
        ECU_TypeVer(17) = "S"
        ECU_TypeVer(18) = "T"
        ECU_TypeVer(19) = "U"
        ECU_TypeVer(20) = "V"
        ECU_TypeVer(21) = "W"
        ECU_TypeVer(22) = "X"
        ECU_TypeVer(23) = "Y"
        ECU_TypeVer(24) = "Z"
    End Sub

    ''' <summary>
    ''' Linear search of AcceptableDevice. A miss does not reset DeviceTypeAccept.
    ''' </summary>
    Public Sub GetDeviceTypeAccept()
        For i As Integer = 0 To AcceptableDevice.Length - 1
            If ECU_Type = AcceptableDevice(i) Then
                DeviceTypeAccept = ECU_Type
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only AWD01 changes the software type, setting it to 3 and re-running INI.Inicialization;
    ''' other types leave INI untouched.
    ''' </summary>
    Public Sub SW_TypeSet()
        Select Case ECU_Type
            Case DEF_CommonType.AWD01
                INI.SW_Type = 3
                INI.Inicialization()
        End Select
    End Sub


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   SERIAL PORT INSTRUKCIE
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub SerialPort_Transmitter(ByRef mySendArr As System.Array, ByVal myCount As Integer, ByVal myInstruct As Integer, ByVal myParamArr As System.Array)
        ' Builds one frame in mySendArr: &HDE, &HDA, a length byte equal to myCount+1, the
        ' instruction, myCount-1 parameters from myParamArr, and a checksum. The checksum makes
        ' the bytes from the length byte through the checksum sum to a multiple of 256. Example:
        ' myCount 1 and instruction 200 give DE DA 02 C8 with a sum of 202, so the checksum is
        ' 256-202 = 54 and the frame is five bytes long.
        Dim CheckBytes As Integer
        Dim CntBuild As Integer
        Dim SendArrNum As Integer
        mySendArr(0) = &HDE
        mySendArr(1) = &HDA
        mySendArr(2) = myCount + 1
        mySendArr(3) = myInstruct
        ' Total frame size: two sync bytes, the length byte, and the bytes the length counts
        ' (instruction, parameters, checksum).
        SendArrNum = mySendArr(2) + 3
        CheckBytes = mySendArr(2) + mySendArr(3)
        CntBuild = 4
        If SendArrNum > 5 Then
            ' After the loop CntBuild is SendArrNum-1, the last byte of the frame, which is where
            ' the checksum goes. With no parameters it stays 4.
            For CntBuild = 4 To SendArrNum - 2
                mySendArr(CntBuild) = myParamArr(CntBuild - 4)
                CheckBytes += mySendArr(CntBuild)
            Next
        End If
        Dim ChecksumDiv As Integer = CheckBytes Mod 256
        ' A sum already divisible by 256 needs a checksum of 0, since 256 does not fit in a byte.
        If ChecksumDiv = 0 Then
            mySendArr(CntBuild) = 0
        Else
            mySendArr(CntBuild) = 256 - ChecksumDiv
        End If
    End Sub

    ''' <summary>
    ''' Feeds one byte into the frame state machine. A complete frame with a good checksum raises
    ''' SP1_InstrFlag_R, and a bad one returns the machine to waiting for &amp;HDE. Bytes arriving
    ''' while the flag is set are dropped, so the flag must be cleared before the next frame starts.
    ''' </summary>
    Public Sub SerialPort_Receiver(ByVal myByte As Byte)
        If SP1_InstrFlag_R = False Then
            Select Case SP1_Sync
                Case 0
                    If myByte = &HDE Then
                        SP1_Sync += 1
                        ' Each frame restarts writing at index 0.
                        SP1_Pntr = 0
                    End If
                Case 1
                    If myByte = &HDA Then
                        SP1_Sync += 1
                    Else
                        ' Any byte other than &HDA after &HDE restarts the search, so the sequence
                        ' &HDE &HDE &HDA is not taken as a frame start.
                        SP1_Sync = 0
                    End If
                Case 2
                    ' The length counts the instruction, parameters and checksum, so the length
                    ' minus one is the number of payload bytes. That value is stored at index 0
                    ' and also used as the countdown.
                    SP1_Instruct_R(SP1_Pntr) = myByte - 1
                    SP1_Checksum = myByte
                    SP1_Cntr = myByte - 1
                    SP1_Pntr += 1
                    SP1_Sync += 1
                Case 3
                    ' With the countdown at zero, this byte is the checksum, and the frame is
                    ' accepted only if the total is exactly 256. Example: length 02 starts the sum
                    ' at 2, instruction C8 brings it to 202, and checksum 36 brings it to 256.
                    If SP1_Cntr = 0 Then
                        SP1_Checksum += myByte
                        If SP1_Checksum = 256 Then SP1_InstrFlag_R = True
                        SP1_Sync = 0
                    Else
                        SP1_Instruct_R(SP1_Pntr) = myByte
                        SP1_Checksum += myByte

                        ' Keeping the sum at 256 instead of folding it to 0 lets a frame whose
                        ' checksum byte is 0 still finish at exactly 256.
                        If SP1_Checksum > 256 Then
                            SP1_Checksum = SP1_Checksum - 256
                        End If

                        SP1_Pntr += 1
                        SP1_Cntr -= 1
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles one assembled frame. Index 0 is read and then replaced by the instruction number at
    ''' index 1, and each handler receives a counter already pointing at the first parameter. Every
    ''' recognised instruction, including the bare 254, clears SP1_TimerTick, which keeps SerialPort
    ''' from changing the baud rate. Unknown numbers are dropped without clearing it.
    ''' </summary>
    Public Sub SerialPort_InstructionsMenu()
        Dim CntByte As Integer
        Dim InstrNum_R As Integer
        Dim SendNumberOfBytes As Integer

        If SP1_InstrFlag_R = True Then
            SP1_InstrFlag_R = False
            CntByte = 0
            InstrNum_R = SP1_Instruct_R(CntByte)
            CntByte += 1
            InstrNum_R = SP1_Instruct_R(CntByte)
            CntByte += 1

            Select Case InstrNum_R
                Case 200
                    ' For 200 and 201, a separate variable holding 2 is passed as the counter; it
                    ' equals CntByte at this point.
                    SendNumberOfBytes = 2
                    Instruction_200_R(SendNumberOfBytes)
                    SP1_TimerTick = 0
                Case 201
                    SendNumberOfBytes = 2
                    Instruction_201_R(SendNumberOfBytes)
                    SP1_TimerTick = 0
                Case 202
                    Instruction_202_R(CntByte)
                    SP1_TimerTick = 0
                Case 210
                    Instruction_210_R(CntByte)
                    SP1_TimerTick = 0
                Case 220
                    Instruction_220_R(CntByte)
                    SP1_TimerTick = 0
                Case 252
                    Instruction_252_R(CntByte)
                    SP1_TimerTick = 0
                Case 254
                    SP1_TimerTick = 0
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Parses a 13-byte identity reply in this order: type (2 bytes), four firmware bytes, serial
    ''' (3 bytes), uploader row and version, PCB version and hardware version. An accepted type arms
    ''' the first read. Any other type is sent a 252 frame carrying 254 on queue B, the same frame
    ''' Instruction_252_T builds, and every start flag is cleared.
    ''' </summary>
    Public Sub Instruction_200_R(ByRef cntByte As Integer)
        ConvertBytesToUInt16(cntByte, ECU_Type)
        ConvertBytesToUInt08(cntByte, ECU_FirmwareRow)
        ConvertBytesToUInt08(cntByte, ECU_FirmwareVer)
        ConvertBytesToUInt08(cntByte, ECU_FirmwareTest)
        ConvertBytesToUInt08(cntByte, ECU_FirmwareRes)
        ConvertBytesToUInt24(cntByte, ECU_Serial)
        ConvertBytesToUInt08(cntByte, Uploader_Row)
        ConvertBytesToUInt08(cntByte, Uploader_Ver)
        ConvertBytesToUInt08(cntByte, ECU_PcbVersion)
        ConvertBytesToUInt08(cntByte, ECU_HwVersion)
        ECU_TypeMem = ECU_Type
        GetDeviceTypeAccept()
        WR_StatusLB = "  Waiting... "
        WR_StatusPB = 0
        If ECU_Type <> DeviceTypeAccept Then
            SP1_TransmitB_CntInstr = 2
            SP1_TransmitB_NumInstr = 252
            SP1_TransmitB_ParamArr(0) = 254
            SP1_TransmitB_SendFlag = True
            DeviceAccept = False
            FirstReadStart = False
            IniStart = False
            IniFinished = False
        Else
            DeviceAccept = True
            FirstReadStart = True
            AplSerFW = True
            ' Monitor cycle counting restarts for each accepted device.
            MonitorPaket = 0

            IniStart = True
        End If
    End Sub

    ''' <summary>
    ''' Handles one 8-byte packet of a block read. The reply echoes two header bytes and the 16-bit
    ''' packet index, and the data lands in the block chosen by WR_Start+WR_Num. Before the last
    ''' packet, the handler asks for the next one. After the last, it may verify the block against
    ''' WriteMCU_*, then either requests the next block from packet 0 or, once WR_Count blocks are
    ''' done, sends 203 and ends the read.
    ''' </summary>
    Public Sub Instruction_201_R(ByRef cntByte As Integer)
        Dim WR_Addr As String = ""
        Dim WR_Arr As Integer
        Dim WR_Addr_05 As Integer
        Dim WR_MCU As Integer
        Dim WR_OK As Boolean = True
        Dim datatoByte As UShort
        Dim DataByteArr As Byte()
        WR_Arr = SP1_Instruct_R(cntByte)
        cntByte += 1
        WR_Addr_05 = SP1_Instruct_R(cntByte)
        cntByte += 1
        WR_MCU = SP1_Instruct_R(cntByte)
        cntByte += 1
        ' The packet index arrives low byte first.
        WR_MCU = WR_MCU + SP1_Instruct_R(cntByte) * 256
        cntByte += 1
        ' Progress before this packet as a percentage of the block; with WR_Paket 4 and index 2 it
        ' is 100/4*2 = 50.
        WR_StatusPB = CInt(100 / WR_Paket * WR_MCU)

        ' Packet n covers data indexes n*8+1 to n*8+8 because index 0 holds the header byte.
        ' Packet 0 of block A fills ReadMCU_A(1) to ReadMCU_A(8).
        For i = WR_MCU * 8 To WR_MCU * 8 + 7
            Select Case WR_Start + WR_Num
                Case 0
                    ReadMCU_A(i + 1) = SP1_Instruct_R(cntByte)
                Case 1
                    ReadMCU_B(i + 1) = SP1_Instruct_R(cntByte)
                Case 2
                    ReadMCU_C(i + 1) = SP1_Instruct_R(cntByte)
                Case 3
                    ReadMCU_D(i + 1) = SP1_Instruct_R(cntByte)
                Case 4
                    ReadMCU_E(i + 1) = SP1_Instruct_R(cntByte)
                Case 5
                    ReadMCU_F(i + 1) = SP1_Instruct_R(cntByte)
            End Select

            cntByte += 1
        Next

        WR_MCU = WR_MCU + 1
        ' The index is advanced before the test, so with WR_Paket 1 the single packet 0 completes
        ' the block.
        If WR_MCU = WR_Paket Then
            WR_StatusPB = 100
            WR_StatusLB = "  Reading OK "
            WriteToFlashProcess = False
            ' Verification also covers index 0, which Instruction_201_T and Instruction_202_T set
            ' to the same header in both arrays.
            If WR_Process = True Then
                Select Case WR_Start + WR_Num
                    Case 0
                        WR_Addr = "A"
                        For j = 0 To RW_Paket_A * 8
                            If ReadMCU_A(j) <> WriteMCU_A(j) Then
                                WR_OK = False
                            End If
                        Next
                    Case 1
                        WR_Addr = "B"
                        For j = 0 To RW_Paket_B * 8
                            If ReadMCU_B(j) <> WriteMCU_B(j) Then
                                WR_OK = False
                            End If
                        Next

                    Case 2
                        WR_Addr = "C"
                        For j = 0 To RW_Paket_C * 8
                            If ReadMCU_C(j) <> WriteMCU_C(j) Then
                                WR_OK = False
                            End If
                        Next

                    Case 3
                        WR_Addr = "D"
                        For j = 0 To RW_Paket_D * 8
                            If ReadMCU_D(j) <> WriteMCU_D(j) Then
                                WR_OK = False
                            End If
                        Next
                    Case 4
                        WR_Addr = "E"
                        For j = 0 To RW_Paket_E * 8
                            If ReadMCU_E(j) <> WriteMCU_E(j) Then
                                WR_OK = False
                            End If
                        Next
                    Case 5
                        WR_Addr = "F"
                        For j = 0 To RW_Paket_F * 8
                            If ReadMCU_F(j) <> WriteMCU_F(j) Then
                                WR_OK = False
                            End If
                        Next
                End Select

                If WR_OK = True Then
                    WR_StatusLB = "  Verifying OK "
                    ColorPBRW = VOK_ColorPB
                Else
                    WR_StatusLB = "  Verifying Bad ! "
                    ColorPBRW = VKO_ColorPB
                End If
            End If
            WR_Num = WR_Num + 1
            ' WR_Num now counts finished blocks; when it reaches WR_Count, the whole range is
            ' done.
            If (WR_Num = WR_Count) Then
                WR_Num = 0
                WR_Process = False
                ReadingProcess = False
                AllReadingProcessEnd = True
                SP1_TransmitA_CntInstr = 3
                SP1_TransmitA_NumInstr = 203
                SP1_TransmitA_ParamArr(0) = WR_ProcessEndParam1
                SP1_TransmitA_ParamArr(1) = WR_ProcessEndParam2
                SP1_TransmitA_SendFlag = True
            Else
                ' The next block starts at packet 0 with the same 201 layout Instruction_201_T
                ' uses: target, header byte, and index 0 as two bytes.
                SP1_TransmitA_CntInstr = 5
                SP1_TransmitA_NumInstr = 201
                Select Case WR_Start + WR_Num
                    Case 0
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_A
                        SP1_TransmitA_ParamArr(1) = ReadMCU_A(0)
                        WR_Paket = RW_Paket_A
                    Case 1
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_B
                        SP1_TransmitA_ParamArr(1) = ReadMCU_B(0)
                        WR_Paket = RW_Paket_B
                    Case 2
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_C
                        SP1_TransmitA_ParamArr(1) = ReadMCU_C(0)
                        WR_Paket = RW_Paket_C
                    Case 3
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_D
                        SP1_TransmitA_ParamArr(1) = ReadMCU_D(0)
                        WR_Paket = RW_Paket_D
                    Case 4
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_E
                        SP1_TransmitA_ParamArr(1) = ReadMCU_E(0)
                        WR_Paket = RW_Paket_E
                    Case 5
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_F
                        SP1_TransmitA_ParamArr(1) = ReadMCU_F(0)
                        WR_Paket = RW_Paket_F
                End Select
                SP1_TransmitA_ParamArr(2) = 0
                SP1_TransmitA_ParamArr(3) = 0
                SP1_TransmitA_SendFlag = True

                ColorPBRW = RW_ColorPB
                WR_StatusLB = "  Reading ... "
            End If
        Else
            ' Mid-block: echo the two header bytes and ask for the packet index just computed.
            ' BitConverter splits it low byte first on a little-endian host.
            SP1_TransmitA_CntInstr = 5
            SP1_TransmitA_NumInstr = 201
            SP1_TransmitA_ParamArr(0) = WR_Arr
            SP1_TransmitA_ParamArr(1) = WR_Addr_05
            datatoByte = WR_MCU
            DataByteArr = BitConverter.GetBytes(datatoByte)
            SP1_TransmitA_ParamArr(2) = DataByteArr(0)
            SP1_TransmitA_ParamArr(3) = DataByteArr(1)
            SP1_TransmitA_SendFlag = True
        End If

        ' A failed verify cancels any frame staged above and clears all read and write flags
        ' before the message, so nothing more is sent for this transfer.
        If WR_OK = False Then
            SP1_TransmitA_SendFlag = False
            WR_Num = 0
            WR_Process = False
            WritingProcess = False
            ReadingProcess = False
            AllReadingProcessEnd = True
            MessageBox.Show("Write MCU (" + WR_Addr + ") failed !!")
        End If
    End Sub

    ''' <summary>
    ''' Handles the acknowledgement of a block write. The device echoes two header bytes and a
    ''' 16-bit packet index. While the index is below WR_Paket, the handler sends that packet's 8
    ''' bytes. Once the index equals WR_Paket, the block is done and the next block is opened with
    ''' index 255,255, as in Instruction_202_T. After the last block, a write marked by WR_Process
    ''' becomes a read of the same range from WR_Start, so Instruction_201_R verifies it.
    ''' </summary>
    Public Sub Instruction_202_R(ByRef cntByte As Integer)
        Dim WR_Arr As Integer
        Dim WR_Addr_05 As Integer
        Dim WR_MCU As Integer
        Dim AddParamByte As Integer = 4
        Dim datatoByte As UShort
        Dim DataByteArr As Byte()

        WR_Arr = SP1_Instruct_R(cntByte)
        cntByte += 1
        WR_Addr_05 = SP1_Instruct_R(cntByte)
        cntByte += 1
        WR_MCU = SP1_Instruct_R(cntByte)
        cntByte += 1
        WR_MCU = WR_MCU + SP1_Instruct_R(cntByte) * 256
        cntByte += 1
        ' Same progress formula as the read; index 3 of 4 packets gives 75.
        WR_StatusPB = CInt(100 / WR_Paket * WR_MCU)

        ' Equality with WR_Paket means packets 0 to WR_Paket-1 have all been handled.
        If WR_MCU = WR_Paket Then
            WR_StatusPB = 100
            WR_Num = WR_Num + 1
            If (WR_Num = WR_Count) Then
                WR_StatusPB = 100
                WR_StatusLB = "  Writing OK "

                If WR_Process = True Then
                    SP1_TransmitA_CntInstr = 5
                    SP1_TransmitA_NumInstr = 201
                    Select Case WR_Start
                        Case 0
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_A
                            SP1_TransmitA_ParamArr(1) = ReadMCU_A(0)
                            WR_Paket = RW_Paket_A
                        Case 1
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_B
                            SP1_TransmitA_ParamArr(1) = ReadMCU_B(0)
                            WR_Paket = RW_Paket_B
                        Case 2
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_C
                            SP1_TransmitA_ParamArr(1) = ReadMCU_C(0)
                            WR_Paket = RW_Paket_C
                        Case 3
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_D
                            SP1_TransmitA_ParamArr(1) = ReadMCU_D(0)
                            WR_Paket = RW_Paket_D
                        Case 4
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_E
                            SP1_TransmitA_ParamArr(1) = ReadMCU_E(0)
                            WR_Paket = RW_Paket_E
                        Case 5
                            SP1_TransmitA_ParamArr(0) = Dst_Arr_F
                            SP1_TransmitA_ParamArr(1) = ReadMCU_F(0)
                            WR_Paket = RW_Paket_F
                    End Select
                    SP1_TransmitA_ParamArr(2) = 0
                    SP1_TransmitA_ParamArr(3) = 0
                    SP1_TransmitA_SendFlag = True
                    ' The readback restarts at block WR_Start, so WR_Num is reset and the mode
                    ' switches from writing to reading.
                    WR_Num = 0
                    WritingProcess = False
                    ReadingProcess = True

                    WR_StatusLB = "  Reading ... "
                End If
            Else
                SP1_TransmitA_CntInstr = 5
                SP1_TransmitA_NumInstr = 202
                Select Case WR_Start + WR_Num
                    Case 0
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_A
                        SP1_TransmitA_ParamArr(1) = WriteMCU_A(0)
                        WR_Paket = RW_Paket_A
                    Case 1
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_B
                        SP1_TransmitA_ParamArr(1) = WriteMCU_B(0)
                        WR_Paket = RW_Paket_B
                    Case 2
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_C
                        SP1_TransmitA_ParamArr(1) = WriteMCU_C(0)
                        WR_Paket = RW_Paket_C
                    Case 3
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_D
                        SP1_TransmitA_ParamArr(1) = WriteMCU_D(0)
                        WR_Paket = RW_Paket_D
                    Case 4
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_E
                        SP1_TransmitA_ParamArr(1) = WriteMCU_E(0)
                        WR_Paket = RW_Paket_E
                    Case 5
                        SP1_TransmitA_ParamArr(0) = Dst_Arr_F
                        SP1_TransmitA_ParamArr(1) = WriteMCU_F(0)
                        WR_Paket = RW_Paket_F
                End Select
                ' Index 255,255 opens a new block rather than naming a packet.
                SP1_TransmitA_ParamArr(2) = 255
                SP1_TransmitA_ParamArr(3) = 255
                SP1_TransmitA_SendFlag = True
            End If
        Else
            ' Twelve parameters: the two echoed header bytes, the packet index low byte first,
            ' then 8 data bytes.
            SP1_TransmitA_CntInstr = 13
            SP1_TransmitA_NumInstr = 202
            SP1_TransmitA_ParamArr(0) = WR_Arr
            SP1_TransmitA_ParamArr(1) = WR_Addr_05
            datatoByte = WR_MCU
            DataByteArr = BitConverter.GetBytes(datatoByte)
            SP1_TransmitA_ParamArr(2) = DataByteArr(0)
            SP1_TransmitA_ParamArr(3) = DataByteArr(1)

            ' The UShort counter doubles as the source index. Packet n sends WriteMCU bytes n*8+1
            ' to n*8+8, skipping the header at index 0.
            For datatoByte = WR_MCU * 8 To WR_MCU * 8 + 7
                Select Case WR_Start + WR_Num
                    Case 0
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_A(datatoByte + 1)
                    Case 1
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_B(datatoByte + 1)
                    Case 2
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_C(datatoByte + 1)
                    Case 3
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_D(datatoByte + 1)
                    Case 4
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_E(datatoByte + 1)
                    Case 5
                        SP1_TransmitA_ParamArr(AddParamByte) = WriteMCU_F(datatoByte + 1)
                End Select
                AddParamByte += 1
            Next
        End If
        SP1_TransmitA_SendFlag = True
    End Sub

    ''' <summary>
    ''' Stores one 8-byte monitor slot at SeqNum*8 and ignores frames whose slot would run past the
    ''' end of Monitor, so slots 0 to 31 are accepted. When the slot equals MonitorEndSeqNum, the
    ''' cycle is complete and three slots are unpacked. The first byte of each selects a record
    ''' number k, and the next seven bytes are copied to k*7..k*7+6 of the matching array if that
    ''' range fits. Example: Monitor(96) = 3 copies Monitor(97..103) to MonitorIdTrap(21..27).
    ''' </summary>
    Public Sub Instruction_210_R(ByRef cntByte As Integer)
        Dim MonitorAddr As Integer
        Dim SeqNum As Integer

        If LoggerPlay = False Then
            SeqNum = SP1_Instruct_R(cntByte)
            MonitorAddr = SeqNum * 8
            ' Monitor has 257 entries, so slot 32 (addresses 256 to 263) is rejected.
            If MonitorAddr + 7 > Monitor.Length - 1 Then Exit Sub
            cntByte += 1
            For i As Integer = MonitorAddr To MonitorAddr + 7
                Monitor(i) = SP1_Instruct_R(cntByte)
                cntByte += 1
            Next
            If SeqNum = MonitorEndSeqNum Then
                MonitorFromEcuRefresh = True
                MonitorPaket = MonitorPaket + 1
                If (Monitor(MonitorIdTrapAddr) * 7) + 6 < MonitorIdTrap.Length Then
                    For i As Integer = 0 To 6
                        MonitorIdTrap((Monitor(MonitorIdTrapAddr) * 7) + i) = Monitor(MonitorIdTrapAddr + 1 + i)
                    Next
                End If
                If (Monitor(MonitorBootAddr) * 7) + 6 < MonitorBoot.Length Then
                    For i As Integer = 0 To 6
                        MonitorBoot((Monitor(MonitorBootAddr) * 7) + i) = Monitor(MonitorBootAddr + 1 + i)
                    Next
                End If
                If (Monitor(Monitor_28_Addr) * 7) + 6 < Monitor_28.Length Then
                    For i As Integer = 0 To 6
                        Monitor_28((Monitor(Monitor_28_Addr) * 7) + i) = Monitor(Monitor_28_Addr + 1 + i)
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acknowledgement of a simulator frame. It lets SerialPort send the next one without waiting
    ''' for the countdown.
    ''' </summary>
    Public Sub Instruction_220_R(ByRef cntByte As Integer)
        SimulatorReturn = True
    End Sub

    ''' <summary>
    ''' Handles uploader messages, whose first parameter is a sub-code. 1 is an identity reply and 2
    ''' asks for the next command. 11 asks for a page of four data rows and 21 for a page of one
    ''' row. 12 and 22 show the flash and eeprom error messages. Replies go on queue A, and rows of
    ''' UploaderArrOut are consumed from UploaderAdr onward.
    ''' </summary>
    Public Sub Instruction_252_R(ByRef cntByte As Integer)
        Dim ArrayOffset As Integer = 0
        Dim RequestArr(1) As Byte
        Dim UploaderCnt As Integer
        Dim FlashProgress As Double
        Dim UploaderArrCnt As Integer

        UploaderCnt = SP1_Instruct_R(cntByte)

        cntByte += 1

        Select Case UploaderCnt
            Case 1
                ConvertBytesToUInt16(cntByte, ECU_Type)
                ConvertBytesToUInt08(cntByte, ECU_FirmwareRow)
                ConvertBytesToUInt08(cntByte, ECU_FirmwareVer)
                ' Two bytes are skipped here where the 200 reply reads test and res, and the PCB
                ' and hardware bytes are not read.
                cntByte += 2
                ConvertBytesToUInt24(cntByte, ECU_Serial)
                ConvertBytesToUInt08(cntByte, Uploader_Row)
                ConvertBytesToUInt08(cntByte, Uploader_Ver)

                GetDeviceTypeAccept()
                If ECU_Type <> DeviceTypeAccept Then
                    DeviceAccept = False
                Else
                    DeviceAccept = True
                    ' The first accepted uploader-mode identity reply outside an upload raises
                    ' UplSerFW. Later ones leave these flags alone while it stays set.
                    If UplSerFW = False And UploaderActive = False Then
                        UplSerFW = True
                        AplSerFWTim = 0
                        AplSerFW = False
                    End If
                End If
                ' During an upload, the reply must come from the type the plan was tagged with. A
                ' match starts the sequence with sub-code 2; a mismatch only shows a message and
                ' sends nothing. Outside an upload, the device is sent the end code 255.
                If UploaderActive = True Then
                    If (UploaderType <> ECU_Type) Then
                        MessageBox.Show("Not compatible uploader file !")
                    Else
                        SP1_TransmitA_CntInstr = 2
                        SP1_TransmitA_NumInstr = 252
                        SP1_TransmitA_ParamArr(0) = 2
                        UploaderAdr = 0
                        SP1_TransmitA_SendFlag = True
                    End If
                Else
                    SP1_TransmitA_CntInstr = 2
                    SP1_TransmitA_NumInstr = 252
                    SP1_TransmitA_ParamArr(0) = 255
                    UploaderAdr = 0
                    SP1_TransmitA_SendFlag = True
                End If
            Case 2
                SP1_TransmitA_CntInstr = 5
                SP1_TransmitA_NumInstr = 252

                ' Until UploaderArrOut has 18 columns and the row exists, nothing is queued and
                ' the device gets no answer.
                If Not UploaderRowInRange(UploaderAdr) Then Exit Sub
                ' Row types 0 and 1 carry three address bytes in columns 1 to 3; type 3 ends the
                ' upload.
                Select Case UploaderArrOut(UploaderAdr, 0)
                    Case 0
                        SP1_TransmitA_ParamArr(0) = 10      ' Write eeprom
                    Case 1
                        SP1_TransmitA_ParamArr(0) = 20      ' Write flash
                    Case 3
                        SP1_TransmitA_ParamArr(0) = 255     ' End
                        UploaderActive = False
                End Select
                SP1_TransmitA_ParamArr(1) = UploaderArrOut(UploaderAdr, 1)
                SP1_TransmitA_ParamArr(2) = UploaderArrOut(UploaderAdr, 2)
                SP1_TransmitA_ParamArr(3) = UploaderArrOut(UploaderAdr, 3)

                UploaderAdr = UploaderAdr + 1
                UploaderAdrNext = UploaderAdr
                ' -1 matches no page, so the device's first page request after this always takes
                ' the new-page path.
                UploaderLastPage = -1
                SP1_TransmitA_SendFlag = True
            ' A page request carries a two-byte page number, echoed back as parameters 1 and 2.
            ' Parameter 3 sums the byte counts of the rows sent. A page is 4 rows of 16 bytes, so
            ' the frame has 68 parameters (count 69). Page p starts at row p*4 + UploaderAdr; with
            ' UploaderAdr 1, page 2 uses rows 9 to 12.
            Case 11
                Dim CntIncrement As Integer
                SP1_TransmitA_ParamArr(1) = SP1_Instruct_R(cntByte)
                SP1_TransmitA_ParamArr(2) = SP1_Instruct_R(cntByte + 1)
                SP1_TransmitA_ParamArr(3) = 0
                ConvertBytesToUInt16(cntByte, ArrayOffset)

                ' A repeated request for the same page is rebuilt from the same rows.
                If (UploaderLastPage = ArrayOffset) Then
                    SP1_TransmitA_CntInstr = 69
                    SP1_TransmitA_NumInstr = 252
                    SP1_TransmitA_ParamArr(0) = 11

                    CntIncrement = 4
                    UploaderArrCnt = (ArrayOffset * 4) + UploaderAdr
                    If Not UploaderRowInRange(UploaderArrCnt) Then Exit Sub

                    ' Rows that are not data rows are sent as 16 zero bytes, and UploaderAdrNext
                    ' records the first such row. The next new page then jumps to that row instead
                    ' of using p*4.
                    For j As Integer = 0 To 3
                        If UploaderRowInRange(UploaderArrCnt) AndAlso UploaderArrOut(UploaderArrCnt, 0) = 2 Then
                            SP1_TransmitA_ParamArr(3) = SP1_TransmitA_ParamArr(3) + UploaderArrOut(UploaderArrCnt, 1)
                            For i = 2 To 17
                                SP1_TransmitA_ParamArr(CntIncrement) = UploaderArrOut(UploaderArrCnt, i)
                                CntIncrement = CntIncrement + 1
                            Next
                            UploaderArrCnt = UploaderArrCnt + 1
                        Else
                            UploaderAdrNext = UploaderArrCnt
                            For i = 2 To 17
                                SP1_TransmitA_ParamArr(CntIncrement) = 0
                                CntIncrement = CntIncrement + 1
                            Next
                        End If
                    Next
                Else
                    ' If the last page met a non-data row, the run is over, and the handler
                    ' restarts from that row, which may be an address command or the end row.
                    If UploaderAdr = UploaderAdrNext Then
                        UploaderLastPage = ArrayOffset
                        UploaderArrCnt = (ArrayOffset * 4) + UploaderAdr
                    Else
                        UploaderLastPage = ArrayOffset
                        UploaderAdr = UploaderAdrNext
                        UploaderArrCnt = UploaderAdr
                    End If
                    If Not UploaderRowInRange(UploaderArrCnt) Then Exit Sub

                    Select Case UploaderArrOut(UploaderArrCnt, 0)
                        Case 0
                            SP1_TransmitA_CntInstr = 5
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 10      ' Write eeprom
                            SP1_TransmitA_ParamArr(1) = UploaderArrOut(UploaderArrCnt, 1)
                            SP1_TransmitA_ParamArr(2) = UploaderArrOut(UploaderArrCnt, 2)
                            SP1_TransmitA_ParamArr(3) = UploaderArrOut(UploaderArrCnt, 3)

                            ' An address command begins a new run of data rows right after it.
                            UploaderAdr = UploaderArrCnt + 1
                            UploaderAdrNext = UploaderAdr
                            UploaderLastPage = -1
                        Case 1
                            SP1_TransmitA_CntInstr = 5
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 20      ' Write flash
                            SP1_TransmitA_ParamArr(1) = UploaderArrOut(UploaderArrCnt, 1)
                            SP1_TransmitA_ParamArr(2) = UploaderArrOut(UploaderArrCnt, 2)
                            SP1_TransmitA_ParamArr(3) = UploaderArrOut(UploaderArrCnt, 3)

                            UploaderAdr = UploaderArrCnt + 1
                            UploaderAdrNext = UploaderAdr
                            UploaderLastPage = -1
                        Case 2
                            SP1_TransmitA_CntInstr = 69
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 11

                            CntIncrement = 4
                            For j As Integer = 0 To 3
                                If UploaderRowInRange(UploaderArrCnt) AndAlso UploaderArrOut(UploaderArrCnt, 0) = 2 Then
                                    SP1_TransmitA_ParamArr(3) = SP1_TransmitA_ParamArr(3) + UploaderArrOut(UploaderArrCnt, 1)
                                    For i = 2 To 17
                                        SP1_TransmitA_ParamArr(CntIncrement) = UploaderArrOut(UploaderArrCnt, i)
                                        CntIncrement = CntIncrement + 1
                                    Next
                                    UploaderArrCnt = UploaderArrCnt + 1
                                Else
                                    UploaderAdrNext = UploaderArrCnt
                                    For i = 2 To 17
                                        SP1_TransmitA_ParamArr(CntIncrement) = 0
                                        CntIncrement = CntIncrement + 1
                                    Next
                                End If
                            Next
                        ' End row: the device gets 255 and the upload flag drops. A write started
                        ' through WriteToFlashStart reports success in the status text here.
                        Case 3
                            SP1_TransmitA_CntInstr = 2
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 255     ' End
                            UploaderActive = False
                            If WriteToFlashProcess Then
                                WR_StatusPB = 100
                                WR_StatusLB = "  Verifying OK "
                            End If
                    End Select
                End If
                SP1_TransmitA_SendFlag = True
            Case 12
                MessageBox.Show("Write Flash Error !")
            ' Same as sub-code 11, except that a page is a single 16-byte row. Page p is row p +
            ' UploaderAdr, and the frame has 20 parameters (count 21).
            Case 21
                Dim CntIncrement As Integer
                SP1_TransmitA_ParamArr(1) = SP1_Instruct_R(cntByte)
                SP1_TransmitA_ParamArr(2) = SP1_Instruct_R(cntByte + 1)
                SP1_TransmitA_ParamArr(3) = 0
                ConvertBytesToUInt16(cntByte, ArrayOffset)
                If (UploaderLastPage = ArrayOffset) Then
                    SP1_TransmitA_CntInstr = 21
                    SP1_TransmitA_NumInstr = 252
                    SP1_TransmitA_ParamArr(0) = 21

                    CntIncrement = 4
                    UploaderArrCnt = (ArrayOffset * 1) + UploaderAdr
                    If Not UploaderRowInRange(UploaderArrCnt) Then Exit Sub

                    If UploaderArrOut(UploaderArrCnt, 0) = 2 Then
                        SP1_TransmitA_ParamArr(3) = SP1_TransmitA_ParamArr(3) + UploaderArrOut(UploaderArrCnt, 1)
                        For i = 2 To 17
                            SP1_TransmitA_ParamArr(CntIncrement) = UploaderArrOut(UploaderArrCnt, i)
                            CntIncrement = CntIncrement + 1
                        Next
                        UploaderArrCnt = UploaderArrCnt + 1
                    Else
                        For i = 2 To 17
                            SP1_TransmitA_ParamArr(CntIncrement) = 0
                            CntIncrement = CntIncrement + 1
                        Next
                    End If
                Else
                    UploaderLastPage = ArrayOffset
                    UploaderArrCnt = (ArrayOffset * 1) + UploaderAdr
                    If Not UploaderRowInRange(UploaderArrCnt) Then Exit Sub

                    Select Case UploaderArrOut(UploaderArrCnt, 0)
                        Case 0
                            SP1_TransmitA_CntInstr = 5
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 10      ' Write eeprom
                            SP1_TransmitA_ParamArr(1) = UploaderArrOut(UploaderArrCnt, 1)
                            SP1_TransmitA_ParamArr(2) = UploaderArrOut(UploaderArrCnt, 2)
                            SP1_TransmitA_ParamArr(3) = UploaderArrOut(UploaderArrCnt, 3)

                            UploaderAdr = UploaderArrCnt + 1
                            UploaderAdrNext = UploaderAdr
                            UploaderLastPage = -1
                        Case 1
                            SP1_TransmitA_CntInstr = 5
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 20      ' Write flash
                            SP1_TransmitA_ParamArr(1) = UploaderArrOut(UploaderArrCnt, 1)
                            SP1_TransmitA_ParamArr(2) = UploaderArrOut(UploaderArrCnt, 2)
                            SP1_TransmitA_ParamArr(3) = UploaderArrOut(UploaderArrCnt, 3)

                            UploaderAdr = UploaderArrCnt + 1
                            UploaderAdrNext = UploaderAdr
                            UploaderLastPage = -1
                        Case 2
                            SP1_TransmitA_CntInstr = 21

                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 21
                            CntIncrement = 4
                            SP1_TransmitA_ParamArr(3) = SP1_TransmitA_ParamArr(3) + UploaderArrOut(UploaderArrCnt, 1)
                            For i = 2 To 17
                                SP1_TransmitA_ParamArr(CntIncrement) = UploaderArrOut(UploaderArrCnt, i)
                                CntIncrement = CntIncrement + 1
                            Next
                        Case 3
                            SP1_TransmitA_CntInstr = 2
                            SP1_TransmitA_NumInstr = 252
                            SP1_TransmitA_ParamArr(0) = 255     ' End
                            UploaderActive = False
                    End Select

                End If
                SP1_TransmitA_SendFlag = True

            Case 22
                MessageBox.Show("Write Eeprom Error !")
        End Select
        ' Progress is rows passed over total rows; UploaderArrOut has 18 columns, so Length/18 is
        ' the row count. Example: 101 rows, page 10 and UploaderAdr 1 give (40+1)*100/101 = 40.6,
        ' rounded to 41.
        If SP1_TransmitA_ParamArr(0) = 11 Then
            FlashProgress = (((ArrayOffset * 4) + UploaderAdr) * 100) / (UploaderArrOut.Length / 18)
            FlashProgress = Math.Round(FlashProgress)

            If (FlashProgress > 100) Then
                UploaderProgress = 100
                If WriteToFlashProcess Then
                    WR_StatusPB = 100
                End If
            Else
                UploaderProgress = CInt(FlashProgress)
                If WriteToFlashProcess Then
                    WR_StatusPB = CInt(FlashProgress)
                End If
            End If
        End If

        ' For one-row pages, the page number counts rows directly, without the factor of 4.
        If SP1_TransmitA_ParamArr(0) = 21 Then
            FlashProgress = (((ArrayOffset * 1) + UploaderAdr) * 100) / (UploaderArrOut.Length / 18)
            FlashProgress = Math.Round(FlashProgress)

            If (FlashProgress > 100) Then
                UploaderProgress = 100
            Else
                UploaderProgress = CInt(FlashProgress)
            End If
        End If
    End Sub

    ''' <summary>
    ''' True only for an existing row of a plan with at least 18 columns. The initial 2 by 2 array
    ''' fails every call.
    ''' </summary>
    Private Function UploaderRowInRange(ByVal myRow As Integer) As Boolean
        Return myRow >= 0 AndAlso myRow <= UploaderArrOut.GetUpperBound(0) AndAlso UploaderArrOut.GetUpperBound(1) >= 17
    End Function

    ''' <summary>
    ''' Queues an identity request (instruction 200, no parameters) on queue A, the reply-path twin
    ''' of Instruction_200_T.
    ''' </summary>
    Public Sub Instruction_254(ByRef cntByte As Integer)
        SP1_TransmitA_CntInstr = 1
        SP1_TransmitA_NumInstr = 200
        SP1_TransmitA_SendFlag = True
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   SERIAL PORT INSTRUKCIE END
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   SERIAL PORT TRANSFER
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub Instruction_200_T()
        ' Identity request with no parameters; count 1 gives a five-byte frame.
        SP1_TransmitB_CntInstr = 1
        SP1_TransmitB_NumInstr = 200
        SP1_TransmitB_SendFlag = True
    End Sub

    ''' <summary>
    ''' Starts a block read by writing the header bytes into index 0 of all twelve arrays, then
    ''' queues a 201 for block WR_Start at packet 0 on queue B. Instruction_201_R drives the rest of
    ''' the read from the replies.
    ''' </summary>
    Public Sub Instruction_201_T()
        WriteMCU_A(0) = Dst_Arr_A0
        WriteMCU_B(0) = Dst_Arr_B0
        WriteMCU_C(0) = Dst_Arr_C0
        WriteMCU_D(0) = Dst_Arr_D0
        WriteMCU_E(0) = Dst_Arr_E0
        WriteMCU_F(0) = Dst_Arr_F0

        ReadMCU_A(0) = Dst_Arr_A0
        ReadMCU_B(0) = Dst_Arr_B0
        ReadMCU_C(0) = Dst_Arr_C0
        ReadMCU_D(0) = Dst_Arr_D0
        ReadMCU_E(0) = Dst_Arr_E0
        ReadMCU_F(0) = Dst_Arr_F0

        SP1_TransmitB_CntInstr = 5
        SP1_TransmitB_NumInstr = 201

        Select Case WR_Start
            Case 0
                SP1_TransmitB_ParamArr(0) = Dst_Arr_A
                SP1_TransmitB_ParamArr(1) = ReadMCU_A(0)
                WR_Paket = RW_Paket_A
            Case 1
                SP1_TransmitB_ParamArr(0) = Dst_Arr_B
                SP1_TransmitB_ParamArr(1) = ReadMCU_B(0)
                WR_Paket = RW_Paket_B
            Case 2
                SP1_TransmitB_ParamArr(0) = Dst_Arr_C
                SP1_TransmitB_ParamArr(1) = ReadMCU_C(0)
                WR_Paket = RW_Paket_C
            Case 3
                SP1_TransmitB_ParamArr(0) = Dst_Arr_D
                SP1_TransmitB_ParamArr(1) = ReadMCU_D(0)
                WR_Paket = RW_Paket_D
            Case 4
                SP1_TransmitB_ParamArr(0) = Dst_Arr_E
                SP1_TransmitB_ParamArr(1) = ReadMCU_E(0)
                WR_Paket = RW_Paket_E
            Case 5
                SP1_TransmitB_ParamArr(0) = Dst_Arr_F
                SP1_TransmitB_ParamArr(1) = ReadMCU_F(0)
                WR_Paket = RW_Paket_F
        End Select
        SP1_TransmitB_ParamArr(2) = 0
        SP1_TransmitB_ParamArr(3) = 0
        SP1_TransmitB_SendFlag = True
        WR_Num = 0
        ReadingProcess = True

        WR_StatusPB = 0
        ColorPBRW = RW_ColorPB
        WR_StatusLB = "  Reading ... "
    End Sub

    ''' <summary>
    ''' Starts a block write with the same header setup, then queues a 202 for block WR_Start with
    ''' packet index 255,255. It also marks the transfer for verification, so Instruction_202_R
    ''' sends the packets and then reads them back.
    ''' </summary>
    Public Sub Instruction_202_T()
        WriteMCU_A(0) = Dst_Arr_A0
        WriteMCU_B(0) = Dst_Arr_B0
        WriteMCU_C(0) = Dst_Arr_C0
        WriteMCU_D(0) = Dst_Arr_D0
        WriteMCU_E(0) = Dst_Arr_E0
        WriteMCU_F(0) = Dst_Arr_F0

        ReadMCU_A(0) = Dst_Arr_A0
        ReadMCU_B(0) = Dst_Arr_B0
        ReadMCU_C(0) = Dst_Arr_C0
        ReadMCU_D(0) = Dst_Arr_D0
        ReadMCU_E(0) = Dst_Arr_E0
        ReadMCU_F(0) = Dst_Arr_F0

        SP1_TransmitB_CntInstr = 5
        SP1_TransmitB_NumInstr = 202
        Select Case WR_Start
            Case 0
                SP1_TransmitB_ParamArr(0) = Dst_Arr_A
                SP1_TransmitB_ParamArr(1) = WriteMCU_A(0)
                WR_Paket = RW_Paket_A
            Case 1
                SP1_TransmitB_ParamArr(0) = Dst_Arr_B
                SP1_TransmitB_ParamArr(1) = WriteMCU_B(0)
                WR_Paket = RW_Paket_B
            Case 2
                SP1_TransmitB_ParamArr(0) = Dst_Arr_C
                SP1_TransmitB_ParamArr(1) = WriteMCU_C(0)
                WR_Paket = RW_Paket_C
            Case 3
                SP1_TransmitB_ParamArr(0) = Dst_Arr_D
                SP1_TransmitB_ParamArr(1) = WriteMCU_D(0)
                WR_Paket = RW_Paket_D
            Case 4
                SP1_TransmitB_ParamArr(0) = Dst_Arr_E
                SP1_TransmitB_ParamArr(1) = WriteMCU_E(0)
                WR_Paket = RW_Paket_E
            Case 5
                SP1_TransmitB_ParamArr(0) = Dst_Arr_F
                SP1_TransmitB_ParamArr(1) = WriteMCU_F(0)
                WR_Paket = RW_Paket_F
        End Select
        SP1_TransmitB_ParamArr(2) = 255
        SP1_TransmitB_ParamArr(3) = 255
        SP1_TransmitB_SendFlag = True
        WR_Num = 0
        WritingProcess = True
        WR_Process = True

        WR_StatusPB = 0
        ColorPBRW = RW_ColorPB
        WR_StatusLB = "  Writing ... "
    End Sub

    ''' <summary>
    ''' Queues a monitor request. Each string is parsed as base 2 into one byte. The bytes go out as
    ''' flags, myTime, then myByte1 to myByte4, the reverse of the argument order. Example:
    ''' SerialPort's normal call passes "00010000", "00000000", "00010001" and "11111111" as myByte4
    ''' to myByte1, so the frame carries 255, 17, 0, 16. myEndSeq becomes MonitorEndSeqNum for
    ''' Instruction_210_R.
    ''' </summary>
    Public Sub Instruction_210_T(ByRef myFlags As String, ByVal myTime As Integer, ByVal myByte4 As String, ByVal myByte3 As String, ByVal myByte2 As String, ByVal myByte1 As String, ByVal myEndSeq As Integer)
        Dim MontFlag As Byte
        Dim MontByte1 As Byte
        Dim MontByte2 As Byte
        Dim MontByte3 As Byte
        Dim MontByte4 As Byte
        ' Each string must parse to a value no larger than 255 to fit its Byte.
        MontFlag = Convert.ToInt32(myFlags, 2)
        MontByte1 = Convert.ToInt32(myByte1, 2)
        MontByte2 = Convert.ToInt32(myByte2, 2)
        MontByte3 = Convert.ToInt32(myByte3, 2)
        MontByte4 = Convert.ToInt32(myByte4, 2)
        MonitorEndSeqNum = myEndSeq
        SP1_TransmitB_CntInstr = 7
        SP1_TransmitB_NumInstr = 210
        SP1_TransmitB_ParamArr(0) = MontFlag
        SP1_TransmitB_ParamArr(1) = myTime
        SP1_TransmitB_ParamArr(2) = MontByte1
        SP1_TransmitB_ParamArr(3) = MontByte2
        SP1_TransmitB_ParamArr(4) = MontByte3
        SP1_TransmitB_ParamArr(5) = MontByte4
        SP1_TransmitB_SendFlag = True
    End Sub

    ''' <summary>
    ''' Sends Simulator(0) to Simulator(23) as instruction 220 and clears SimulatorReturn.
    ''' SerialPort then waits for the 220 acknowledgement or its countdown before sending another.
    ''' Simulator must hold at least 24 bytes.
    ''' </summary>
    Public Sub Instruction_220_T()
        SP1_TransmitB_CntInstr = 26
        SP1_TransmitB_NumInstr = 220
        For i As Integer = 0 To 23
            SP1_TransmitB_ParamArr(i) = Simulator(i)
        Next
        SP1_TransmitB_SendFlag = True
        SimulatorReturn = False
    End Sub

    ''' <summary>
    ''' Queues 252 with parameter 254 on queue B. SerialPort sends this frame to begin an upload,
    ''' and Instruction_200_R sends the same frame to a rejected type.
    ''' </summary>
    Public Sub Instruction_252_T()
        SP1_TransmitB_CntInstr = 2
        SP1_TransmitB_NumInstr = 252
        SP1_TransmitB_ParamArr(0) = 254
        SP1_TransmitB_SendFlag = True
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    SERIAL PORT TRANSFER END
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Convert Bytes to
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub ConvertBytesToUInt08(ByRef myCount As Integer, ByRef myArgument As UShort)
        ' Reads one payload byte at myCount into myArgument and advances the counter. Callers pass
        ' Byte and Integer fields, which VB converts on the way into and out of the ByRef UShort.
        myArgument = SP1_Instruct_R(myCount)
        myCount += 1
    End Sub

    ''' <summary>
    ''' BitConverter reads the two payload bytes in host order, low byte first on a little-endian
    ''' machine, so bytes 34 12 give &amp;H1234.
    ''' </summary>
    Sub ConvertBytesToUInt16(ByRef myCount As Integer, ByRef myArgument As UShort)
        Dim DataByteArr(1) As Byte

        DataByteArr(0) = SP1_Instruct_R(myCount)
        myCount += 1
        DataByteArr(1) = SP1_Instruct_R(myCount)
        myCount += 1

        myArgument = BitConverter.ToUInt16(DataByteArr, 0)
    End Sub

    ''' <summary>
    ''' Three payload bytes plus a zero top byte, so bytes 01 02 03 give &amp;H030201 (197121).
    ''' </summary>
    Sub ConvertBytesToUInt24(ByRef myCount As Integer, ByRef myArgument As UInteger)
        Dim DataByteArr(3) As Byte

        DataByteArr(0) = SP1_Instruct_R(myCount)
        myCount += 1
        DataByteArr(1) = SP1_Instruct_R(myCount)
        myCount += 1
        DataByteArr(2) = SP1_Instruct_R(myCount)
        myCount += 1
        DataByteArr(3) = 0
        myArgument = BitConverter.ToUInt32(DataByteArr, 0)
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Convert Bytes to Ends
    '''''''''''''''''''''''''''''''''''''''''''''''''''''


    Public Sub SerialPort(ByRef mySerialPort)
        ' Called on each timer tick with the port object. In order it: hunts for the device by
        ' baud rate or reopens a closed port; starts the first read once initialisation is done;
        ' finishes reads and verifies; re-sends the monitor request; paces simulator frames; sends
        ' queue B; and steps an upload start. A frame queued on queue B after the send step goes
        ' out on the next tick.
        Dim SerialValue

        ' Every recognised reply resets this counter, so it measures silence.
        SP1_TimerTick += 1

        If mySerialPort.IsOpen = True Then
            If FirstReadStart = False Then
                If SP1_TimerTick > 100 Then
                    ECU_Type = 0
                    DEF.ShowInfo = 1
                End If
                ' After 81 silent ticks, the rate toggles between 57600 and 1000000, except that
                ' COM1 stays at 57600, and a rate of 0 starts at 57600. Monitoring is then stopped
                ' and an identity request is queued at the new rate.
                If SP1_TimerTick > 80 And UploaderActive = False Then
                    SP1_TimerTick = 0
                    SerialValue = mySerialPort.baudrate

                    If SerialValue = 0 Then
                        mySerialPort.baudrate = 57600
                    ElseIf SerialValue = 57600 Then
                        If SP1_Name = "COM1" Then
                            mySerialPort.baudrate = 57600
                        Else
                            mySerialPort.baudrate = 1000000
                        End If
                    ElseIf SerialValue = 1000000 Then
                        mySerialPort.baudrate = 57600
                    End If

                    SP1_BaudRate = mySerialPort.baudrate
                    MonitorStop(mySerialPort)
                    Instruction_200_T()
                    DEF.ShowInfo = 2
                ElseIf SP1_TimerTick > 40 And UploaderActive = True Then
                    SP1_TimerTick = 0
                    mySerialPort.baudrate = 57600

                ElseIf ECU_Type = 0 And SP1_TransmitB_SendFlag = False Then
                    Instruction_200_T()
                    DEF.ShowInfo = 3
                End If
            End If
        Else
            SP1_ConnectRepeater += 1
            ' A closed port is retried after 31 ticks.
            If SP1_ConnectRepeater > 30 Then
                SP1_ConnectRepeater = 0
                SP1_TimerTick = 0
                ECU_Type = 0
                SetSerialPort(mySerialPort)
                DEF.ShowInfo = 3
            End If
        End If
        ' The first read is started on every tick while these flags hold, and monitoring pauses
        ' while they do.
        If FirstReadStart = True And UploaderActive = False And IniFinished = True Then
            ReadingProcess = False
            WR_Process = False
            FRM_main.Read()
            MonitorActive = False
        End If

        ' One-shot: after a read, the values are loaded unless the read was a verify, and
        ' monitoring resumes.
        If AllReadingProcessEnd = True Then
            AllReadingProcessEnd = False
            If VerifyFlag = False Then
                FRM_main.LoadFromRead()
            End If
            MonitorActive = True
        End If

        Dim MapNotEqual As Boolean = False
        ' A verify ends once reading stops. For software types 1 to 49, ReadMCU_A is compared with
        ' DEF_AWD.AwdMap over the length of WriteMCU_A.
        If (ReadingProcess = False) AndAlso (VerifyFlag = True) Then
            VerifyFlag = False
            Select Case INI.SW_Type
                Case 1 To 49
                    For j = 0 To WriteMCU_A.Length - 1
                        If ReadMCU_A(j) <> DEF_AWD.AwdMap(j) Then MapNotEqual = True
                    Next
            End Select
            If MapNotEqual = True Then
                MessageBox.Show("Map is not equal !!!")
            Else
                MessageBox.Show("Map is equal.")
            End If
        End If

        ' Monitoring waits 30 ticks after becoming active, holding SP1_TimerTick at 0 meanwhile so
        ' no rate change interrupts, and then re-sends its request every 101 ticks.
        ' MonitorBootRead selects the request ending at slot 31 with time 1 over the one ending at
        ' slot 28 with time 5.
        If MonitorActive Then
            MonitorFirstDelay = MonitorFirstDelay + 1
            If MonitorFirstDelay >= 30 Then
                Dim MonitorFlags As String
                MonitorFirstDelay = 30
                MonitorToEcuRefresh = MonitorToEcuRefresh + 1
                If MonitorToEcuRefresh > 100 Then
                    MonitorToEcuRefresh = 0
                    If MonitorBootRead <> 0 Then
                        MonitorFlags = "00000101"
                        Instruction_210_T(MonitorFlags, 1, "10000000", "00000000", "00000000", "00000000", 31)
                    Else
                        MonitorFlags = "00000101"
                        Instruction_210_T(MonitorFlags, 5, "00010000", "00000000", "00010001", "11111111", 28)
                    End If
                    If ECU_Type = 0 Then
                        Instruction_200_T()
                    End If
                End If
            Else
                SP1_TimerTick = 0
            End If
        Else
            MonitorFirstDelay = 0
            MonitorToEcuRefresh = 101
        End If

        ' If no 220 acknowledgement arrives, the 20-tick countdown set at send time lets the next
        ' simulator frame go anyway.
        If SimulatorReturn = False Then
            If SimulatorReturnSet <> 0 Then
                SimulatorReturnSet = SimulatorReturnSet - 1
            Else
                SimulatorReturn = True
            End If
        End If

        ' A simulator frame goes out only when queue B is free and no read, write or upload is
        ' running.
        If SimulatorSend = True And SimulatorReturn = True And SP1_TransmitB_SendFlag = False And ReadingProcess = False And WritingProcess = False And UploaderActive = False Then
            Instruction_220_T()
            SimulatorSend = False
            SimulatorReturnSet = 20
        End If

        ' SendDelay holds back queue B. MonitorStop sets it to 30, so the identity request queued
        ' after it waits that long.
        If SendDelay > 0 Then
            SendDelay = SendDelay - 1
            SP1_TimerTick = 0
        Else
            If SP1_TransmitB_SendFlag = True Then
                DataTransmit(mySerialPort, SP1_TransmitB_CntInstr, SP1_TransmitB_NumInstr, SP1_TransmitB_ParamArr)
                SP1_TransmitB_SendFlag = False
            End If
        End If

        ' Upload start. On the first tick, monitoring stops, a zeroed monitor request is queued,
        ' UploaderActive is set, and the counter jumps to 2. Once the counter passes 30, the plan
        ' is tagged with ECU_Type and the uploader entry frame is queued. The device answers that
        ' frame with a 252 identity reply.
        If (WriteToFlashStart = True And WR_Process = False) Then
            WriteToFlashDelay += 1
            If WriteToFlashDelay = 1 Then
                MonitorActive = False
                Instruction_210_T("00000000", 0, "00000000", "00000000", "00000000", "00000000", 0)
                WriteToFlashDelay += 1
                UploaderActive = True
            End If
            If WriteToFlashDelay > 30 Then
                UploaderType = ECU_Type
                Instruction_252_T()
                WriteToFlashStart = False
                WR_StatusLB = "  Writing ... "
                WriteToFlashProcess = True
            End If
        Else
            WriteToFlashDelay = 0
        End If
    End Sub

    ''' <summary>
    ''' Writes the zeroed monitor request straight to the port instead of waiting for the tick, then
    ''' holds queue B for 30 ticks.
    ''' </summary>
    Public Sub MonitorStop(ByVal mySerialPort As Object)
        MonitorActive = False
        Instruction_210_T("00000000", 0, "00000000", "00000000", "00000000", "00000000", 0)
        DataTransmit(mySerialPort, SP1_TransmitB_CntInstr, SP1_TransmitB_NumInstr, SP1_TransmitB_ParamArr)
        SendDelay = 30
    End Sub


    ''' <summary>
    ''' Opens the serial port. An open port is closed first, and every current port name is recorded
    ''' in SP1_NameMem. Unless the user picked a port, the first system port missing from
    ''' SP1_NameMem is chosen; if none is missing, SP1_Name is reopened. After a successful open,
    ''' the port is marked up and an identity request is queued.
    ''' </summary>
    Public Sub SetSerialPort(ByRef mySerialPort)
        Dim PortPointer As Integer
        Dim NameFind As Boolean
        Dim NameTest As String
        Dim PortNameMem As String
        Dim PortFind As Integer
        If mySerialPort.IsOpen Then
            Try
                mySerialPort.Close()
                SP1_Status = False
                ECU_Type = 0
                For i As Integer = 0 To SP1_NameMem.Length - 1
                    SP1_NameMem(i) = "COM"
                Next i
                PortPointer = 0
                ' At most 32 names are recorded.
                For Each NameTest In My.Computer.Ports.SerialPortNames
                    If PortPointer >= SP1_NameMem.Length Then
                        Exit For
                    End If

                    SP1_NameMem(PortPointer) = NameTest
                    PortPointer += 1
                Next

            Catch ex As Exception
                Exit Sub
            End Try
        End If
        Try
            If TsbPortUserSelect = False Then
                NameFind = False
                NameTest = "COM"
                ' NameFind is cleared for each name, so the loop stops at the first name not seen
                ' before. Before any scan, SP1_NameMem holds Nothing, so the first listed port is
                ' taken.
                For Each NameTest In My.Computer.Ports.SerialPortNames
                    PortNameMem = NameTest
                    NameFind = False
                    For PortFind = 0 To SP1_NameMem.Length - 1
                        If SP1_NameMem(PortFind) = NameTest Then
                            NameFind = True
                            Exit For
                        End If
                    Next

                    If NameFind = False Then
                        Exit For
                    End If
                Next
                ' With no ports listed, NameTest keeps "COM", which becomes SP1_Name and makes
                ' Open fail into the handler.
                If NameFind = False Then
                    SP1_Name = NameTest
                    NameFind = True
                End If
                If NameFind = True Then
                    mySerialPort.PortName = SP1_Name
                    mySerialPort.baudrate = SP1_BaudRate
                    mySerialPort.Open()
                End If
            Else
                TsbPortUserSelect = False
                mySerialPort.PortName = SP1_Name
                mySerialPort.baudrate = SP1_BaudRate
                mySerialPort.Open()
            End If
        Catch ex As Exception
            ' A failed open leaves the port marked down and refreshes the name list, so the next
            ' attempt reopens SP1_Name unless a new port appears.
            SP1_Status = False
            ECU_Type = 0
            For i As Integer = 0 To SP1_NameMem.Length - 1
                SP1_NameMem(i) = "COM"
            Next i
            PortPointer = 0
            For Each NameTest In My.Computer.Ports.SerialPortNames
                If PortPointer >= SP1_NameMem.Length Then
                    Exit For
                End If

                SP1_NameMem(PortPointer) = NameTest
                PortPointer += 1
            Next

            Exit Sub
        End Try

        SP1_Status = True
        Instruction_210_T("00000000", 0, "00000000", "00000000", "00000000", "00000000", 0)
        Instruction_200_T()
    End Sub

    ''' <summary>
    ''' Shows the uploader dialog modally, so the call returns only when the dialog closes.
    ''' </summary>
    Public Sub UploaderStart()
        APL_Uploader.ShowDialog()
    End Sub


    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Serial Port
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub DataTransmit(ByRef mySerialPort As Object, ByVal myCntInstr As Integer, ByVal myNumInstr As Integer, ByVal myParamArr As System.Array)
        ' Uses a fresh buffer for each frame and writes only SendArr(2)+3 bytes, the frame length.
        ' A write failure or a closed port triggers SetSerialPort.
        Dim SendArr(255) As Byte

        SerialPort_Transmitter(SendArr, myCntInstr, myNumInstr, myParamArr)

        If mySerialPort.IsOpen = True Then
            Try
                mySerialPort.Write(SendArr, 0, SendArr(2) + 3)
            Catch ex As Exception
                SetSerialPort(mySerialPort)
                If SerialPort_Debug = True Then
                    MessageBox.Show("SerialPort1 - Fault 4")
                End If
            End Try
        Else
            SetSerialPort(mySerialPort)
            If SerialPort_Debug = True Then
                MessageBox.Show("SerialPort1 - Fault 5")
            End If
        End If
    End Sub

    Public Sub DataReceive(ByRef mySerialPort As Object)
        Dim comNumBytes As Integer
        Dim comValue_R As Byte
        Dim SendArr() As Byte

        Try
            If mySerialPort.IsOpen = True Then
                ' Reads only the bytes available at the start of the call. Each byte passes
                ' through the receiver and the dispatcher before the next one, and any reply
                ' staged on queue A is framed and written at once. Replies therefore keep step
                ' with the frames that caused them.
                comNumBytes = mySerialPort.BytesToRead
                While comNumBytes > 0
                    comValue_R = mySerialPort.ReadByte
                    If RxD_Debug = True Then
                        RxD_Data(RxD_Cnt) = comValue_R
                        RxD_Cnt += 1
                    End If

                    SerialPort_Receiver(comValue_R)
                    comNumBytes = comNumBytes - 1
                    SerialPort_InstructionsMenu()
                    If SP1_TransmitA_SendFlag Then
                        SP1_TransmitA_SendFlag = False
                        ' A new 256-byte buffer leaves no bytes of an earlier frame behind.
                        SendArr = New Byte(255) {} 'Empty array
                        SerialPort_Transmitter(SendArr, SP1_TransmitA_CntInstr, SP1_TransmitA_NumInstr, SP1_TransmitA_ParamArr)
                        If mySerialPort.IsOpen = True Then
                            Try
                                mySerialPort.Write(SendArr, 0, SendArr(2) + 3)
                            Catch ex As Exception
                                SetSerialPort(mySerialPort)

                                If SerialPort_Debug = True Then
                                    MessageBox.Show("SerialPort1 - Fault 1")
                                End If
                            End Try
                        Else
                            SetSerialPort(mySerialPort)
                            If SerialPort_Debug = True Then
                                MessageBox.Show("SerialPort1 - Fault 2")
                            End If
                            ' With the port gone, the remaining bytes are left unread.
                            Exit While
                        End If
                    End If
                End While
            End If
        Catch ex As Exception
            ' Any error ends this call silently unless SerialPort_Debug is set.
            If SerialPort_Debug = True Then
                MessageBox.Show("SerialPort1 - Fault 3")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Closes the port if it is open and ignores any error.
    ''' </summary>
    Public Sub SerialPortClose(ByRef mySerialPort As Object)
        Try
            If mySerialPort.IsOpen = True Then
                mySerialPort.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Serial Port
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Sub WriteToFlashCoder(ByVal myArray As System.Array, ByVal myAddr As String)
        Dim CntArr As Integer
        Dim UploaderArrFCount As Integer

        ' Builds UploaderArrOut from myArray, skipping index 0. Row 0 is an address row (type 0)
        ' built from myAddr, each later row holds 16 data bytes with its count in column 1, and
        ' the last row is the end marker (type 3). The count is the number of data rows plus one,
        ' and ReDim adds one more row for the end marker. Example: a 9-byte array gives
        ' (8+15)\16+1 = 2, so rows 0 to 2 are address, one 8-byte data row, and end.
        UploaderArrFCount = ((myArray.Length - 1 + 15) \ 16) + 1
        ReDim UploaderArrOut(UploaderArrFCount, 17)
        UploaderArrOut(0, 0) = 0
        ' Pairs are stored last first; CAN_FlasHAddr "000600" puts 0, 6, 0 in columns 1 to 3 after
        ' VB's string-to-Byte conversion.
        UploaderArrOut(0, 1) = myAddr.Substring(4, 2)
        UploaderArrOut(0, 2) = myAddr.Substring(2, 2)
        UploaderArrOut(0, 3) = myAddr.Substring(0, 2)
        CntArr = 1
        For i As Integer = 1 To UploaderArrFCount - 1
            UploaderArrOut(i, 0) = 2
            ' The last data row's count is whatever remains, and its unused columns stay 0 from
            ' the ReDim.
            UploaderArrOut(i, 1) = Math.Min(16, myArray.Length - CntArr)
            For j As Integer = 2 To 17
                ' CntArr advances even past the end of myArray, so the final row is padded rather
                ' than overrun.
                If CntArr < myArray.Length Then UploaderArrOut(i, j) = myArray(CntArr)
                CntArr = CntArr + 1
            Next
        Next

        UploaderArrOut(UploaderArrFCount, 0) = 3
    End Sub
End Module
