<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MasterVendorDatePullFrm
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
        Me.MasterVendorCBO = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OKBtn = New System.Windows.Forms.Button()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.NewPullRB = New System.Windows.Forms.RadioButton()
        Me.RePullRB = New System.Windows.Forms.RadioButton()
        Me.MasterVendorDatePullCBO = New System.Windows.Forms.ComboBox()
        Me.MasterVendorCutoffDatePullCBO = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MasterVendorCBO
        '
        Me.MasterVendorCBO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasterVendorCBO.FormattingEnabled = True
        Me.MasterVendorCBO.Location = New System.Drawing.Point(76, 6)
        Me.MasterVendorCBO.Name = "MasterVendorCBO"
        Me.MasterVendorCBO.Size = New System.Drawing.Size(186, 21)
        Me.MasterVendorCBO.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Vendor:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Pull Date:"
        '
        'OKBtn
        '
        Me.OKBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKBtn.Location = New System.Drawing.Point(106, 150)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(75, 23)
        Me.OKBtn.TabIndex = 4
        Me.OKBtn.Text = "OK"
        Me.OKBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelBtn.Location = New System.Drawing.Point(187, 150)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 5
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'NewPullRB
        '
        Me.NewPullRB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewPullRB.AutoSize = True
        Me.NewPullRB.Checked = True
        Me.NewPullRB.Location = New System.Drawing.Point(81, 34)
        Me.NewPullRB.Name = "NewPullRB"
        Me.NewPullRB.Size = New System.Drawing.Size(67, 17)
        Me.NewPullRB.TabIndex = 1
        Me.NewPullRB.TabStop = True
        Me.NewPullRB.Text = "New Pull"
        Me.NewPullRB.UseVisualStyleBackColor = True
        '
        'RePullRB
        '
        Me.RePullRB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RePullRB.Location = New System.Drawing.Point(81, 57)
        Me.RePullRB.Name = "RePullRB"
        Me.RePullRB.Size = New System.Drawing.Size(92, 17)
        Me.RePullRB.TabIndex = 2
        Me.RePullRB.TabStop = True
        Me.RePullRB.Text = "Prior Pull"
        Me.RePullRB.UseVisualStyleBackColor = True
        '
        'MasterVendorDatePullCBO
        '
        Me.MasterVendorDatePullCBO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasterVendorDatePullCBO.FormattingEnabled = True
        Me.MasterVendorDatePullCBO.Location = New System.Drawing.Point(76, 83)
        Me.MasterVendorDatePullCBO.Name = "MasterVendorDatePullCBO"
        Me.MasterVendorDatePullCBO.Size = New System.Drawing.Size(186, 21)
        Me.MasterVendorDatePullCBO.TabIndex = 30
        '
        'MasterVendorCutoffDatePullCBO
        '
        Me.MasterVendorCutoffDatePullCBO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasterVendorCutoffDatePullCBO.FormattingEnabled = True
        Me.MasterVendorCutoffDatePullCBO.Location = New System.Drawing.Point(76, 115)
        Me.MasterVendorCutoffDatePullCBO.Name = "MasterVendorCutoffDatePullCBO"
        Me.MasterVendorCutoffDatePullCBO.Size = New System.Drawing.Size(185, 21)
        Me.MasterVendorCutoffDatePullCBO.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Cutoff Date:"
        '
        'MasterVendorDatePullFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 185)
        Me.Controls.Add(Me.MasterVendorCutoffDatePullCBO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MasterVendorDatePullCBO)
        Me.Controls.Add(Me.RePullRB)
        Me.Controls.Add(Me.NewPullRB)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OKBtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MasterVendorCBO)
        Me.Name = "MasterVendorDatePullFrm"
        Me.Text = "CFL Report"
        Me.Controls.SetChildIndex(Me.MasterVendorCBO, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.OKBtn, 0)
        Me.Controls.SetChildIndex(Me.CancelBtn, 0)
        Me.Controls.SetChildIndex(Me.NewPullRB, 0)
        Me.Controls.SetChildIndex(Me.RePullRB, 0)
        Me.Controls.SetChildIndex(Me.MasterVendorDatePullCBO, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.MasterVendorCutoffDatePullCBO, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MasterVendorCBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents NewPullRB As System.Windows.Forms.RadioButton
    Friend WithEvents RePullRB As System.Windows.Forms.RadioButton
    Friend WithEvents MasterVendorDatePullCBO As System.Windows.Forms.ComboBox
    Friend WithEvents MasterVendorCutoffDatePullCBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
