''' <summary>
''' Main form whose Help menu items each open a modal dialog owned by this form: the help text, the
''' change log or the About box, blocking until that dialog closes.
''' </summary>
Public Class SiteLogs

    Private Sub menuitemHelpHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuitemHelpHelp.Click
        HelpRichTextBox.ShowDialog(Me)
    End Sub

    Private Sub menuitemHelpChangeLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuitemHelpChangeLog.Click
        ChangeLogRichTextBox.ShowDialog(Me)
    End Sub

    Private Sub menuitemHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuitemHelpAbout.Click
        SiteLogsAbout.ShowDialog(Me)
    End Sub

End Class
