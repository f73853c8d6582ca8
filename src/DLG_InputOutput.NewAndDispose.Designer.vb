Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Public Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim windowWidthPin As UInt16 = 350
    Dim windowWidthCan As UInt16 = 1315
    Dim dataInputValue As Double = 0.01
    Dim dataOutputValue As Double = 0.23
    Dim TypeFromBegin As Byte = 1           'Let's background color no change to nothing
    Dim Priority As Byte = 2
    ''' <summary>
    ''' This VB Collection is indexed from 1, not 0.
    ''' </summary>
    Dim c_MessageBitsMonitor As New Collection          'Collection array class to hold the message bit containers (InputOutputClass)
    Dim c_MessageBitsSetting As New Collection
    Dim valueChangeDisable As Boolean = True               'At the program begining, setValue_TextChanged() no need response.
    ''' <summary>
    ''' In VB the bound 7 is the upper index, so this holds eight slots, 0 through 7.
    ''' </summary>
    Dim messEditing(7) As Object                        'This variable stores the edited value (bit) and can be viewed and export to data file.
    Dim numOfBitsMax As Byte = 24

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
