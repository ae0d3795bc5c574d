''' <summary>
''' Dialog that shows the program's help text, loading it as RTF from an embedded resource into a
''' rich text box when the form loads, and closing on the close button.
''' </summary>
Public Class HelpRichTextBox

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub HelpRichTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.richtextboxHelp.Rtf = My.Resources.SiteLogsHelp
        Catch ex As IO.FileNotFoundException  'Help File Not Included
            ' A missing file shows a warning but leaves the form open with an empty box; any other
            ' error shows the full exception text and closes the form.
            MessageBox.Show("SiteDls Help File not found.", "No Help File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            MessageBox.Show("Help File Error:  " & ex.ToString, "No Help", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
        End Try
    End Sub
    Private Sub buttonHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonHelpClose.Click
        Me.Close()
    End Sub

End Class
