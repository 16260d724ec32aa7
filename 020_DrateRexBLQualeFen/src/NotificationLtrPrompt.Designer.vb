Partial Class NotificationLtrPrompt
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAgencyContact As System.Windows.Forms.TextBox
    Friend WithEvents cmdGo As Infragistics.Win.Misc.UltraButton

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
        Me.txtAgencyContact = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdGo = New Infragistics.Win.Misc.UltraButton
        Me.SuspendLayout()
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.Location = New System.Drawing.Point(32, 40)
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Size = New System.Drawing.Size(240, 20)
        Me.txtAgencyContact.TabIndex = 0
        Me.txtAgencyContact.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name that will appear as the agency director to contact for appeal.  Defaults to E" & _
        "AP Contact. "
        '
        'cmdGo
        '
        Me.cmdGo.Location = New System.Drawing.Point(272, 40)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(32, 23)
        Me.cmdGo.TabIndex = 2
        Me.cmdGo.Text = "Go"
        '
        'NotificationLtrPrompt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 70)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAgencyContact)
        Me.Name = "NotificationLtrPrompt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
