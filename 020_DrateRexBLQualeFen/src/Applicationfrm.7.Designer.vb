Option Explicit On
Option Strict On

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance130 = New Infragistics.Win.Appearance() 'Lbl for PreviousCodes
        Dim Appearance137 = New Infragistics.Win.Appearance() 'Lbl for Previous Incomecodes
        Dim Appearance140 = New Infragistics.Win.Appearance() 'Lbl for Program Year
        Dim Appearance147 = New Infragistics.Win.Appearance() 'cbocurrentprogramyear
        Dim Appearance148 = New Infragistics.Win.Appearance() 'Lbl for Special review
        Dim Appearance151 = New Infragistics.Win.Appearance() 'lbl for HOh has health insurance
        Dim Appearance153 = New Infragistics.Win.Appearance() 'Lbl for Within City Limits
        Dim Appearance155 = New Infragistics.Win.Appearance() 'Lbl for Veteran
        Dim Appearance160 = New Infragistics.Win.Appearance() 'Lbl for Receiving TANF
        Dim Appearance163 = New Infragistics.Win.Appearance() 'Lbl for Disabled
        Dim EditorButton1 = New Infragistics.Win.UltraWinEditors.EditorButton() 'Income btn annual
        Dim DropDownEditorButton1 = New Infragistics.Win.UltraWinEditors.DropDownEditorButton() 'Income annual dropdown
        Dim Appearance166 = New Infragistics.Win.Appearance() 'txtAnnualincome
        Dim Appearance174 = New Infragistics.Win.Appearance() 'cboEthnicity
        Dim UltraGridBand1 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1) 'cboEthnicity
        Dim UltraGridColumn3 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195332, 0, 0) 'cboethnicity
        Dim UltraGridColumn4 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195332, 1, 0) 'cboethnicity
        Dim UltraGridGroup1 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195332) 'cboEthnicity
        Dim Appearance175 = New Infragistics.Win.Appearance() 'Lbl for ethnicity
        Dim Appearance176 = New Infragistics.Win.Appearance() 'Txt Edit for dob
        Dim Appearance177 = New Infragistics.Win.Appearance() 'Txt edit for educationyears
        Dim Appearance178 = New Infragistics.Win.Appearance() 'cbo for insurance type
        Dim UltraGridBand2 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1) 'cboInsuranceType
        Dim UltraGridColumn6 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195353, 0, 0) 'cboinsurancetype
        Dim UltraGridColumn7 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195353, 1, 0) 'cboinsurancetype
        Dim UltraGridGroup2 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195353) 'cbo insurance type
        Dim Appearance207 = New Infragistics.Win.Appearance() 'lbl for house hold income codes
        Dim Appearance208 = New Infragistics.Win.Appearance() 'lbl for age
        Dim UltraGridBand3 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1) 'cboGender
        Dim UltraGridColumn8 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gender", 0, Nothing, 38195353, 0, 0) 'cbogender
        Dim UltraGridColumn9 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenderDescription", 1, Nothing, 38195353, 1, 0) 'cbo gender
        Dim UltraGridGroup3 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195353) 'cbo gender
        Dim Appearance209 = New Infragistics.Win.Appearance() 'cbo for race
        Dim UltraGridBand4 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1) 'cbcounty
        Dim UltraGridColumn10 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CountyKey", 0, Nothing, 38195353, 0, 0) 'cboCounty
        Dim UltraGridColumn11 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CountyName", 1, Nothing, 38195353, 1, 0) 'cbocounty
        Dim UltraGridGroup4 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195353) 'cboCounty
        Dim Appearance214 = New Infragistics.Win.Appearance() 'cbo for gender
        Dim Appearance215 = New Infragistics.Win.Appearance() 'cbo for county
        Dim Appearance216 = New Infragistics.Win.Appearance() 'cbo for county rows
        Dim Appearance217 = New Infragistics.Win.Appearance() 'lbl for insurance type
        Dim Appearance219 = New Infragistics.Win.Appearance() 'lbl for township
        Dim Appearance220 = New Infragistics.Win.Appearance() 'txt for total annual income
        Dim Appearance221 = New Infragistics.Win.Appearance() 'lbl for total annual income
        Dim Appearance222 = New Infragistics.Win.Appearance() 'lbl for annual income
        Dim Appearance223 = New Infragistics.Win.Appearance() 'lbl for income codes
        Dim Appearance224 = New Infragistics.Win.Appearance() 'lbl for education
        Dim Appearance225 = New Infragistics.Win.Appearance() 'lbl for dob
        Dim Appearance226 = New Infragistics.Win.Appearance() 'lbl for race
        Dim Appearance227 = New Infragistics.Win.Appearance() 'lbl for gender
        Dim Appearance228 = New Infragistics.Win.Appearance() 'lbl for congressional district
        Me.tpcEducation.SuspendLayout()
        Me.grpAdultEducation.SuspendLayout()
        CType(Me.cboDiplomaGED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChildEducation.SuspendLayout()
        CType(Me.txtChildConcerns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSchoolPerformance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPrimaryLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcHealth.SuspendLayout()
        Me.grpHealth.SuspendLayout()
        Me.grpTransportation.SuspendLayout()
        CType(Me.txtTransportationNeedsDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSupportServices.SuspendLayout()
        CType(Me.txtSocialGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcSubstance.SuspendLayout()
        Me.grpSubstance.SuspendLayout()
        Me.grpFamilyRelations.SuspendLayout()
        Me.tpcTrash.SuspendLayout()
        CType(Me.grdTrashStickers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcWater.SuspendLayout()
        CType(Me.uccDateOfService2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceBenefitAmount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccDateofService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceBenefitAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNameonAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcWheels.SuspendLayout()
        Me.grpNeeds.SuspendLayout()
        Me.grpCarInsuranceInfo.SuspendLayout()
        CType(Me.txtPolicyNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarInsuranceCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVehicleInfo.SuspendLayout()
        CType(Me.txtVINNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneCarYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarMake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcAppDet.SuspendLayout()
        CType(Me.cboActionKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboReferralDropdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdReferrals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcAudit.SuspendLayout()
        CType(Me.txtAuditAgencyQuestionComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuditStateQuestionComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAuditQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAuditComplete.SuspendLayout()
        Me.tpcAuditStatus.SuspendLayout()
        Me.tcpFamilyDevelopment.SuspendLayout()
        CType(Me.FDActionPlangrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FDAssessmentgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcDocuments.SuspendLayout()
        CType(Me.grdDocAssociation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcFamilyDevelopment.SuspendLayout()
        CType(Me.grdFDActionPlans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdFDAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utcApp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcApp.SuspendLayout()
        CType(Me.grdProblems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uebNavigation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utmPopUps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExceptionCodeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tpcHoh
        '
        Me.tpcHoh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcHoh.Controls.Add(Me.PreviousIncomeCodesLbl)
        Me.tpcHoh.Controls.Add(Me.UltraLabel27)
        Me.tpcHoh.Controls.Add(Me.oHOHCalculator)
        Me.tpcHoh.Controls.Add(Me.UltraLabel7)
        Me.tpcHoh.Controls.Add(Me.cboCurrentProgramYear)
        Me.tpcHoh.Controls.Add(Me.lblSpecialReview)
        Me.tpcHoh.Controls.Add(Me.lblHOHHasHealthIns)
        Me.tpcHoh.Controls.Add(Me.chkIsHouseholdWithinCityLimits)
        Me.tpcHoh.Controls.Add(Me.UltraLabel4)
        Me.tpcHoh.Controls.Add(Me.chkVeteran2)
        Me.tpcHoh.Controls.Add(Me.lblVeteran)
        Me.tpcHoh.Controls.Add(Me.lblReceivingTANF)
        Me.tpcHoh.Controls.Add(Me.chkTANF)
        Me.tpcHoh.Controls.Add(Me.lblDisabled)
        Me.tpcHoh.Controls.Add(Me.nedZip4)
        Me.tpcHoh.Controls.Add(Me.txtAnnualIncome)
        Me.tpcHoh.Controls.Add(Me.chkHOHInsurance2)
        Me.tpcHoh.Controls.Add(Me.chkDisabled2)
        Me.tpcHoh.Controls.Add(Me.cboEthnicityHH)
        Me.tpcHoh.Controls.Add(Me.lblEthnicityHH)
        Me.tpcHoh.Controls.Add(Me.txtDOB)
        Me.tpcHoh.Controls.Add(Me.txtEducation)
        Me.tpcHoh.Controls.Add(Me.chkSpecialReview)
        Me.tpcHoh.Controls.Add(Me.cmdSelectHOHIncomeCodes)
        Me.tpcHoh.Controls.Add(Me.lblHOHIncomeCodes)
        Me.tpcHoh.Controls.Add(Me.lblAge)
        Me.tpcHoh.Controls.Add(Me.cboInsuranceType)
        Me.tpcHoh.Controls.Add(Me.cboRace)
        Me.tpcHoh.Controls.Add(Me.cboGender)
        Me.tpcHoh.Controls.Add(Me.cboCounty)
        Me.tpcHoh.Controls.Add(Me.lblCountyName)
        Me.tpcHoh.Controls.Add(Me.txtSSN)
        Me.tpcHoh.Controls.Add(Me.lblInsuranceType)
        Me.tpcHoh.Controls.Add(Me.txtTownship)
        Me.tpcHoh.Controls.Add(Me.lblTownship)
        Me.tpcHoh.Controls.Add(Me.txtTotalAnnualIncome)
        Me.tpcHoh.Controls.Add(Me.lblTotalAnnualIncome)
        Me.tpcHoh.Controls.Add(Me.lblAnnualIncome)
        Me.tpcHoh.Controls.Add(Me.lblIncomeCodes)
        Me.tpcHoh.Controls.Add(Me.lblEducation)
        Me.tpcHoh.Controls.Add(Me.lblDOB)
        Me.tpcHoh.Controls.Add(Me.lblRace)
        Me.tpcHoh.Controls.Add(Me.lblGender)
        Me.tpcHoh.Controls.Add(Me.nedCongDist)
        Me.tpcHoh.Controls.Add(Me.lblCongressionalDistrict)
        Me.tpcHoh.Controls.Add(Me.txtPhoneType)
        Me.tpcHoh.Controls.Add(Me.lblPhoneType)
        Me.tpcHoh.Controls.Add(Me.mskPhone)
        Me.tpcHoh.Controls.Add(Me.lblPhone)
        Me.tpcHoh.Controls.Add(Me.lblCounty)
        Me.tpcHoh.Controls.Add(Me.lblZip4)
        Me.tpcHoh.Controls.Add(Me.nedZipCode)
        Me.tpcHoh.Controls.Add(Me.lblZipCode)
        Me.tpcHoh.Controls.Add(Me.txtState)
        Me.tpcHoh.Controls.Add(Me.lblState)
        Me.tpcHoh.Controls.Add(Me.txtCity)
        Me.tpcHoh.Controls.Add(Me.lblCity)
        Me.tpcHoh.Controls.Add(Me.txtAddress2)
        Me.tpcHoh.Controls.Add(Me.lblAddress2)
        Me.tpcHoh.Controls.Add(Me.txtAddress1)
        Me.tpcHoh.Controls.Add(Me.txtHouseNmbr)
        Me.tpcHoh.Controls.Add(Me.lblAddress1)
        Me.tpcHoh.Controls.Add(Me.txtSuffix)
        Me.tpcHoh.Controls.Add(Me.lblSuffix)
        Me.tpcHoh.Controls.Add(Me.txtMI)
        Me.tpcHoh.Controls.Add(Me.lblMI)
        Me.tpcHoh.Controls.Add(Me.txtFirstName)
        Me.tpcHoh.Controls.Add(Me.lblFirstName)
        Me.tpcHoh.Controls.Add(Me.txtLastName)
        Me.tpcHoh.Controls.Add(Me.lblLastName)
        Me.tpcHoh.Controls.Add(Me.lblHohInfoPage)
        Me.tpcHoh.Controls.Add(Me.Label1)
        Me.tpcHoh.Controls.Add(Me.UltraLabel9)
        Me.tpcHoh.Location = New System.Drawing.Point(0, 0)
        Me.tpcHoh.Name = "tpcHoh"
        Me.tpcHoh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpcHoh.Size = New System.Drawing.Size(855, 508)
        Me.tpcHoh.Tag = "tpcHoh"
        '
        'PreviousIncomeCodesLbl
        '
        Appearance130.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance130.TextVAlignAsString = "Middle"
        Me.PreviousIncomeCodesLbl.Appearance = Appearance130
        Me.PreviousIncomeCodesLbl.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PreviousIncomeCodesLbl.Location = New System.Drawing.Point(264, 449)
        Me.PreviousIncomeCodesLbl.Name = "PreviousIncomeCodesLbl"
        Me.PreviousIncomeCodesLbl.Size = New System.Drawing.Size(144, 24)
        Me.PreviousIncomeCodesLbl.TabIndex = 137
        '
        'UltraLabel27
        '
        Appearance137.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance137
        Me.UltraLabel27.Location = New System.Drawing.Point(16, 449)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(242, 24)
        Me.UltraLabel27.TabIndex = 138
        Me.UltraLabel27.Text = "Household Previous Income Code(s)"
        '
        'oHOHCalculator
        '
        Me.oHOHCalculator.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.oHOHCalculator.Location = New System.Drawing.Point(677, 323)
        Me.oHOHCalculator.Name = "oHOHCalculator"
        Me.oHOHCalculator.Size = New System.Drawing.Size(171, 178)
        Me.oHOHCalculator.TabIndex = 40
        Me.oHOHCalculator.Text = "0."
        '
        'UltraLabel7
        '
        Appearance140.TextVAlignAsString = "Bottom"
        Me.UltraLabel7.Appearance = Appearance140
        Me.UltraLabel7.Location = New System.Drawing.Point(558, 26)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(168, 24)
        Me.UltraLabel7.TabIndex = 135
        Me.UltraLabel7.Text = "Application Program Year:"
        '
        'cboCurrentProgramYear
        '
        Appearance147.FontData.SizeInPoints = 10.0!
        Appearance147.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCurrentProgramYear.Appearance = Appearance147
        Me.cboCurrentProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCurrentProgramYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboCurrentProgramYear.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCurrentProgramYear.Location = New System.Drawing.Point(732, 25)
        Me.cboCurrentProgramYear.Name = "cboCurrentProgramYear"
        Me.cboCurrentProgramYear.Size = New System.Drawing.Size(104, 25)
        Me.cboCurrentProgramYear.TabIndex = 1
        '
        'lblSpecialReview
        '
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblSpecialReview.Appearance = Appearance148
        Me.lblSpecialReview.Location = New System.Drawing.Point(15, 477)
        Me.lblSpecialReview.Name = "lblSpecialReview"
        Me.lblSpecialReview.Size = New System.Drawing.Size(104, 24)
        Me.lblSpecialReview.TabIndex = 133
        Me.lblSpecialReview.Text = "Special Review"
        '
        'lblHOHHasHealthIns
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblHOHHasHealthIns.Appearance = Appearance151
        Me.lblHOHHasHealthIns.Location = New System.Drawing.Point(15, 389)
        Me.lblHOHHasHealthIns.Name = "lblHOHHasHealthIns"
        Me.lblHOHHasHealthIns.Size = New System.Drawing.Size(176, 24)
        Me.lblHOHHasHealthIns.TabIndex = 132
        Me.lblHOHHasHealthIns.Text = "HOH has Health Insurance"
        '
        'chkIsHouseholdWithinCityLimits
        '
        Me.chkIsHouseholdWithinCityLimits.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsHouseholdWithinCityLimits.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkIsHouseholdWithinCityLimits.Location = New System.Drawing.Point(479, 149)
        Me.chkIsHouseholdWithinCityLimits.Name = "chkIsHouseholdWithinCityLimits"
        Me.chkIsHouseholdWithinCityLimits.Size = New System.Drawing.Size(16, 24)
        Me.chkIsHouseholdWithinCityLimits.TabIndex = 9
        Me.chkIsHouseholdWithinCityLimits.Text = "Household Within City Limits"
        '
        'UltraLabel4
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance153
        Me.UltraLabel4.Location = New System.Drawing.Point(508, 149)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(180, 24)
        Me.UltraLabel4.TabIndex = 12
        Me.UltraLabel4.Text = "Household Within City Limits"
        '
        'chkVeteran2
        '
        Me.chkVeteran2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkVeteran2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkVeteran2.Location = New System.Drawing.Point(519, 305)
        Me.chkVeteran2.Name = "chkVeteran2"
        Me.chkVeteran2.Size = New System.Drawing.Size(16, 12)
        Me.chkVeteran2.TabIndex = 25
        '
        'lblVeteran
        '
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblVeteran.Appearance = Appearance155
        Me.lblVeteran.Location = New System.Drawing.Point(460, 299)
        Me.lblVeteran.Name = "lblVeteran"
        Me.lblVeteran.Size = New System.Drawing.Size(56, 24)
        Me.lblVeteran.TabIndex = 25
        Me.lblVeteran.Text = "Veteran"
        '
        'lblReceivingTANF
        '
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblReceivingTANF.Appearance = Appearance160
        Me.lblReceivingTANF.Location = New System.Drawing.Point(171, 298)
        Me.lblReceivingTANF.Name = "lblReceivingTANF"
        Me.lblReceivingTANF.Size = New System.Drawing.Size(112, 24)
        Me.lblReceivingTANF.TabIndex = 23
        Me.lblReceivingTANF.Text = "Receiving TANF"
        '
        'chkTANF
        '
        Me.chkTANF.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTANF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkTANF.Location = New System.Drawing.Point(286, 305)
        Me.chkTANF.Name = "chkTANF"
        Me.chkTANF.Size = New System.Drawing.Size(16, 12)
        Me.chkTANF.TabIndex = 24
        '
        'lblDisabled
        '
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblDisabled.Appearance = Appearance163
        Me.lblDisabled.Location = New System.Drawing.Point(15, 299)
        Me.lblDisabled.Name = "lblDisabled"
        Me.lblDisabled.Size = New System.Drawing.Size(64, 24)
        Me.lblDisabled.TabIndex = 125
        Me.lblDisabled.Text = "Disabled"
        '
        'nedZip4
        '
        Me.nedZip4.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.nedZip4.InputMask = "####"
        Me.nedZip4.Location = New System.Drawing.Point(167, 209)
        Me.nedZip4.MaxValue = "9999"
        Me.nedZip4.MinValue = "0000"
        Me.nedZip4.Name = "nedZip4"
        Me.nedZip4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.nedZip4.Size = New System.Drawing.Size(64, 23)
        Me.nedZip4.TabIndex = 15
        '
        'txtAnnualIncome
        '
        Appearance166.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtAnnualIncome.Appearance = Appearance166
        EditorButton1.Text = "Zero"
        Me.txtAnnualIncome.ButtonsLeft.Add(EditorButton1)
        Me.txtAnnualIncome.ButtonsRight.Add(DropDownEditorButton1)
        Me.txtAnnualIncome.Location = New System.Drawing.Point(479, 419)
        Me.txtAnnualIncome.Name = "txtAnnualIncome"
        Me.txtAnnualIncome.Size = New System.Drawing.Size(142, 24)
        Me.txtAnnualIncome.TabIndex = 37
        '
        'chkHOHInsurance2
        '
        Me.chkHOHInsurance2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHOHInsurance2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHOHInsurance2.Location = New System.Drawing.Point(191, 389)
        Me.chkHOHInsurance2.Name = "chkHOHInsurance2"
        Me.chkHOHInsurance2.Size = New System.Drawing.Size(16, 24)
        Me.chkHOHInsurance2.TabIndex = 32
        '
        'chkDisabled2
        '
        Me.chkDisabled2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDisabled2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDisabled2.Location = New System.Drawing.Point(79, 305)
        Me.chkDisabled2.Name = "chkDisabled2"
        Me.chkDisabled2.Size = New System.Drawing.Size(16, 12)
        Me.chkDisabled2.TabIndex = 23
        '
        'cboEthnicityHH
        '
        Appearance174.FontData.SizeInPoints = 10.0!
        Appearance174.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboEthnicityHH.Appearance = Appearance174
        Me.cboEthnicityHH.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboEthnicityHH.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 13
        UltraGridColumn4.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.cboEthnicityHH.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboEthnicityHH.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboEthnicityHH.DisplayMember = "CodeDescription"
        Me.cboEthnicityHH.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboEthnicityHH.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboEthnicityHH.Location = New System.Drawing.Point(519, 329)
        Me.cboEthnicityHH.Name = "cboEthnicityHH"
        Me.cboEthnicityHH.Size = New System.Drawing.Size(102, 25)
        Me.cboEthnicityHH.TabIndex = 28
        Me.cboEthnicityHH.ValueMember = "CodeKey"
        '
        'lblEthnicityHH
        '
        Appearance175.TextHAlignAsString = "Right"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblEthnicityHH.Appearance = Appearance175
        Me.lblEthnicityHH.Location = New System.Drawing.Point(423, 329)
        Me.lblEthnicityHH.Name = "lblEthnicityHH"
        Me.lblEthnicityHH.Size = New System.Drawing.Size(96, 24)
        Me.lblEthnicityHH.TabIndex = 122
        Me.lblEthnicityHH.Text = "Ethnicity"
        '
        'txtDOB
        '
        Appearance176.FontData.SizeInPoints = 10.0!
        Me.txtDOB.Appearance = Appearance176
        Me.txtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.txtDOB.Location = New System.Drawing.Point(87, 359)
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.Size = New System.Drawing.Size(104, 23)
        Me.txtDOB.TabIndex = 29
        Me.txtDOB.Text = "//"
        '
        'txtEducation
        '
        Appearance177.TextHAlignAsString = "Left"
        Me.txtEducation.Appearance = Appearance177
        Me.txtEducation.Location = New System.Drawing.Point(407, 359)
        Me.txtEducation.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtEducation.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtEducation.MaxValue = 99
        Me.txtEducation.MinValue = 0
        Me.txtEducation.Name = "txtEducation"
        Me.txtEducation.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtEducation.Size = New System.Drawing.Size(40, 24)
        Me.txtEducation.TabIndex = 31
        '
        'chkSpecialReview
        '
        Me.chkSpecialReview.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSpecialReview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSpecialReview.Location = New System.Drawing.Point(125, 482)
        Me.chkSpecialReview.Name = "chkSpecialReview"
        Me.chkSpecialReview.Size = New System.Drawing.Size(16, 16)
        Me.chkSpecialReview.TabIndex = 38
        '
        'cmdSelectHOHIncomeCodes
        '
        Me.cmdSelectHOHIncomeCodes.Location = New System.Drawing.Point(279, 419)
        Me.cmdSelectHOHIncomeCodes.Name = "cmdSelectHOHIncomeCodes"
        Me.cmdSelectHOHIncomeCodes.Size = New System.Drawing.Size(88, 24)
        Me.cmdSelectHOHIncomeCodes.TabIndex = 36
        Me.cmdSelectHOHIncomeCodes.Text = "Edit Codes"
        '
        'lblHOHIncomeCodes
        '
        Appearance207.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance207.TextVAlignAsString = "Middle"
        Me.lblHOHIncomeCodes.Appearance = Appearance207
        Me.lblHOHIncomeCodes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHOHIncomeCodes.Location = New System.Drawing.Point(127, 419)
        Me.lblHOHIncomeCodes.Name = "lblHOHIncomeCodes"
        Me.lblHOHIncomeCodes.Size = New System.Drawing.Size(144, 24)
        Me.lblHOHIncomeCodes.TabIndex = 35
        '
        'lblAge
        '
        Appearance208.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance208.TextVAlignAsString = "Middle"
        Me.lblAge.Appearance = Appearance208
        Me.lblAge.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAge.Location = New System.Drawing.Point(199, 359)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(32, 23)
        Me.lblAge.TabIndex = 30
        '
        'cboInsuranceType
        '
        Appearance178.FontData.SizeInPoints = 10.0!
        Appearance178.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboInsuranceType.Appearance = Appearance178
        Me.cboInsuranceType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboInsuranceType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 12
        UltraGridColumn7.Width = 247
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7})
        UltraGridBand2.GroupHeadersVisible = False
        UltraGridBand2.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboInsuranceType.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboInsuranceType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboInsuranceType.DisplayMember = "CodeDescription"
        Me.cboInsuranceType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboInsuranceType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboInsuranceType.Location = New System.Drawing.Point(343, 389)
        Me.cboInsuranceType.Name = "cboInsuranceType"
        Me.cboInsuranceType.Size = New System.Drawing.Size(278, 25)
        Me.cboInsuranceType.TabIndex = 34
        Me.cboInsuranceType.ValueMember = "CodeKey"
        '
        'cboRace
        '
        Appearance209.FontData.SizeInPoints = 10.0!
        Appearance209.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboRace.Appearance = Appearance209
        Me.cboRace.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboRace.DisplayMember = "CodeDescription"
        Me.cboRace.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboRace.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboRace.Location = New System.Drawing.Point(287, 329)
        Me.cboRace.Name = "cboRace"
        Me.cboRace.Size = New System.Drawing.Size(128, 25)
        Me.cboRace.TabIndex = 27
        Me.cboRace.ValueMember = "CodeKey"
        '
        'cboGender
        '
        Appearance214.FontData.SizeInPoints = 10.0!
        Appearance214.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboGender.Appearance = Appearance214
        Me.cboGender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboGender.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGender.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand3.ColHeadersVisible = False
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 12
        UltraGridColumn9.Width = 89
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9})
        UltraGridBand3.GroupHeadersVisible = False
        UltraGridBand3.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        Me.cboGender.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cboGender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboGender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboGender.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboGender.Location = New System.Drawing.Point(87, 329)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Size = New System.Drawing.Size(120, 25)
        Me.cboGender.TabIndex = 26
        Me.cboGender.ValueMember = "GenderDescription"
        '
        'cboCounty
        '
        Appearance215.FontData.SizeInPoints = 10.0!
        Appearance215.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCounty.Appearance = Appearance215
        Me.cboCounty.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCounty.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand4.ColHeadersVisible = False
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 91
        UltraGridColumn11.Width = 42
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11})
        UltraGridBand4.GroupHeadersVisible = False
        UltraGridBand4.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        Me.cboCounty.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Appearance216.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance216.BackColorDisabled2 = System.Drawing.SystemColors.Control
        Me.cboCounty.DisplayLayout.Override.RowAppearance = Appearance216
        Me.cboCounty.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCounty.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboCounty.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCounty.Location = New System.Drawing.Point(327, 209)
        Me.cboCounty.Name = "cboCounty"
        Me.cboCounty.Size = New System.Drawing.Size(152, 25)
        Me.cboCounty.TabIndex = 18
        Me.cboCounty.ValueMember = "CountyKey"
        '
        'lblCountyName
        '
        Me.lblCountyName.Location = New System.Drawing.Point(351, 209)
        Me.lblCountyName.Name = "lblCountyName"
        Me.lblCountyName.Size = New System.Drawing.Size(304, 24)
        Me.lblCountyName.TabIndex = 17
        '
        'txtSSN
        '
        Me.txtSSN.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtSSN.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.txtSSN.InputMask = "999-99-9999"
        Me.txtSSN.Location = New System.Drawing.Point(572, 69)
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.PromptChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSSN.Size = New System.Drawing.Size(80, 23)
        Me.txtSSN.TabIndex = 6
        '
        'lblInsuranceType
        '
        Appearance217.TextVAlignAsString = "Middle"
        Me.lblInsuranceType.Appearance = Appearance217
        Me.lblInsuranceType.Location = New System.Drawing.Point(239, 389)
        Me.lblInsuranceType.Name = "lblInsuranceType"
        Me.lblInsuranceType.Size = New System.Drawing.Size(104, 24)
        Me.lblInsuranceType.TabIndex = 33
        Me.lblInsuranceType.Text = "Insurance Type"
        '
        'txtTownship
        '
        Me.txtTownship.Location = New System.Drawing.Point(87, 239)
        Me.txtTownship.Name = "txtTownship"
        Me.txtTownship.Size = New System.Drawing.Size(120, 24)
        Me.txtTownship.TabIndex = 19
        '
        'lblTownship
        '
        Appearance219.TextVAlignAsString = "Middle"
        Me.lblTownship.Appearance = Appearance219
        Me.lblTownship.Location = New System.Drawing.Point(15, 239)
        Me.lblTownship.Name = "lblTownship"
        Me.lblTownship.Size = New System.Drawing.Size(69, 24)
        Me.lblTownship.TabIndex = 20
        Me.lblTownship.Text = "Township:"
        '
        'txtTotalAnnualIncome
        '
        Appearance220.ForeColorDisabled = System.Drawing.Color.Black
        Appearance220.TextHAlignAsString = "Left"
        Me.txtTotalAnnualIncome.Appearance = Appearance220
        Me.txtTotalAnnualIncome.Enabled = False
        Me.txtTotalAnnualIncome.Location = New System.Drawing.Point(479, 477)
        Me.txtTotalAnnualIncome.Name = "txtTotalAnnualIncome"
        Me.txtTotalAnnualIncome.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalAnnualIncome.Size = New System.Drawing.Size(142, 24)
        Me.txtTotalAnnualIncome.TabIndex = 39
        '
        'lblTotalAnnualIncome
        '
        Appearance221.TextVAlignAsString = "Middle"
        Me.lblTotalAnnualIncome.Appearance = Appearance221
        Me.lblTotalAnnualIncome.Location = New System.Drawing.Point(262, 477)
        Me.lblTotalAnnualIncome.Name = "lblTotalAnnualIncome"
        Me.lblTotalAnnualIncome.Size = New System.Drawing.Size(200, 24)
        Me.lblTotalAnnualIncome.TabIndex = 54
        Me.lblTotalAnnualIncome.Text = "Total Household Annual Income"
        '
        'lblAnnualIncome
        '
        Appearance222.TextVAlignAsString = "Middle"
        Me.lblAnnualIncome.Appearance = Appearance222
        Me.lblAnnualIncome.Location = New System.Drawing.Point(383, 419)
        Me.lblAnnualIncome.Name = "lblAnnualIncome"
        Me.lblAnnualIncome.Size = New System.Drawing.Size(96, 24)
        Me.lblAnnualIncome.TabIndex = 52
        Me.lblAnnualIncome.Text = "Annual Income"
        '
        'lblIncomeCodes
        '
        Appearance223.TextVAlignAsString = "Middle"
        Me.lblIncomeCodes.Appearance = Appearance223
        Me.lblIncomeCodes.Location = New System.Drawing.Point(15, 419)
        Me.lblIncomeCodes.Name = "lblIncomeCodes"
        Me.lblIncomeCodes.Size = New System.Drawing.Size(104, 24)
        Me.lblIncomeCodes.TabIndex = 50
        Me.lblIncomeCodes.Text = "Income Code(s)"
        '
        'lblEducation
        '
        Appearance224.TextVAlignAsString = "Middle"
        Me.lblEducation.Appearance = Appearance224
        Me.lblEducation.Location = New System.Drawing.Point(239, 359)
        Me.lblEducation.Name = "lblEducation"
        Me.lblEducation.Size = New System.Drawing.Size(168, 24)
        Me.lblEducation.TabIndex = 32
        Me.lblEducation.Text = "School Years Completed"
        '
        'lblDOB
        '
        Appearance225.TextVAlignAsString = "Middle"
        Me.lblDOB.Appearance = Appearance225
        Me.lblDOB.Location = New System.Drawing.Point(15, 359)
        Me.lblDOB.Name = "lblDOB"
        Me.lblDOB.Size = New System.Drawing.Size(64, 24)
        Me.lblDOB.TabIndex = 42
        Me.lblDOB.Text = "DOB/Age"
        '
        'lblRace
        '
        Appearance226.TextVAlignAsString = "Middle"
        Me.lblRace.Appearance = Appearance226
        Me.lblRace.Location = New System.Drawing.Point(243, 329)
        Me.lblRace.Name = "lblRace"
        Me.lblRace.Size = New System.Drawing.Size(40, 24)
        Me.lblRace.TabIndex = 38
        Me.lblRace.Text = "Race"
        '
        'lblGender
        '
        Appearance227.TextVAlignAsString = "Middle"
        Me.lblGender.Appearance = Appearance227
        Me.lblGender.Location = New System.Drawing.Point(15, 329)
        Me.lblGender.Name = "lblGender"
        Me.lblGender.Size = New System.Drawing.Size(56, 24)
        Me.lblGender.TabIndex = 36
        Me.lblGender.Text = "Gender"
        '
        'nedCongDist
        '
        Me.nedCongDist.AccessibleDescription = "Congressional District"
        Me.nedCongDist.Location = New System.Drawing.Point(327, 239)
        Me.nedCongDist.MaskInput = "999"
        Me.nedCongDist.MaxValue = 999
        Me.nedCongDist.MinValue = 0
        Me.nedCongDist.Name = "nedCongDist"
        Me.nedCongDist.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.nedCongDist.Size = New System.Drawing.Size(40, 24)
        Me.nedCongDist.TabIndex = 20
        '
        'lblCongressionalDistrict
        '
        Appearance228.TextVAlignAsString = "Middle"
        Me.lblCongressionalDistrict.Appearance = Appearance228
        Me.lblCongressionalDistrict.Location = New System.Drawing.Point(255, 239)
        Me.lblCongressionalDistrict.Name = "lblCongressionalDistrict"
        Me.lblCongressionalDistrict.Size = New System.Drawing.Size(72, 24)
        Me.lblCongressionalDistrict.TabIndex = 32

    End Sub

End Class
