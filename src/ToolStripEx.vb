''' <summary>
''' ToolStrip that can act on the first click while its window is not active.
''' </summary>
Public Class ToolStripEx
    Inherits ToolStrip

    Private Const WM_MOUSEACTIVATE As Integer = &H21
    Private Const MA_ACTIVATE As Integer = 1
    Private Const MA_ACTIVATEANDEAT As Integer = 2

    ''' <summary>When True, a click on an inactive window activates it and reaches the button too.</summary>
    Public Property ClickThrough As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        If ClickThrough AndAlso m.Msg = WM_MOUSEACTIVATE AndAlso m.Result = New IntPtr(MA_ACTIVATEANDEAT) Then
            m.Result = New IntPtr(MA_ACTIVATE)
        End If
    End Sub
End Class
