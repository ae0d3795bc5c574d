<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeLogRichTextBox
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
    Friend WithEvents richtextboxChangeLog As System.Windows.Forms.RichTextBox
    Friend WithEvents buttonChangeLogClose As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChangeLogRichTextBox))
        Me.richtextboxChangeLog = New System.Windows.Forms.RichTextBox()
        Me.buttonChangeLogClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'richtextboxChangeLog
        '
        Me.richtextboxChangeLog.BackColor = System.Drawing.Color.White
        Me.richtextboxChangeLog.Location = New System.Drawing.Point(8, 8)
        Me.richtextboxChangeLog.Name = "richtextboxChangeLog"
        Me.richtextboxChangeLog.ReadOnly = True
        Me.richtextboxChangeLog.Size = New System.Drawing.Size(584, 385)
        Me.richtextboxChangeLog.TabIndex = 1
        Me.richtextboxChangeLog.Text = ""
        '
        'buttonChangeLogClose
        '
        Me.buttonChangeLogClose.BackColor = System.Drawing.SystemColors.ControlLight
        Me.buttonChangeLogClose.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.buttonChangeLogClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.buttonChangeLogClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonChangeLogClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.buttonChangeLogClose.Location = New System.Drawing.Point(517, 406)
        Me.buttonChangeLogClose.Name = "buttonChangeLogClose"
        Me.buttonChangeLogClose.Size = New System.Drawing.Size(75, 23)
        Me.buttonChangeLogClose.TabIndex = 2
        Me.buttonChangeLogClose.Text = "Close"
        Me.buttonChangeLogClose.UseVisualStyleBackColor = False
        '
        'ChangeLogRichTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(600, 440)
        Me.Controls.Add(Me.buttonChangeLogClose)
        Me.Controls.Add(Me.richtextboxChangeLog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangeLogRichTextBox"
        Me.ShowInTaskbar = False
        Me.Text = "SiteLogs  Change Log"
        Me.ResumeLayout(False)

    End Sub

End Class
