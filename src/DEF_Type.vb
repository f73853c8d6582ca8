''' <summary>
''' Device type codes that an ECU reports in its identify answer (instruction 200). They index
''' APL_COM.DeviceTypeName, which has 35 slots.
''' </summary>
Module DEF_Type

    Public Enum DEF_CommonType
        NGTR_ = 1
        PDM_ = 2
        MCA08 = 3
        MCA09_K = 4
        MCA09_Z = 5
        NGTR05 = &H11
        AWD01 = &H21
        CANMODULE = 34
    End Enum

End Module
