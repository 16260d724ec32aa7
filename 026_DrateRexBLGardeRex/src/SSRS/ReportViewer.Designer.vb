Namespace SSRS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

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
        Me.rptView = New Microsoft.Reporting.WinForms.ReportViewer
        Me.SuspendLayout()
        '
        'rptView
        '
        Me.rptView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptView.Location = New System.Drawing.Point(0, 0)
        Me.rptView.Name = "rptView"
        Me.rptView.Size = New System.Drawing.Size(781, 535)
        Me.rptView.TabIndex = 26
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 535)
        Me.Controls.Add(Me.rptView)
        Me.Name = "ReportViewer"
        Me.Text = "RIAA Report Viewer"
        Me.Controls.SetChildIndex(Me.rptView, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptView As Microsoft.Reporting.WinForms.ReportViewer
End Class
End Namespace
