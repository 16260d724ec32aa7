Partial Public Class StatusBar
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents pbStatus As System.Windows.Forms.ProgressBar

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.pbStatus = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(12, 12)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(336, 24)
        '
        'pbStatus
        '
        Me.pbStatus.Location = New System.Drawing.Point(12, 40)
        Me.pbStatus.Name = "pbStatus"
        Me.pbStatus.Size = New System.Drawing.Size(336, 20)
        Me.pbStatus.Step = 1
        '
        'StatusBar
        '
        Me.ClientSize = New System.Drawing.Size(360, 72)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.pbStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Name = "StatusBar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RIAA"
        Me.ResumeLayout(False)
    End Sub

End Class
