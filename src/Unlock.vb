''' <summary>
''' Dialog that clears its PIN and serial boxes on load and reports OK or Cancel through
''' DialogResult when closed.
''' </summary>
Public Class Unlock

    Private Sub Unlock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB_Unlock_EnterPin.Clear()      'pin
        TB_Unlock_EnterSerial.Clear()   'Serial number
        ' Focus goes to the PIN box so typing starts there.
        TB_Unlock_EnterPin.Select()

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so ShowDialog returns OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
