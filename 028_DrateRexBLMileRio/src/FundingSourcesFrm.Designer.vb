<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FundingSourcesFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdNewProgram As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdAddNewBudget As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboCalculationMethod As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtProgramName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtProgramDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents grdAnnualBudgets As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents chkIsActive2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdRemoveProgram As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRemoveBudget As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboCurrentProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FundingPrograms", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FundProgramKey", 0, Nothing, 30081719, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 1, Nothing, 30081719, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(30081719)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AnnualBudgets", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StartDate", 0, Nothing, 30081719, 1, 0)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EndDate", 1, Nothing, 30081719, 2, 0)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TANFBudgetAmount", 2, Nothing, 30081719, 3, 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NonTANFBudgetAmount", 3, Nothing, 30081719, 4, 0)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxBenefitAmount", 4, Nothing, 30081719, 5, 0)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 5, Nothing, 30081719, 6, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramYear", 6, Nothing, 30081719, 0, 0)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(30081719)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FundingSourcesFrm))
        Me.cboCurrentProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grdFundPrograms = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdNewProgram = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdAddNewBudget = New Infragistics.Win.Misc.UltraButton
        Me.cboCalculationMethod = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtProgramName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtProgramDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grdAnnualBudgets = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.chkIsActive2 = New System.Windows.Forms.CheckBox
        Me.cmdRemoveProgram = New Infragistics.Win.Misc.UltraButton
        Me.cmdRemoveBudget = New Infragistics.Win.Misc.UltraButton
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdFundPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCalculationMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAnnualBudgets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboCurrentProgramYear
        '
        Me.cboCurrentProgramYear.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCurrentProgramYear.Appearance = Appearance1
        Me.cboCurrentProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCurrentProgramYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCurrentProgramYear.Location = New System.Drawing.Point(27, 630)
        Me.cboCurrentProgramYear.Name = "cboCurrentProgramYear"
        Me.cboCurrentProgramYear.Size = New System.Drawing.Size(104, 22)
        Me.cboCurrentProgramYear.TabIndex = 105
        Me.cboCurrentProgramYear.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 32)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "The EAP software is initially set-up to process regular EAP, crisis, leverage, summer fill, and summer cool claims.  However, additional funding sources can be added to the system."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(152, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Program Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(152, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 23)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Program Description:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(504, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 23)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Calculation Method:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdFundPrograms
        '
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.grdFundPrograms.DisplayLayout.Appearance = Appearance2
        Me.grdFundPrograms.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 48
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn2.Width = 67
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Indentation = 0
        Me.grdFundPrograms.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdFundPrograms.Location = New System.Drawing.Point(8, 48)
        Me.grdFundPrograms.Name = "grdFundPrograms"
        Me.grdFundPrograms.Size = New System.Drawing.Size(136, 344)
        Me.grdFundPrograms.TabIndex = 92
        Me.grdFundPrograms.Text = "Fund Programs"
        '
        'cmdNewProgram
        '
        Me.cmdNewProgram.Location = New System.Drawing.Point(8, 400)
        Me.cmdNewProgram.Name = "cmdNewProgram"
        Me.cmdNewProgram.Size = New System.Drawing.Size(64, 24)
        Me.cmdNewProgram.TabIndex = 93
        Me.cmdNewProgram.Text = "Add"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(512, 432)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(104, 24)
        Me.cmdOK.TabIndex = 94
        Me.cmdOK.Text = "Save"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(624, 432)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 24)
        Me.cmdCancel.TabIndex = 95
        Me.cmdCancel.Text = "Close"
        '
        'cmdAddNewBudget
        '
        Me.cmdAddNewBudget.Location = New System.Drawing.Point(512, 400)
        Me.cmdAddNewBudget.Name = "cmdAddNewBudget"
        Me.cmdAddNewBudget.Size = New System.Drawing.Size(104, 24)
        Me.cmdAddNewBudget.TabIndex = 96
        Me.cmdAddNewBudget.Text = "Add Budget"
        '
        'cboCalculationMethod
        '
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCalculationMethod.Appearance = Appearance3
        Me.cboCalculationMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCalculationMethod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCalculationMethod.Location = New System.Drawing.Point(608, 56)
        Me.cboCalculationMethod.Name = "cboCalculationMethod"
        Me.cboCalculationMethod.Size = New System.Drawing.Size(112, 22)
        Me.cboCalculationMethod.TabIndex = 98
        '
        'txtProgramName
        '
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtProgramName.Appearance = Appearance4
        Me.txtProgramName.Location = New System.Drawing.Point(264, 56)
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Size = New System.Drawing.Size(232, 21)
        Me.txtProgramName.TabIndex = 99
        '
        'txtProgramDescription
        '
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtProgramDescription.Appearance = Appearance5
        Me.txtProgramDescription.Location = New System.Drawing.Point(264, 80)
        Me.txtProgramDescription.Name = "txtProgramDescription"
        Me.txtProgramDescription.Size = New System.Drawing.Size(232, 21)
        Me.txtProgramDescription.TabIndex = 100
        '
        'grdAnnualBudgets
        '
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance6
        UltraGridColumn3.DataType = GetType(Date)
        UltraGridColumn3.Header.Caption = "Start Date"
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 17
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance7
        UltraGridColumn4.DataType = GetType(Date)
        UltraGridColumn4.Header.Caption = "End Date"
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 17
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance8
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "$#,##0.00"
        UltraGridColumn5.Header.Caption = "TANF Budget"
        UltraGridColumn5.Width = 94
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance9
        UltraGridColumn6.DataType = GetType(Double)
        UltraGridColumn6.Format = "$#,##0.00"
        UltraGridColumn6.Header.Caption = "Non TANF Budget"
        UltraGridColumn6.Width = 103
        Appearance10.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance10
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "$#,##0.00"
        UltraGridColumn7.Header.Caption = "Maximum Benefit"
        UltraGridColumn7.Width = 120
        UltraGridColumn8.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn8.Header.Caption = "County Budgets"
        UltraGridColumn8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn8.Width = 119
        UltraGridColumn9.EditorControl = Me.cboCurrentProgramYear
        UltraGridColumn9.Width = 127
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand2.GroupHeadersVisible = False
        UltraGridBand2.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        UltraGridBand2.Indentation = 0
        UltraGridBand2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None
        Me.grdAnnualBudgets.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdAnnualBudgets.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAnnualBudgets.Location = New System.Drawing.Point(152, 112)
        Me.grdAnnualBudgets.Name = "grdAnnualBudgets"
        Me.grdAnnualBudgets.Size = New System.Drawing.Size(576, 280)
        Me.grdAnnualBudgets.TabIndex = 101
        Me.grdAnnualBudgets.Text = "Annual Budgets"
        '
        'chkIsActive2
        '
        Me.chkIsActive2.Location = New System.Drawing.Point(504, 80)
        Me.chkIsActive2.Name = "chkIsActive2"
        Me.chkIsActive2.Size = New System.Drawing.Size(104, 24)
        Me.chkIsActive2.TabIndex = 102
        Me.chkIsActive2.Text = "Active"
        '
        'cmdRemoveProgram
        '
        Me.cmdRemoveProgram.Location = New System.Drawing.Point(80, 400)
        Me.cmdRemoveProgram.Name = "cmdRemoveProgram"
        Me.cmdRemoveProgram.Size = New System.Drawing.Size(64, 24)
        Me.cmdRemoveProgram.TabIndex = 103
        Me.cmdRemoveProgram.Text = "Remove"
        '
        'cmdRemoveBudget
        '
        Me.cmdRemoveBudget.Location = New System.Drawing.Point(624, 400)
        Me.cmdRemoveBudget.Name = "cmdRemoveBudget"
        Me.cmdRemoveBudget.Size = New System.Drawing.Size(104, 24)
        Me.cmdRemoveBudget.TabIndex = 104
        Me.cmdRemoveBudget.Text = "Remove Budget"
        '
        'FundingSourcesFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(755, 476)
        Me.Controls.Add(Me.cboCurrentProgramYear)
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
        Me.Controls.Add(Me.grdFundPrograms)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpKeyword = "Funding Sources.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FundingSourcesFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funding Sources"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.grdFundPrograms, 0)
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
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cboCurrentProgramYear, 0)
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdFundPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCalculationMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAnnualBudgets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected WithEvents grdFundPrograms As Infragistics.Win.UltraWinGrid.UltraGrid

End Class
