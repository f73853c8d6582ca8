Public NotInheritable Class AWD_AboutBox_GTR
    ''' <summary>
    ''' Replaces the designer placeholders: name and description come from INI, the rest from
    ''' assembly attributes.
    ''' </summary>
    Private Sub AWD_AboutBox_GTR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Me.Text = ECU_Control_Tool.INI.ProjectName
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = ECU_Control_Tool.INI.ProjectName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = ECU_Control_Tool.INI.ProjectDescription
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' Also the form's CancelButton, so Escape closes too.
        Me.Close()
    End Sub
End Class
