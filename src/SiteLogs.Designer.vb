<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SiteLogs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.menustripSiteLogs = New System.Windows.Forms.MenuStrip()
        Me.menuitemHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuitemHelpHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuitemHelpChangeLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuitemHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.menustripSiteLogs.SuspendLayout()
        Me.SuspendLayout()
        '
        'menustripSiteLogs
        '
        Me.menustripSiteLogs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuitemHelp})
        Me.menustripSiteLogs.Location = New System.Drawing.Point(0, 0)
        Me.menustripSiteLogs.Name = "menustripSiteLogs"
        Me.menustripSiteLogs.Size = New System.Drawing.Size(600, 24)
        Me.menustripSiteLogs.TabIndex = 0
        '
        'menuitemHelp
        '
        Me.menuitemHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuitemHelpHelp, Me.menuitemHelpChangeLog, Me.menuitemHelpAbout})
        Me.menuitemHelp.Name = "menuitemHelp"
        Me.menuitemHelp.Text = "&Help"
        '
        'menuitemHelpHelp
        '
        Me.menuitemHelpHelp.Name = "menuitemHelpHelp"
        Me.menuitemHelpHelp.Text = "&Help"
        '
        'menuitemHelpChangeLog
        '
        Me.menuitemHelpChangeLog.Name = "menuitemHelpChangeLog"
        Me.menuitemHelpChangeLog.Text = "&Change Log"
        '
        'menuitemHelpAbout
        '
        Me.menuitemHelpAbout.Name = "menuitemHelpAbout"
        Me.menuitemHelpAbout.Text = "&About"
        '
        'SiteLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.menustripSiteLogs)
        Me.MainMenuStrip = Me.menustripSiteLogs
        Me.Name = "SiteLogs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SiteLogs"
        Me.menustripSiteLogs.ResumeLayout(False)
        Me.menustripSiteLogs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menustripSiteLogs As System.Windows.Forms.MenuStrip
    Friend WithEvents menuitemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuitemHelpHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuitemHelpChangeLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuitemHelpAbout As System.Windows.Forms.ToolStripMenuItem

End Class
