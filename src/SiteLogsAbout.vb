Public NotInheritable Class SiteLogsAbout

    Private Sub SiteLogsAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the Labels on the About Box at runtime.
        Me.LabelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' Escape also closes the form, since this button is its CancelButton.
        Me.Close()
    End Sub

    Private Sub TextBoxDescription_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDescription.TextChanged

    End Sub

End Class
