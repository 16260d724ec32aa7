Option Strict Off
Option Explicit On
Partial Class BrokenRulesDetailsFrm
#Region "Windows Form Designer generated code "
#Disable Warning BC2002
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRuleDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkAcknowledged As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cmdClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtLongDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
#End Region 
#Enable Warning BC2002
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.lblStatus = New Infragistics.Win.Misc.UltraLabel
        Me.lblRuleDesc = New Infragistics.Win.Misc.UltraLabel
        Me.chkAcknowledged = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cmdClose = New Infragistics.Win.Misc.UltraButton
        Me.txtLongDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        CType(Me.txtLongDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'UltraLabel1
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Location = New System.Drawing.Point(16, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel1.TabIndex = 26
        Me.UltraLabel1.Text = "Status:"
        '
        'UltraLabel3
        '
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 128)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel3.TabIndex = 28
        Me.UltraLabel3.Text = "Details:"
        '
        'UltraLabel4
        '
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel4.Appearance = Appearance4
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 96)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel4.TabIndex = 29
        Me.UltraLabel4.Text = "Acknowledged:"
        '
        'UltraLabel5
        '
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel5.Appearance = Appearance5
        Me.UltraLabel5.Location = New System.Drawing.Point(16, 40)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel5.TabIndex = 30
        Me.UltraLabel5.Text = "Description:"
        '
        'lblStatus
        '
        Appearance6.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblStatus.Appearance = Appearance6
        Me.lblStatus.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblStatus.Location = New System.Drawing.Point(104, 8)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(120, 24)
        Me.lblStatus.TabIndex = 31
        '
        'lblRuleDesc
        '
        Appearance3.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblRuleDesc.Appearance = Appearance3
        Me.lblRuleDesc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRuleDesc.Location = New System.Drawing.Point(104, 40)
        Me.lblRuleDesc.Name = "lblRuleDesc"
        Me.lblRuleDesc.Size = New System.Drawing.Size(232, 40)
        Me.lblRuleDesc.TabIndex = 34
        '
        'chkAcknowledged
        '
        Me.chkAcknowledged.Enabled = False
        Me.chkAcknowledged.Location = New System.Drawing.Point(104, 96)
        Me.chkAcknowledged.Name = "chkAcknowledged"
        Me.chkAcknowledged.TabIndex = 35
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(264, 392)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(72, 24)
        Me.cmdClose.TabIndex = 36
        Me.cmdClose.Text = "Close"
        '
        'txtLongDescription
        '
        Me.txtLongDescription.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2000
        Me.txtLongDescription.Location = New System.Drawing.Point(16, 152)
        Me.txtLongDescription.Multiline = True
        Me.txtLongDescription.Name = "txtLongDescription"
        Me.txtLongDescription.ReadOnly = True
        Me.txtLongDescription.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLongDescription.Size = New System.Drawing.Size(320, 232)
        Me.txtLongDescription.TabIndex = 37
        '
        'BrokenRulesDetailsFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtLongDescription)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.chkAcknowledged)
        Me.Controls.Add(Me.lblRuleDesc)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpKeyword = "Saving and Printing the Application.htm"
        Me.Name = "BrokenRulesDetailsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Application Problem"
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel3, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel4, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel5, 0)
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.lblRuleDesc, 0)
        Me.Controls.SetChildIndex(Me.chkAcknowledged, 0)
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.txtLongDescription, 0)
        CType(Me.txtLongDescription, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
