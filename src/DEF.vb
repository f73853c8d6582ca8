''' <summary>
''' Public module-level flags, dialog position values and start and stop bit bytes, visible to all
''' code in the project.
''' </summary>
Module DEF
    Public ShowInfo As Byte = 0
    Public ShowInfoLast As Byte = 0
    Public ChangeFirmware As Boolean
    Public Dialog_InputOutput_LocationX As Integer
    Public Dialog_InputOutput_LocationY As Integer
    Public Dialog_InputOutput_ActiveLocation As Boolean
    Public Can_InOut As Boolean

    Public StartBitValue As Byte
    Public StopBitValue As Byte

End Module
