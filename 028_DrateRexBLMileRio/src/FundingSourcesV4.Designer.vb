<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FundingSourcesV4
    Inherits WelleFen.RIAAFormBase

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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AnnualBudgets", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StartDate", 0, Nothing, 30081719, 1, 0)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EndDate", 1, Nothing, 30081719, 2, 0)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TANFBudgetAmount", 2, Nothing, 30081719, 3, 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NonTANFBudgetAmount", 3, Nothing, 30081719, 4, 0)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxBenefitAmount", 4, Nothing, 30081719, 5, 0)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 5, Nothing, 30081719, 6, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramYear", 6, 18480987, 30081719, 0, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(30081719)
        Dim ValueList1 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(18480987)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FundingSourcesV4))
        Me.cmdRemoveBudget = New Infragistics.Win.Misc.UltraButton
        Me.cmdRemoveProgram = New Infragistics.Win.Misc.UltraButton
        Me.chkIsActive2 = New System.Windows.Forms.CheckBox
        Me.grdAnnualBudgets = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.txtProgramDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtProgramName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cboCalculationMethod = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmdAddNewBudget = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.cmdNewProgram = New Infragistics.Win.Misc.UltraButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbFundPrograms = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.DMSAwardSearchBtn = New Infragistics.Win.Misc.UltraButton
        Me.ReturnofFundsSearchBtn = New Infragistics.Win.Misc.UltraButton
        Me.DMSAwardLbl = New System.Windows.Forms.Label
        Me.ReturnOfFundsLbl = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.grdAnnualBudgets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCalculationMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdRemoveBudget
        '
        Me.cmdRemoveBudget.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRemoveBudget.Location = New System.Drawing.Point(628, 401)
        Me.cmdRemoveBudget.Name = "cmdRemoveBudget"
        Me.cmdRemoveBudget.Size = New System.Drawing.Size(104, 24)
        Me.cmdRemoveBudget.TabIndex = 120
        Me.cmdRemoveBudget.Text = "Remove Budget"
        '
        'cmdRemoveProgram
        '
        Me.cmdRemoveProgram.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRemoveProgram.Location = New System.Drawing.Point(84, 401)
        Me.cmdRemoveProgram.Name = "cmdRemoveProgram"
        Me.cmdRemoveProgram.Size = New System.Drawing.Size(64, 24)
        Me.cmdRemoveProgram.TabIndex = 119
        Me.cmdRemoveProgram.Text = "Remove"
        '
        'chkIsActive2
        '
        Me.chkIsActive2.Location = New System.Drawing.Point(508, 81)
        Me.chkIsActive2.Name = "chkIsActive2"
        Me.chkIsActive2.Size = New System.Drawing.Size(104, 24)
        Me.chkIsActive2.TabIndex = 118
        Me.chkIsActive2.Text = "Active"
        '
        'grdAnnualBudgets
        '
        Me.grdAnnualBudgets.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance13
        UltraGridColumn1.DataType = GetType(Date)
        UltraGridColumn1.Header.Caption = "Start Date"
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 17
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn2.CellAppearance = Appearance12
        UltraGridColumn2.DataType = GetType(Date)
        UltraGridColumn2.Header.Caption = "End Date"
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 17
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance4
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Format = "$#,##0.00"
        UltraGridColumn3.Header.Caption = "TANF Budget"
        UltraGridColumn3.Width = 94
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance5
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "$#,##0.00"
        UltraGridColumn4.Header.Caption = "Non TANF Budget"
        UltraGridColumn4.Width = 103
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance11
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "$#,##0.00"
        UltraGridColumn5.Header.Caption = "Maximum Benefit"
        UltraGridColumn5.Width = 120
        UltraGridColumn6.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn6.Header.Caption = "County Budgets"
        UltraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn6.Width = 119
        UltraGridColumn7.Width = 127
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None
        Me.grdAnnualBudgets.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdAnnualBudgets.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        ValueList1.Key = "ProgramYears"
        Me.grdAnnualBudgets.DisplayLayout.ValueLists.AddRange(New Infragistics.Win.ValueList() {ValueList1})
        Me.grdAnnualBudgets.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdAnnualBudgets.Location = New System.Drawing.Point(156, 113)
        Me.grdAnnualBudgets.Name = "grdAnnualBudgets"
        Me.grdAnnualBudgets.Size = New System.Drawing.Size(576, 177)
        Me.grdAnnualBudgets.TabIndex = 117
        Me.grdAnnualBudgets.Text = "Annual Budgets"
        '
        'txtProgramDescription
        '
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtProgramDescription.Appearance = Appearance9
        Me.txtProgramDescription.Location = New System.Drawing.Point(268, 81)
        Me.txtProgramDescription.Name = "txtProgramDescription"
        Me.txtProgramDescription.Size = New System.Drawing.Size(232, 21)
        Me.txtProgramDescription.TabIndex = 116
        '
        'txtProgramName
        '
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtProgramName.Appearance = Appearance8
        Me.txtProgramName.Location = New System.Drawing.Point(268, 57)
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Size = New System.Drawing.Size(232, 21)
        Me.txtProgramName.TabIndex = 115
        '
        'cboCalculationMethod
        '
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCalculationMethod.Appearance = Appearance10
        Me.cboCalculationMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCalculationMethod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboCalculationMethod.Location = New System.Drawing.Point(612, 57)
        Me.cboCalculationMethod.Name = "cboCalculationMethod"
        Me.cboCalculationMethod.Size = New System.Drawing.Size(112, 22)
        Me.cboCalculationMethod.TabIndex = 114
        '
        'cmdAddNewBudget
        '
        Me.cmdAddNewBudget.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAddNewBudget.Location = New System.Drawing.Point(516, 401)
        Me.cmdAddNewBudget.Name = "cmdAddNewBudget"
        Me.cmdAddNewBudget.Size = New System.Drawing.Size(104, 24)
        Me.cmdAddNewBudget.TabIndex = 113
        Me.cmdAddNewBudget.Text = "Add Budget"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(628, 433)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 24)
        Me.cmdCancel.TabIndex = 112
        Me.cmdCancel.Text = "Close"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(516, 433)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(104, 24)
        Me.cmdOK.TabIndex = 111
        Me.cmdOK.Text = "Save"
        '
        'cmdNewProgram
        '
        Me.cmdNewProgram.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNewProgram.Location = New System.Drawing.Point(12, 401)
        Me.cmdNewProgram.Name = "cmdNewProgram"
        Me.cmdNewProgram.Size = New System.Drawing.Size(64, 24)
        Me.cmdNewProgram.TabIndex = 110
        Me.cmdNewProgram.Text = "Add"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(508, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 23)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Calculation Method:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(156, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 23)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Program Description:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(156, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Program Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 32)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "The EAP software is initially set-up to process regular EAP, crisis, leverage, su" & _
            "mmer fill, and summer cool claims.  However, additional funding sources can be a" & _
            "dded to the system."
        '
        'lbFundPrograms
        '
        Me.lbFundPrograms.FormattingEnabled = True
        Me.lbFundPrograms.Location = New System.Drawing.Point(15, 90)
        Me.lbFundPrograms.Name = "lbFundPrograms"
        Me.lbFundPrograms.Size = New System.Drawing.Size(133, 303)
        Me.lbFundPrograms.TabIndex = 121
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(36, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Fund Programs"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DMSAwardSearchBtn
        '
        Me.DMSAwardSearchBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DMSAwardSearchBtn.Location = New System.Drawing.Point(628, 296)
        Me.DMSAwardSearchBtn.Name = "DMSAwardSearchBtn"
        Me.DMSAwardSearchBtn.Size = New System.Drawing.Size(104, 24)
        Me.DMSAwardSearchBtn.TabIndex = 124
        Me.DMSAwardSearchBtn.Text = "Search"
        '
        'ReturnofFundsSearchBtn
        '
        Me.ReturnofFundsSearchBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnofFundsSearchBtn.Location = New System.Drawing.Point(628, 328)
        Me.ReturnofFundsSearchBtn.Name = "ReturnofFundsSearchBtn"
        Me.ReturnofFundsSearchBtn.Size = New System.Drawing.Size(104, 24)
        Me.ReturnofFundsSearchBtn.TabIndex = 123
        Me.ReturnofFundsSearchBtn.Text = "Search"
        '
        'DMSAwardLbl
        '
        Me.DMSAwardLbl.Location = New System.Drawing.Point(154, 301)
        Me.DMSAwardLbl.Name = "DMSAwardLbl"
        Me.DMSAwardLbl.Size = New System.Drawing.Size(466, 13)
        Me.DMSAwardLbl.TabIndex = 125
        Me.DMSAwardLbl.Text = "DMS Award..."
        '
        'ReturnOfFundsLbl
        '
        Me.ReturnOfFundsLbl.Location = New System.Drawing.Point(156, 333)
        Me.ReturnOfFundsLbl.Name = "ReturnOfFundsLbl"
        Me.ReturnOfFundsLbl.Size = New System.Drawing.Size(466, 13)
        Me.ReturnOfFundsLbl.TabIndex = 126
        Me.ReturnOfFundsLbl.Text = "Return of Funds Award..."
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(156, 362)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(574, 31)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "For state funded programs, click on row for the program year and then use the sear" & _
            "ch button to find the correct award for both your draws and return of funds."
        '
        'FundingSourcesV4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 472)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ReturnOfFundsLbl)
        Me.Controls.Add(Me.DMSAwardLbl)
        Me.Controls.Add(Me.DMSAwardSearchBtn)
        Me.Controls.Add(Me.ReturnofFundsSearchBtn)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbFundPrograms)
        Me.Controls.Add(Me.cmdRemoveBudget)
        Me.Controls.Add(Me.cmdRemoveProgram)
        Me.Controls.Add(Me.chkIsActive2)
        Me.Controls.Add(Me.grdAnnualBudgets)
        Me.Controls.Add(Me.txtProgramDescription)
        Me.Controls.Add(Me.txtProgramName)
        Me.Controls.Add(Me.cboCalculationMethod)
        Me.Controls.Add(Me.cmdAddNewBudget)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdNewProgram)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpKeyword = "Funding Sources.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FundingSourcesV4"
        Me.Text = "Funding Sources"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.cmdNewProgram, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdAddNewBudget, 0)
        Me.Controls.SetChildIndex(Me.cboCalculationMethod, 0)
        Me.Controls.SetChildIndex(Me.txtProgramName, 0)
        Me.Controls.SetChildIndex(Me.txtProgramDescription, 0)
        Me.Controls.SetChildIndex(Me.grdAnnualBudgets, 0)
        Me.Controls.SetChildIndex(Me.chkIsActive2, 0)
        Me.Controls.SetChildIndex(Me.cmdRemoveProgram, 0)
        Me.Controls.SetChildIndex(Me.cmdRemoveBudget, 0)
        Me.Controls.SetChildIndex(Me.lbFundPrograms, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.ReturnofFundsSearchBtn, 0)
        Me.Controls.SetChildIndex(Me.DMSAwardSearchBtn, 0)
        Me.Controls.SetChildIndex(Me.DMSAwardLbl, 0)
        Me.Controls.SetChildIndex(Me.ReturnOfFundsLbl, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        CType(Me.grdAnnualBudgets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCalculationMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdRemoveBudget As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRemoveProgram As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkIsActive2 As System.Windows.Forms.CheckBox
    Friend WithEvents grdAnnualBudgets As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtProgramDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtProgramName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cboCalculationMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmdAddNewBudget As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdNewProgram As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbFundPrograms As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DMSAwardSearchBtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ReturnofFundsSearchBtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DMSAwardLbl As System.Windows.Forms.Label
    Friend WithEvents ReturnOfFundsLbl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
