''' <summary>
''' Panel that paints through a double buffer and fully repaints itself whenever it is resized.
''' </summary>
Public Class DoubleBufferPanel
    Inherits Panel
    Public Sub New()
        DoubleBuffered = True
        SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        UpdateStyles()
    End Sub
End Class
