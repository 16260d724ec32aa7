Partial Public Class DocumentTypesFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Friend WithEvents grdDocumentTypes As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grdDocumentTypes = New System.Windows.Forms.DataGridView()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'grdDocumentTypes
        '
        Me.grdDocumentTypes.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grdDocumentTypes.Location = New System.Drawing.Point(8, 8)
        Me.grdDocumentTypes.Name = "grdDocumentTypes"
        Me.grdDocumentTypes.Size = New System.Drawing.Size(464, 264)
        Me.grdDocumentTypes.TabIndex = 0
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdSave.Location = New System.Drawing.Point(304, 280)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 24)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdClose.Location = New System.Drawing.Point(392, 280)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 24)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Close"
        '
        'DocumentTypesFrm
        '
        Me.ClientSize = New System.Drawing.Size(480, 312)
        Me.Controls.Add(Me.grdDocumentTypes)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "DocumentTypesFrm"
        Me.Text = "Document Types"
        Me.ResumeLayout(False)
    End Sub

End Class
