Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.Misc
Imports DrateRex.BL.WelleFen

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand37 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup37 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand38 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195443, 0, 0)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195443, 1, 0)
        Dim UltraGridGroup38 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195443)
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand39 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195443, 0, 0)
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195443, 1, 0)
        Dim UltraGridGroup39 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195443)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand40 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195443, 0, 0)
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195443, 1, 0)
        Dim UltraGridGroup40 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195443)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtApplicationSignedBy
        '
        Me.txtApplicationSignedBy.Location = New System.Drawing.Point(136, 436)
        Me.txtApplicationSignedBy.MaxLength = 50
        Me.txtApplicationSignedBy.Name = "txtApplicationSignedBy"
        Me.txtApplicationSignedBy.Size = New System.Drawing.Size(168, 24)
        Me.txtApplicationSignedBy.TabIndex = 18
        '
        'lblSignedBy
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblSignedBy.Appearance = Appearance23
        Me.lblSignedBy.Location = New System.Drawing.Point(8, 436)
        Me.lblSignedBy.Name = "lblSignedBy"
        Me.lblSignedBy.Size = New System.Drawing.Size(104, 24)
        Me.lblSignedBy.TabIndex = 131
        Me.lblSignedBy.Text = "App Signed By:"
        '
        'lblInterviewer
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblInterviewer.Appearance = Appearance24
        Me.lblInterviewer.Location = New System.Drawing.Point(8, 406)
        Me.lblInterviewer.Name = "lblInterviewer"
        Me.lblInterviewer.Size = New System.Drawing.Size(80, 24)
        Me.lblInterviewer.TabIndex = 129
        Me.lblInterviewer.Text = "Interviewer:"
        '
        'lblApplicationDate
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblApplicationDate.Appearance = Appearance25
        Me.lblApplicationDate.Location = New System.Drawing.Point(8, 375)
        Me.lblApplicationDate.Name = "lblApplicationDate"
        Me.lblApplicationDate.Size = New System.Drawing.Size(112, 24)
        Me.lblApplicationDate.TabIndex = 128
        Me.lblApplicationDate.Text = "Application Date:"
        '
        'lblWhereAppTaken
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblWhereAppTaken.Appearance = Appearance26
        Me.lblWhereAppTaken.Location = New System.Drawing.Point(8, 315)
        Me.lblWhereAppTaken.Name = "lblWhereAppTaken"
        Me.lblWhereAppTaken.Size = New System.Drawing.Size(118, 24)
        Me.lblWhereAppTaken.TabIndex = 127
        Me.lblWhereAppTaken.Text = "Application Taken"
        Me.lblWhereAppTaken.WrapText = False
        '
        'cboSecondaryFuel
        '
        Appearance27.FontData.SizeInPoints = 10.0!
        Appearance27.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboSecondaryFuel.Appearance = Appearance27
        Me.cboSecondaryFuel.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSecondaryFuel.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand37.ColHeadersVisible = False
        UltraGridColumn37.Hidden = True
        UltraGridColumn37.Width = 36
        UltraGridColumn38.Width = 129
        UltraGridBand37.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38})
        UltraGridBand37.GroupHeadersVisible = False
        UltraGridBand37.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup37})
        Me.cboSecondaryFuel.DisplayLayout.BandsSerializer.Add(UltraGridBand37)
        Me.cboSecondaryFuel.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboSecondaryFuel.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboSecondaryFuel.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboSecondaryFuel.Location = New System.Drawing.Point(136, 207)
        Me.cboSecondaryFuel.Name = "cboSecondaryFuel"
        Me.cboSecondaryFuel.Size = New System.Drawing.Size(184, 25)
        Me.cboSecondaryFuel.TabIndex = 10
        Me.cboSecondaryFuel.ValueMember = "CodeKey"
        '
        'cboHeatingFuel
        '
        Appearance28.FontData.SizeInPoints = 10.0!
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboHeatingFuel.Appearance = Appearance28
        Me.cboHeatingFuel.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboHeatingFuel.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand38.ColHeadersVisible = False
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.Width = 12
        UltraGridColumn40.Width = 153
        UltraGridBand38.Columns.AddRange(New Object() {UltraGridColumn39, UltraGridColumn40})
        UltraGridBand38.GroupHeadersVisible = False
        UltraGridBand38.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup38})
        Me.cboHeatingFuel.DisplayLayout.BandsSerializer.Add(UltraGridBand38)
        Me.cboHeatingFuel.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboHeatingFuel.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboHeatingFuel.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboHeatingFuel.Location = New System.Drawing.Point(136, 176)
        Me.cboHeatingFuel.Name = "cboHeatingFuel"
        Me.cboHeatingFuel.Size = New System.Drawing.Size(184, 25)
        Me.cboHeatingFuel.TabIndex = 9
        Me.cboHeatingFuel.ValueMember = "CodeKey"
        '
        'cboOwnership
        '
        Appearance29.FontData.SizeInPoints = 10.0!
        Appearance29.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboOwnership.Appearance = Appearance29
        Me.cboOwnership.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboOwnership.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand39.ColHeadersVisible = False
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 12
        UltraGridColumn42.Width = 153
        UltraGridBand39.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42})
        UltraGridBand39.GroupHeadersVisible = False
        UltraGridBand39.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup39})
        Me.cboOwnership.DisplayLayout.BandsSerializer.Add(UltraGridBand39)
        Me.cboOwnership.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboOwnership.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboOwnership.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboOwnership.Location = New System.Drawing.Point(418, 38)
        Me.cboOwnership.Name = "cboOwnership"
        Me.cboOwnership.Size = New System.Drawing.Size(184, 25)
        Me.cboOwnership.TabIndex = 1
        Me.cboOwnership.ValueMember = "CodeKey"
        '
        'cboDwellingtype
        '
        Appearance30.FontData.SizeInPoints = 10.0!
        Appearance30.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboDwellingtype.Appearance = Appearance30
        Me.cboDwellingtype.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboDwellingtype.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand40.ColHeadersVisible = False
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.Width = 12
        UltraGridColumn44.Width = 153
        UltraGridBand40.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44})
        UltraGridBand40.GroupHeadersVisible = False
        UltraGridBand40.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup40})
        Me.cboDwellingtype.DisplayLayout.BandsSerializer.Add(UltraGridBand40)
        Me.cboDwellingtype.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDwellingtype.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboDwellingtype.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboDwellingtype.Location = New System.Drawing.Point(136, 37)
        Me.cboDwellingtype.Name = "cboDwellingtype"
        Me.cboDwellingtype.Size = New System.Drawing.Size(184, 25)
        Me.cboDwellingtype.TabIndex = 0
        Me.cboDwellingtype.ValueMember = "CodeKey"
        '
        'lblIncomeLevelNumber
        '
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 12.0!
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblIncomeLevelNumber.Appearance = Appearance31
        Me.lblIncomeLevelNumber.Location = New System.Drawing.Point(696, 39)
        Me.lblIncomeLevelNumber.Name = "lblIncomeLevelNumber"
        Me.lblIncomeLevelNumber.Size = New System.Drawing.Size(153, 23)
        Me.lblIncomeLevelNumber.TabIndex = 2
        '
        'lblIncomeLevel
        '
        Me.lblIncomeLevel.Location = New System.Drawing.Point(608, 45)
        Me.lblIncomeLevel.Name = "lblIncomeLevel"
        Me.lblIncomeLevel.Size = New System.Drawing.Size(91, 17)
        Me.lblIncomeLevel.TabIndex = 92
        Me.lblIncomeLevel.Text = "Income Level"
        '
        'lblSecondaryFuel
        '
        Me.lblSecondaryFuel.Location = New System.Drawing.Point(8, 216)
        Me.lblSecondaryFuel.Name = "lblSecondaryFuel"
        Me.lblSecondaryFuel.Size = New System.Drawing.Size(112, 16)
        Me.lblSecondaryFuel.TabIndex = 90
        Me.lblSecondaryFuel.Text = "Secondary Fuel"
        '
        'lblHeatingFuel
        '
        Me.lblHeatingFuel.Location = New System.Drawing.Point(8, 185)
        Me.lblHeatingFuel.Name = "lblHeatingFuel"
        Me.lblHeatingFuel.Size = New System.Drawing.Size(96, 16)
        Me.lblHeatingFuel.TabIndex = 88
        Me.lblHeatingFuel.Text = "Heating Fuel"
        '
        'lblOwnership
        '
        Me.lblOwnership.Location = New System.Drawing.Point(332, 45)
        Me.lblOwnership.Name = "lblOwnership"
        Me.lblOwnership.Size = New System.Drawing.Size(80, 16)
        Me.lblOwnership.TabIndex = 83
        Me.lblOwnership.Text = "Ownership"
        '
        'lblDwellingType
        '
        Me.lblDwellingType.Location = New System.Drawing.Point(8, 46)
        Me.lblDwellingType.Name = "lblDwellingType"
        Me.lblDwellingType.Size = New System.Drawing.Size(96, 16)
        Me.lblDwellingType.TabIndex = 81
        Me.lblDwellingType.Text = "Dwelling Type"
        '
        'lblDwellingInfo
        '
        Appearance32.TextHAlignAsString = "Center"
        Me.lblDwellingInfo.Appearance = Appearance32
        Me.lblDwellingInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDwellingInfo.Location = New System.Drawing.Point(321, 0)
        Me.lblDwellingInfo.Name = "lblDwellingInfo"
        Me.lblDwellingInfo.Size = New System.Drawing.Size(208, 24)
        Me.lblDwellingInfo.TabIndex = 27
        Me.lblDwellingInfo.Text = "Dwelling / HH Information"
        '
        'tpcUtilities
        '
        Me.tpcUtilities.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcUtilities.Controls.Add(Me.UltraLabel38)
        Me.tpcUtilities.Controls.Add(Me.lblUtilities)
        Me.tpcUtilities.Controls.Add(Me.PreviousCFLProgramLbl)
        Me.tpcUtilities.Controls.Add(Me.CFLChk)
        Me.tpcUtilities.Controls.Add(Me.grBoxHeatingUtility)
        Me.tpcUtilities.Controls.Add(Me.CFLProgramLbl)
        Me.tpcUtilities.Controls.Add(Me.uCboHVDenialReason)
        Me.tpcUtilities.Controls.Add(Me.lblAccounts)
        Me.tpcUtilities.Controls.Add(Me.UltraLabel37)
        Me.tpcUtilities.Controls.Add(Me.uCboEVDenialReason)
        Me.tpcUtilities.Controls.Add(Me.UltraLabel15)
        Me.tpcUtilities.Controls.Add(Me.UltraLabel36)
        Me.tpcUtilities.Controls.Add(Me.txtElectricAccountNumber)
        Me.tpcUtilities.Controls.Add(Me.cboElectricUtility)
        Me.tpcUtilities.Controls.Add(Me.lblElectricUtility)
        Me.tpcUtilities.Controls.Add(Me.txtHeatingAccountNumber)
        Me.tpcUtilities.Controls.Add(Me.cboHeatingUtility)
        Me.tpcUtilities.Controls.Add(Me.UltraLabel14)
        Me.tpcUtilities.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcUtilities.Name = "tpcUtilities"
        Me.tpcUtilities.Size = New System.Drawing.Size(855, 508)
        '
        'UltraLabel38
        '
        Me.UltraLabel38.AutoSize = True
        Me.UltraLabel38.Location = New System.Drawing.Point(369, 221)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(66, 17)
        Me.UltraLabel38.TabIndex = 217
        Me.UltraLabel38.Text = "Account #"
        '
        'lblUtilities
        '
        Appearance33.TextHAlignAsString = "Center"
        Me.lblUtilities.Appearance = Appearance33
        Me.lblUtilities.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilities.Location = New System.Drawing.Point(290, 4)
        Me.lblUtilities.Name = "lblUtilities"
        Me.lblUtilities.Size = New System.Drawing.Size(208, 24)
        Me.lblUtilities.TabIndex = 216
        Me.lblUtilities.Text = "Utility Information"
        '
        'PreviousCFLProgramLbl
        '
        Appearance35.ForeColor = System.Drawing.Color.Red
        Appearance35.TextVAlignAsString = "Middle"
        Me.PreviousCFLProgramLbl.Appearance = Appearance35
        Me.PreviousCFLProgramLbl.AutoSize = True
        Me.PreviousCFLProgramLbl.Location = New System.Drawing.Point(106, 273)
        Me.PreviousCFLProgramLbl.Name = "PreviousCFLProgramLbl"
        Me.PreviousCFLProgramLbl.Size = New System.Drawing.Size(336, 17)
        Me.PreviousCFLProgramLbl.TabIndex = 210
        Me.PreviousCFLProgramLbl.Text = "Applicant has already participated in the CFL program."
        Me.PreviousCFLProgramLbl.Visible = False
        '
        'CFLChk
        '
        Me.CFLChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CFLChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CFLChk.Location = New System.Drawing.Point(411, 297)
        Me.CFLChk.Name = "CFLChk"
        Me.CFLChk.Size = New System.Drawing.Size(16, 16)
        Me.CFLChk.TabIndex = 6
        '
        'grBoxHeatingUtility
        '
        Me.grBoxHeatingUtility.Controls.Add(Me.BudgetBillingCbo)
        Me.grBoxHeatingUtility.Controls.Add(Me.txtAnnualUnitUsage)
        Me.grBoxHeatingUtility.Controls.Add(Me.txtTotalAnnualUtilityCost)
        Me.grBoxHeatingUtility.Controls.Add(Me.txtAverageUnitRate)
        Me.grBoxHeatingUtility.Controls.Add(Me.UltraLabel34)
        Me.grBoxHeatingUtility.Controls.Add(Me.UltraLabel31)
        Me.grBoxHeatingUtility.Controls.Add(Me.UltraLabel33)
        Me.grBoxHeatingUtility.Controls.Add(Me.UltraLabel32)
        Me.grBoxHeatingUtility.Location = New System.Drawing.Point(106, 122)
        Me.grBoxHeatingUtility.Name = "grBoxHeatingUtility"
        Me.grBoxHeatingUtility.Size = New System.Drawing.Size(516, 88)
        Me.grBoxHeatingUtility.TabIndex = 215
        Me.grBoxHeatingUtility.TabStop = False
        Me.grBoxHeatingUtility.Text = "Heating Utility Data"
        '
        'BudgetBillingCbo
        '
        Appearance36.FontData.SizeInPoints = 10.0!
        Appearance36.ForeColorDisabled = System.Drawing.Color.Black
        Me.BudgetBillingCbo.Appearance = Appearance36
        Me.BudgetBillingCbo.DropDownListWidth = -1
        Me.BudgetBillingCbo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem24.DisplayText = ""
        ValueListItem25.DataValue = 0
        ValueListItem25.DisplayText = "No"
        ValueListItem26.DataValue = 1
        ValueListItem26.DisplayText = "Yes"
        Me.BudgetBillingCbo.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem24, ValueListItem25, ValueListItem26})
        Me.BudgetBillingCbo.Location = New System.Drawing.Point(406, 54)
        Me.BudgetBillingCbo.Name = "BudgetBillingCbo"
        Me.BudgetBillingCbo.Size = New System.Drawing.Size(91, 24)
        Me.BudgetBillingCbo.TabIndex = 3
        '
        'txtAnnualUnitUsage
        '
        Me.txtAnnualUnitUsage.FormatString = ""
        Me.txtAnnualUnitUsage.Location = New System.Drawing.Point(406, 22)
        Me.txtAnnualUnitUsage.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtAnnualUnitUsage.MaskInput = "nnnnnnnnn.nn"
        Me.txtAnnualUnitUsage.MaxValue = 2012.0R
        Me.txtAnnualUnitUsage.MinValue = 0
        Me.txtAnnualUnitUsage.Name = "txtAnnualUnitUsage"
        Me.txtAnnualUnitUsage.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtAnnualUnitUsage.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtAnnualUnitUsage.Size = New System.Drawing.Size(91, 24)
        Me.txtAnnualUnitUsage.TabIndex = 1
        '
        'txtTotalAnnualUtilityCost
        '
        Me.txtTotalAnnualUtilityCost.Location = New System.Drawing.Point(185, 22)
        Me.txtTotalAnnualUtilityCost.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtTotalAnnualUtilityCost.MaskInput = "{currency:9.2}"
        Me.txtTotalAnnualUtilityCost.Name = "txtTotalAnnualUtilityCost"
        Me.txtTotalAnnualUtilityCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalAnnualUtilityCost.Size = New System.Drawing.Size(91, 24)
        Me.txtTotalAnnualUtilityCost.TabIndex = 0
        '
        'txtAverageUnitRate
        '
        Me.txtAverageUnitRate.Location = New System.Drawing.Point(185, 54)
        Me.txtAverageUnitRate.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtAverageUnitRate.MaskInput = "{currency:9.2}"
        Me.txtAverageUnitRate.Name = "txtAverageUnitRate"
        Me.txtAverageUnitRate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtAverageUnitRate.Size = New System.Drawing.Size(91, 24)
        Me.txtAverageUnitRate.TabIndex = 2
        '
        'UltraLabel34
        '
        Me.UltraLabel34.AutoSize = True
        Me.UltraLabel34.Location = New System.Drawing.Point(284, 58)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(89, 17)
        Me.UltraLabel34.TabIndex = 191
        Me.UltraLabel34.Text = "Budget Billing"
        '
        'UltraLabel31
        '
        Me.UltraLabel31.AutoSize = True
        Me.UltraLabel31.Location = New System.Drawing.Point(19, 28)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(114, 17)
        Me.UltraLabel31.TabIndex = 174
        Me.UltraLabel31.Text = "Total Annual Cost"
        '
        'UltraLabel33
        '
        Me.UltraLabel33.AutoSize = True
        Me.UltraLabel33.Location = New System.Drawing.Point(284, 30)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(119, 17)
        Me.UltraLabel33.TabIndex = 178
        Me.UltraLabel33.Text = "Annual Unit Usage"
        '
        'UltraLabel32
        '
        Me.UltraLabel32.AutoSize = True
        Me.UltraLabel32.Location = New System.Drawing.Point(19, 61)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(117, 17)
        Me.UltraLabel32.TabIndex = 176
        Me.UltraLabel32.Text = "Average Unit Rate"
        '
        'CFLProgramLbl
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.CFLProgramLbl.Appearance = Appearance37
        Me.CFLProgramLbl.AutoSize = True
        Me.CFLProgramLbl.Location = New System.Drawing.Point(106, 296)
        Me.CFLProgramLbl.Name = "CFLProgramLbl"
        Me.CFLProgramLbl.Size = New System.Drawing.Size(299, 17)
        Me.CFLProgramLbl.TabIndex = 209
        Me.CFLProgramLbl.Text = "Check this box to participate in the CFL program"
        '
        'uCboHVDenialReason
        '
        Appearance38.FontData.SizeInPoints = 10.0!
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.uCboHVDenialReason.Appearance = Appearance38
        Me.uCboHVDenialReason.DropDownListWidth = -1
        Me.uCboHVDenialReason.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem27.DisplayText = ""
        ValueListItem28.DataValue = 0
        ValueListItem28.DisplayText = "No"
        ValueListItem29.DataValue = 1
        ValueListItem29.DisplayText = "Yes"
        Me.uCboHVDenialReason.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem27, ValueListItem28, ValueListItem29})
        Me.uCboHVDenialReason.Location = New System.Drawing.Point(610, 87)
        Me.uCboHVDenialReason.Name = "uCboHVDenialReason"
        Me.uCboHVDenialReason.Size = New System.Drawing.Size(147, 24)
        Me.uCboHVDenialReason.TabIndex = 2
        '
        'lblAccounts
        '
        Me.lblAccounts.AutoSize = True
        Me.lblAccounts.Location = New System.Drawing.Point(369, 67)
        Me.lblAccounts.Name = "lblAccounts"
        Me.lblAccounts.Size = New System.Drawing.Size(66, 17)
        Me.lblAccounts.TabIndex = 202
        Me.lblAccounts.Text = "Account #"
        '
        'UltraLabel37
        '
        Me.UltraLabel37.AutoSize = True
        Me.UltraLabel37.Location = New System.Drawing.Point(517, 91)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(77, 17)
        Me.UltraLabel37.TabIndex = 213
        Me.UltraLabel37.Text = "Heat Denial "
        '
        'uCboEVDenialReason
        '
        Appearance39.FontData.SizeInPoints = 10.0!
        Appearance39.ForeColorDisabled = System.Drawing.Color.Black
        Me.uCboEVDenialReason.Appearance = Appearance39
        Me.uCboEVDenialReason.DropDownListWidth = -1
        Me.uCboEVDenialReason.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem30.DisplayText = ""
        ValueListItem31.DataValue = 0
        ValueListItem31.DisplayText = "No"
        ValueListItem32.DataValue = 1
        ValueListItem32.DisplayText = "Yes"
        Me.uCboEVDenialReason.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem30, ValueListItem31, ValueListItem32})
        Me.uCboEVDenialReason.Location = New System.Drawing.Point(610, 242)
        Me.uCboEVDenialReason.Name = "uCboEVDenialReason"
        Me.uCboEVDenialReason.Size = New System.Drawing.Size(147, 24)
        Me.uCboEVDenialReason.TabIndex = 5
        '
        'UltraLabel15
        '
        Me.UltraLabel15.Location = New System.Drawing.Point(28, 34)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(439, 38)
        Me.UltraLabel15.TabIndex = 207
        Me.UltraLabel15.Text = "This only needs to be completed for applications without claims.  Claims will auto" & _
            "matically complete this information."
        '
        'UltraLabel36
        '
        Me.UltraLabel36.AutoSize = True
        Me.UltraLabel36.Location = New System.Drawing.Point(517, 249)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(93, 17)
        Me.UltraLabel36.TabIndex = 211
        Me.UltraLabel36.Text = "Electric Denial "
        '
        'txtElectricAccountNumber
        '
        Me.txtElectricAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectricAccountNumber.Location = New System.Drawing.Point(298, 244)
        Me.txtElectricAccountNumber.MaxLength = 100
        Me.txtElectricAccountNumber.Name = "txtElectricAccountNumber"
        Me.txtElectricAccountNumber.Size = New System.Drawing.Size(213, 23)
        Me.txtElectricAccountNumber.TabIndex = 4
        '
        'cboElectricUtility
        '
        Appearance40.FontData.SizeInPoints = 10.0!
        Appearance40.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboElectricUtility.Appearance = Appearance40
        Me.cboElectricUtility.DropDownListWidth = -1
        Me.cboElectricUtility.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.cboElectricUtility.Location = New System.Drawing.Point(106, 243)
        Me.cboElectricUtility.Name = "cboElectricUtility"
        Me.cboElectricUtility.Size = New System.Drawing.Size(184, 24)
        Me.cboElectricUtility.TabIndex = 3
        '
        'lblElectricUtility
        '
        Me.lblElectricUtility.AutoSize = True
        Me.lblElectricUtility.Location = New System.Drawing.Point(16, 247)
        Me.lblElectricUtility.Name = "lblElectricUtility"
        Me.lblElectricUtility.Size = New System.Drawing.Size(88, 17)
        Me.lblElectricUtility.TabIndex = 206
        Me.lblElectricUtility.Text = "Electric Utility"
        '
        'txtHeatingAccountNumber
        '
        Me.txtHeatingAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeatingAccountNumber.Location = New System.Drawing.Point(298, 91)
        Me.txtHeatingAccountNumber.MaxLength = 100
        Me.txtHeatingAccountNumber.Name = "txtHeatingAccountNumber"
        Me.txtHeatingAccountNumber.Size = New System.Drawing.Size(213, 23)
        Me.txtHeatingAccountNumber.TabIndex = 1
        '
        'cboHeatingUtility
        '
        Appearance41.FontData.SizeInPoints = 10.0!
        Appearance41.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboHeatingUtility.Appearance = Appearance41
        Me.cboHeatingUtility.DropDownListWidth = -1
        Me.cboHeatingUtility.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.cboHeatingUtility.Location = New System.Drawing.Point(106, 90)
        Me.cboHeatingUtility.Name = "cboHeatingUtility"
        Me.cboHeatingUtility.Size = New System.Drawing.Size(184, 24)
        Me.cboHeatingUtility.TabIndex = 0
        '
        'UltraLabel14
        '
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(16, 94)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(90, 17)
        Me.UltraLabel14.TabIndex = 205
        Me.UltraLabel14.Text = "Heating Utility"
        '
        'tpcMatrix
        '
        Me.tpcMatrix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcMatrix.Controls.Add(Me.chkIncome)
        Me.tpcMatrix.Controls.Add(Me.lblUnearnedIncome)
        Me.tpcMatrix.Controls.Add(Me.txtTotalEAP)
        Me.tpcMatrix.Controls.Add(Me.txtCrisisEAP)
        Me.tpcMatrix.Controls.Add(Me.txtSummerFillPrev)
        Me.tpcMatrix.Controls.Add(Me.txtElectricAdder)
        Me.tpcMatrix.Controls.Add(Me.txtRegionDifferential)
        Me.tpcMatrix.Controls.Add(Me.txtBasicBenefit)
        Me.tpcMatrix.Controls.Add(Me.txtDollarsPerPoint)
        Me.tpcMatrix.Controls.Add(Me.txtTotalPoints)
        Me.tpcMatrix.Controls.Add(Me.lblSubsHeatInclud)
        Me.tpcMatrix.Controls.Add(Me.lblMatrixIncomeLevelNum)
        Me.tpcMatrix.Controls.Add(Me.lblMatrixIncomeLevel)
        Me.tpcMatrix.Controls.Add(Me.lblTotalEAP)
        Me.tpcMatrix.Controls.Add(Me.lblEquals)
        Me.tpcMatrix.Controls.Add(Me.lblCrisisEAP)
        Me.tpcMatrix.Controls.Add(Me.lblPlus)
        Me.tpcMatrix.Controls.Add(Me.lblSummerFillPrev)
        Me.tpcMatrix.Controls.Add(Me.lblMinus)
        Me.tpcMatrix.Controls.Add(Me.lblElectricAdder)
        Me.tpcMatrix.Controls.Add(Me.lblPlus1)
        Me.tpcMatrix.Controls.Add(Me.lblRegionDifferential)
        Me.tpcMatrix.Controls.Add(Me.lblPlus2)
        Me.tpcMatrix.Controls.Add(Me.lblBasicBenefit)
        Me.tpcMatrix.Controls.Add(Me.lblEquals1)
        Me.tpcMatrix.Controls.Add(Me.lblDollarsPerPoint)
        Me.tpcMatrix.Controls.Add(Me.lblTimes)
        Me.tpcMatrix.Controls.Add(Me.lblTotalPoints)
        Me.tpcMatrix.Controls.Add(Me.grdMatrix)
        Me.tpcMatrix.Controls.Add(Me.lblMatrix)
        Me.tpcMatrix.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcMatrix.Name = "tpcMatrix"
        Me.tpcMatrix.Size = New System.Drawing.Size(855, 508)
        '
        'chkIncome
        '
        Me.chkIncome.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIncome.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkIncome.Location = New System.Drawing.Point(558, 52)
        Me.chkIncome.Name = "chkIncome"
        Me.chkIncome.Size = New System.Drawing.Size(16, 16)
        Me.chkIncome.TabIndex = 0
        '
        'lblUnearnedIncome
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblUnearnedIncome.Appearance = Appearance34
        Me.lblUnearnedIncome.Location = New System.Drawing.Point(582, 52)
        Me.lblUnearnedIncome.Name = "lblUnearnedIncome"
        Me.lblUnearnedIncome.Size = New System.Drawing.Size(152, 16)
        Me.lblUnearnedIncome.TabIndex = 141
        Me.lblUnearnedIncome.Text = "Use Unearned Income"
        '
        'txtTotalEAP
        '
        Appearance22.FontData.SizeInPoints = 8.0!
        Appearance22.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTotalEAP.Appearance = Appearance22
        Me.txtTotalEAP.Enabled = False
        Me.txtTotalEAP.FormatString = "#,##0.00"
        Me.txtTotalEAP.Location = New System.Drawing.Point(686, 386)
        Me.txtTotalEAP.Name = "txtTotalEAP"
        Me.txtTotalEAP.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtTotalEAP.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalEAP.Size = New System.Drawing.Size(56, 21)
        Me.txtTotalEAP.TabIndex = 24
        '
        'txtCrisisEAP
        '
        Appearance21.FontData.SizeInPoints = 8.0!
        Me.txtCrisisEAP.Appearance = Appearance21
        Me.txtCrisisEAP.FormatString = "#,##0.00"
        Me.txtCrisisEAP.Location = New System.Drawing.Point(606, 386)
        Me.txtCrisisEAP.MaskInput = "nn,nnn.nn"
        Me.txtCrisisEAP.MaxValue = 99999.99R
        Me.txtCrisisEAP.MinValue = -99999.99R
        Me.txtCrisisEAP.Name = "txtCrisisEAP"
        Me.txtCrisisEAP.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtCrisisEAP.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCrisisEAP.Size = New System.Drawing.Size(56, 21)
        Me.txtCrisisEAP.TabIndex = 22
        '
        'txtSummerFillPrev
        '
        Appearance20.FontData.SizeInPoints = 8.0!
        Appearance20.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSummerFillPrev.Appearance = Appearance20
        Me.txtSummerFillPrev.Enabled = False
        Me.txtSummerFillPrev.FormatString = "#,##0.00"
        Me.txtSummerFillPrev.Location = New System.Drawing.Point(518, 386)
        Me.txtSummerFillPrev.Name = "txtSummerFillPrev"
        Me.txtSummerFillPrev.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtSummerFillPrev.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSummerFillPrev.Size = New System.Drawing.Size(56, 21)
        Me.txtSummerFillPrev.TabIndex = 20
        '
        'txtElectricAdder
        '
        Appearance19.FontData.SizeInPoints = 8.0!
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtElectricAdder.Appearance = Appearance19
        Me.txtElectricAdder.Enabled = False
        Me.txtElectricAdder.FormatString = "#,##0.00"
        Me.txtElectricAdder.Location = New System.Drawing.Point(430, 386)
        Me.txtElectricAdder.Name = "txtElectricAdder"
        Me.txtElectricAdder.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtElectricAdder.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtElectricAdder.Size = New System.Drawing.Size(56, 21)
        Me.txtElectricAdder.TabIndex = 18
        '
        'txtRegionDifferential
        '
        Appearance18.FontData.SizeInPoints = 8.0!
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtRegionDifferential.Appearance = Appearance18
        Me.txtRegionDifferential.Enabled = False
        Me.txtRegionDifferential.FormatString = "#,##0.00"
        Me.txtRegionDifferential.Location = New System.Drawing.Point(342, 386)
        Me.txtRegionDifferential.Name = "txtRegionDifferential"
        Me.txtRegionDifferential.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txtRegionDifferential.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtRegionDifferential.Size = New System.Drawing.Size(56, 21)
        Me.txtRegionDifferential.TabIndex = 16
    End Sub

End Class
