Imports DrateRex.BL.WelleFen

Partial Class NotifLettersFrm
    Inherits RIAAFormBase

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

    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents chkFundSrcs As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkGroupByLoc As CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.chkGroupByLoc = New System.Windows.Forms.CheckBox()
        Me.chkFundSrcs = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(96, 312)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 82
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(176, 312)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 83
        Me.cmdCancel.Text = "Cancel"
        '
        'lblFirstName
        '
        Me.lblFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(8, 8)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(224, 32)
        Me.lblFirstName.TabIndex = 84
        Me.lblFirstName.Text = "Select the funding sources you want to use, then click OK"
        '
        'chkGroupByLoc
        '
        Me.chkGroupByLoc.Location = New System.Drawing.Point(8, 272)
        Me.chkGroupByLoc.Name = "chkGroupByLoc"
        Me.chkGroupByLoc.Size = New System.Drawing.Size(184, 24)
        Me.chkGroupByLoc.TabIndex = 85
        Me.chkGroupByLoc.Text = "Group by Agency Location"
        '
        'chkFundSrcs
        '
        Me.chkFundSrcs.Location = New System.Drawing.Point(8, 44)
        Me.chkFundSrcs.Name = "chkFundSrcs"
        Me.chkFundSrcs.Size = New System.Drawing.Size(240, 214)
        Me.chkFundSrcs.TabIndex = 86
        '
        'NotifLettersFrm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(256, 343)
        Me.Controls.Add(Me.chkFundSrcs)
        Me.Controls.Add(Me.chkGroupByLoc)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotifLettersFrm"
        Me.ShowInTaskbar = False
        Me.Text = "Notification Letters"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.chkGroupByLoc, 0)
        Me.Controls.SetChildIndex(Me.chkFundSrcs, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
