Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinSchedule


Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tpcHoh = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PreviousIncomeCodesLbl = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.oHOHCalculator = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.cboCurrentProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblSpecialReview = New Infragistics.Win.Misc.UltraLabel
        Me.lblHOHHasHealthIns = New Infragistics.Win.Misc.UltraLabel
        Me.chkIsHouseholdWithinCityLimits = New System.Windows.Forms.CheckBox
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.chkVeteran2 = New System.Windows.Forms.CheckBox
        Me.lblVeteran = New Infragistics.Win.Misc.UltraLabel
        Me.lblReceivingTANF = New Infragistics.Win.Misc.UltraLabel
        Me.chkTANF = New System.Windows.Forms.CheckBox
        Me.lblDisabled = New Infragistics.Win.Misc.UltraLabel
        Me.nedZip4 = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtAnnualIncome = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.chkHOHInsurance2 = New System.Windows.Forms.CheckBox
        Me.chkDisabled2 = New System.Windows.Forms.CheckBox
        Me.cboEthnicityHH = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblEthnicityHH = New Infragistics.Win.Misc.UltraLabel
        Me.txtDOB = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtEducation = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.chkSpecialReview = New System.Windows.Forms.CheckBox
        Me.cmdSelectHOHIncomeCodes = New Infragistics.Win.Misc.UltraButton
        Me.lblHOHIncomeCodes = New Infragistics.Win.Misc.UltraLabel
        Me.lblAge = New Infragistics.Win.Misc.UltraLabel
        Me.cboInsuranceType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboRace = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboGender = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboCounty = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblCountyName = New System.Windows.Forms.Label
        Me.txtSSN = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.lblInsuranceType = New Infragistics.Win.Misc.UltraLabel
        Me.txtTownship = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTownship = New Infragistics.Win.Misc.UltraLabel
        Me.txtTotalAnnualIncome = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblTotalAnnualIncome = New Infragistics.Win.Misc.UltraLabel
        Me.lblAnnualIncome = New Infragistics.Win.Misc.UltraLabel
        Me.lblIncomeCodes = New Infragistics.Win.Misc.UltraLabel
        Me.lblEducation = New Infragistics.Win.Misc.UltraLabel
        Me.lblDOB = New Infragistics.Win.Misc.UltraLabel
        Me.lblRace = New Infragistics.Win.Misc.UltraLabel
        Me.lblGender = New Infragistics.Win.Misc.UltraLabel
        Me.nedCongDist = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblCongressionalDistrict = New Infragistics.Win.Misc.UltraLabel
        Me.txtPhoneType = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPhoneType = New Infragistics.Win.Misc.UltraLabel
        Me.mskPhone = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.lblPhone = New Infragistics.Win.Misc.UltraLabel
        Me.lblCounty = New Infragistics.Win.Misc.UltraLabel
        Me.lblZip4 = New Infragistics.Win.Misc.UltraLabel
        Me.nedZipCode = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblZipCode = New Infragistics.Win.Misc.UltraLabel
        Me.txtState = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblState = New Infragistics.Win.Misc.UltraLabel
        Me.txtCity = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCity = New Infragistics.Win.Misc.UltraLabel
        Me.txtAddress2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAddress2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtAddress1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtHouseNmbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAddress1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtSuffix = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSuffix = New Infragistics.Win.Misc.UltraLabel
        Me.txtMI = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMI = New Infragistics.Win.Misc.UltraLabel
        Me.txtFirstName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFirstName = New Infragistics.Win.Misc.UltraLabel
        Me.txtLastName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblLastName = New Infragistics.Win.Misc.UltraLabel
        Me.lblHohInfoPage = New Infragistics.Win.Misc.UltraLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.tpcMembers = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdMemberRelationships = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblEmailNotify = New Infragistics.Win.Misc.UltraLabel
        Me.PreviousIncomeCodesMemberLbl = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtMemberEmailAddress = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.oMembCalculator = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
        Me.ulHoH = New Infragistics.Win.Misc.UltraLabel
        Me.cbHoH = New System.Windows.Forms.CheckBox
        Me.chkHealthInsurance = New System.Windows.Forms.CheckBox
        Me.lblMembHasHealthIns = New Infragistics.Win.Misc.UltraLabel
        Me.chkMembDisabled = New System.Windows.Forms.CheckBox
        Me.lblMembDisabled = New Infragistics.Win.Misc.UltraLabel
        Me.chkMembVeteran = New System.Windows.Forms.CheckBox
        Me.lblMembVeteran = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembAnnualIncome = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cboMembEthnicity = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblMembEthnicity = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembDOB = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtMembEducation = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmdSelectMemberIncomeCodes = New Infragistics.Win.Misc.UltraButton
        Me.lblMemberIncomeCodes = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembAge = New Infragistics.Win.Misc.UltraLabel
        Me.cboMembInsuranceType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboMembRace = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboMembGender = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblMembInsuranceType = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembTotalAnnualIncome = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtMembSSN = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.lblMembSSN = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembTotalIncome = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembAnnualIncome = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembIncomeCodes = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembEducation = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembDob = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembRace = New Infragistics.Win.Misc.UltraLabel
        Me.lblMembGender = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembSuffix = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMembSuffix = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembMI = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMembMI = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembFirstName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMembFirstName = New Infragistics.Win.Misc.UltraLabel
        Me.txtMembLastName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMembLastName = New Infragistics.Win.Misc.UltraLabel
        Me.btnAddMember = New Infragistics.Win.Misc.UltraButton
        Me.btnRemoveMember = New Infragistics.Win.Misc.UltraButton
        Me.ugdMembers = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblMembersTabTitle = New Infragistics.Win.Misc.UltraLabel
        Me.tpcIncomeCalculator = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.eIncomeCalculator = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
        Me.uceActualValueHidden = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.uceTotalThisLine = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblGrandTotalIncome = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.lblIncomePeriod = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.txtIncomeDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.dteEndIncomePeriod = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.uneTimeFrame = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.uneHowOften = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.ucePaymentAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.dteStartIncomePeriod = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.lblNumPayments = New Infragistics.Win.Misc.UltraLabel
        Me.cboIncomeType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboTimeType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboMemberForIncome = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel
        Me.btnAddIncomeLine = New Infragistics.Win.Misc.UltraButton
        Me.btnRemoveIncomeLine = New Infragistics.Win.Misc.UltraButton
        Me.grdIncomeDetails = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblIncomeCalculatorTitle = New Infragistics.Win.Misc.UltraLabel
        Me.tpcDwelling = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpNotifications = New System.Windows.Forms.GroupBox
        Me.chkEmailNotify = New System.Windows.Forms.CheckBox
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.AppNotificationEmailTxt = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNotificationQuestion = New Infragistics.Win.Misc.UltraLabel
        Me.cboMobileCarrier = New System.Windows.Forms.ComboBox
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.mskMobileNumber = New System.Windows.Forms.MaskedTextBox
        Me.lblMobileNotify = New Infragistics.Win.Misc.UltraLabel
        Me.lblMobileCarrier = New Infragistics.Win.Misc.UltraLabel
        Me.chkMobileNotification = New System.Windows.Forms.CheckBox
        Me.lblMobileNumber = New Infragistics.Win.Misc.UltraLabel
        Me.HeatSourceOperableChk = New System.Windows.Forms.CheckBox
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.cboCoolingSource = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.YearBuiltNE = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.WaterHeaterInstallationYearTxt = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.HeatSourceInstallationYearTxt = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.chkHoosierRX = New System.Windows.Forms.CheckBox
        Me.lblHoosierRX = New Infragistics.Win.Misc.UltraLabel
        Me.chkLifeline = New System.Windows.Forms.CheckBox
        Me.lblLifelineLinkup = New Infragistics.Win.Misc.UltraLabel
        Me.chkDoNotMail = New System.Windows.Forms.CheckBox
        Me.lblDoNotMail = New Infragistics.Win.Misc.UltraLabel
        Me.chkElectricIncluded = New System.Windows.Forms.CheckBox
        Me.lblElectIncluded = New Infragistics.Win.Misc.UltraLabel
        Me.chkHeatIncluded = New System.Windows.Forms.CheckBox
        Me.lblHeatIncluded = New Infragistics.Win.Misc.UltraLabel
        Me.chkSubsidized = New System.Windows.Forms.CheckBox
        Me.lblSubsidized = New Infragistics.Win.Misc.UltraLabel
        Me.txtDteApplication = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.cboFamilyType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboRelationshipToHOH = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboInterviewer = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboWhereAppTaken = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtSite = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSite = New Infragistics.Win.Misc.UltraLabel
        Me.lblFamilyType = New Infragistics.Win.Misc.UltraLabel
        Me.lblRelationshiptoHOH = New Infragistics.Win.Misc.UltraLabel
        Me.txtApplicationSignedBy = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSignedBy = New Infragistics.Win.Misc.UltraLabel
        Me.lblInterviewer = New Infragistics.Win.Misc.UltraLabel
        Me.lblApplicationDate = New Infragistics.Win.Misc.UltraLabel
        Me.lblWhereAppTaken = New Infragistics.Win.Misc.UltraLabel
        Me.cboSecondaryFuel = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboHeatingFuel = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboOwnership = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboDwellingtype = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblIncomeLevelNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblIncomeLevel = New Infragistics.Win.Misc.UltraLabel
        Me.lblSecondaryFuel = New Infragistics.Win.Misc.UltraLabel
        Me.lblHeatingFuel = New Infragistics.Win.Misc.UltraLabel
        Me.lblOwnership = New Infragistics.Win.Misc.UltraLabel
        Me.lblDwellingType = New Infragistics.Win.Misc.UltraLabel
        Me.lblDwellingInfo = New Infragistics.Win.Misc.UltraLabel
        Me.tpcUtilities = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.lblUtilities = New Infragistics.Win.Misc.UltraLabel
        Me.PreviousCFLProgramLbl = New Infragistics.Win.Misc.UltraLabel
        Me.CFLChk = New System.Windows.Forms.CheckBox
        Me.grBoxHeatingUtility = New System.Windows.Forms.GroupBox
        Me.BudgetBillingCbo = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtAnnualUnitUsage = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtTotalAnnualUtilityCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.txtAverageUnitRate = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel
        Me.CFLProgramLbl = New Infragistics.Win.Misc.UltraLabel
        Me.uCboHVDenialReason = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblAccounts = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.uCboEVDenialReason = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.txtElectricAccountNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cboElectricUtility = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblElectricUtility = New Infragistics.Win.Misc.UltraLabel
        Me.txtHeatingAccountNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cboHeatingUtility = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.tpcMatrix = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.chkIncome = New System.Windows.Forms.CheckBox
        Me.lblUnearnedIncome = New Infragistics.Win.Misc.UltraLabel
        Me.txtTotalEAP = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCrisisEAP = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtSummerFillPrev = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtElectricAdder = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtRegionDifferential = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtBasicBenefit = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtDollarsPerPoint = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtTotalPoints = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblSubsHeatInclud = New Infragistics.Win.Misc.UltraLabel
        Me.lblMatrixIncomeLevelNum = New Infragistics.Win.Misc.UltraLabel
        Me.lblMatrixIncomeLevel = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotalEAP = New Infragistics.Win.Misc.UltraLabel
        Me.lblEquals = New Infragistics.Win.Misc.UltraLabel
        Me.lblCrisisEAP = New Infragistics.Win.Misc.UltraLabel
        Me.lblPlus = New Infragistics.Win.Misc.UltraLabel
        Me.lblSummerFillPrev = New Infragistics.Win.Misc.UltraLabel
        Me.lblMinus = New Infragistics.Win.Misc.UltraLabel
        Me.lblElectricAdder = New Infragistics.Win.Misc.UltraLabel
        Me.lblPlus1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblRegionDifferential = New Infragistics.Win.Misc.UltraLabel
        Me.lblPlus2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblBasicBenefit = New Infragistics.Win.Misc.UltraLabel
        Me.lblEquals1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblDollarsPerPoint = New Infragistics.Win.Misc.UltraLabel
        Me.lblTimes = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotalPoints = New Infragistics.Win.Misc.UltraLabel
        Me.grdMatrix = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblMatrix = New Infragistics.Win.Misc.UltraLabel
        Me.tpcAppStatus = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.chkAppliedForWap = New System.Windows.Forms.CheckBox
        Me.lblAppliedWAP = New Infragistics.Win.Misc.UltraLabel
        Me.lblRemoteIntakeNum = New Infragistics.Win.Misc.UltraLabel
        Me.lblRemoteSite = New Infragistics.Win.Misc.UltraLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtTotChild0to18 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotChild0to5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotChild3to5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotChild0to2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTotElderly = New Infragistics.Win.Misc.UltraLabel
        Me.txtTotEderly = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotVeterans = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotNativeAmerican = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTotDisabled = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTotChild0to18 = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotChild0to5 = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotChild3to5 = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotChild0to2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotChildren = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotVeterans = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotNativeAmerican = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotDisabled = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotinHousehold = New Infragistics.Win.Misc.UltraLabel
        Me.lblHouseholdItems = New Infragistics.Win.Misc.UltraLabel
        Me.txtTotinHousehold = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.chkEAPFoodStamps = New System.Windows.Forms.CheckBox
        Me.lblEAPFoodStamps = New Infragistics.Win.Misc.UltraLabel
        Me.chkFarmer = New System.Windows.Forms.CheckBox
        Me.lblFarmer = New Infragistics.Win.Misc.UltraLabel
        Me.chkSeasonalFarmer = New System.Windows.Forms.CheckBox
        Me.lblSeasonalFarmer = New Infragistics.Win.Misc.UltraLabel
        Me.lblHouseholdInfo = New Infragistics.Win.Misc.UltraLabel
        Me.chkMigrant = New System.Windows.Forms.CheckBox
        Me.lblMigrant = New Infragistics.Win.Misc.UltraLabel
        Me.cboLocalFundingProgram = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblLocalFunding = New Infragistics.Win.Misc.UltraLabel
        Me.cboSummerCoolStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboSummerFillStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboEAPStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblApplicationKey = New Infragistics.Win.Misc.UltraLabel
        Me.lblApplicationKeyNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblSummerCoolAppStatus = New Infragistics.Win.Misc.UltraLabel
        Me.lblSummerFillAppStatus = New Infragistics.Win.Misc.UltraLabel
        Me.lblEAPApp = New Infragistics.Win.Misc.UltraLabel
        Me.lblAppStatus = New Infragistics.Win.Misc.UltraLabel
        Me.tpcEapClaims = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtClaimAccountNumber = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtPremiseCode = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.cboVendorName = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.cboTypeOfClaim = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.cboFundingSource = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.IsPOAChk = New System.Windows.Forms.CheckBox
        Me.IsThirdPartyChk = New System.Windows.Forms.CheckBox
        Me.ddClaimHHMember = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.uceCurrentClaimTax = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.uceTotalClaims = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.chkIsLandlord = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.txtBillingLastName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtBillingFirstName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.uneUnitCount = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.uceRemaining = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.uceTotalEAPBenefit = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblRemaining = New Infragistics.Win.Misc.UltraLabel
        Me.lblTotalEAPBenefit = New Infragistics.Win.Misc.UltraLabel
        Me.txtTransmittalNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTransmittalNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblUnitCount = New Infragistics.Win.Misc.UltraLabel
        Me.cboConnectStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblConnectStatus = New Infragistics.Win.Misc.UltraLabel
        Me.lblPremiseCode = New Infragistics.Win.Misc.UltraLabel
        Me.lblClaimAccountNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblBillingName = New Infragistics.Win.Misc.UltraLabel
        Me.lblVendorName = New Infragistics.Win.Misc.UltraLabel
        Me.udeClaimDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.lblClaimDate = New Infragistics.Win.Misc.UltraLabel
        Me.lblFundingSource = New Infragistics.Win.Misc.UltraLabel
        Me.uceClaimAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblClaimAmount = New Infragistics.Win.Misc.UltraLabel
        Me.lblTypeofClaim = New Infragistics.Win.Misc.UltraLabel
        Me.cmdAddClaim = New Infragistics.Win.Misc.UltraButton
        Me.cmdRemoveClaim = New Infragistics.Win.Misc.UltraButton
        Me.grdClaims = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblClaims = New Infragistics.Win.Misc.UltraLabel
        Me.tpcAdditionalInfo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.chkSalvationArmy = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkEF_SP = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cboMedSelectInfoFrom = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.chkFSS = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkIDA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkFoodPantry = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkFoodStamps = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cboUtilityCo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblUtilityCo = New Infragistics.Win.Misc.UltraLabel
        Me.cboCIHeating = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblCIHeating = New Infragistics.Win.Misc.UltraLabel
        Me.cboCIDwellingType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblCIDwelling = New Infragistics.Win.Misc.UltraLabel
        Me.lblCIOwnership = New Infragistics.Win.Misc.UltraLabel
        Me.cboOwnerInfo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chkMedSelectReturned = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkMedSelectReceive = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkECWorkshop = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblAdditionalInfo = New Infragistics.Win.Misc.UltraLabel
        Me.chkSection8 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCaseManagement = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkEmergencyShelter = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkWIC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkChildScholarshipprogram = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkAddInfoHeadStart = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkWAPApp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkSafetynet = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCCDF = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.tpcEnergyHousing = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblClientInfo = New Infragistics.Win.Misc.UltraLabel
        Me.grpEnergyHousing = New System.Windows.Forms.GroupBox
        Me.txtUtilityCompany = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtWorkshopLocation = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblWorkshopLocation = New Infragistics.Win.Misc.UltraLabel
        Me.uceDwellingMonthlyCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblDwellingMonthlyCost = New Infragistics.Win.Misc.UltraLabel
        Me.chkDwellingPaymentPaidConsistently = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkReceivedAssistance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkAttendedEnergyConservationWorkshop = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDwellingSafeAndSecure = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDwellingPreviouslyWeatherized = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblIfNoSelect = New Infragistics.Win.Misc.UltraLabel
        Me.chkUtiltiesOn = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.tpcIncome = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpIncomeEmployment = New System.Windows.Forms.GroupBox
        Me.cboAssistanceWhere = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtSpecialSkills = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtLengthJob = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSkills = New Infragistics.Win.Misc.UltraLabel
        Me.lblLengthJob = New Infragistics.Win.Misc.UltraLabel
        Me.chkBenefits = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.opgWorking = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lblAssistanceWhere = New System.Windows.Forms.Label
        Me.chkSpecialSkills = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkLackChildCareTrans = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblWorking = New Infragistics.Win.Misc.UltraLabel
        Me.chkSeekAssistance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkIncomeMeetsBasicExpenses = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblIncomeSource = New Infragistics.Win.Misc.UltraLabel
        Me.txtIncome = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblIncomeEmpl = New Infragistics.Win.Misc.UltraLabel
        Me.tpcEducation = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpAdultEducation = New System.Windows.Forms.GroupBox
        Me.cboDiplomaGED = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chkTechProTraining = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblDiplomaGED = New Infragistics.Win.Misc.UltraLabel
        Me.lblEducationTab = New Infragistics.Win.Misc.UltraLabel
        Me.grpChildEducation = New System.Windows.Forms.GroupBox
        Me.txtChildConcerns = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.chkHeadStart = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDayCare = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkAttendRegularly = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.txtChildSchoolPerformance = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSchoolName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSchoolName = New Infragistics.Win.Misc.UltraLabel
        Me.lblPrimaryLanguage = New Infragistics.Win.Misc.UltraLabel
        Me.chkHavePositiveInteractionWithChildren = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblHaveChildrenDevelopmentConcerns = New Infragistics.Win.Misc.UltraLabel
        Me.chkAttendSchool = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblChildrenSchoolPerformance = New Infragistics.Win.Misc.UltraLabel
        Me.chkReceiveDayCareBooksSchoolLunchAssistance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblChildAttend = New Infragistics.Win.Misc.UltraLabel
        Me.cboPrimaryLanguage = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.tpcHealth = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblHealth = New Infragistics.Win.Misc.UltraLabel
        Me.grpHealth = New System.Windows.Forms.GroupBox
        Me.chkCanObtainPrescriptions = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCoPaymentsPaid = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkYouPrimaryDoctor = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkImmediateMedicalAttentionMet = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkUseFreeClinics = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkChildPrimaryDoctor = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCurrentImmunizations = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.grpTransportation = New System.Windows.Forms.GroupBox
        Me.chkCurrentLicense = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.txtTransportationNeedsDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTransportationNeedsDesc = New Infragistics.Win.Misc.UltraLabel
        Me.chkMostTransportationNeedsMet = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkPlatesRegisteredInYourName = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkPlatesRegistered = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCarInsurance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDoYouOwnCar = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkVehiclesReliable = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDoYouDrive = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDriversLicense = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkPublicTransportationAvailable = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.grpSupportServices = New System.Windows.Forms.GroupBox
        Me.chkActiveInSocialGroups = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkRelyOnOthersToAccessServices = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkCanAccessServices = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblSocialGroups = New Infragistics.Win.Misc.UltraLabel
        Me.txtSocialGroups = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.tpcSubstance = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpSubstance = New System.Windows.Forms.GroupBox
        Me.chkHadRecourseFromSubstanceAbuse = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkAnyoneUseIllegalDrugs = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkBeenInvolvedInSubstanceAbuse = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblSubstance = New Infragistics.Win.Misc.UltraLabel
        Me.grpFamilyRelations = New System.Windows.Forms.GroupBox
        Me.chkFamilyBeenExposedToDomesticViolence = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkHaveSoughtCounselingForAbuse = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkBeenExposedToDomesticViolence = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.tpcTrash = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.cmdRemoveTrashSticker = New Infragistics.Win.Misc.UltraButton
        Me.cmdAddTrashSticker = New Infragistics.Win.Misc.UltraButton
        Me.grdTrashStickers = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblTrash = New Infragistics.Win.Misc.UltraLabel
        Me.tpcWater = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblDateofService2 = New Infragistics.Win.Misc.UltraLabel
        Me.uccDateOfService2 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uceBenefitAmount2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblBenefitAmount2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblIneligibleAssisted = New Infragistics.Win.Misc.UltraLabel
        Me.chkAlreadyBeenAssisted = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblIneligibleOverdue = New Infragistics.Win.Misc.UltraLabel
        Me.chkOverdueBill = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblDateofService = New Infragistics.Win.Misc.UltraLabel
        Me.uccDateofService = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uceBenefitAmount = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblBenefitAmount = New Infragistics.Win.Misc.UltraLabel
        Me.txtNameonAccount = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNameonAccount = New Infragistics.Win.Misc.UltraLabel
        Me.txtAccountNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAccountNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblWater = New Infragistics.Win.Misc.UltraLabel
        Me.tpcWheels = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpNeeds = New System.Windows.Forms.GroupBox
        Me.chkOperateStandardTrans = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkNeedCarForSchool = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblNeedCarReasons = New Infragistics.Win.Misc.UltraLabel
        Me.chkDriveMiles = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkTransportChildren = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkShiftWorked = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkNeedCarForWork = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.grpCarInsuranceInfo = New System.Windows.Forms.GroupBox
        Me.txtPolicyNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPolicyNumber = New Infragistics.Win.Misc.UltraLabel
        Me.lblCarInsuranceCompany = New Infragistics.Win.Misc.UltraLabel
        Me.txtCarInsuranceCompany = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblWheelsToWork = New Infragistics.Win.Misc.UltraLabel
        Me.grpVehicleInfo = New System.Windows.Forms.GroupBox
        Me.txtVINNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblVINNumber = New Infragistics.Win.Misc.UltraLabel
        Me.uneCarYear = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblCarYear = New Infragistics.Win.Misc.UltraLabel
        Me.txtCarModel = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCarModel = New Infragistics.Win.Misc.UltraLabel
        Me.txtCarColor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCarColor = New Infragistics.Win.Misc.UltraLabel
        Me.lblCarMake = New Infragistics.Win.Misc.UltraLabel
        Me.txtCarMake = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.tpcAppDet = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.cmdReValidate = New Infragistics.Win.Misc.UltraButton
        Me.cmdRemoveNote = New Infragistics.Win.Misc.UltraButton
        Me.cmdRemoveReferral = New Infragistics.Win.Misc.UltraButton
        Me.cboActionKey = New Infragistics.Win.UltraWinGrid.UltraDropDown
        Me.cmdRemoveAction = New Infragistics.Win.Misc.UltraButton
        Me.cmdAddAction = New Infragistics.Win.Misc.UltraButton
        Me.grdActions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cboReferralDropdown = New Infragistics.Win.UltraWinGrid.UltraDropDown
        Me.cmdAddReferral = New Infragistics.Win.Misc.UltraButton
        Me.grdReferrals = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdAddNote = New Infragistics.Win.Misc.UltraButton
        Me.grdNotes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.tpcAudit = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblAuditQuestAdded = New Infragistics.Win.Misc.UltraLabel
        Me.txtAuditAgencyQuestionComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtAuditStateQuestionComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAuditAgencyQuestionComment = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditStateQuestionComment = New Infragistics.Win.Misc.UltraLabel
        Me.cmdAuditDebug = New Infragistics.Win.Misc.UltraButton
        Me.grdAuditQuestions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblAudit = New Infragistics.Win.Misc.UltraLabel
        Me.grpAuditComplete = New System.Windows.Forms.GroupBox
        Me.chkAuditStateComplete = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkAuditAgencyComplete = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblAuditStateComplete = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditAgencyComplete = New Infragistics.Win.Misc.UltraLabel
        Me.tpcAuditStatus = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblAuditStateDate = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditStateUser = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditAgencyDate = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditAgencyUser = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditStateDateLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditAgencyDateLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditStateUserLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditAgencyUserLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAuditStatus = New Infragistics.Win.Misc.UltraLabel
        Me.tcpFamilyDevelopment = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.uBtnPrintScoreSheet = New Infragistics.Win.Misc.UltraButton
        Me.RemoveActionPlanbtn = New Infragistics.Win.Misc.UltraButton
        Me.AddActionPlanbtn = New Infragistics.Win.Misc.UltraButton
        Me.FDActionPlangrd = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.RemoveAssessmentbtn = New Infragistics.Win.Misc.UltraButton
        Me.AddAssessmentbtn = New Infragistics.Win.Misc.UltraButton
        Me.FDAssessmentgrd = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblFD = New Infragistics.Win.Misc.UltraLabel
        Me.tpcDocuments = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdDocAssociation = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.chkBoxDocAssocEntity = New System.Windows.Forms.CheckBox
        Me.chkBoxDocReqType = New System.Windows.Forms.CheckBox
        Me.chkBoxDocActive = New System.Windows.Forms.CheckBox
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.grdDocuments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.tpcFamilyDevelopment = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnRemoveActionPlan = New Infragistics.Win.Misc.UltraButton
        Me.btnAddActionPlan = New Infragistics.Win.Misc.UltraButton
        Me.grdFDActionPlans = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnRemoveAssessment = New Infragistics.Win.Misc.UltraButton
        Me.btnAddAssessment = New Infragistics.Win.Misc.UltraButton
        Me.grdFDAssessment = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.puccHousehold = New Infragistics.Win.Misc.UltraPopupControlContainer(Me.components)
        Me.utcApp = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.lblHOHNameLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblHOHName = New Infragistics.Win.Misc.UltraLabel
        Me.lblAddressLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAddress = New Infragistics.Win.Misc.UltraLabel
        Me.lblHohSsnLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblAppDateLabel = New Infragistics.Win.Misc.UltraLabel
        Me.lblHohSsn = New Infragistics.Win.Misc.UltraLabel
        Me.lblAppDate = New Infragistics.Win.Misc.UltraLabel
        Me.grdProblems = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.uebNavigation = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
        Me.cmdSave = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdEdit = New Infragistics.Win.Misc.UltraButton
        Me.cmdDelete = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.cbViewSSN = New System.Windows.Forms.CheckBox
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.utmPopUps = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.ExceptionCodeTxt = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.tpcHoh.SuspendLayout()
        CType(Me.oHOHCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEthnicityHH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInsuranceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTownship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAnnualIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nedCongDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nedZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHouseNmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuffix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcMembers.SuspendLayout()
        CType(Me.grdMemberRelationships, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberEmailAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oMembCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembAnnualIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMembEthnicity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembEducation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMembInsuranceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMembRace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMembGender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembTotalAnnualIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembSuffix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMembLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugdMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcIncomeCalculator.SuspendLayout()
        CType(Me.eIncomeCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceActualValueHidden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceTotalThisLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneTimeFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneHowOften, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucePaymentAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIncomeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTimeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMemberForIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdIncomeDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcDwelling.SuspendLayout()
        Me.grpNotifications.SuspendLayout()
        CType(Me.AppNotificationEmailTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCoolingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearBuiltNE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaterHeaterInstallationYearTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeatSourceInstallationYearTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDteApplication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFamilyType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRelationshipToHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInterviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWhereAppTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApplicationSignedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSecondaryFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHeatingFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOwnership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDwellingtype, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcUtilities.SuspendLayout()
        Me.grBoxHeatingUtility.SuspendLayout()
        CType(Me.BudgetBillingCbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualUnitUsage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAnnualUtilityCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAverageUnitRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uCboHVDenialReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uCboEVDenialReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElectricAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboElectricUtility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeatingAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHeatingUtility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcMatrix.SuspendLayout()
        CType(Me.txtTotalEAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCrisisEAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillPrev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElectricAdder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegionDifferential, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBasicBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDollarsPerPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcAppStatus.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtTotChild0to18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotChild0to5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotChild3to5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotChild0to2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotEderly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotVeterans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotNativeAmerican, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotinHousehold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.cboLocalFundingProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSummerCoolStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSummerFillStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEAPStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcEapClaims.SuspendLayout()
        CType(Me.cboVendorName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTypeOfClaim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFundingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddClaimHHMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceCurrentClaimTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceTotalClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillingLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillingFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneUnitCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceRemaining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceTotalEAPBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransmittalNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboConnectStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udeClaimDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceClaimAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcAdditionalInfo.SuspendLayout()
        CType(Me.cboMedSelectInfoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUtilityCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCIHeating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCIDwellingType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOwnerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcEnergyHousing.SuspendLayout()
        Me.grpEnergyHousing.SuspendLayout()
        CType(Me.txtUtilityCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkshopLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceDwellingMonthlyCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcIncome.SuspendLayout()
        Me.grpIncomeEmployment.SuspendLayout()
        CType(Me.cboAssistanceWhere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLengthJob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opgWorking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub

End Class
