Module INI

    Public Debug As Boolean
    Public IniEcuFlash() As Byte
    Public EcuFlashSetting(4096) As Byte 'save all Ini Memory Values
    Public SW_Type As Byte
    Public SW_Name As String
    Public MapPath As String 'saves the Path of the opened Map
    Public SetupPath As String
    Public CanPath As String 'make path for cansetup variable
    Public InpPath As String 'make input, output path variable
    Public OupPath As String 'make input, output path variable
    Public FlashPath As String
    Public AWD_TypeList() As String 'make AWD Type list variables
    Public AWD_Type As Byte
    Public ECU_Name As String
    Public AWD_Loaded As Boolean

    Public ProjectName As String = "ECU Control Tool"
    Public ApplicationInfo As Boolean

    Public AwdEcuList() As String
    Public CanModEcuList() As String
    Public ShiftBoxEcuList() As String

    Public ProjectDescription As String
    Public MapName() As String
    Public ReadWritePublicDelay As Byte
    Public InputPinPullingText() As String
    Public OutputPinPullingText() As String
    Public InputPinTypeText() As String
    Public OutputPinTypeText() As String
    Public PinOffset As Integer
    Public InputLength As Byte
    Public OutputLength As Byte
    Public PwrOutputLength As Byte
    Public InputOutput_Select As String
    Public InputOutput_Action As String
    Public InputOutput_SelectedIndex As Byte
    Public InputOutput_SelectedIndexCopy As Byte
    Public InputUserNameText() As String
    Public InputBasicNameText() As String
    Public InputBasicNum As Byte
    Public InputSourceText() As String
    Public InputPinText() As String
    Public InputPinPulling() As Boolean
    Public InputPinDig() As Byte
    Public InputPinAdc() As Byte
    Public InputPinType() As Boolean
    Public InputDataType() As String
    Public OutputTargetText() As String
    Public OutputBasicNameText() As String
    Public OutputBasicNum As Byte
    Public OutputPinText() As String
    Public OutputPinPulling() As Boolean
    Public OutputPinDig() As Byte
    Public OutputPinDac() As Byte
    Public OutputPinType() As Boolean
    Public OutputDataType() As String
    Public OutputUserNameText() As String
    Public SiUnit() As String
    Public PwrOutputTargetText() As String
    Public PwrOutputPinText() As String
    Public BaseAddrOffset As Integer  'address space in flash, where the INI file is stored in ecu microcontroller
    Public OffsetFlashAddress As Integer  'address space to flash, where the INI file is stored in ecu microcontroller
    Public OffsetAdrWorkingSram As Integer  'address space to the working sram variables on ecu
    Public OffsetAdrInput As Integer
    Public OffsetAdrOutput As Integer
    Public OffsetAdrOutputPwr As Integer
    Public OffsetAdrAplObjects As Integer
    Public OffsetAdrApl As Integer
    Public OffsetAdrCanSet As Integer
    Public OffsetAdrMessRecCan1 As Integer
    Public OffsetAdrMessTrmCan1 As Integer
    Public OffsetAdrMessRecCan2 As Integer
    Public OffsetAdrMessTrmCan2 As Integer
    Public OffsetAdrMessRecCan3 As Integer
    Public OffsetAdrMessTrmCan3 As Integer
    Public OffsetAdrMessRecCan4 As Integer
    Public OffsetAdrMessTrmCan4 As Integer
    Public SramOffsetAdrAna8Input As Integer
    Public SramOffsetAdrAna16Input As Integer
    Public SramOffsetAdrAna24Input As Integer
    Public SramOffsetAdrTimersDigInput As Integer
    Public SramOffsetAdrTimersDigNumInput As Integer
    Public SramOffsetAdrDigInput As Integer = 2000  'New Address for Digital Inputs
    Public InputNumAllNew, InputNumBytes As Byte
    Public OutputNumAllNew, OutputNumBytes As Byte
    Public OutputPwrNumAllNew, OutputPwrNumBytes As Byte
    Public MessRecCan1NumAllNew, MessRecCan1NumBytes As Byte
    Public MessTrmCan1NumAllNew, MessTrmCan1NumBytes As Byte
    Public InOutNameCharNumMax As String = "12"
    Public InputOutputSourceTargetText_Bit0 As String = "Connector Pin"
    Public InputOutputSourceTargetText_Bit1 As String = "CAN"
    Public InputOutputSourceTargetText_Bit2 As String = "LIN"
    Public InputOutputSourceTargetText_Bit3 As String = " "
    Public InputOutputSourceTargetText_Bit4 As String = " "
    Public InputOutputSourceTargetText_Bit5 As String = " "
    Public InputOutputSourceTargetText_Bit6 As String = " "
    Public InputOutputSourceTargetText_Bit7 As String = " "
    ''' <summary>
    ''' Three bits, so a saved pulling position can range from 0 to 7.
    ''' </summary>
    Public InputPinPullingIndexBitMask As Byte = &H7
    Public InputOutputSetup(256) As Byte

    Public Sub IniAwdEcuList()
        ReDim AwdEcuList(3)
        AwdEcuList(0) = "AWD01A"
        AwdEcuList(1) = "AWD01B"
        AwdEcuList(2) = "EVO9"
        AwdEcuList(3) = "NGTR04"
    End Sub

    Public Sub IniCanModEcuList()
        ReDim CanModEcuList(1)
        CanModEcuList(0) = "CMD03"
        CanModEcuList(1) = "CMD04"
    End Sub

    Public Sub IniShiftBoxEcuList()
        ReDim ShiftBoxEcuList(1)
        ShiftBoxEcuList(0) = "SHB07"
        ShiftBoxEcuList(1) = "SHB08"
    End Sub

    ''' <summary>
    ''' Builds the built-in layout for this hardware type. The lengths of the option text arrays
    ''' decide how many flag and type bits InputOutputRead reads per pin. A pulling list with more
    ''' than 6 entries would read the direction bits 6 and 7 as options.
    ''' </summary>
    Public Sub IniEcuReadFlash_Typ33Hw1()
        ReDim IniEcuFlash(63) 'Define Array for EcuFlash Ini Values
        PinOffset = 3 'Offset, where the first pin starts
        InputLength = 5  'Length of the info used in the flashbyte for each input pin
        OutputLength = 5  'Length of the info used in the flashbyte for each output pin
        PwrOutputLength = 5  'Length of the info used in the flashbyte for each pwroutput pin
        ReDim InputPinPullingText(3)
        InputPinPullingText(0) = "NoPull" 'these are the options in te combobox
        InputPinPullingText(1) = "PullUp 33k"
        InputPinPullingText(2) = "PullUp 3k3"
        InputPinPullingText(3) = "PullDown 3k3"
        ReDim InputPinTypeText(4)
        InputPinTypeText(0) = "Digital" 'these are the options in te combobox
        InputPinTypeText(1) = "Analog 0-5V"
        InputPinTypeText(2) = "Analog 0-30V"
        InputPinTypeText(3) = "Frequency"
        InputPinTypeText(4) = "PWM"
        ReDim OutputPinPullingText(0)
        OutputPinPullingText(0) = "NoPull" 'these are the options in te combobox
        ReDim OutputPinTypeText(1)
        OutputPinTypeText(0) = "Digital" 'these are the options in te combobox
        OutputPinTypeText(1) = "Analog 0-5V"

        ' Bit 0 is connector pins, bit 1 CAN and bit 2 LIN. This value enables connector pins and
        ' CAN.
        IniEcuFlash(0) = Convert.ToByte("00000011", 2) 'Source and Target and Directions for E2 000 00A5
        IniEcuFlash(1) = 0 'MaxSlot E2 000 00A6
        ' Two groups follow: A at byte 3 and B at byte 26.
        IniEcuFlash(2) = 2 'MaxPinIO E2 000 00A7

        ' 65 becomes the pin prefix character A. The 0 selects a numeric pin name, and 4 records
        ' follow.
        IniEcuFlash(3) = 65 '' E2 000 00A8
        IniEcuFlash(4) = 0 '' E2 000 00A9
        IniEcuFlash(5) = 4 '' E2 000 00AA
        IniEcuFlash(6) = 39 '' E2 000 00AB
        IniEcuFlash(7) = 1 '' E2 000 00AC

        IniEcuFlash(8) = 4 '' E2 000 00AD
        ' Bits 0, 2 and 3 allow NoPull, PullUp 3k3 and PullDown 3k3. Bit 7 is clear, so this is an
        ' input.
        IniEcuFlash(9) = Convert.ToByte("00001101", 2) '' E2 000 00AE
        IniEcuFlash(10) = Convert.ToByte("00011111", 2) '' E2 000 00AF
        IniEcuFlash(11) = 40 '' E2 000 00B0
        IniEcuFlash(12) = 2 '' E2 000 00B1

        IniEcuFlash(13) = 3 '' E2 000 00B2
        IniEcuFlash(14) = Convert.ToByte("00001001", 2) '' E2 000 00B3
        IniEcuFlash(15) = Convert.ToByte("00000101", 2) '' E2 000 00B4
        IniEcuFlash(16) = 41 '' E2 000 00B5
        IniEcuFlash(17) = 3 '' E2 000 00B6

        IniEcuFlash(18) = 0 '' E2 000 00B7
        ' Bit 7 makes this an output. Outputs read only bit 0, which is clear, so the pulling
        ' combo offers just Default.
        IniEcuFlash(19) = Convert.ToByte("10000010", 2) '' E2 000 00B8
        IniEcuFlash(20) = Convert.ToByte("00000011", 2) '' E2 000 00B9
        IniEcuFlash(21) = 42 '' E2 000 00BA
        IniEcuFlash(22) = 4 '' E2 000 00BB

        IniEcuFlash(23) = 0 '' E2 000 00BC
        IniEcuFlash(24) = Convert.ToByte("00000011", 2) '' E2 000 00BD
        IniEcuFlash(25) = Convert.ToByte("00000011", 2) '' E2 000 00BE
        IniEcuFlash(26) = 66 '' E2 000 00BF
        IniEcuFlash(27) = 0 '' E2 000 00C0

        IniEcuFlash(28) = 2 '' E2 000 00C1
        IniEcuFlash(29) = 50 '' E2 000 00C2
        IniEcuFlash(30) = 5 '' E2 000 00C3
        IniEcuFlash(31) = 0 '' E2 000 00C4
        IniEcuFlash(32) = Convert.ToByte("00000000", 2) '' E2 000 00C5

        IniEcuFlash(33) = Convert.ToByte("00011000", 2) '' E2 000 00C6
        IniEcuFlash(34) = 51 '' E2 000 00C7
        IniEcuFlash(35) = 6 '' E2 000 00C8
        IniEcuFlash(36) = 0 '' E2 000 00C9
        ' Bits 7 and 6 make B_51 a power output.
        IniEcuFlash(37) = Convert.ToByte("11000001", 2) '' E2 000 00CA

        IniEcuFlash(38) = Convert.ToByte("00000100", 2) '' E2 000 00CB
        IniEcuFlash(39) = 1 '' E2 000 00CC

    End Sub

    Public Sub InputOutputRead()
        '-------------------------------------------------------------------------------
        ReDim InputSourceText(0)
        ReDim OutputTargetText(0)
        ReDim PwrOutputTargetText(0)
        Dim InputOutput As Boolean
        '----------------------------------------------------------------------------------------------- 
        Read_Bit_From_Byte(IniEcuFlash(0), 0, InputOutput)   'Execute if Connector Pin is in the MAP
        ' If the connector bit is clear or the group count is zero, the pin arrays are not reset
        ' and keep their previous contents.
        If InputOutput = True AndAlso (IniEcuFlash(2)) > 0 Then  'Execute if the First Bit is 1
            ReDim InputPinText(0)
            ReDim InputPinDig(0)
            ReDim InputPinAdc(0)
            ' Sized to one block of option slots, for the first pin.
            ReDim InputPinPulling(InputPinPullingText.Length - 1)
            ReDim InputPinType(InputPinTypeText.Length - 1)

            ReDim OutputPinText(0)
            ReDim OutputPinDig(0)
            ReDim OutputPinDac(0)
            ReDim OutputPinPulling(OutputPinPullingText.Length - 1) 'RecalibrateArray
            ReDim OutputPinType(OutputPinTypeText.Length - 1)
            ReDim PwrOutputPinText(0)
            Dim PinIo As Char
            Dim NumPinIo As Integer
            Dim y As Integer
            Dim Index As Byte
            Dim x As Integer
            Dim AnalogPin As Char
            Dim PinType As Byte
            Dim OutputIbUsed As Integer
            Dim InputIbUsed As Integer
            Dim PwrOputputIbUsed As Integer
            ' PinOffset is never reset here, so IniEcuReadFlash_Typ33Hw1 must run again before
            ' each call, or parsing starts past the table. The table holds IniEcuFlash(2) groups,
            ' each a 3-byte header (prefix char, name type, pin count) followed by 5-byte pin
            ' records.
            For y = 1 To IniEcuFlash(2) 'read all inputs
                PinIo = Convert.ToChar(IniEcuFlash(PinOffset))
                PinType = IniEcuFlash(PinOffset + 1)
                PinOffset = PinOffset + 2
                NumPinIo = IniEcuFlash(PinOffset)
                PinOffset = PinOffset + 1
                For x = 0 To NumPinIo - 1 'read all pin of the input
                    ' Bit 7 of a record's flag byte clear means input. Set with bit 6 clear means
                    ' output. Both set means power output.
                    Read_Bit_From_Byte(IniEcuFlash(PinOffset + 3), 7, InputOutput)
                    If InputOutput = False Then
                        InputSourceText(0) = InputOutputSourceTargetText_Bit0
                        ' Connector Pin is listed only when at least one pin of that kind exists.
                        ' Repeating this per pin keeps the length at 2.
                        ReDim Preserve InputSourceText(1)
                        Select Case PinType
                            Case 0 'MapLoaded with Digital
                                ' A digital name type prints the byte as a number, e.g. A_39. An
                                ' analog name type uses the byte as a character.
                                InputPinText(InputIbUsed) = PinIo & "_" & CStr(IniEcuFlash(PinOffset)) 'save Input pin name
                            Case 1 'MapLoaded with Analog
                                AnalogPin = System.Convert.ToChar(IniEcuFlash(PinOffset)) 'save Input pin name
                                InputPinText(InputIbUsed) = PinIo & "_" & CStr(AnalogPin)
                        End Select

                        ' Each array is grown one slot past the last write, so the next pin always
                        ' has a free slot. The spare slot is removed after the loops.
                        ReDim Preserve InputPinText(InputPinText.Length)
                        InputPinDig(InputIbUsed) = IniEcuFlash(PinOffset + 1)    'save digital Input pin
                        ReDim Preserve InputPinDig(InputPinDig.Length)

                        InputPinAdc(InputIbUsed) = IniEcuFlash(PinOffset + 2)     'save analog Input pin
                        ReDim Preserve InputPinAdc(InputPinAdc.Length)

                        'Pulling selection for each input
                        For Index = 0 To InputPinPullingText.Length - 1 'Read the amount of selectable options
                            Read_Bit_From_Byte(IniEcuFlash(PinOffset + 3), Index, InputOutput)
                            ' Options are stored flat, pin by pin. With 4 pulling texts, input 1
                            ' uses slots 4 to 7, and slot 4+x holds whether option x is allowed.
                            InputPinPulling(InputIbUsed * InputPinPullingText.Length + Index) = InputOutput 'Save the correct bit of the inputpulling setting
                        Next
                        ReDim Preserve InputPinPulling(InputPinPulling.Length + InputPinPullingText.Length - 1)

                        For Index = 0 To InputPinTypeText.Length - 1 'Read the amount of selectable options
                            Read_Bit_From_Byte(IniEcuFlash(PinOffset + 4), Index, InputOutput)
                            InputPinType(InputIbUsed * InputPinTypeText.Length + Index) = InputOutput 'Save the correct bit of the inputtype setting
                        Next
                        ReDim Preserve InputPinType(InputPinType.Length + InputPinTypeText.Length - 1)

                        InputIbUsed = InputIbUsed + 1
                        ' Every record is 5 bytes: name, digital pin, ADC/DAC pin, flag byte and
                        ' type byte.
                        PinOffset = PinOffset + InputLength  'Set the Offset to the next input pin

                    Else
                        Read_Bit_From_Byte(IniEcuFlash(PinOffset + 3), 6, InputOutput)
                        If InputOutput = False Then
                            OutputTargetText(0) = InputOutputSourceTargetText_Bit0
                            ReDim Preserve OutputTargetText(1)
                            Select Case PinType
                                Case 0 'MapLoaded with Digital
                                    OutputPinText(OutputIbUsed) = PinIo & "_" & CStr(IniEcuFlash(PinOffset)) 'save Output pin name
                                Case 1 'MapLoaded with Analog
                                    AnalogPin = System.Convert.ToChar(IniEcuFlash(PinOffset)) 'save Output pin name
                                    OutputPinText(OutputIbUsed) = PinIo & "_" & CStr(AnalogPin)
                            End Select

                            ReDim Preserve OutputPinText(OutputPinText.Length)
                            OutputPinDig(OutputIbUsed) = IniEcuFlash(PinOffset + 1)    'save digital Output pin
                            ReDim Preserve OutputPinDig(OutputPinDig.Length)

                            OutputPinDac(OutputIbUsed) = IniEcuFlash(PinOffset + 2)     'save analog Output pin
                            ReDim Preserve OutputPinDac(OutputPinDac.Length)

                            'Pulling selection for each output
                            For Index = 0 To OutputPinPullingText.Length - 1 'Read the amount of selectable options
                                Read_Bit_From_Byte(IniEcuFlash(PinOffset + 3), Index, InputOutput)
                                OutputPinPulling(OutputIbUsed * OutputPinPullingText.Length + Index) = InputOutput 'Save the correct bit of the inputpulling setting
                            Next
                            ReDim Preserve OutputPinPulling(OutputPinPulling.Length + OutputPinPullingText.Length - 1)

                            'Type selection for each output
                            For Index = 0 To OutputPinTypeText.Length - 1 'Read the amount of selectable options
                                Read_Bit_From_Byte(IniEcuFlash(PinOffset + 4), Index, InputOutput)
                                OutputPinType(OutputIbUsed * OutputPinTypeText.Length + Index) = InputOutput 'Save the correct bit of the inputtype setting
                            Next
                            ReDim Preserve OutputPinType(OutputPinType.Length + OutputPinTypeText.Length - 1)

                            OutputIbUsed = OutputIbUsed + 1
                            PinOffset = PinOffset + OutputLength  'Set the Offset to the next output pin
                        Else
                            PwrOutputTargetText(0) = InputOutputSourceTargetText_Bit0
                            ReDim Preserve PwrOutputTargetText(1)

                            If InputOutput = True Then
                                Select Case PinType
                                    Case 0 'MapLoaded with Digital
                                        PwrOutputPinText(PwrOputputIbUsed) = PinIo & "_" & CStr(IniEcuFlash(PinOffset)) 'save PwrOutput pin name
                                    Case 1 'MapLoaded with Analog
                                        AnalogPin = System.Convert.ToChar(IniEcuFlash(PinOffset)) 'save PwrOutput pin name
                                        PwrOutputPinText(PwrOputputIbUsed) = PinIo & "_" & CStr(AnalogPin)
                                End Select
                                ReDim Preserve PwrOutputPinText(PwrOutputPinText.Length)

                                PwrOputputIbUsed = PwrOputputIbUsed + 1
                                ' Only the name byte is read, but the full 5-byte record is still
                                ' skipped.
                                PinOffset = PinOffset + PwrOutputLength  'Set the Offset to the next output bw pin
                            End If
                        End If
                    End If

                Next
            Next

            ' Removes the trailing spare slot. With no pins of a kind the bound becomes -1, which
            ' leaves an empty array.
            ReDim Preserve InputPinText(InputPinText.Length - 2) 'Delete the last Input because the "0"
            ReDim Preserve InputPinDig(InputPinDig.Length - 2)
            ReDim Preserve InputPinAdc(InputPinAdc.Length - 2)
            ' Pulling and type arrays carry one spare block instead of one slot. With 3 inputs and
            ' 4 pulling texts, the length goes from 16 to 12.
            ReDim Preserve InputPinPulling(InputPinPulling.Length - InputPinPullingText.Length - 1)
            ReDim Preserve InputPinType(InputPinType.Length - InputPinTypeText.Length - 1)

            ReDim Preserve OutputPinText(OutputPinText.Length - 2)
            ReDim Preserve OutputPinDig(OutputPinDig.Length - 2)
            ReDim Preserve OutputPinDac(OutputPinDac.Length - 2)
            ReDim Preserve OutputPinPulling(OutputPinPulling.Length - OutputPinPullingText.Length - 1)
            ReDim Preserve OutputPinType(OutputPinType.Length - OutputPinTypeText.Length - 1)
            ReDim Preserve PwrOutputPinText(PwrOutputPinText.Length - 2)
        End If

        Read_Bit_From_Byte(IniEcuFlash(0), 1, InputOutput) 'Read if CAN is enabled
        If InputOutput = True Then
            ' Writes into the spare slot and grows again, so with byte 0 = 00000011 the inputs get
            ' Connector Pin and CAN.
            InputSourceText(InputSourceText.Length - 1) = InputOutputSourceTargetText_Bit1
            ReDim Preserve InputSourceText(InputSourceText.Length)
            OutputTargetText(OutputTargetText.Length - 1) = InputOutputSourceTargetText_Bit1
            ReDim Preserve OutputTargetText(OutputTargetText.Length)

        End If
        Read_Bit_From_Byte(IniEcuFlash(0), 2, InputOutput) 'Read if LIN is enabled

        If InputOutput = True Then
            InputSourceText(InputSourceText.Length - 1) = InputOutputSourceTargetText_Bit2
            ReDim Preserve InputSourceText(InputSourceText.Length)
            OutputTargetText(OutputTargetText.Length - 1) = InputOutputSourceTargetText_Bit2
            ReDim Preserve OutputTargetText(OutputTargetText.Length)
        End If

        ' With no connector pins and no CAN or LIN, these become empty arrays. Power outputs only
        ' ever get Connector Pin.
        ReDim Preserve InputSourceText(InputSourceText.Length - 2)  'Delete the last Input Mapping because the "0"
        ReDim Preserve OutputTargetText(OutputTargetText.Length - 2)  'Delete the last Output Mapping because the "0"
        ReDim Preserve PwrOutputTargetText(PwrOutputTargetText.Length - 2) 'Delete the last Output Mapping because the "0"

    End Sub
    '---------------------------------------------------------------------------------------------------------------------

    Public Sub FillPinPulling(ByVal myType As String, ByRef myArrayPulling As Array, mySourceArray As Array, ByVal myOffset As Integer, ByRef myIndex As Byte)
        Dim x As Byte
        Dim y As Integer
        y = 0
        ' The low three bits give the saved position in the combo list, 0 to 7. The byte at
        ' myOffset+5 is the pin's index into the flat arrays built by InputOutputRead.
        myIndex = (mySourceArray((myOffset + 9)) And InputPinPullingIndexBitMask)
        DLG_InputOutput.CMB_A_Pin_Pulling.Items.Clear()
        ' Position 0 is always Default, so myArrayPulling needs room for one more entry than the
        ' option texts.
        myArrayPulling(y) = "PullDef"
        DLG_InputOutput.CMB_A_Pin_Pulling.Items.Add("Default")
        y = y + 1
        Select Case myType
            Case "Input"
                For x = 0 To (InputPinPullingText.Length - 1)
                    If (InputPinPulling(mySourceArray(myOffset + 5) * InputPinPullingText.Length + x)) Then
                        myArrayPulling(y) = InputPinPullingText(x)
                        DLG_InputOutput.CMB_A_Pin_Pulling.Items.Add(myArrayPulling(y))
                        y = y + 1
                    End If
                Next
            Case "Output"
                For x = 0 To (OutputPinPullingText.Length - 1)
                    If (OutputPinPulling(mySourceArray(myOffset + 5) * OutputPinPullingText.Length + x)) Then
                        myArrayPulling(y) = OutputPinPullingText(x)
                        DLG_InputOutput.CMB_A_Pin_Pulling.Items.Add(myArrayPulling(y))
                        y = y + 1
                    End If
                Next
        End Select
        ' The saved position counts only allowed options plus Default, so it can exceed the list.
        ' Example: input A_39 gives Default, NoPull, PullUp 3k3 and PullDown 3k3, so a stored 6
        ' becomes 3. Because myIndex is ByRef, the caller gets the clamped value.
        If myIndex > (y - 1) Then
            myIndex = (y - 1)
        End If
        DLG_InputOutput.CMB_A_Pin_Pulling.SelectedIndex = myIndex
    End Sub
End Module
