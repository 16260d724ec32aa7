<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditMultiPullFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkIncomeCode As System.Windows.Forms.CheckBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMonitoredApplications As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdPull As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblNumbPull As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCounty As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSite As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNumbPull As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cboCounty As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboSite As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboStatus As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblOptional As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dteStart As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents dteEnd As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblDteStart As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDteEnd As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboIntakeWorker As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblIntakeWorker As Infragistics.Win.Misc.UltraLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.lblMonitoredApplications = New Infragistics.Win.Misc.UltraLabel
		Me.cmdPull = New Infragistics.Win.Misc.UltraButton
		Me.lblNumbPull = New Infragistics.Win.Misc.UltraLabel
		Me.lblCounty = New Infragistics.Win.Misc.UltraLabel
		Me.lblSite = New Infragistics.Win.Misc.UltraLabel
		Me.lblStatus = New Infragistics.Win.Misc.UltraLabel
		Me.txtNumbPull = New Infragistics.Win.UltraWinEditors.UltraTextEditor
		Me.cboCounty = New Infragistics.Win.UltraWinGrid.UltraCombo
		Me.cboSite = New Infragistics.Win.UltraWinGrid.UltraCombo
		Me.cboStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
		Me.lblOptional = New Infragistics.Win.Misc.UltraLabel
		Me.dteStart = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
		Me.dteEnd = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
		Me.lblDteStart = New Infragistics.Win.Misc.UltraLabel
		Me.lblDteEnd = New Infragistics.Win.Misc.UltraLabel
		Me.cboIntakeWorker = New Infragistics.Win.UltraWinGrid.UltraCombo
		Me.lblIntakeWorker = New Infragistics.Win.Misc.UltraLabel
		Me.chkIncomeCode = New System.Windows.Forms.CheckBox
		Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
		CType(Me.txtNumbPull, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboCounty, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboSite, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboIntakeWorker, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblMonitoredApplications
		'
		Me.lblMonitoredApplications.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMonitoredApplications.Location = New System.Drawing.Point(64, 14)
		Me.lblMonitoredApplications.Name = "lblMonitoredApplications"
		Me.lblMonitoredApplications.Size = New System.Drawing.Size(154, 23)
		Me.lblMonitoredApplications.TabIndex = 114
		Me.lblMonitoredApplications.Text = "Multiple Application Pull"
		'
		'cmdPull
		'
		Me.cmdPull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdPull.Location = New System.Drawing.Point(104, 256)
		Me.cmdPull.Name = "cmdPull"
		Me.cmdPull.Size = New System.Drawing.Size(75, 23)
		Me.cmdPull.TabIndex = 7
		Me.cmdPull.Text = "Pull"
		'
		'lblNumbPull
		'
		Appearance9.FontData.SizeInPoints = 8.0!
		Appearance9.TextHAlignAsString = "Right"
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblNumbPull.Appearance = Appearance9
		Me.lblNumbPull.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblNumbPull.Location = New System.Drawing.Point(24, 53)
		Me.lblNumbPull.Name = "lblNumbPull"
		Me.lblNumbPull.Size = New System.Drawing.Size(118, 16)
		Me.lblNumbPull.TabIndex = 142
		Me.lblNumbPull.Text = "Number of apps to pull:"
		'
		'lblCounty
		'
		Appearance1.FontData.SizeInPoints = 8.0!
		Appearance1.TextHAlignAsString = "Right"
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblCounty.Appearance = Appearance1
		Me.lblCounty.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblCounty.Location = New System.Drawing.Point(24, 123)
		Me.lblCounty.Name = "lblCounty"
		Me.lblCounty.Size = New System.Drawing.Size(118, 16)
		Me.lblCounty.TabIndex = 143
		Me.lblCounty.Text = "County*:"
		'
		'lblSite
		'
		Appearance2.FontData.SizeInPoints = 8.0!
		Appearance2.TextHAlignAsString = "Right"
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblSite.Appearance = Appearance2
		Me.lblSite.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSite.Location = New System.Drawing.Point(24, 150)
		Me.lblSite.Name = "lblSite"
		Me.lblSite.Size = New System.Drawing.Size(118, 16)
		Me.lblSite.TabIndex = 144
		Me.lblSite.Text = "Site*:"
		'
		'lblStatus
		'
		Appearance10.FontData.SizeInPoints = 8.0!
		Appearance10.TextHAlignAsString = "Right"
		Appearance10.TextVAlignAsString = "Middle"
		Me.lblStatus.Appearance = Appearance10
		Me.lblStatus.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblStatus.Location = New System.Drawing.Point(24, 206)
		Me.lblStatus.Name = "lblStatus"
		Me.lblStatus.Size = New System.Drawing.Size(118, 16)
		Me.lblStatus.TabIndex = 145
		Me.lblStatus.Text = "Status:"
		'
		'txtNumbPull
		'
		Me.txtNumbPull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance4.TextVAlignAsString = "Bottom"
		Me.txtNumbPull.Appearance = Appearance4
		Me.txtNumbPull.Location = New System.Drawing.Point(144, 47)
		Me.txtNumbPull.MaxLength = 100
		Me.txtNumbPull.Name = "txtNumbPull"
		Me.txtNumbPull.Size = New System.Drawing.Size(80, 21)
		Me.txtNumbPull.TabIndex = 1
		'
		'cboCounty
		'
		Me.cboCounty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance6.FontData.SizeInPoints = 10.0!
		Appearance6.ForeColorDisabled = System.Drawing.Color.Black
		Me.cboCounty.Appearance = Appearance6
		Me.cboCounty.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.cboCounty.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
		Me.cboCounty.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
		Me.cboCounty.Location = New System.Drawing.Point(144, 117)
		Me.cboCounty.Name = "cboCounty"
		Me.cboCounty.Size = New System.Drawing.Size(120, 25)
		Me.cboCounty.TabIndex = 4
		'
		'cboSite
		'
		Me.cboSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance7.FontData.SizeInPoints = 10.0!
		Appearance7.ForeColorDisabled = System.Drawing.Color.Black
		Me.cboSite.Appearance = Appearance7
		Me.cboSite.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.cboSite.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
		Me.cboSite.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
		Me.cboSite.Location = New System.Drawing.Point(144, 144)
		Me.cboSite.Name = "cboSite"
		Me.cboSite.Size = New System.Drawing.Size(120, 25)
		Me.cboSite.TabIndex = 5
		'
		'cboStatus
		'
		Me.cboStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance8.FontData.SizeInPoints = 10.0!
		Appearance8.ForeColorDisabled = System.Drawing.Color.Black
		Me.cboStatus.Appearance = Appearance8
		Me.cboStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.cboStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
		Me.cboStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
		Me.cboStatus.Location = New System.Drawing.Point(144, 199)
		Me.cboStatus.Name = "cboStatus"
		Me.cboStatus.Size = New System.Drawing.Size(120, 25)
		Me.cboStatus.TabIndex = 6
		'
		'lblOptional
		'
		Appearance3.FontData.SizeInPoints = 8.0!
		Appearance3.TextVAlignAsString = "Middle"
		Me.lblOptional.Appearance = Appearance3
		Me.lblOptional.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblOptional.Location = New System.Drawing.Point(16, 280)
		Me.lblOptional.Name = "lblOptional"
		Me.lblOptional.Size = New System.Drawing.Size(56, 16)
		Me.lblOptional.TabIndex = 150
		Me.lblOptional.Text = "* Optional"
		'
		'dteStart
		'
		Me.dteStart.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
		Me.dteStart.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
		Me.dteStart.Location = New System.Drawing.Point(144, 71)
		Me.dteStart.Name = "dteStart"
		Me.dteStart.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		Me.dteStart.Size = New System.Drawing.Size(80, 20)
		Me.dteStart.TabIndex = 2
		'
		'dteEnd
		'
		Me.dteEnd.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
		Me.dteEnd.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
		Me.dteEnd.Location = New System.Drawing.Point(144, 94)
		Me.dteEnd.Name = "dteEnd"
		Me.dteEnd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		Me.dteEnd.Size = New System.Drawing.Size(80, 20)
		Me.dteEnd.TabIndex = 3
		'
		'lblDteStart
		'
		Appearance5.FontData.SizeInPoints = 8.0!
		Appearance5.TextHAlignAsString = "Right"
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblDteStart.Appearance = Appearance5
		Me.lblDteStart.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblDteStart.Location = New System.Drawing.Point(24, 77)
		Me.lblDteStart.Name = "lblDteStart"
		Me.lblDteStart.Size = New System.Drawing.Size(118, 16)
		Me.lblDteStart.TabIndex = 153
		Me.lblDteStart.Text = "Start*:"
		'
		'lblDteEnd
		'
		Appearance11.FontData.SizeInPoints = 8.0!
		Appearance11.TextHAlignAsString = "Right"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblDteEnd.Appearance = Appearance11
		Me.lblDteEnd.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblDteEnd.Location = New System.Drawing.Point(24, 100)
		Me.lblDteEnd.Name = "lblDteEnd"
		Me.lblDteEnd.Size = New System.Drawing.Size(118, 16)
		Me.lblDteEnd.TabIndex = 154
		Me.lblDteEnd.Text = "End*:"
		'
		'cboIntakeWorker
		'
		Me.cboIntakeWorker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance12.FontData.SizeInPoints = 10.0!
		Appearance12.ForeColorDisabled = System.Drawing.Color.Black
		Me.cboIntakeWorker.Appearance = Appearance12
		Me.cboIntakeWorker.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.cboIntakeWorker.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
		Me.cboIntakeWorker.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
		Me.cboIntakeWorker.Location = New System.Drawing.Point(144, 171)
		Me.cboIntakeWorker.Name = "cboIntakeWorker"
		Me.cboIntakeWorker.Size = New System.Drawing.Size(120, 25)
		Me.cboIntakeWorker.TabIndex = 155
		'
		'lblIntakeWorker
		'
		Appearance13.FontData.SizeInPoints = 8.0!
		Appearance13.TextHAlignAsString = "Right"
		Appearance13.TextVAlignAsString = "Middle"
		Me.lblIntakeWorker.Appearance = Appearance13
		Me.lblIntakeWorker.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblIntakeWorker.Location = New System.Drawing.Point(24, 177)
		Me.lblIntakeWorker.Name = "lblIntakeWorker"
		Me.lblIntakeWorker.Size = New System.Drawing.Size(118, 16)
		Me.lblIntakeWorker.TabIndex = 156
		Me.lblIntakeWorker.Text = "Intake worker*:"
		'
		'chkIncomeCode
		'
		Me.chkIncomeCode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkIncomeCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkIncomeCode.Location = New System.Drawing.Point(247, 230)
		Me.chkIncomeCode.Name = "chkIncomeCode"
		Me.chkIncomeCode.Size = New System.Drawing.Size(17, 20)
		Me.chkIncomeCode.TabIndex = 157
		Me.chkIncomeCode.TextAlign = System.Drawing.ContentAlignment.TopLeft
		'
		'UltraLabel1
		'
		Appearance14.FontData.SizeInPoints = 8.0!
		Appearance14.TextHAlignAsString = "Right"
		Appearance14.TextVAlignAsString = "Middle"
		Me.UltraLabel1.Appearance = Appearance14
		Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Transparent
		Me.UltraLabel1.Location = New System.Drawing.Point(31, 230)
		Me.UltraLabel1.Name = "UltraLabel1"
		Me.UltraLabel1.Size = New System.Drawing.Size(111, 16)
		Me.UltraLabel1.TabIndex = 158
		Me.UltraLabel1.Text = "Income Code L Filter:"
		'
		'AuditMultiPullFrm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(292, 303)
		Me.Controls.Add(Me.UltraLabel1)
		Me.Controls.Add(Me.chkIncomeCode)
		Me.Controls.Add(Me.cboIntakeWorker)
		Me.Controls.Add(Me.lblIntakeWorker)
		Me.Controls.Add(Me.lblDteEnd)
		Me.Controls.Add(Me.lblDteStart)
		Me.Controls.Add(Me.dteEnd)
		Me.Controls.Add(Me.dteStart)
		Me.Controls.Add(Me.lblOptional)
		Me.Controls.Add(Me.cboStatus)
		Me.Controls.Add(Me.cboSite)
		Me.Controls.Add(Me.cboCounty)
		Me.Controls.Add(Me.txtNumbPull)
		Me.Controls.Add(Me.lblStatus)
		Me.Controls.Add(Me.lblSite)
		Me.Controls.Add(Me.lblCounty)
		Me.Controls.Add(Me.lblNumbPull)
		Me.Controls.Add(Me.cmdPull)
		Me.Controls.Add(Me.lblMonitoredApplications)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "AuditMultiPullFrm"
		Me.Text = "QC Audit - Multi-Pull"
		Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
		Me.Controls.SetChildIndex(Me.lblMonitoredApplications, 0)
		Me.Controls.SetChildIndex(Me.cmdPull, 0)
		Me.Controls.SetChildIndex(Me.lblNumbPull, 0)
		Me.Controls.SetChildIndex(Me.lblCounty, 0)
		Me.Controls.SetChildIndex(Me.lblSite, 0)
		Me.Controls.SetChildIndex(Me.lblStatus, 0)
		Me.Controls.SetChildIndex(Me.txtNumbPull, 0)
		Me.Controls.SetChildIndex(Me.cboCounty, 0)
		Me.Controls.SetChildIndex(Me.cboSite, 0)
		Me.Controls.SetChildIndex(Me.cboStatus, 0)
		Me.Controls.SetChildIndex(Me.lblOptional, 0)
		Me.Controls.SetChildIndex(Me.dteStart, 0)
		Me.Controls.SetChildIndex(Me.dteEnd, 0)
		Me.Controls.SetChildIndex(Me.lblDteStart, 0)
		Me.Controls.SetChildIndex(Me.lblDteEnd, 0)
		Me.Controls.SetChildIndex(Me.lblIntakeWorker, 0)
		Me.Controls.SetChildIndex(Me.cboIntakeWorker, 0)
		Me.Controls.SetChildIndex(Me.chkIncomeCode, 0)
		Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
		CType(Me.txtNumbPull, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboCounty, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboSite, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboStatus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboIntakeWorker, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
