Imports DrateRex.BL.WelleFen

Partial Class NoteForm
    Inherits RIAAFormBase

    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtdteNote As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtTopic As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtNote As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkInternal As System.Windows.Forms.CheckBox

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.txtdteNote = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtTopic = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNote = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.chkInternal = New System.Windows.Forms.CheckBox
        CType(Me.txtdteNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTopic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(184, 224)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 24)
        Me.cmdOK.TabIndex = 26
        Me.cmdOK.Text = "OK"
        '
        'txtdteNote
        '
        Me.txtdteNote.Location = New System.Drawing.Point(56, 8)
        Me.txtdteNote.Name = "txtdteNote"
        Me.txtdteNote.TabIndex = 27
        '
        'txtTopic
        '
        Me.txtTopic.Location = New System.Drawing.Point(56, 32)
        Me.txtTopic.Name = "txtTopic"
        Me.txtTopic.Size = New System.Drawing.Size(208, 21)
        Me.txtTopic.TabIndex = 28
        '
        'txtNote
        '
        Me.txtNote.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtNote.Location = New System.Drawing.Point(56, 56)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(208, 160)
        Me.txtNote.TabIndex = 29
        '
        'UltraLabel1
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel1.TabIndex = 30
        Me.UltraLabel1.Text = "Date:"
        '
        'UltraLabel2
        '
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 56)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel2.TabIndex = 31
        Me.UltraLabel2.Text = "Note:"
        '
        'UltraLabel3
        '
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel3.Appearance = Appearance3
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 32)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel3.TabIndex = 32
        Me.UltraLabel3.Text = "Topic:"
        '
        'chkInternal
        '
        Me.chkInternal.Location = New System.Drawing.Point(24, 224)
        Me.chkInternal.Name = "chkInternal"
        Me.chkInternal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkInternal.Size = New System.Drawing.Size(136, 24)
        Me.chkInternal.TabIndex = 33
        Me.chkInternal.Text = "Internal Use Only"
        '
        'NoteForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(270, 252)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkInternal)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.txtTopic)
        Me.Controls.Add(Me.txtdteNote)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NoteForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Note"
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.txtdteNote, 0)
        Me.Controls.SetChildIndex(Me.txtTopic, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.txtNote, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel2, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel3, 0)
        Me.Controls.SetChildIndex(Me.chkInternal, 0)
        CType(Me.txtdteNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTopic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
