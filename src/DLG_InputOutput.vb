' Designer-generated partial Windows Forms dialog declaring private state: a unit string, a byte
' buffer with an item length, a selected index, and flags and byte counters for simulator enable,
' send, repeat and reset steps.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private inputOutputUnit As String

    Private workFlashArray As Byte()
    Private itemLength As Byte

    Private memMessSelectedindex As Byte

    Private simulatorEnable As Boolean
    ''' <summary>
    ''' Byte counters like this delay hold only 0 to 255; with Visual Basic's default overflow
    ''' checking, going past that range throws an OverflowException.
    ''' </summary>
    Private simulatorEnableDelay As Byte
    Private simulatorSend As Boolean
    Private simulatorSendProcess As Byte
    Private loadProcess As Boolean
    Private MessageEditing As Boolean
    Private idTrapVisibleFlag As Boolean
    Private simulatorVisibleFlag As Boolean

    Private delayHSBsim As Byte
    Private simulationRepeat As Byte
    Private simulatorRepeatSend As Boolean
    Private simulatorResetTransmit As Boolean
End Class
