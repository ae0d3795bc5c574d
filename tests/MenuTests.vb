''' <summary>
''' Drives the main form's Help menu and checks what each dialog shows. Each test shows the main
''' form, sets up subActWhenShown to read and close the expected dialog once it is visible, and then
''' clicks the menu item. The click blocks inside ShowDialog until the timer callback closes the
''' dialog, so the captured text is in place when the assertion runs.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub HelpAboutShowsVersionCopyrightAndCompany()
        Using frmMain As New Global.SiteLogs.SiteLogs()
            frmMain.Show()
            Dim stringsShown As String() = Nothing
            ' The callback must be set up before the click, because PerformClick only returns once
            ' the dialog has been closed.
            subActWhenShown(Of SiteLogsAbout)(Sub(frmAbout)
                                                  stringsShown = {frmAbout.LabelVersion.Text, frmAbout.LabelCopyright.Text, frmAbout.LabelCompanyName.Text}
                                                  frmAbout.OKButton.PerformClick()
                                              End Sub)
            frmMain.menuitemHelpAbout.PerformClick()
            ' Expected values come from the attributes of the SiteLogsModule assembly, so the test
            ' keeps passing when those attributes change.
            Dim infoEntry As New ApplicationServices.AssemblyInfo(GetType(SiteLogsModule).Assembly)
            Assert.Equal({"Version " & infoEntry.Version.ToString(), infoEntry.Copyright, infoEntry.CompanyName}, stringsShown)
        End Using
    End Sub

    <Fact>
    Public Sub HelpHelpShowsTheHelpText()
        Using frmMain As New Global.SiteLogs.SiteLogs()
            frmMain.Show()
            Dim stringShown As String = Nothing
            subActWhenShown(Of HelpRichTextBox)(Sub(frmHelp)
                                                    stringShown = frmHelp.richtextboxHelp.Text
                                                    frmHelp.buttonHelpClose.PerformClick()
                                                End Sub)
            frmMain.menuitemHelpHelp.PerformClick()
            ' Only the heading is checked, so edits to the body of the help text do not break the
            ' test.
            Assert.StartsWith("SiteLogs Help", stringShown)
        End Using
    End Sub

    <Fact>
    Public Sub HelpChangeLogShowsTheChangeLog()
        Using frmMain As New Global.SiteLogs.SiteLogs()
            frmMain.Show()
            Dim stringShown As String = Nothing
            subActWhenShown(Of ChangeLogRichTextBox)(Sub(frmChangeLog)
                                                         stringShown = frmChangeLog.richtextboxChangeLog.Text
                                                         frmChangeLog.buttonChangeLogClose.PerformClick()
                                                     End Sub)
            frmMain.menuitemHelpChangeLog.PerformClick()
            Assert.StartsWith("SiteLogs Change Log", stringShown)
        End Using
    End Sub

End Class
