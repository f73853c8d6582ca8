' Builds the lookup text used by the input/output setup dialog and lists which program values and
' form containers are stored in each settings file. FillType, FillInputDataType,
' FillOutputDataType and FillSiUnit fill module arrays and the dialog's combo boxes. The
' *FileObjects subs and IniFileObject take a direction string and hand it to Variables, Arrays and
' Containers for every item, so one list of items serves both directions. Inicialization then
' picks a loader from the range that SW_Type falls in.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports ECU_Control_Tool.APL_SaveLoadFile
Partial Module INI

    '##################################################################################
    '##################################################################################
    '#                                                                                #
    '#                           ANALOG INPUTS                                        #
    '#                                                                                #
    '##################################################################################
    '##################################################################################


#Region "Dlg_IO_Setup"
    ''' <summary>
    ''' Lists only the pin types allowed for one pin. It copies their text into myArrayType and into
    ''' the type combo box, packed from index 0, and keeps myIndex within the listed items. The
    ''' pin's type code is read from mySourceArray at myOffset + 5. A myType other than "Input" or
    ''' "Output" adds nothing, and the combo is left cleared.
    ''' </summary>
    Public Sub FillType(ByVal myType As String, ByRef myArrayType As Array, _
                               ByVal mySourceArray As Array, ByVal myOffset As Integer, _
                               ByRef myIndex As Byte)
        Dim i As Byte
        Dim k As Integer = 0
        ' Cleared first so that repeated calls do not pile up entries from earlier pins.
        DLG_InputOutput.CMB_A_Pin_Type.Items.Clear()
        Select Case myType
            Case "Input"
                For i = 0 To InputPinTypeText.Length - 1
                    ' InputPinType is a flat Boolean table with one row per type code and one
                    ' column per entry of InputPinTypeText. With 4 texts and a code of 2, flags 8
                    ' to 11 are checked, and each True flag i adds text i.
                    If (InputPinType((mySourceArray(myOffset + 5) * InputPinTypeText.Length) + i)) = True Then
                        myArrayType(k) = InputPinTypeText(i)
                        DLG_InputOutput.CMB_A_Pin_Type.Items.Add(myArrayType(k))
                        k = k + 1
                    End If
                Next i
            Case "Output"
                For i = 0 To OutputPinTypeText.Length - 1
                    ' Same row and column layout as the input case, sized by OutputPinTypeText.
                    If (OutputPinType((mySourceArray(myOffset + 5) * OutputPinTypeText.Length) + i)) = True Then
                        myArrayType(k) = OutputPinTypeText(i)
                        DLG_InputOutput.CMB_A_Pin_Type.Items.Add(myArrayType(k))
                        k = k + 1
                    End If
                Next i
        End Select

        ' The lists are compacted, so a saved index can point past the end of a shorter list. For
        ' example, with myIndex 3 and only 2 allowed types (k = 2), myIndex becomes 1. myIndex is
        ' ByRef, so the caller sees the clamped value.
        If myIndex > (k - 1) Then
            myIndex = k - 1
        End If
        DLG_InputOutput.CMB_A_Pin_Type.SelectedIndex = myIndex
    End Sub
#End Region

