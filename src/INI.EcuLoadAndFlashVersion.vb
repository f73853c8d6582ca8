' Prepares the tool's shared state for a connected ECU and maintains the byte image of its flash
' settings. AWD_Load and CANMOD_Load size the six read/write packet buffers and set device values,
' and AWD_Load also builds the main form's AWD screens. Instruction_190_T fills the transmit-B
' instruction fields that the sender reads. EcuFlashVersion_1 builds, reads, writes and edits
' EcuFlashSetting, a byte array of blocks located by the global Offset* values. Each module list
' in it is a count byte followed by modules, each a length byte L and then L data bytes.
Imports ECU_Control_Tool.BOOT
Imports ECU_Control_Tool.Web_Update
Imports ECU_Control_Tool.APL_COM
Imports ECU_Control_Tool.DEF_PDM
Imports ECU_Control_Tool.DEF_AWD
Imports System.IO  'definie File, create, writer, ...
Imports System.IO.Ports 'defenie SerialPort
Imports System.Text 'defenie e: encoding,... , String builder
Imports System.Xml.XPath
Imports System.Security.Cryptography

Partial Module INI

    'Setup.Ini - Version: 1.0
    '-----------------------------------------

    Public Sub AWD_Load()
        ' Only memory types 17 and 33 set packet sizes and buffers here; for any other value the
        ' buffers keep whatever size they already had.
        If ECU_TypeMem = 17 Then
            'ECU - UNI TBC1-2 , V.1
            RW_Paket_A = 64
            RW_Paket_B = 32
            RW_Paket_C = 32
            RW_Paket_D = 32
            RW_Paket_E = 32
            RW_Paket_F = 32
            ' ReDim takes an upper bound, so a packet count of 64 gives 64 * 8 = 512 and an array
            ' of 513 bytes (indices 0 to 512).
            ReDim ReadMCU_A(RW_Paket_A * 8)
            ReDim ReadMCU_B(RW_Paket_B * 8)
            ReDim ReadMCU_C(RW_Paket_C * 8)
            ReDim ReadMCU_D(RW_Paket_D * 8)
            ReDim ReadMCU_E(RW_Paket_E * 8)
            ReDim ReadMCU_F(RW_Paket_F * 8)

            ReDim WriteMCU_A(RW_Paket_A * 8)
            ReDim WriteMCU_B(RW_Paket_B * 8)
            ReDim WriteMCU_C(RW_Paket_C * 8)
            ReDim WriteMCU_D(RW_Paket_D * 8)
            ReDim WriteMCU_E(RW_Paket_E * 8)
            ReDim WriteMCU_F(RW_Paket_F * 8)

            ' Four map names for type 17, while type 33 below gets a single one; other code that
            ' reads MapName sees only as many entries as set here.
            ReDim MapName(3)
            MapName(0) = "Map - 1"
            MapName(1) = "Map - 2"
            MapName(2) = "Map - 3"
            MapName(3) = "Map - 4"


        ElseIf ECU_TypeMem = 33 Then
            'ECU - UNI TBC1 - 64K
            RW_Paket_A = 64
            RW_Paket_B = 64
            RW_Paket_C = 160
            RW_Paket_D = 32
            RW_Paket_E = 32
            RW_Paket_F = 32
            ReDim ReadMCU_A(RW_Paket_A * 8)
            ReDim ReadMCU_B(RW_Paket_B * 8)
            ReDim ReadMCU_C(RW_Paket_C * 8)
            ReDim ReadMCU_D(RW_Paket_D * 8)
            ReDim ReadMCU_E(RW_Paket_E * 8)
            ReDim ReadMCU_F(RW_Paket_F * 8)

            ReDim WriteMCU_A(RW_Paket_A * 8)
            ReDim WriteMCU_B(RW_Paket_B * 8)
            ReDim WriteMCU_C(RW_Paket_C * 8)
            ReDim WriteMCU_D(RW_Paket_D * 8)
            ReDim WriteMCU_E(RW_Paket_E * 8)
            ReDim WriteMCU_F(RW_Paket_F * 8)

            ReDim MapName(0)
            MapName(0) = "Map - 1"

            ' The limp-mode controls and texts are shown only for type 33, and nothing in this
            ' method hides them again for type 17.
            FRM_main.CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode.Visible = True
            FRM_main.GBX_Tbc1_Setup1_AWD_LimpMode.Visible = True

            FRM_main.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Text = "Limp Mode"
            FRM_main.PNL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Visible = True
            FRM_main.LBL_Awd_Tbc1_Setup_Monitor2_BurnOutMode.Visible = True

            FRM_main.LBL_Awd_Monitor01_BurnOutActive.Text = "Limp Mode Active!"
            FRM_main.LBL_Awd_Monitor01_Uni4.Text = "Clutch Temperature = ---"
            FRM_main.LBL_Awd_Monitor01_Uni4.Visible = True
            FRM_main.PNL_Awd_Monitor01_Uni4B.Visible = True

            ' The pull-up input panel can only be changed when the hardware version is 0.
            If ECU_HwVersion = 0 Then
                FRM_main.PNL_Tbc1_Setup1_AWD_InputPullup_1.Enabled = True
            Else
                FRM_main.PNL_Tbc1_Setup1_AWD_InputPullup_1.Enabled = False
            End If

        End If

        ' Everything from here on runs once per session, so a second call only re-applies the
        ' memory-type settings above.
        If AWD_Loaded = False Then
            AWD_Loaded = True
            SW_Name = "AWD"

            'Setup.Ini - Version: 1.0
            ProjectDescription = "AWD Tool"

            ' Tables are created before NewAwdMap fills the map, and loaded only after it, so the
            ' grid shows the new map's values.
            FRM_main.AWD_CreateTables()
            FRM_main.TMR_AwdSelectCells.Enabled = True

            NewAwdMap()

            ' The AwdMap copy that follows needs WriteMCU_A to be at least AwdMap.Length long,
            ' which only the type 17 and 33 branches above ensure in this method.
            FRM_main.AWD_LoadTables()

            'Load WriteMCUA with AWD Map
            Array.Copy(AwdMap, WriteMCU_A, AwdMap.Length)

            'needed to write map to MCU
            Flag4 = True

            ' The edit box gets focus and starts at 0 before any cell is edited.
            FRM_main.TXB_Awd_Tbc1_Maps_TextBoxEdit.Select()
            FRM_main.TXB_Awd_Tbc1_Maps_TextBoxEdit.Text = 0

            ' All four AWD pages share the same top-left position, so only one of them should be
            ' visible at a time.
            FRM_main.PNL_Map_AWD.Location = New System.Drawing.Point(1, 1)
            FRM_main.PNL_Setup_AWD.Location = New System.Drawing.Point(1, 1)
            FRM_main.PNL_Application_AWD.Location = New System.Drawing.Point(1, 1)
            FRM_main.PNL_Monitor_AWD.Location = New System.Drawing.Point(1, 1)

            FRM_main.PNL_RightMonitor_AWD.Location = New System.Drawing.Point(960, 50)

            '----------------------------------

            FRM_main.TSB_New.Visible = True
            FRM_main.TSB_Logger.Visible = True

            FRM_main.PNL_Logger.Visible = True
            FRM_main.GBX_Tbc1_Appl1_LoggerFilesDir.Visible = True

            '----------------------------------

            'Load Comboboxes Input-Setup with default value index = 0
            For Each ComboBx As ComboBox In FRM_main.GBX_Tbc1_Setup1_AWD_InputDataConversion.Controls.OfType(Of ComboBox)()
                ' Index 0 throws if a combo box has no items, so each of these boxes must already
                ' hold its list from the designer.
                ComboBx.SelectedIndex = 0
            Next

            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Setup1_AWD_InputDataConversion.Controls.OfType(Of ComboBox)()
                ComboBx.SelectedIndex = 0
            Next

            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake.Controls.OfType(Of ComboBox)()
                ComboBx.SelectedIndex = 0
            Next

            For Each ComboBx As ComboBox In FRM_main.GBX_Tbc1_Setup1_AWD_OutputData.Controls.OfType(Of ComboBox)()
                ComboBx.SelectedIndex = 0
            Next

            'Load Comboboxes Can-Setup with default value
            FRM_main.GBX_Tbc1_Can1_Can2.Visible = False
            FRM_main.GBX_Tbc1_Can1_Can3.Visible = False
            FRM_main.GBX_Tbc1_Can1_Can4.Visible = False

            ' The one-time guard keeps a repeat call from adding a second "CAN1" entry to these
            ' channel boxes.
            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1.Controls.OfType(Of ComboBox)()
                ComboBx.Items.Add("CAN1")
                ComboBx.SelectedIndex = 0
            Next
            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1.Controls.OfType(Of ComboBox)()
                ComboBx.SelectedIndex = 0
            Next

            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1.Controls.OfType(Of ComboBox)()
                ComboBx.Items.Add("CAN1")
                ComboBx.SelectedIndex = 0
            Next
            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1.Controls.OfType(Of ComboBox)()
                ComboBx.SelectedIndex = 0
            Next
            For Each ComboBx As ComboBox In FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1.Controls.OfType(Of ComboBox)()
                ' The frequency boxes default to the eighth entry, so each of them must hold at
                ' least eight items or setting the index throws.
                ComboBx.SelectedIndex = 7
            Next


            FRM_main.LBL_Awd_Monitor01_GBrake.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_GAccel.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_GLeft.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_GRight.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_SlipFL.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_SlipFR.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_SlipRL.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_SlipRR.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_Lock.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_SteerAngle.BackColor = Color.Transparent
            FRM_main.LBL_Awd_Monitor01_BurnOutActive.BackColor = Color.Transparent

            ' Upper bound 23 gives the simulator 24 values.
            ReDim Simulator(23)
        End If

    End Sub

    Public Sub PDM_Load()
    End Sub

    Public Sub CANMOD_Load()

        ' Unlike AWD_Load, this runs in full on each call, with no guard.
        FRM_main.Size = New Size(1250, 740)
        ReDim AcceptableDevice(0)
        ' Only device 34 is accepted, in a single-entry list.
        AcceptableDevice(0) = 34
        Dst_Arr_A = 1
        Dst_Arr_B = 1
        Dst_Arr_C = 1
        Dst_Arr_D = 1
        Dst_Arr_E = 1
        Dst_Arr_F = 1

        Dst_Arr_A0 = 0
        Dst_Arr_B0 = 0
        Dst_Arr_C0 = 0
        Dst_Arr_D0 = 0
        Dst_Arr_E0 = 0
        Dst_Arr_F0 = 0
        ' All six packets are 32 here, so each buffer has upper bound 32 * 8 = 256, which is 257
        ' bytes.
        RW_Paket_A = 32
        RW_Paket_B = 32
        RW_Paket_C = 32
        RW_Paket_D = 32
        RW_Paket_E = 32
        RW_Paket_F = 32
        ReDim ReadMCU_A(RW_Paket_A * 8)
        ReDim ReadMCU_B(RW_Paket_B * 8)
        ReDim ReadMCU_C(RW_Paket_C * 8)
        ReDim ReadMCU_D(RW_Paket_D * 8)
        ReDim ReadMCU_E(RW_Paket_E * 8)
        ReDim ReadMCU_F(RW_Paket_F * 8)

        ReDim WriteMCU_A(RW_Paket_A * 8)
        ReDim WriteMCU_B(RW_Paket_B * 8)
        ReDim WriteMCU_C(RW_Paket_C * 8)
        ReDim WriteMCU_D(RW_Paket_D * 8)
        ReDim WriteMCU_E(RW_Paket_E * 8)
        ReDim WriteMCU_F(RW_Paket_F * 8)
    End Sub

    ''' <summary>
    ''' Queues instruction 190 on serial port 1's transmit-B path with one parameter byte.
    ''' </summary>
    Public Sub Instruction_190_T(ByVal myParam1 As Byte)
        SP1_TransmitB_CntInstr = 2
        SP1_TransmitB_NumInstr = 190
        SP1_TransmitB_ParamArr(0) = myParam1
        ' The send flag is raised last, so a sender that checks it finds the instruction number
        ' and parameter already in place.
        SP1_TransmitB_SendFlag = True
    End Sub

    '----------------------------------------------------------------------------
    'Write / Read from MCU_Flash :
    'Addresses for Version 1 / (I) - Allways used in Version >= 2
    '----------------------------------------------------------------------------



    'Ecu Flash Version 2 :

    '-----------------------------------------------------------------------------------------
    Public Sub EcuFlashVersion_1(ByVal myJob As String, ByVal StartAddr As Integer)
        Dim Index, ReadAdr, k, k1, k2, k3, k4 As Integer
        Dim SaveEcuFlashSetting() As Byte
        Dim FirstTime As Boolean
        FirstTime = False
        Try
            ' Set on every call, whatever the job is.
            BaseAddrOffset = 1
            Select Case myJob
                Case "New"
                    'Default Setting (starting address = BaseAddr + 1) -------------------------------------
                    Index = BaseAddrOffset
                    ' Default header: one byte of 1 and fifteen zeros, from index 1 to 16.
                    EcuFlashSetting(Index) = &H1
                    EcuFlashSetting(Index + 1) = 0
                    EcuFlashSetting(Index + 2) = 0
                    EcuFlashSetting(Index + 3) = 0
                    EcuFlashSetting(Index + 4) = 0
                    EcuFlashSetting(Index + 5) = 0
                    EcuFlashSetting(Index + 6) = 0
                    EcuFlashSetting(Index + 7) = 0
                    EcuFlashSetting(Index + 8) = 0
                    EcuFlashSetting(Index + 9) = 0
                    EcuFlashSetting(Index + 10) = 0
                    EcuFlashSetting(Index + 11) = 0
                    EcuFlashSetting(Index + 12) = 0
                    EcuFlashSetting(Index + 13) = 0
                    EcuFlashSetting(Index + 14) = 0
                    EcuFlashSetting(Index + 15) = 0

                    '-------------------------------------------------------
                    Index = Index + 16
                    ' After the 16 header bytes Index is 17, so the flash address data starts at
                    ' 17 and 30 bytes are reserved for it.
                    OffsetFlashAddress = Index

                    Index = Index + 30
                    ' Index is 47 here, and it is not advanced after SramOffsetAddress, so the
                    ' input block below starts at the same index 47.
                    OffsetAdrWorkingSram = Index
                    SramOffsetAddress("Write", Index)

                    '----Input-Output-Power modul setup data ------------------
                    OffsetAdrInput = Index
                    ' An input list is a count byte and then, for each module, a length byte of 14
                    ' followed by 14 data bytes, 15 bytes in all. With two inputs, the count is at
                    ' 47, the length bytes are at 48 and 63, and the output block starts at 78.
                    EcuFlashSetting(Index) = InputNumAllNew
                    Index = Index + 1
                    InputNumBytes = 14
                    ' Only the length bytes are written; the data bytes keep whatever
                    ' EcuFlashSetting already held there.
                    For k1 = 1 To InputNumAllNew
                        EcuFlashSetting(Index) = InputNumBytes
                        Index = Index + InputNumBytes + 1
                    Next k1

                    OffsetAdrOutput = Index
                    EcuFlashSetting(Index) = OutputNumAllNew
                    Index = Index + 1
                    OutputNumBytes = 14
                    ' Output modules use the same 15-byte layout as inputs.
                    For k2 = 1 To OutputNumAllNew
                        EcuFlashSetting(Index) = OutputNumBytes
                        Index = Index + OutputNumBytes + 1
                    Next k2

                    OffsetAdrOutputPwr = Index
                    EcuFlashSetting(Index) = OutputPwrNumAllNew
                    Index = Index + 1
                    OutputPwrNumBytes = 4
                    ' Power output modules take 4 data bytes, so each one uses 5 bytes.
                    For k3 = 1 To OutputPwrNumAllNew
                        EcuFlashSetting(Index) = OutputPwrNumBytes
                        Index = Index + OutputPwrNumBytes + 1
                    Next k3

                    '---Application-Objects-SDO-Index-Main_Task-Number-Order modul setup data -----------------
                    OffsetAdrAplObjects = Index
                    ' The application-object and application lists start empty, each with only a
                    ' count byte of 0.
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1

                    '---Application - Kunden-Applications-Main_Task-Number-Order modul setup data ------------------------------------
                    OffsetAdrApl = Index
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1

                    '---Can setup modul data ----------------------------------------------------
                    OffsetAdrCanSet = Index
                    ' The CAN settings are a fixed 13 bytes: 4, then the group 2, 0, 1 four times.
                    EcuFlashSetting(Index) = &H4
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H2
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H1
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H2
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H1
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H2
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H1
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H2
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H0
                    Index = Index + 1
                    EcuFlashSetting(Index) = &H1
                    Index = Index + 1

                    'Can1----------------------------------------------------------------------
                    OffsetAdrMessRecCan1 = Index
                    ' CAN1 receive modules take 7 data bytes (8 with the length byte), and
                    ' transmit modules below take 9 (10 in all).
                    EcuFlashSetting(Index) = MessRecCan1NumAllNew
                    Index = Index + 1
                    MessRecCan1NumBytes = 7
                    For k4 = 1 To MessRecCan1NumAllNew
                        EcuFlashSetting(Index) = MessRecCan1NumBytes
                        Index = Index + MessRecCan1NumBytes + 1
                    Next k4

                    OffsetAdrMessTrmCan1 = Index
                    EcuFlashSetting(Index) = MessTrmCan1NumAllNew
                    Index = Index + 1
                    MessTrmCan1NumBytes = 9
                    For k4 = 1 To MessTrmCan1NumAllNew
                        EcuFlashSetting(Index) = MessTrmCan1NumBytes
                        Index = Index + MessTrmCan1NumBytes + 1
                    Next k4
                    OffsetAdrMessRecCan2 = Index
                    ' The CAN2 and CAN3 lists and the CAN4 receive list start as bare count bytes.
                    EcuFlashSetting(Index) = &H0 ' Parameter Anzahl 
                    Index = Index + 1

                    OffsetAdrMessTrmCan2 = Index
                    EcuFlashSetting(Index) = &H0 '  Parameter Anzahl
                    Index = Index + 1
                    OffsetAdrMessRecCan3 = Index
                    EcuFlashSetting(Index) = &H0 ' Parameter Anzahl 
                    Index = Index + 1

                    OffsetAdrMessTrmCan3 = Index
                    EcuFlashSetting(Index) = &H0 ' Parameter Anzahl 
                    Index = Index + 1
                    OffsetAdrMessRecCan4 = Index
                    EcuFlashSetting(Index) = &H0  'Parameter Anzahl 
                    Index = Index + 1

                    OffsetAdrMessTrmCan4 = Index
                    EcuFlashSetting(Index) = &HB
                    Index = Index + 1

                    ' Upper bound Index - 1 cuts the array to the bytes written, so the image ends
                    ' right after the last block. Every write above must fit in the array as it
                    ' was before this point, or the exception handler below is reached. Only then
                    ' is the start address saved.
                    ReDim Preserve EcuFlashSetting(Index - 1)
                    'Save Startadress and Setting
                    FlashAddress("Write", OffsetFlashAddress)

                ' Load and Set use the Offset* values from an earlier "New" or an earlier read;
                ' they are not worked out again here.
                Case "Load"
                    'Read Starting Addrress
                    FlashAddress("Read", OffsetFlashAddress)

                    'Read Mods-------------------------------------------------------------------------------
                    Can_Setting("Read", OffsetAdrCanSet)
                    Can_ReceiveMessage("Read", OffsetAdrMessRecCan1)
                    Can_TransmitMessage("Read", OffsetAdrMessTrmCan1)

                Case "Set"
                    Can_Setting("Write", OffsetAdrCanSet)
                    Can_ReceiveMessage("Write", OffsetAdrMessRecCan1)
                    Can_TransmitMessage("Write", OffsetAdrMessTrmCan1)

                ' Add appends one module, taken from InputOutputSetup, to the end of the list
                ' whose count byte is at StartAddr.
                Case "Add"
                    ' This keeps a reference to the current array. ReDim Preserve below makes
                    ' EcuFlashSetting a new array, so SaveEcuFlashSetting still holds the bytes
                    ' from before the change.
                    SaveEcuFlashSetting = EcuFlashSetting 'save copy for Module Data
                    Index = StartAddr + 1
                    'Adjust Index to Begin of last Module
                    For k = 1 To EcuFlashSetting(StartAddr)
                        ' Each step moves past one module's length byte plus its L data bytes.
                        ' With StartAddr 47 and two 14-byte modules, Index goes 48, 63, 78.
                        Index = Index + EcuFlashSetting(Index) + 1
                    Next k
                    ReadAdr = Index
                    '-------------------------------------------------
                    ReDim Preserve EcuFlashSetting(EcuFlashSetting.Length + InputOutputSetup(0))
                    Array.Copy(InputOutputSetup, 0, EcuFlashSetting, Index, InputOutputSetup(0) + 1)
                    ' The bytes that were after the list are moved up by L + 1, read from the
                    ' saved array so the new module cannot overwrite them first.
                    Array.Copy(SaveEcuFlashSetting, ReadAdr, EcuFlashSetting, Index + InputOutputSetup(0) + 1, SaveEcuFlashSetting.Length - ReadAdr)

                    EcuFlashSetting(StartAddr) = EcuFlashSetting(StartAddr) + 1
                    ' UpdateFlashAddress gets the list start and the number of bytes added.
                    UpdateFlashAddress(StartAddr, InputOutputSetup(0) + 1)


                ' Copy writes InputOutputSetup over the module at InputOutput_SelectedIndexCopy
                ' or, when the walk passes the last module, appends it.
                Case "Copy"
                    SaveEcuFlashSetting = EcuFlashSetting 'save copy for Module Data
                    Index = StartAddr + 1
                    'Adjust Index to Begin of Selected Module
                    For k = 1 To EcuFlashSetting(StartAddr)
                        'Start Copy at InputOutput_SelectedIndexCopy
                        If k = InputOutput_SelectedIndexCopy Then
                            ' When the selected module is found, the loop leaves with Index at its
                            ' length byte.
                            Exit For
                        End If
                        ' FirstTime becomes True only when the walk runs through the last module,
                        ' that is when the target is "Add New" after it.
                        If k = EcuFlashSetting(StartAddr) Then
                            FirstTime = True
                        End If
                        Index = Index + EcuFlashSetting(Index) + 1
                    Next k

                    ' Otherwise the selected module is replaced in place and the count is
                    ' unchanged. Only "Add New" (the Last Module branch) appends and raises the
                    ' count.
                    If FirstTime = False Then
                        'Not last Module
                        ReadAdr = Index + EcuFlashSetting(Index) + 1
                        ' The array length changes by new length minus old length. Replacing a
                        ' 14-byte module with a 4-byte one makes it 10 bytes shorter.
                        ReDim Preserve EcuFlashSetting(EcuFlashSetting.Length + InputOutputSetup(0) - SaveEcuFlashSetting(Index) - 1)

                        Array.Copy(InputOutputSetup, 0, EcuFlashSetting, Index, InputOutputSetup(0) + 1)
                        ' The old length is read from the saved array, because the copy just above
                        ' has already overwritten that byte in EcuFlashSetting.
                        UpdateFlashAddress(StartAddr, InputOutputSetup(0) - SaveEcuFlashSetting(Index))

                    Else
                        'Last Module
                        ReadAdr = Index
                        ' This path is the same as Add: one more module, and L + 1 more bytes.
                        ReDim Preserve EcuFlashSetting(EcuFlashSetting.Length + InputOutputSetup(0))
                        Array.Copy(InputOutputSetup, 0, EcuFlashSetting, Index, InputOutputSetup(0) + 1)
                        EcuFlashSetting(StartAddr) = EcuFlashSetting(StartAddr) + 1
                        UpdateFlashAddress(StartAddr, InputOutputSetup(0) + 1)

                    End If
                    ' Both paths move the tail from ReadAdr in the old array to just after the new
                    ' module.
                    Array.Copy(SaveEcuFlashSetting, ReadAdr, EcuFlashSetting, Index + InputOutputSetup(0) + 1, SaveEcuFlashSetting.Length - ReadAdr)


                ' Edit replaces the module at InputOutput_SelectedIndex in place; the module count
                ' stays the same.
                Case "Edit"
                    SaveEcuFlashSetting = EcuFlashSetting
                    Index = StartAddr + 1
                    'Adjust Index to Begin of Selected Module
                    For k = 1 To EcuFlashSetting(StartAddr)
                        If k = InputOutput_SelectedIndex Then
                            Exit For
                        End If
                        Index = Index + EcuFlashSetting(Index) + 1
                    Next k

                    ' ReadAdr is the first byte after the module being replaced.
                    ReadAdr = Index + EcuFlashSetting(Index) + 1

                    ' The new array length is old length + new L - old L, so it can grow or
                    ' shrink.
                    ReDim Preserve EcuFlashSetting(EcuFlashSetting.Length + InputOutputSetup(0) - SaveEcuFlashSetting(Index) - 1)
                    Array.Copy(InputOutputSetup, 0, EcuFlashSetting, Index, InputOutputSetup(0) + 1)
                    Array.Copy(SaveEcuFlashSetting, ReadAdr, EcuFlashSetting, Index + InputOutputSetup(0) + 1, SaveEcuFlashSetting.Length - ReadAdr)
                    ' Again the old length comes from the saved array, since that byte has just
                    ' been overwritten.
                    UpdateFlashAddress(StartAddr, InputOutputSetup(0) - SaveEcuFlashSetting(Index))

                ' Remove deletes the module at InputOutput_SelectedIndex and lowers the count.
                Case "Remove"
                    SaveEcuFlashSetting = EcuFlashSetting
                    Index = StartAddr + 1
                    'Adjust Index to Begin of Selected Module
                    For k = 1 To EcuFlashSetting(StartAddr)
                        If k = InputOutput_SelectedIndex Then
                            Exit For
                        End If
                        Index = Index + EcuFlashSetting(Index) + 1
                    Next k
                    ReadAdr = Index + EcuFlashSetting(Index) + 1

                    ' The shrink, like the offset change below, uses InputOutputSetup(0) and not
                    ' the removed module's own length byte. It is correct only when the two are
                    ' equal: upper bound Length - L - 2 makes the array L + 1 bytes shorter.
                    ReDim Preserve EcuFlashSetting(EcuFlashSetting.Length - InputOutputSetup(0) - 2)

                    ' The bytes after the removed module are moved down onto its start, read from
                    ' the saved array.
                    Array.Copy(SaveEcuFlashSetting, ReadAdr, EcuFlashSetting, Index, SaveEcuFlashSetting.Length - ReadAdr)
                    EcuFlashSetting(StartAddr) = EcuFlashSetting(StartAddr) - 1
                    ' The negative value passes the bytes removed, -(L + 1), to
                    ' UpdateFlashAddress.
                    UpdateFlashAddress(StartAddr, (InputOutputSetup(0) + 1) * -1)

            End Select

        Catch ex As Exception
            ' Any exception ends the job with only the method name shown, and changes made before
            ' the failure, such as a resize, stay in place.
            MessageBox.Show("EcuFlashVersion_1")
        End Try

    End Sub


End Module
