' Shows the program's change log as RTF read from embedded resources when the form loads, and
' reports load failures in a message box; the close button simply closes the form.
Imports System.IO

Imports System.Resources

Public Class ChangeLogRichTextBox

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub ChangeLogRichTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Setting Rtf parses the resource string as RTF, so text that is not valid RTF throws
            ' and lands in the general handler below.
            Me.richtextboxChangeLog.Rtf = My.Resources.SiteLogsChangeLog

        Catch ex As FileNotFoundException
            MessageBox.Show("SiteLogs change log not found.", "No change log File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show("Change Log File Error:  " & ex.ToString, "No Help", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Only the general failure closes the form, while a missing file leaves it open with
            ' an empty box.
            Me.Close()
        End Try

    End Sub

    Private Sub buttonChangeLogClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonChangeLogClose.Click

        Me.Close()

    End Sub

End Class
