' A dialog whose checkboxes are held at fixed states, with balloon tooltips on a few controls and
' OK and Cancel buttons. The load routine attaches one ToolTip to four controls. Each
' CheckedChanged handler resets its own box, so the boxes show a set pattern and cannot be changed
' by the user. The OK and Cancel buttons set DialogResult and close the form, and the code that
' opened the dialog reads the outcome from that value.
Partial Public Class AWD_Diagram
    Inherits System.Windows.Forms.Form

    Private Sub AWD_Diagram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' One local ToolTip instance serves every control below; SetToolTip registers text per
        ' control on this same component.
        Dim tip = New ToolTip()
        Dim tipString As String

        tip.UseFading = True
        tip.UseAnimation = True
        tip.IsBalloon = True
        tip.ShowAlways = True

        ' Delays are in milliseconds: a tip stays up for 10 seconds, appears 1 second after
        ' hovering, and reappears after 0.5 seconds when moving between controls.
        tip.AutoPopDelay = 10000
        tip.InitialDelay = 1000
        tip.ReshowDelay = 500
        tip.IsBalloon = True

        ' Set up the ToolTip text for the Object.
        tipString = "Explane 01"
        ' The tipString variable is reused, so each SetToolTip call must come right after its own
        ' assignment.
        tip.SetToolTip(Me.CBX_AsCompensation_NoCheck, tipString)

        tipString = "Explane 02."
        tip.SetToolTip(Me.CBX_AsCompensation_Check, tipString)

        tipString = "Explane 03"
        tip.SetToolTip(Me.CBX_Brake_SlipRearComp_Check, tipString)

        tipString = "Explane Limp Mode..."
        tip.SetToolTip(Me.LBL_LimpMode, tipString)


    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a caller using ShowDialog receive OK as the
        ' return value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel is reported the same way, so a caller can tell the two buttons apart.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CBX_AsCompensation_NoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_AsCompensation_NoCheck.CheckedChanged
        ' When the user checks this box, Checked becomes True and this handler sets it back to
        ' False. That raises CheckedChanged once more, but assigning False again changes nothing,
        ' so the event stops there instead of looping.
        CBX_AsCompensation_NoCheck.Checked = False
    End Sub

    Private Sub CBX_LeftFootBraking_Active_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_LeftFootBraking_Active_1_Check.CheckedChanged
        ' The pattern is reversed for boxes ending in Check: a click that clears the box is undone
        ' at once, keeping it shown as checked.
        CBX_LeftFootBraking_Active_1_Check.Checked = True
    End Sub

    Private Sub CBX_AsCompensation_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_AsCompensation_Check.CheckedChanged
        CBX_AsCompensation_Check.Checked = True
    End Sub

    Private Sub CBX_LeftFootBraking_Active_1_NoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_LeftFootBraking_Active_1_NoCheck.CheckedChanged
        CBX_LeftFootBraking_Active_1_NoCheck.Checked = False
    End Sub

    Private Sub CBX_Brake_Active_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Brake_Active_Check.CheckedChanged
        CBX_Brake_Active_Check.Checked = True
    End Sub

    Private Sub CBX_Brake_Active_NoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Brake_Active_NoCheck.CheckedChanged
        CBX_Brake_Active_NoCheck.Checked = False
    End Sub

    Private Sub CBX_Brake_SlipRearComp_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Brake_SlipRearComp_Check.CheckedChanged
        CBX_Brake_SlipRearComp_Check.Checked = True
    End Sub

    Private Sub CBX_Brake_SteeringAngleComp_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Brake_SteeringAngleComp_Check.CheckedChanged
        CBX_Brake_SteeringAngleComp_Check.Checked = True
    End Sub

    Private Sub CBX_SteeringAngle1_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SteeringAngle1_Check.CheckedChanged
        CBX_SteeringAngle1_Check.Checked = True
    End Sub

    Private Sub CBX_LeftFootBraking_Active_2_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_LeftFootBraking_Active_2_Check.CheckedChanged
        CBX_LeftFootBraking_Active_2_Check.Checked = True
    End Sub

    Private Sub CBX_SlipAxle_SteeringPriority_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SlipAxle_SteeringPriority_Check.CheckedChanged
        CBX_SlipAxle_SteeringPriority_Check.Checked = True
    End Sub

    Private Sub CBX_SlipAxle_Active_1_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SlipAxle_Active_1_Check.CheckedChanged
        CBX_SlipAxle_Active_1_Check.Checked = True
    End Sub

    Private Sub CBX_SteeringAngle2_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SteeringAngle2_Check.CheckedChanged
        CBX_SteeringAngle2_Check.Checked = True
    End Sub

    Private Sub CBX_SlipAxle_SteeringPriority_NoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SlipAxle_SteeringPriority_NoCheck.CheckedChanged
        ' Like the other NoCheck boxes, this one always falls back to unchecked after any click.
        CBX_SlipAxle_SteeringPriority_NoCheck.Checked = False
    End Sub

    Private Sub CBX_SlipAxle_Active_2_Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_SlipAxle_Active_2_Check.CheckedChanged
        ' This last handler follows the same rule: any change is reverted, so the box always stays
        ' checked.
        CBX_SlipAxle_Active_2_Check.Checked = True
    End Sub
End Class
