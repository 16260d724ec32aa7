Partial Public Class RIAAFormBase

#Region " Dispose "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    Private components As System.ComponentModel.IContainer

    Public WithEvents chkIsDirty As System.Windows.Forms.CheckBox

    ' Windows Form Designer required method.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RIAAFormBase))
        Me.chkIsDirty = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(0, 0)
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.Size = New System.Drawing.Size(0, 0)
        Me.chkIsDirty.TabIndex = 25
        '
        'RIAAFormBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.chkIsDirty)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "RIAAFormBase"
        Me.Text = "RIAAFormBase"
        Me.ResumeLayout(False)

    End Sub

End Class