#Region "AWD_InpSetup"
    ''' <summary>
    ''' Holds 17 entries (indexes 0 to 16), because ReDim gives the upper bound and not the count.
    ''' Each text's position is its index, so reordering the entries changes which index shows which
    ''' text.
    ''' </summary>
    Sub FillInputDataType()
        ReDim InputDataType(16)

        InputDataType(0) = "Unsigned (8 bit)"
        InputDataType(1) = "Signed (8 bit)"
        InputDataType(2) = "Linear Interpolation 2"
        InputDataType(3) = "Linear Interpolation 3"
        InputDataType(4) = "Linear Interpolation 4"
        InputDataType(5) = "Linear Interpolation 5"
        InputDataType(6) = "Linear Interpolation 6"
        InputDataType(7) = "Linear Interpolation 7"
        InputDataType(8) = "Linear Interpolation 8"
        InputDataType(9) = "Linear Interpolation 9"
        InputDataType(10) = "Linear Interpolation 10"
        InputDataType(11) = "Linear Interpolation 11"
        InputDataType(12) = "Linear Interpolation 12"
        InputDataType(13) = "Linear Interpolation 13"
        InputDataType(14) = "Linear Interpolation 14"
        InputDataType(15) = "Linear Interpolation 15"
        InputDataType(16) = "Linear Interpolation 16"

    End Sub
#End Region

#Region "AWD_InpSetup"
    ''' <summary>
    ''' Same 17-entry layout as the input table. Only entry 0 has different text.
    ''' </summary>
    Sub FillOutputDataType()
        ReDim OutputDataType(16)

        OutputDataType(0) = "Unsigned (8 bit_2)"
        OutputDataType(1) = "Signed (8 bit)"
        OutputDataType(2) = "Linear Interpolation 2"
        OutputDataType(3) = "Linear Interpolation 3"
        OutputDataType(4) = "Linear Interpolation 4"
        OutputDataType(5) = "Linear Interpolation 5"
        OutputDataType(6) = "Linear Interpolation 6"
        OutputDataType(7) = "Linear Interpolation 7"
        OutputDataType(8) = "Linear Interpolation 8"
        OutputDataType(9) = "Linear Interpolation 9"
        OutputDataType(10) = "Linear Interpolation 10"
        OutputDataType(11) = "Linear Interpolation 11"
        OutputDataType(12) = "Linear Interpolation 12"
        OutputDataType(13) = "Linear Interpolation 13"
        OutputDataType(14) = "Linear Interpolation 14"
        OutputDataType(15) = "Linear Interpolation 15"
        OutputDataType(16) = "Linear Interpolation 16"

    End Sub
#End Region

#Region "AWD_InpSetup"
    '##################################################################################
    Sub FillSiUnit()
        ' 13 units, at indexes 0 to 12. The combo is filled in array order, so a combo index is
        ' also the SiUnit index.
        ReDim SiUnit(12)
        SiUnit(0) = "N/A"
        SiUnit(1) = "%"
        SiUnit(2) = "V"
        SiUnit(3) = "A"
        SiUnit(4) = "W"
        SiUnit(5) = "Ω"
        SiUnit(6) = "Hz"
        SiUnit(7) = "Pa"
        SiUnit(8) = "°"
        SiUnit(9) = "s"
        SiUnit(10) = "°C"
        SiUnit(11) = "km/h"
        SiUnit(12) = "g"
        ' Cleared so that calling this more than once does not duplicate the unit list.
        DLG_InputOutput.CMB_A_Unit.Items.Clear()
        Dim Index As Integer
        For Index = 0 To SiUnit.Length - 1
            DLG_InputOutput.CMB_A_Unit.Items.Add(SiUnit(Index))
        Next Index
    End Sub
#End Region

#Region "INI File Object"

    ''' <summary>
    ''' Each call passes the direction, the variable and the key name it is stored under. Some keys
    ''' do not match their variable: MapPath uses "MatPath", and the input/output dialog location
    ''' uses the "Dialog_CanSetup_" keys. Changing any key string stops values stored under the old
    ''' key from being matched.
    ''' </summary>
    Public Sub IniFileObject(ByVal myWay As String)
        Variables(myWay, SW_Type, "SW_Type")
        Variables(myWay, ECU_TypeMem, "ECU_TypeMem")
        Variables(myWay, SP1_Name, "SP1_Name")
        Variables(myWay, SP1_BaudRate, "SP1_BaudRate")
        Variables(myWay, MapPath, "MatPath")
        Variables(myWay, SetupPath, "SetupPath")
        Variables(myWay, CanPath, "CanPath")
        Variables(myWay, InpPath, "InpPath")
        Variables(myWay, OupPath, "OupPath")
        Variables(myWay, LoggerPath, "LoggerPath")
        Variables(myWay, UploaderPath, "UploaderPath")
        Variables(myWay, Main_LocationX, "Main_LocationX")
        Variables(myWay, Main_LocationY, "Main_LocationY")
        Variables(myWay, Dialog_InputOutput_LocationX, "Dialog_CanSetup_LocationX")
        Variables(myWay, Dialog_InputOutput_LocationY, "Dialog_CanSetup_LocationY")
        Variables(myWay, Dialog_Simulator_LocationX, "Dialog_Simulator_LocationX")
        Variables(myWay, Dialog_Simulator_LocationY, "Dialog_Simulator_LocationY")
        Variables(myWay, Dialog_IDTrap_LocationX, "Dialog_IDTrap_LocationX")
        Variables(myWay, Dialog_IDTrap_LocationY, "Dialog_IDTrap_LocationY")

        ' Scalars are listed first, then the one array, then whole form containers whose child
        ' controls are handled by Containers.
        Arrays(myWay, SP1_NameMem, "SP1_NameMem")
        Containers(myWay, FRM_main.GBX_Tbc1_Appl1_Show)
        Containers(myWay, FRM_main.GBX_Tbc1_Appl1_AWD_TablesView)
        Containers(myWay, FRM_main.GBX_Tbc1_Appl1_AWD_MonitorView)
        Containers(myWay, FRM_main.PNL_Tbc1_Appl1_AWD_PortConnection_CheckAllPorts)
        Containers(myWay, FRM_main.GBX_Tbc1_Appl1_AWD_Input)
    End Sub
