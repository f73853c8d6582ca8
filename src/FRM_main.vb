' Declares part of the main form: fields that hold form state, a constructor that builds the
' controls through InitializeComponent, and disposal of the component container.
Imports System.IO.Ports
Imports System.ComponentModel.TypeConverter
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO


Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    Dim SplashTime As Integer = 0

    Dim MileConvert As Double = 1.66
    Dim MapUserNameEnter As Boolean = False

    Dim colorMem1 As System.Drawing.Color = DEF_AWD.HeadersColor
    Dim pointerMem1 As Integer = 1
    Dim colorMem2 As System.Drawing.Color = DEF_AWD.HeadersColor
    Dim pointerMem2 As Integer = 1
    Dim colorMem3 As System.Drawing.Color = DEF_AWD.HeadersColor
    Dim pointerMem3 As Integer = 1
    Dim colorMem4 As System.Drawing.Color = DEF_AWD.HeadersColor
    Dim pointerMem4 As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is True, which is the case for an
            ' explicit Dispose call and not for finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base form's Dispose run even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
