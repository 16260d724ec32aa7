<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExceptionReportFrm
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GenerateRptBtn = New System.Windows.Forms.Button
        Me.ddlProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ddlClaimType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ddlFundingProgram = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ddlMissingFundProgram = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.rbOwn = New System.Windows.Forms.RadioButton
        Me.rbRent = New System.Windows.Forms.RadioButton
        Me.GrBoxDwellingOwnership = New System.Windows.Forms.GroupBox
        Me.rbAllOwnerships = New System.Windows.Forms.RadioButton
        Me.GrBoxSubsidized = New System.Windows.Forms.GroupBox
        Me.rbBoth = New System.Windows.Forms.RadioButton
        Me.rbSubsidized = New System.Windows.Forms.RadioButton
        Me.rbNotSubsidized = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.ddlProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlClaimType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlFundingProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlMissingFundProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrBoxDwellingOwnership.SuspendLayout()
        Me.GrBoxSubsidized.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(-59, 4)
        '
        'GenerateRptBtn
        '
        Me.GenerateRptBtn.Location = New System.Drawing.Point(99, 246)
        Me.GenerateRptBtn.Name = "GenerateRptBtn"
        Me.GenerateRptBtn.Size = New System.Drawing.Size(138, 23)
        Me.GenerateRptBtn.TabIndex = 30
        Me.GenerateRptBtn.Text = "Generate"
        Me.GenerateRptBtn.UseVisualStyleBackColor = True
        '
        'ddlProgramYear
        '
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlProgramYear.Appearance = Appearance1
        Me.ddlProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlProgramYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.ddlProgramYear.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlProgramYear.Location = New System.Drawing.Point(169, 23)
        Me.ddlProgramYear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlProgramYear.Name = "ddlProgramYear"
        Me.ddlProgramYear.Size = New System.Drawing.Size(133, 25)
        Me.ddlProgramYear.TabIndex = 31
        '
        'ddlClaimType
        '
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlClaimType.Appearance = Appearance2
        Me.ddlClaimType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlClaimType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ddlClaimType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.ddlClaimType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlClaimType.Location = New System.Drawing.Point(167, 83)
        Me.ddlClaimType.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlClaimType.Name = "ddlClaimType"
        Me.ddlClaimType.Size = New System.Drawing.Size(135, 25)
        Me.ddlClaimType.TabIndex = 32
        '
        'ddlFundingProgram
        '
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlFundingProgram.Appearance = Appearance3
        Me.ddlFundingProgram.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlFundingProgram.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ddlFundingProgram.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.ddlFundingProgram.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlFundingProgram.Location = New System.Drawing.Point(23, 23)
        Me.ddlFundingProgram.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlFundingProgram.Name = "ddlFundingProgram"
        Me.ddlFundingProgram.Size = New System.Drawing.Size(135, 25)
        Me.ddlFundingProgram.TabIndex = 34
        '
        'ddlMissingFundProgram
        '
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlMissingFundProgram.Appearance = Appearance4
        Me.ddlMissingFundProgram.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlMissingFundProgram.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ddlMissingFundProgram.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.ddlMissingFundProgram.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlMissingFundProgram.Location = New System.Drawing.Point(24, 83)
        Me.ddlMissingFundProgram.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlMissingFundProgram.Name = "ddlMissingFundProgram"
        Me.ddlMissingFundProgram.Size = New System.Drawing.Size(135, 25)
        Me.ddlMissingFundProgram.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(166, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Program Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 57)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Missing Fund Program"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(166, 57)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Claim Type*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Funding Program"
        '
        'rbOwn
        '
        Me.rbOwn.Location = New System.Drawing.Point(4, 16)
        Me.rbOwn.Margin = New System.Windows.Forms.Padding(2)
        Me.rbOwn.Name = "rbOwn"
        Me.rbOwn.Size = New System.Drawing.Size(119, 16)
        Me.rbOwn.TabIndex = 41
        Me.rbOwn.Text = "Own"
        '
        'rbRent
        '
        Me.rbRent.Location = New System.Drawing.Point(4, 36)
        Me.rbRent.Margin = New System.Windows.Forms.Padding(2)
        Me.rbRent.Name = "rbRent"
        Me.rbRent.Size = New System.Drawing.Size(119, 16)
        Me.rbRent.TabIndex = 42
        Me.rbRent.Text = "Rent"
        '
        'GrBoxDwellingOwnership
        '
        Me.GrBoxDwellingOwnership.Controls.Add(Me.rbAllOwnerships)
        Me.GrBoxDwellingOwnership.Controls.Add(Me.rbOwn)
        Me.GrBoxDwellingOwnership.Controls.Add(Me.rbRent)
        Me.GrBoxDwellingOwnership.Location = New System.Drawing.Point(26, 113)
        Me.GrBoxDwellingOwnership.Margin = New System.Windows.Forms.Padding(2)
        Me.GrBoxDwellingOwnership.Name = "GrBoxDwellingOwnership"
        Me.GrBoxDwellingOwnership.Padding = New System.Windows.Forms.Padding(2)
        Me.GrBoxDwellingOwnership.Size = New System.Drawing.Size(133, 88)
        Me.GrBoxDwellingOwnership.TabIndex = 44
        Me.GrBoxDwellingOwnership.TabStop = False
        Me.GrBoxDwellingOwnership.Text = "Ownership*"
        '
        'rbAllOwnerships
        '
        Me.rbAllOwnerships.Checked = True
        Me.rbAllOwnerships.Location = New System.Drawing.Point(4, 59)
        Me.rbAllOwnerships.Margin = New System.Windows.Forms.Padding(2)
        Me.rbAllOwnerships.Name = "rbAllOwnerships"
        Me.rbAllOwnerships.Size = New System.Drawing.Size(119, 16)
        Me.rbAllOwnerships.TabIndex = 44
        Me.rbAllOwnerships.TabStop = True
        Me.rbAllOwnerships.Text = "Both"
        '
        'GrBoxSubsidized
        '
        Me.GrBoxSubsidized.Controls.Add(Me.rbBoth)
        Me.GrBoxSubsidized.Controls.Add(Me.rbSubsidized)
        Me.GrBoxSubsidized.Controls.Add(Me.rbNotSubsidized)
        Me.GrBoxSubsidized.Location = New System.Drawing.Point(169, 113)
        Me.GrBoxSubsidized.Margin = New System.Windows.Forms.Padding(2)
        Me.GrBoxSubsidized.Name = "GrBoxSubsidized"
        Me.GrBoxSubsidized.Padding = New System.Windows.Forms.Padding(2)
        Me.GrBoxSubsidized.Size = New System.Drawing.Size(133, 79)
        Me.GrBoxSubsidized.TabIndex = 45
        Me.GrBoxSubsidized.TabStop = False
        Me.GrBoxSubsidized.Text = "Subsidized*"
        '
        'rbBoth
        '
        Me.rbBoth.Checked = True
        Me.rbBoth.Location = New System.Drawing.Point(4, 59)
        Me.rbBoth.Margin = New System.Windows.Forms.Padding(2)
        Me.rbBoth.Name = "rbBoth"
        Me.rbBoth.Size = New System.Drawing.Size(119, 16)
        Me.rbBoth.TabIndex = 46
        Me.rbBoth.TabStop = True
        Me.rbBoth.Text = "Both"
        '
        'rbSubsidized
        '
        Me.rbSubsidized.Location = New System.Drawing.Point(4, 20)
        Me.rbSubsidized.Margin = New System.Windows.Forms.Padding(2)
        Me.rbSubsidized.Name = "rbSubsidized"
        Me.rbSubsidized.Size = New System.Drawing.Size(119, 16)
        Me.rbSubsidized.TabIndex = 44
        Me.rbSubsidized.Text = "Is Subsidized"
        '
        'rbNotSubsidized
        '
        Me.rbNotSubsidized.Location = New System.Drawing.Point(4, 40)
        Me.rbNotSubsidized.Margin = New System.Windows.Forms.Padding(2)
        Me.rbNotSubsidized.Name = "rbNotSubsidized"
        Me.rbNotSubsidized.Size = New System.Drawing.Size(119, 16)
        Me.rbNotSubsidized.TabIndex = 45
        Me.rbNotSubsidized.Text = "Is Not Subsidized"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 216)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "* - indicates optional field"
        '
        'ExceptionReportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 280)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GrBoxSubsidized)
        Me.Controls.Add(Me.GrBoxDwellingOwnership)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ddlMissingFundProgram)
        Me.Controls.Add(Me.ddlFundingProgram)
        Me.Controls.Add(Me.ddlClaimType)
        Me.Controls.Add(Me.ddlProgramYear)
        Me.Controls.Add(Me.GenerateRptBtn)
        Me.MaximizeBox = False
        Me.Name = "ExceptionReportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exceptions Report"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.GenerateRptBtn, 0)
        Me.Controls.SetChildIndex(Me.ddlProgramYear, 0)
        Me.Controls.SetChildIndex(Me.ddlClaimType, 0)
        Me.Controls.SetChildIndex(Me.ddlFundingProgram, 0)
        Me.Controls.SetChildIndex(Me.ddlMissingFundProgram, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.GrBoxDwellingOwnership, 0)
        Me.Controls.SetChildIndex(Me.GrBoxSubsidized, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        CType(Me.ddlProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlClaimType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlFundingProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlMissingFundProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrBoxDwellingOwnership.ResumeLayout(False)
        Me.GrBoxSubsidized.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GenerateRptBtn As System.Windows.Forms.Button
    Friend WithEvents ddlProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ddlClaimType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ddlFundingProgram As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ddlMissingFundProgram As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rbOwn As System.Windows.Forms.RadioButton
    Friend WithEvents rbRent As System.Windows.Forms.RadioButton
    Friend WithEvents GrBoxDwellingOwnership As System.Windows.Forms.GroupBox
    Friend WithEvents GrBoxSubsidized As System.Windows.Forms.GroupBox
    Friend WithEvents rbSubsidized As System.Windows.Forms.RadioButton
    Friend WithEvents rbNotSubsidized As System.Windows.Forms.RadioButton
    Friend WithEvents rbAllOwnerships As System.Windows.Forms.RadioButton
    Friend WithEvents rbBoth As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