#End Region

#Region "Setup File Object"
    ''' <summary>
    ''' The setup file holds only form containers, with no separate variables.
    ''' </summary>
    Public Sub SetupFileObjects(ByVal myWay As String)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_FirmwareSelection)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_PowerModulation)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_LimpMode)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_InputPullup)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_BurnOutMode)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_Testing)
        Containers(myWay, FRM_main.PNL_Tbc1_Setup1_AWD_InputPullup_1)
        Containers(myWay, FRM_main.PNL_Tbc1_Setup1_AWD_InputPullup_2)
    End Sub
#End Region

#Region "Can File Object"
    ''' <summary>
    ''' The CAN file covers the four CAN group boxes and the first page of the receive and transmit
    ''' message panels.
    ''' </summary>
    Public Sub CanFileObjects(ByVal myWay As String)
        Containers(myWay, FRM_main.GBX_Tbc1_Can1_Can1)
        Containers(myWay, FRM_main.GBX_Tbc1_Can1_Can2)
        Containers(myWay, FRM_main.GBX_Tbc1_Can1_Can3)
        Containers(myWay, FRM_main.GBX_Tbc1_Can1_Can4)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemReceiveMess_Can_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemReceiveMess_ID_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Can_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_ID_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Length_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_Freq_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_RepTime_Page1)
        Containers(myWay, FRM_main.PNL_Tbc1_Can1_MemTransmitMess_DirecCopyFrom_Page1)
    End Sub
#End Region

#Region "Input File Object"
    Public Sub InputFileObjects(ByVal myWay As String)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_InputDataConversion)
        Containers(myWay, FRM_main.PNL_Tbc1_Setup1_AWD_InputDataConversion)
        Containers(myWay, FRM_main.PNL_Tbc1_Setup1_AWD_InputDataConversion_HandBrake)
    End Sub
#End Region

#Region "Output File Object"
    Public Sub OutputFileObjects(ByVal myWay As String)
        Containers(myWay, FRM_main.GBX_Tbc1_Setup1_AWD_OutputData)
    End Sub
#End Region

#Region "Flash File Object"
    ''' <summary>
    ''' On "Load", EcuFlashSetting is first sized to SaveLoad.Length + 1 slots so that Arrays has
    ''' room to fill it. Afterwards it is trimmed to LoadArrayLength elements, and ReDim Preserve
    ''' keeps the loaded values. For example, LoadArrayLength 10 leaves indexes 0 to 9. For any
    ''' other direction, the array is passed as it stands.
    ''' </summary>
    Public Sub FlashFileObjects(ByVal myWay As String)
        If myWay = "Load" Then
            ReDim EcuFlashSetting(SaveLoad.Length)
            Arrays(myWay, EcuFlashSetting, "EcuFlashSetting")
            ReDim Preserve EcuFlashSetting(LoadArrayLength - 1)
        Else
            Arrays(myWay, EcuFlashSetting, "EcuFlashSetting")
        End If

    End Sub
#End Region

#Region "INI file Other objects"
    ''' <summary>
    ''' Codes 1 to 49 run AWD_Load and codes 100 to 149 run CANMOD_Load. Codes 50 to 99 match a case
    ''' with no statements, and 0, negative values or 150 and above match no case, so in those cases
    ''' nothing is loaded. The leading zeros are ordinary decimal literals. For example, SW_Type 120
    ''' runs CANMOD_Load.
    ''' </summary>
    Public Sub Inicialization()
        Select Case SW_Type
            Case 0001 To 0049
                AWD_Load()
            Case 0050 To 0099
            Case 0100 To 0149
                CANMOD_Load()
        End Select

    End Sub

#End Region

End Module
