Public NotInheritable Class SiteLogsSplash
    Private Sub SiteLogsSplash_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        progressbarSplash.Style = ProgressBarStyle.Blocks
        progressbarSplash.ForeColor = SystemColors.Desktop
        labelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
        labelCopyright.Text = My.Application.Info.Copyright & " " & My.Application.Info.CompanyName
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SiteLogsSplash_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Refresh and DoEvents paint the form before the loop blocks the UI thread for about 3.05 s (100 × 30
        ' ms + 50 ms). The splash timer cannot close the form until this handler returns.
        Me.Refresh()
        Application.DoEvents()
        progressbarSplash.Value = 0
        For i As Int32 = 1 To 100
            progressbarSplash.Value = i
            System.Threading.Thread.Sleep(30)
        Next i
        System.Threading.Thread.Sleep(50)

    End Sub
End Class
