' Stand-in for the Visual Basic PowerPacks shapes, which cannot be had on this machine.
' Only the members that the program's designers use: a ShapeContainer control that draws
' its LineShape and OvalShape children.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Friend Container As ShapeContainer
        Friend MustOverride Sub Draw(g As Graphics)

        Protected Sub Changed()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape
        ' Set only by the designers, before the shape goes into its container.
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape
        Private _fillColor As Color = Color.Transparent
        Public Property BackColor As Color = SystemColors.Control
        Public Property FillStyle As FillStyle = FillStyle.Transparent
        Public Property Location As Point
        Public Property Size As Size

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value : Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Dim r As New Rectangle(Location, Size)
            If FillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(_fillColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            g.DrawEllipse(Pens.Black, r)
        End Sub
    End Class

    ''' <summary>A transparent control laid over its parent that draws the shapes it holds.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Public Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Overloads Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                s.Container = _owner
            Next
            MyBase.AddRange(shapes)
            _owner.Invalidate()
        End Sub
    End Class

End Namespace
