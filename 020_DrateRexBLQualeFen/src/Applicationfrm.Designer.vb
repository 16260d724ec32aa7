Option Explicit On
Option Strict Off

Imports System.Windows.Forms
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinSchedule
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen
Imports Microsoft.VisualBasic
Imports System
Imports Infragistics.Win.UltraWinSchedule.CalendarCombo

Partial Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Friend WithEvents grdClaims As Infragistics.Win.UltraWinGrid.UltraGrid

    Friend WithEvents lblAppStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEAPApp As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSummerFillAppStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents puccHousehold As Infragistics.Win.Misc.UltraPopupControlContainer
    Friend WithEvents lblApplicationKey As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblApplicationKeyNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMembSSN As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblIncomeLevel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblIncomeLevelNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTotalAnnualIncome As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtMembTotalAnnualIncome As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents chkECWorkshop As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkMedSelectReceive As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkMedSelectReturned As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents tpcAdditionalInfo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcEducation As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcHealth As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcSubstance As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcWater As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcTrash As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcWheels As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblTownship As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTownship As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAdditionalInfo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboOwnerInfo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblCIOwnership As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboCIDwellingType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblCIDwelling As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboCIHeating As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblCIHeating As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblUtilityCo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboUtilityCo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chkFoodStamps As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblInsuranceType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpEnergyHousing As System.Windows.Forms.GroupBox
    Friend WithEvents uceDwellingMonthlyCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblDwellingMonthlyCost As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkDwellingPaymentPaidConsistently As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkReceivedAssistance As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkAttendedEnergyConservationWorkshop As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkDwellingSafeAndSecure As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkDwellingPreviouslyWeatherized As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblIfNoSelect As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkUtiltiesOn As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents grpAdultEducation As System.Windows.Forms.GroupBox
    Friend WithEvents chkTechProTraining As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblDiplomaGED As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEducationTab As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpChildEducation As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrimaryLanguage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkHavePositiveInteractionWithChildren As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblHaveChildrenDevelopmentConcerns As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblChildrenSchoolPerformance As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkReceiveDayCareBooksSchoolLunchAssistance As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblChildAttend As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHealth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpHealth As System.Windows.Forms.GroupBox
    Friend WithEvents chkCanObtainPrescriptions As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCoPaymentsPaid As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkYouPrimaryDoctor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkImmediateMedicalAttentionMet As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkUseFreeClinics As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkChildPrimaryDoctor As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCurrentImmunizations As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents grpTransportation As System.Windows.Forms.GroupBox
    Friend WithEvents txtTransportationNeedsDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTransportationNeedsDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkMostTransportationNeedsMet As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkPlatesRegisteredInYourName As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkPlatesRegistered As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCarInsurance As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkDoYouOwnCar As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkVehiclesReliable As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkDoYouDrive As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkPublicTransportationAvailable As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents grpSupportServices As System.Windows.Forms.GroupBox
    Friend WithEvents chkActiveInSocialGroups As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkRelyOnOthersToAccessServices As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCanAccessServices As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblSocialGroups As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpSubstance As System.Windows.Forms.GroupBox
    Friend WithEvents chkHadRecourseFromSubstanceAbuse As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkAnyoneUseIllegalDrugs As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkBeenInvolvedInSubstanceAbuse As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblSubstance As Infragistics.Win.Misc.UltraLabel

    Friend WithEvents grpFamilyRelations As System.Windows.Forms.GroupBox
    Friend WithEvents chkFamilyBeenExposedToDomesticViolence As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkHaveSoughtCounselingForAbuse As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkBeenExposedToDomesticViolence As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblTrash As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboDiplomaGED As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblSchoolName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtSchoolName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSocialGroups As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblIneligibleAssisted As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkAlreadyBeenAssisted As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblIneligibleOverdue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkOverdueBill As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblDateofService As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccDateofService As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents uceBenefitAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblBenefitAmount As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNameonAccount As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNameonAccount As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAccountNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAccountNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWater As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceRemaining As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents uceTotalEAPBenefit As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblRemaining As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotalEAPBenefit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTransmittalNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTransmittalNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblUnitCount As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboConnectStatus As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblConnectStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPremiseCode As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblClaimAccountNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblBillingName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblVendorName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents udeClaimDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents lblClaimDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFundingSource As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceClaimAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblClaimAmount As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTypeofClaim As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotalAnnualIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDOB As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembInsuranceType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSubsHeatInclud As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMatrixIncomeLevelNum As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMatrixIncomeLevel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEquals As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPlus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMinus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPlus1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPlus2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEquals1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTimes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSummerCoolAppStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDwellingInfo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpIncomeEmployment As System.Windows.Forms.GroupBox
    Friend WithEvents lblAssistanceWhere As System.Windows.Forms.Label
    Friend WithEvents chkSpecialSkills As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkLackChildCareTrans As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblWorking As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkSeekAssistance As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkIncomeMeetsBasicExpenses As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblIncomeSource As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWorkshopLocation As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtWorkshopLocation As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents tpcEnergyHousing As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblLengthJob As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkBenefits As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents opgWorking As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lblSkills As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkAttendSchool As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblClientInfo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkDayCare As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkHeadStart As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents tpcIncome As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtSSN As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCountyName As System.Windows.Forms.Label
    Friend WithEvents txtChildSchoolPerformance As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chkAttendRegularly As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txtChildConcerns As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chkDriversLicense As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCurrentLicense As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cboCounty As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboGender As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboRace As Infragistics.Win.UltraWinGrid.UltraCombo

    Friend WithEvents cboInsuranceType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMembGender As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMembRace As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMembInsuranceType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboDwellingtype As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboOwnership As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboHeatingFuel As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboSecondaryFuel As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboEAPStatus As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboSummerFillStatus As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboSummerCoolStatus As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents grpCarInsuranceInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblCarInsuranceCompany As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCarInsuranceCompany As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPolicyNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPolicyNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents grpVehicleInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtCarColor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCarColor As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCarMake As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCarMake As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCarModel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCarModel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCarYear As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uneCarYear As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblVINNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtVINNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblIncomeEmpl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWheelsToWork As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkTransportChildren As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkShiftWorked As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkNeedCarForWork As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents grdProblems As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpNeeds As System.Windows.Forms.GroupBox
    Friend WithEvents chkDriveMiles As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblNeedCarReasons As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkNeedCarForSchool As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkOperateStandardTrans As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txtUtilityCompany As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chkFoodPantry As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkIDA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkFSS As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblLocalFunding As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboLocalFundingProgram As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtTotalPoints As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtDollarsPerPoint As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtBasicBenefit As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtRegionDifferential As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtElectricAdder As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtSummerFillPrev As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtCrisisEAP As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTotalEAP As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtIncome As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtLengthJob As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSpecialSkills As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents uneUnitCount As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblMembAge As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAge As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcAppDet As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdNotes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdAddNote As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdReferrals As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboReferralDropdown As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents cmdAddReferral As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdActions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboActionKey As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents cmdRemoveAction As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdAddAction As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRemoveReferral As Infragistics.Win.Misc.UltraButton

    Friend WithEvents cmdRemoveNote As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblMemberIncomeCodes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdSelectMemberIncomeCodes As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdSelectHOHIncomeCodes As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblHOHIncomeCodes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkSpecialReview As System.Windows.Forms.CheckBox
    Friend WithEvents grdTrashStickers As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdRemoveTrashSticker As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdAddTrashSticker As Infragistics.Win.Misc.UltraButton
    Friend WithEvents uebNavigation As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
    Friend WithEvents txtDteApplication As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cboFamilyType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboRelationshipToHOH As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboInterviewer As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboWhereAppTaken As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtSite As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSite As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFamilyType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRelationshiptoHOH As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtApplicationSignedBy As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSignedBy As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblInterviewer As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblApplicationDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWhereAppTaken As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRemoteIntakeNum As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRemoteSite As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTotChild0to18 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotChild0to5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotChild3to5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotChild0to2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTotElderly As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTotEderly As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotVeterans As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotNativeAmerican As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTotDisabled As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTotChild0to18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotChild0to5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotChild3to5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotChild0to2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotChildren As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotVeterans As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotNativeAmerican As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotDisabled As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotinHousehold As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHouseholdItems As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTotinHousehold As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblHouseholdInfo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtMembEducation As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtEducation As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtDOB As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents txtMembDOB As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdEdit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdDelete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboMedSelectInfoFrom As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboAssistanceWhere As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboEthnicityHH As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblEthnicityHH As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboMembEthnicity As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblMembEthnicity As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkDisabled2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHOHInsurance2 As System.Windows.Forms.CheckBox
    Friend WithEvents cboPrimaryLanguage As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents _RIAAFormBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents tpcAudit As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblAudit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdAuditQuestions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpAuditComplete As System.Windows.Forms.GroupBox
    Friend WithEvents lblAuditStateComplete As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyComplete As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdAuditDebug As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkAuditAgencyComplete As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkAuditStateComplete As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents tpcAuditStatus As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblAuditStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyUserLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateUserLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyDateLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateDateLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyUser As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateUser As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateQuestionComment As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyQuestionComment As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAuditStateQuestionComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAuditAgencyQuestionComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ucePaymentAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents dteStartIncomePeriod As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblNumPayments As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboIncomeType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboTimeType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMemberForIncome As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnAddIncomeLine As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRemoveIncomeLine As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdIncomeDetails As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblIncomeCalculatorTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uneHowOften As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uneTimeFrame As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents dteEndIncomePeriod As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIncomeDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblGrandTotalIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcIncomeCalculator As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblIncomePeriod As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceTotalThisLine As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents uceActualValueHidden As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblAuditQuestAdded As Infragistics.Win.Misc.UltraLabel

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
        DropDownEditorButton1.Control = Me.oHOHCalculator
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 0, Nothing, 38195413, 3, 0)
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationMembertoAgencyRelationshipKey", 1, Nothing, 38195413, 0, 0)
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MembertoAgencyRelationshipCode", 2, Nothing, 38195413, 1, 0)
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppMemberKey", 3, Nothing, 38195413, 2, 0)
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RelationshipDesc", 4, Nothing, 38195413, 4, 0)
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsSelected", 5, Nothing, 38195413, 5, 0)
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListOrder", 6, Nothing, 38195413, 6, 0)
        Dim UltraGridGroup10 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195413)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton("MembEditorButton")
        Dim DropDownEditorButton1 As Infragistics.Win.UltraWinEditors.DropDownEditorButton = New Infragistics.Win.UltraWinEditors.DropDownEditorButton("MembCalculator")
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn502 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195383, 0, 0)
        Dim UltraGridColumn503 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195383, 1, 0)
        Dim UltraGridGroup21 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195383)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand154 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1757 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195393, 0, 0)
        Dim UltraGridColumn1758 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195393, 1, 0)
        Dim UltraGridGroup162 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195393)
        Dim Appearance20229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand155 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1759 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195393, 0, 0)
        Dim UltraGridColumn1760 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195393, 1, 0)
        Dim UltraGridGroup163 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195393)
        Dim Appearance20230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.lblCongressionalDistrict.Text = "Cong Dist"
        '
        'txtPhoneType
        '
        Me.txtPhoneType.Location = New System.Drawing.Point(286, 269)
        Me.txtPhoneType.MaxLength = 20
        Me.txtPhoneType.Name = "txtPhoneType"
        Me.txtPhoneType.Size = New System.Drawing.Size(335, 24)
        Me.txtPhoneType.TabIndex = 22
        '
        'lblPhoneType
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblPhoneType.Appearance = Appearance6
        Me.lblPhoneType.Location = New System.Drawing.Point(238, 269)
        Me.lblPhoneType.Name = "lblPhoneType"
        Me.lblPhoneType.Size = New System.Drawing.Size(40, 24)
        Me.lblPhoneType.TabIndex = 30
        Me.lblPhoneType.Text = "Type"
        '
        'mskPhone
        '
        Me.mskPhone.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.mskPhone.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[String]
        Me.mskPhone.InputMask = "(999)999-9999"
        Me.mskPhone.Location = New System.Drawing.Point(86, 269)
        Me.mskPhone.Name = "mskPhone"
        Me.mskPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mskPhone.Size = New System.Drawing.Size(112, 23)
        Me.mskPhone.TabIndex = 21
        Me.mskPhone.Text = "()-"
        '
        'lblPhone
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblPhone.Appearance = Appearance7
        Me.lblPhone.Location = New System.Drawing.Point(15, 269)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(56, 24)
        Me.lblPhone.TabIndex = 28
        Me.lblPhone.Text = "Phone"
        '
        'lblCounty
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblCounty.Appearance = Appearance8
        Me.lblCounty.Location = New System.Drawing.Point(239, 209)
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Size = New System.Drawing.Size(80, 24)
        Me.lblCounty.TabIndex = 25
        Me.lblCounty.Text = "County"
        Me.lblCounty.WrapText = False
        '
        'lblZip4
        '
        Me.lblZip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip4.Location = New System.Drawing.Point(151, 209)
        Me.lblZip4.Name = "lblZip4"
        Me.lblZip4.Size = New System.Drawing.Size(16, 24)
        Me.lblZip4.TabIndex = 14
        Me.lblZip4.Text = "-"
        '
        'nedZipCode
        '
        Me.nedZipCode.Location = New System.Drawing.Point(87, 209)
        Me.nedZipCode.MaskInput = "99999"
        Me.nedZipCode.MaxValue = 99999
        Me.nedZipCode.MinValue = 0
        Me.nedZipCode.Name = "nedZipCode"
        Me.nedZipCode.Nullable = True
        Me.nedZipCode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.nedZipCode.Size = New System.Drawing.Size(64, 24)
        Me.nedZipCode.TabIndex = 13
        '
        'lblZipCode
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZipCode.Appearance = Appearance9
        Me.lblZipCode.Location = New System.Drawing.Point(15, 209)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(64, 24)
        Me.lblZipCode.TabIndex = 22
        Me.lblZipCode.Text = "Zip Code"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(391, 179)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(32, 24)
        Me.txtState.TabIndex = 17
        '
        'lblState
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblState.Appearance = Appearance17
        Me.lblState.Location = New System.Drawing.Point(343, 179)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(40, 24)
        Me.lblState.TabIndex = 12
        Me.lblState.Text = "State"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(87, 179)
        Me.txtCity.MaxLength = 100
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(256, 24)
        Me.txtCity.TabIndex = 16
        '
        'lblCity
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblCity.Appearance = Appearance18
        Me.lblCity.Location = New System.Drawing.Point(15, 179)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(48, 24)
        Me.lblCity.TabIndex = 16
        Me.lblCity.Text = "City"
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(86, 149)
        Me.txtAddress2.MaxLength = 100
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(336, 24)
        Me.txtAddress2.TabIndex = 9
        '
        'lblAddress2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblAddress2.Appearance = Appearance19
        Me.lblAddress2.Location = New System.Drawing.Point(14, 149)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(72, 24)
        Me.lblAddress2.TabIndex = 14
        Me.lblAddress2.Text = "Address 2"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(87, 119)
        Me.txtAddress1.MaxLength = 100
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(504, 24)
        Me.txtAddress1.TabIndex = 8
        '
        'txtHouseNmbr
        '
        Me.txtHouseNmbr.Location = New System.Drawing.Point(12, 119)
        Me.txtHouseNmbr.MaxLength = 50
        Me.txtHouseNmbr.Name = "txtHouseNmbr"
        Me.txtHouseNmbr.Size = New System.Drawing.Size(64, 24)
        Me.txtHouseNmbr.TabIndex = 7
        '
        'lblAddress1
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblAddress1.Appearance = Appearance21
        Me.lblAddress1.Location = New System.Drawing.Point(15, 99)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(61, 24)
        Me.lblAddress1.TabIndex = 11
        Me.lblAddress1.Text = "House #"
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(508, 69)
        Me.txtSuffix.MaxLength = 5
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(40, 24)
        Me.txtSuffix.TabIndex = 5
        '
        'lblSuffix
        '
        Me.lblSuffix.Location = New System.Drawing.Point(508, 53)
        Me.lblSuffix.Name = "lblSuffix"
        Me.lblSuffix.Size = New System.Drawing.Size(40, 24)
        Me.lblSuffix.TabIndex = 7
        Me.lblSuffix.Text = "Suffix"
        '
        'txtMI
        '
        Me.txtMI.Location = New System.Drawing.Point(460, 69)
        Me.txtMI.MaxLength = 1
        Me.txtMI.Name = "txtMI"
        Me.txtMI.Size = New System.Drawing.Size(24, 24)
        Me.txtMI.TabIndex = 4
        '
        'lblMI
        '
        Me.lblMI.Location = New System.Drawing.Point(460, 53)
        Me.lblMI.Name = "lblMI"
        Me.lblMI.Size = New System.Drawing.Size(24, 24)
        Me.lblMI.TabIndex = 5
        Me.lblMI.Text = "MI"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(236, 69)
        Me.txtFirstName.MaxLength = 100
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtFirstName.TabIndex = 3
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(236, 53)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(88, 24)
        Me.lblFirstName.TabIndex = 3
        Me.lblFirstName.Text = "First Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(12, 69)
        Me.txtLastName.MaxLength = 100
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(200, 24)
        Me.txtLastName.TabIndex = 2
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(12, 53)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(72, 24)
        Me.lblLastName.TabIndex = 18
        Me.lblLastName.Text = "Last Name"
        '
        'lblHohInfoPage
        '
        Appearance23.TextHAlignAsString = "Center"
        Me.lblHohInfoPage.Appearance = Appearance23
        Me.lblHohInfoPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohInfoPage.Location = New System.Drawing.Point(345, 3)
        Me.lblHohInfoPage.Name = "lblHohInfoPage"
        Me.lblHohInfoPage.Size = New System.Drawing.Size(160, 24)
        Me.lblHohInfoPage.TabIndex = 0
        Me.lblHohInfoPage.Text = "HOH Information"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(572, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "SSN"
        '
        'UltraLabel9
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance13
        Me.UltraLabel9.Location = New System.Drawing.Point(87, 99)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel9.TabIndex = 136
        Me.UltraLabel9.Text = "Street"
        '
        'tpcMembers
        '
        Me.tpcMembers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcMembers.Controls.Add(Me.grdMemberRelationships)
        Me.tpcMembers.Controls.Add(Me.lblEmailNotify)
        Me.tpcMembers.Controls.Add(Me.PreviousIncomeCodesMemberLbl)
        Me.tpcMembers.Controls.Add(Me.UltraLabel28)
        Me.tpcMembers.Controls.Add(Me.txtMemberEmailAddress)
        Me.tpcMembers.Controls.Add(Me.oMembCalculator)
        Me.tpcMembers.Controls.Add(Me.ulHoH)
        Me.tpcMembers.Controls.Add(Me.cbHoH)
        Me.tpcMembers.Controls.Add(Me.chkHealthInsurance)
        Me.tpcMembers.Controls.Add(Me.lblMembHasHealthIns)
        Me.tpcMembers.Controls.Add(Me.chkMembDisabled)
        Me.tpcMembers.Controls.Add(Me.lblMembDisabled)
        Me.tpcMembers.Controls.Add(Me.chkMembVeteran)
        Me.tpcMembers.Controls.Add(Me.lblMembVeteran)
        Me.tpcMembers.Controls.Add(Me.txtMembAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.cboMembEthnicity)
        Me.tpcMembers.Controls.Add(Me.lblMembEthnicity)
        Me.tpcMembers.Controls.Add(Me.txtMembDOB)
        Me.tpcMembers.Controls.Add(Me.txtMembEducation)
        Me.tpcMembers.Controls.Add(Me.cmdSelectMemberIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMemberIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMembAge)
        Me.tpcMembers.Controls.Add(Me.cboMembInsuranceType)
        Me.tpcMembers.Controls.Add(Me.cboMembRace)
        Me.tpcMembers.Controls.Add(Me.cboMembGender)
        Me.tpcMembers.Controls.Add(Me.lblMembInsuranceType)
        Me.tpcMembers.Controls.Add(Me.txtMembTotalAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.txtMembSSN)
        Me.tpcMembers.Controls.Add(Me.lblMembSSN)
        Me.tpcMembers.Controls.Add(Me.lblMembTotalIncome)
        Me.tpcMembers.Controls.Add(Me.lblMembAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.lblMembIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMembEducation)
        Me.tpcMembers.Controls.Add(Me.lblMembDob)
        Me.tpcMembers.Controls.Add(Me.lblMembRace)
        Me.tpcMembers.Controls.Add(Me.lblMembGender)
        Me.tpcMembers.Controls.Add(Me.txtMembSuffix)
        Me.tpcMembers.Controls.Add(Me.lblMembSuffix)
        Me.tpcMembers.Controls.Add(Me.txtMembMI)
        Me.tpcMembers.Controls.Add(Me.lblMembMI)
        Me.tpcMembers.Controls.Add(Me.txtMembFirstName)
        Me.tpcMembers.Controls.Add(Me.lblMembFirstName)
        Me.tpcMembers.Controls.Add(Me.txtMembLastName)
        Me.tpcMembers.Controls.Add(Me.lblMembLastName)
        Me.tpcMembers.Controls.Add(Me.btnAddMember)
        Me.tpcMembers.Controls.Add(Me.btnRemoveMember)
        Me.tpcMembers.Controls.Add(Me.ugdMembers)
        Me.tpcMembers.Controls.Add(Me.lblMembersTabTitle)
        Me.tpcMembers.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcMembers.Name = "tpcMembers"
        Me.tpcMembers.Size = New System.Drawing.Size(855, 508)
        '
        'grdMemberRelationships
        '
        Me.grdMemberRelationships.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance20.FontData.SizeInPoints = 8.0!
        Me.grdMemberRelationships.DisplayLayout.Appearance = Appearance20
        Me.grdMemberRelationships.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand10.AddButtonCaption = "Band 0"
        UltraGridColumn109.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn109.Header.Caption = "Name"
        UltraGridColumn109.Width = 88
        UltraGridColumn142.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn142.Hidden = True
        UltraGridColumn142.Width = 118
        UltraGridColumn143.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn143.Hidden = True
        UltraGridColumn143.Width = 118
        UltraGridColumn144.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn144.Hidden = True
        UltraGridColumn144.Width = 8
        UltraGridColumn151.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn151.Header.Caption = "Relationship"
        UltraGridColumn151.Width = 88
        UltraGridColumn152.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn152.Hidden = True
        UltraGridColumn153.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn153.Hidden = True
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn109, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153})
        UltraGridBand10.GroupHeadersVisible = False
        UltraGridGroup10.Key = "NewGroup0"
        UltraGridBand10.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup10})
        UltraGridBand10.Indentation = 0
        UltraGridBand10.ScrollTipField = "FullNameReversed"
        Me.grdMemberRelationships.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance22.BackColor = System.Drawing.Color.LightGray
        Appearance22.ForeColor = System.Drawing.Color.Black
        Appearance22.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdMemberRelationships.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.grdMemberRelationships.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdMemberRelationships.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdMemberRelationships.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdMemberRelationships.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.grdMemberRelationships.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.grdMemberRelationships.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdMemberRelationships.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMemberRelationships.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdMemberRelationships.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdMemberRelationships.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdMemberRelationships.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdMemberRelationships.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMemberRelationships.Location = New System.Drawing.Point(525, 143)
        Me.grdMemberRelationships.Name = "grdMemberRelationships"
        Me.grdMemberRelationships.Size = New System.Drawing.Size(315, 170)
        Me.grdMemberRelationships.TabIndex = 152
        Me.grdMemberRelationships.Text = "Related to at Agency"
        Me.grdMemberRelationships.Visible = False
        '
        'lblEmailNotify
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblEmailNotify.Appearance = Appearance15
        Me.lblEmailNotify.AutoSize = True
        Me.lblEmailNotify.Location = New System.Drawing.Point(525, 111)
        Me.lblEmailNotify.Name = "lblEmailNotify"
        Me.lblEmailNotify.Size = New System.Drawing.Size(39, 17)
        Me.lblEmailNotify.TabIndex = 13
        Me.lblEmailNotify.Text = "Email"
        '
        'PreviousIncomeCodesMemberLbl
        '
        Appearance16.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance16.TextVAlignAsString = "Middle"
        Me.PreviousIncomeCodesMemberLbl.Appearance = Appearance16
        Me.PreviousIncomeCodesMemberLbl.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PreviousIncomeCodesMemberLbl.Location = New System.Drawing.Point(258, 197)
        Me.PreviousIncomeCodesMemberLbl.Name = "PreviousIncomeCodesMemberLbl"
        Me.PreviousIncomeCodesMemberLbl.Size = New System.Drawing.Size(251, 24)
        Me.PreviousIncomeCodesMemberLbl.TabIndex = 19
        '
        'UltraLabel28
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance14
        Me.UltraLabel28.Location = New System.Drawing.Point(12, 197)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(240, 24)
        Me.UltraLabel28.TabIndex = 151
        Me.UltraLabel28.Text = "Household Previous Income Code(s)"
        '
        'txtMemberEmailAddress
        '
        Me.txtMemberEmailAddress.Location = New System.Drawing.Point(566, 108)
        Me.txtMemberEmailAddress.MaxLength = 250
        Me.txtMemberEmailAddress.Name = "txtMemberEmailAddress"
        Me.txtMemberEmailAddress.Size = New System.Drawing.Size(274, 24)
        Me.txtMemberEmailAddress.TabIndex = 14
        Me.txtMemberEmailAddress.WordWrap = False
        '
        'oMembCalculator
        '
        Me.oMembCalculator.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.oMembCalculator.Location = New System.Drawing.Point(676, 323)
        Me.oMembCalculator.Name = "oMembCalculator"
        Me.oMembCalculator.Size = New System.Drawing.Size(171, 178)
        Me.oMembCalculator.TabIndex = 26
        Me.oMembCalculator.Text = "0."
        '
        'ulHoH
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.ulHoH.Appearance = Appearance1
        Me.ulHoH.Location = New System.Drawing.Point(12, 31)
        Me.ulHoH.Name = "ulHoH"
        Me.ulHoH.Size = New System.Drawing.Size(32, 16)
        Me.ulHoH.TabIndex = 136
        Me.ulHoH.Text = "HoH"
        '
        'cbHoH
        '
        Me.cbHoH.Location = New System.Drawing.Point(20, 55)
        Me.cbHoH.Name = "cbHoH"
        Me.cbHoH.Size = New System.Drawing.Size(16, 16)
        Me.cbHoH.TabIndex = 2
        '
        'chkHealthInsurance
        '
        Me.chkHealthInsurance.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHealthInsurance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHealthInsurance.Location = New System.Drawing.Point(156, 143)
        Me.chkHealthInsurance.Name = "chkHealthInsurance"
        Me.chkHealthInsurance.Size = New System.Drawing.Size(16, 16)
        Me.chkHealthInsurance.TabIndex = 15
        '
        'lblMembHasHealthIns
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMembHasHealthIns.Appearance = Appearance2
        Me.lblMembHasHealthIns.Location = New System.Drawing.Point(12, 137)
        Me.lblMembHasHealthIns.Name = "lblMembHasHealthIns"
        Me.lblMembHasHealthIns.Size = New System.Drawing.Size(144, 24)
        Me.lblMembHasHealthIns.TabIndex = 134
        Me.lblMembHasHealthIns.Text = "Has Health Insurance"
        '
        'chkMembDisabled
        '
        Me.chkMembDisabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMembDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMembDisabled.Location = New System.Drawing.Point(493, 112)
        Me.chkMembDisabled.Name = "chkMembDisabled"
        Me.chkMembDisabled.Size = New System.Drawing.Size(16, 16)
        Me.chkMembDisabled.TabIndex = 12
        '
        'lblMembDisabled
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMembDisabled.Appearance = Appearance3
        Me.lblMembDisabled.Location = New System.Drawing.Point(430, 108)
        Me.lblMembDisabled.Name = "lblMembDisabled"
        Me.lblMembDisabled.Size = New System.Drawing.Size(64, 24)
        Me.lblMembDisabled.TabIndex = 11
        Me.lblMembDisabled.Text = "Disabled"
        '
        'chkMembVeteran
        '
        Me.chkMembVeteran.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMembVeteran.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMembVeteran.Location = New System.Drawing.Point(364, 112)
        Me.chkMembVeteran.Name = "chkMembVeteran"
        Me.chkMembVeteran.Size = New System.Drawing.Size(16, 16)
        Me.chkMembVeteran.TabIndex = 10
        '
        'lblMembVeteran
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMembVeteran.Appearance = Appearance4
        Me.lblMembVeteran.Location = New System.Drawing.Point(308, 108)
        Me.lblMembVeteran.Name = "lblMembVeteran"
        Me.lblMembVeteran.Size = New System.Drawing.Size(56, 24)
        Me.lblMembVeteran.TabIndex = 13
        Me.lblMembVeteran.Text = "Veteran"
        '
        'txtMembAnnualIncome
        '
        Appearance82.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtMembAnnualIncome.Appearance = Appearance82
        EditorButton1.Key = "MembEditorButton"
        EditorButton1.Text = "Zero"
        Me.txtMembAnnualIncome.ButtonsLeft.Add(EditorButton1)
        DropDownEditorButton1.Key = "MembCalculator"
        DropDownEditorButton1.Control = Me.oMembCalculator
        Me.txtMembAnnualIncome.ButtonsRight.Add(DropDownEditorButton1)
        Me.txtMembAnnualIncome.Location = New System.Drawing.Point(116, 228)
        Me.txtMembAnnualIncome.Name = "txtMembAnnualIncome"
        Me.txtMembAnnualIncome.Size = New System.Drawing.Size(176, 24)
        Me.txtMembAnnualIncome.TabIndex = 20
        '
        'cboMembEthnicity
        '
        Appearance174.FontData.SizeInPoints = 10.0!
        Appearance174.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembEthnicity.Appearance = Appearance174
        Me.cboMembEthnicity.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembEthnicity.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand35.ColHeadersVisible = False
        UltraGridColumn502.Hidden = True
        UltraGridColumn502.Width = 153
        UltraGridColumn503.Width = 73
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn502, UltraGridColumn503})
        UltraGridBand35.GroupHeadersVisible = False
        UltraGridBand35.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup21})
        Me.cboMembEthnicity.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Me.cboMembEthnicity.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembEthnicity.DisplayMember = "CodeDescription"
        Me.cboMembEthnicity.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembEthnicity.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembEthnicity.Location = New System.Drawing.Point(595, 76)
        Me.cboMembEthnicity.Name = "cboMembEthnicity"
        Me.cboMembEthnicity.Size = New System.Drawing.Size(245, 25)
        Me.cboMembEthnicity.TabIndex = 7
        Me.cboMembEthnicity.ValueMember = "CodeKey"
        '
        'lblMembEthnicity
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMembEthnicity.Appearance = Appearance5
        Me.lblMembEthnicity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMembEthnicity.Location = New System.Drawing.Point(525, 78)
        Me.lblMembEthnicity.Name = "lblMembEthnicity"
        Me.lblMembEthnicity.Size = New System.Drawing.Size(64, 24)
        Me.lblMembEthnicity.TabIndex = 124
        Me.lblMembEthnicity.Text = "Ethnicity"
        '
        'txtMembDOB
        '
        Me.txtMembDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateWithDefaultMask
        Me.txtMembDOB.Location = New System.Drawing.Point(84, 107)
        Me.txtMembDOB.Name = "txtMembDOB"
        Me.txtMembDOB.Size = New System.Drawing.Size(96, 23)
        Me.txtMembDOB.TabIndex = 8
        Me.txtMembDOB.Text = "//"
        '
        'txtMembEducation
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.txtMembEducation.Appearance = Appearance10
        Me.txtMembEducation.Location = New System.Drawing.Point(180, 289)
        Me.txtMembEducation.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembEducation.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembEducation.MaxValue = 99
        Me.txtMembEducation.MinValue = 0
        Me.txtMembEducation.Name = "txtMembEducation"
        Me.txtMembEducation.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMembEducation.Size = New System.Drawing.Size(40, 24)
        Me.txtMembEducation.TabIndex = 22
        '
        'cmdSelectMemberIncomeCodes
        '
        Me.cmdSelectMemberIncomeCodes.Location = New System.Drawing.Point(421, 165)
        Me.cmdSelectMemberIncomeCodes.Name = "cmdSelectMemberIncomeCodes"
        Me.cmdSelectMemberIncomeCodes.Size = New System.Drawing.Size(88, 24)
        Me.cmdSelectMemberIncomeCodes.TabIndex = 18
        Me.cmdSelectMemberIncomeCodes.Text = "Edit Codes"
        '
        'lblMemberIncomeCodes
        '
        Appearance24.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblMemberIncomeCodes.Appearance = Appearance24
        Me.lblMemberIncomeCodes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMemberIncomeCodes.Location = New System.Drawing.Point(124, 167)
        Me.lblMemberIncomeCodes.Name = "lblMemberIncomeCodes"
        Me.lblMemberIncomeCodes.Size = New System.Drawing.Size(284, 24)
        Me.lblMemberIncomeCodes.TabIndex = 17
        '
        'lblMembAge
        '
        Appearance25.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblMembAge.Appearance = Appearance25
        Me.lblMembAge.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMembAge.Location = New System.Drawing.Point(188, 107)
        Me.lblMembAge.Name = "lblMembAge"
        Me.lblMembAge.Size = New System.Drawing.Size(32, 23)
        Me.lblMembAge.TabIndex = 9
        '
        'cboMembInsuranceType
        '
        Appearance20228.FontData.SizeInPoints = 10.0!
        Appearance20228.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembInsuranceType.Appearance = Appearance20228
        Me.cboMembInsuranceType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembInsuranceType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand154.ColHeadersVisible = False
        UltraGridColumn1757.Hidden = True
        UltraGridColumn1757.Width = 56
        UltraGridColumn1758.Width = 109
        UltraGridBand154.Columns.AddRange(New Object() {UltraGridColumn1757, UltraGridColumn1758})
        UltraGridBand154.GroupHeadersVisible = False
        UltraGridBand154.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup162})
        Me.cboMembInsuranceType.DisplayLayout.BandsSerializer.Add(UltraGridBand154)
        Me.cboMembInsuranceType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembInsuranceType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembInsuranceType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembInsuranceType.Location = New System.Drawing.Point(325, 136)
        Me.cboMembInsuranceType.Name = "cboMembInsuranceType"
        Me.cboMembInsuranceType.Size = New System.Drawing.Size(184, 25)
        Me.cboMembInsuranceType.TabIndex = 16
        Me.cboMembInsuranceType.ValueMember = "CodeKey"
        '
        'cboMembRace
        '
        Appearance20229.FontData.SizeInPoints = 10.0!
        Appearance20229.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembRace.Appearance = Appearance20229
        Me.cboMembRace.AutoSize = False
        Me.cboMembRace.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembRace.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand155.ColHeadersVisible = False
        UltraGridColumn1759.Hidden = True
        UltraGridColumn1759.Width = 12
        UltraGridColumn1760.Width = 73
        UltraGridBand155.Columns.AddRange(New Object() {UltraGridColumn1759, UltraGridColumn1760})
        UltraGridBand155.GroupHeadersVisible = False
        UltraGridBand155.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup163})
        Me.cboMembRace.DisplayLayout.BandsSerializer.Add(UltraGridBand155)
        Me.cboMembRace.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembRace.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembRace.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembRace.Location = New System.Drawing.Point(309, 77)
        Me.cboMembRace.Name = "cboMembRace"
        Me.cboMembRace.Size = New System.Drawing.Size(104, 24)
        Me.cboMembRace.TabIndex = 6
        Me.cboMembRace.ValueMember = "CodeKey"
        '
        'cboMembGender
        '
        Appearance20230.FontData.SizeInPoints = 10.0!
        Appearance20230.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembGender.Appearance = Appearance20230
        Me.cboMembGender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembGender.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        ' This method is required for the Windows Form Designer.
        ' Do not change it using the code editor.

        Dim _cboMembGender_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim _cboMembGender_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gender", 0, Nothing, 38195403, 0, 0)
        Dim _cboMembGender_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenderDescription", 1, Nothing, 38195403, 1, 0)
        Dim cboMembGender_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195403)
        Dim lblMembInsuranceType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim txtMembTotalAnnualIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembTotalIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembAnnualIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembIncomeCodes_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembEducation_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembDob_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembRace_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembGender_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAddMember_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnRemoveMember_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ugdMembers_DesignerDisplayLayout As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ugdMembers_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullNameReversed", 0, Nothing, 38195413, 0, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SSNMasked", 1, Nothing, 38195413, 1, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate", 2, Nothing, 38195413, 2, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195413)
        Dim ugdMembers_DesignerDisplayLayout_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembersTabTitle_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim uceTotalThisLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblGrandTotalIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel16_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIncomePeriod_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel13_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel11_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ucePaymentAmount_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNumPayments_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboIncomeType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboIncomeType_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195623, 0, 0)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195623, 1, 0)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195623)
        Dim cboTimeType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboTimeType_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeFrequencyKey", 0, Nothing, 38195623, 0, 0)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyDesc", 1, Nothing, 38195623, 1, 0)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195623)
        Dim cboMemberForIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppMemberKey", 0, Nothing, 38195633, 0, 0)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 1, Nothing, 38195633, 1, 0)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195633)
        Dim UltraLabel18_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel20_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel21_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel24_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel26_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAddIncomeLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnRemoveIncomeLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'cboMembGender
        '
        _cboMembGender_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_1.Width = 33
        _cboMembGender_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {_cboMembGender_DesignerDisplayLayout_Band_0_Column_0, _cboMembGender_DesignerDisplayLayout_Band_0_Column_1})
        _cboMembGender_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        _cboMembGender_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboMembGender_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboMembGender.DisplayLayout.BandsSerializer.Add(_cboMembGender_DesignerDisplayLayout_Band_0)
        Me.cboMembGender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembGender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembGender.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembGender.Location = New System.Drawing.Point(84, 77)
        Me.cboMembGender.Name = "cboMembGender"
        Me.cboMembGender.Size = New System.Drawing.Size(64, 25)
        Me.cboMembGender.TabIndex = 5
        Me.cboMembGender.ValueMember = "Gender"
        '
        'lblMembInsuranceType
        '
        lblMembInsuranceType_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembInsuranceType.Appearance = lblMembInsuranceType_DesignerAppearance
        Me.lblMembInsuranceType.Location = New System.Drawing.Point(219, 137)
        Me.lblMembInsuranceType.Name = "lblMembInsuranceType"
        Me.lblMembInsuranceType.Size = New System.Drawing.Size(100, 24)
        Me.lblMembInsuranceType.TabIndex = 28
        Me.lblMembInsuranceType.Text = "Insurance Type"
        '
        'txtMembTotalAnnualIncome
        '
        txtMembTotalAnnualIncome_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        txtMembTotalAnnualIncome_DesignerAppearance.TextHAlignAsString = "Right"
        Me.txtMembTotalAnnualIncome.Appearance = txtMembTotalAnnualIncome_DesignerAppearance
        Me.txtMembTotalAnnualIncome.Enabled = False
        Me.txtMembTotalAnnualIncome.FormatString = "$#,##0.00"
        Me.txtMembTotalAnnualIncome.Location = New System.Drawing.Point(216, 258)
        Me.txtMembTotalAnnualIncome.Name = "txtMembTotalAnnualIncome"
        Me.txtMembTotalAnnualIncome.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMembTotalAnnualIncome.Size = New System.Drawing.Size(102, 24)
        Me.txtMembTotalAnnualIncome.TabIndex = 21
        Me.txtMembTotalAnnualIncome.TabStop = False
        '
        'txtMembSSN
        '
        Me.txtMembSSN.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembSSN.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtMembSSN.InputMask = "999-99-9999"
        Me.txtMembSSN.Location = New System.Drawing.Point(641, 47)
        Me.txtMembSSN.Name = "txtMembSSN"
        Me.txtMembSSN.PromptChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMembSSN.Size = New System.Drawing.Size(92, 23)
        Me.txtMembSSN.TabIndex = 4
        '
        'lblMembSSN
        '
        Me.lblMembSSN.Location = New System.Drawing.Point(641, 31)
        Me.lblMembSSN.Name = "lblMembSSN"
        Me.lblMembSSN.Size = New System.Drawing.Size(40, 16)
        Me.lblMembSSN.TabIndex = 8
        Me.lblMembSSN.Text = "SSN"
        '
        'lblMembTotalIncome
        '
        lblMembTotalIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembTotalIncome.Appearance = lblMembTotalIncome_DesignerAppearance
        Me.lblMembTotalIncome.Location = New System.Drawing.Point(12, 258)
        Me.lblMembTotalIncome.Name = "lblMembTotalIncome"
        Me.lblMembTotalIncome.Size = New System.Drawing.Size(200, 24)
        Me.lblMembTotalIncome.TabIndex = 26
        Me.lblMembTotalIncome.Text = "Household Total Annual Income"
        '
        'lblMembAnnualIncome
        '
        lblMembAnnualIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembAnnualIncome.Appearance = lblMembAnnualIncome_DesignerAppearance
        Me.lblMembAnnualIncome.Location = New System.Drawing.Point(12, 228)
        Me.lblMembAnnualIncome.Name = "lblMembAnnualIncome"
        Me.lblMembAnnualIncome.Size = New System.Drawing.Size(96, 24)
        Me.lblMembAnnualIncome.TabIndex = 23
        Me.lblMembAnnualIncome.Text = "Annual Income"
        '
        'lblMembIncomeCodes
        '
        lblMembIncomeCodes_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembIncomeCodes.Appearance = lblMembIncomeCodes_DesignerAppearance
        Me.lblMembIncomeCodes.Location = New System.Drawing.Point(12, 167)
        Me.lblMembIncomeCodes.Name = "lblMembIncomeCodes"
        Me.lblMembIncomeCodes.Size = New System.Drawing.Size(104, 24)
        Me.lblMembIncomeCodes.TabIndex = 21
        Me.lblMembIncomeCodes.Text = "Income Code(s)"
        '
        'lblMembEducation
        '
        lblMembEducation_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembEducation.Appearance = lblMembEducation_DesignerAppearance
        Me.lblMembEducation.Location = New System.Drawing.Point(12, 289)
        Me.lblMembEducation.Name = "lblMembEducation"
        Me.lblMembEducation.Size = New System.Drawing.Size(160, 24)
        Me.lblMembEducation.TabIndex = 17
        Me.lblMembEducation.Text = "School Years Completed"
        '
        'lblMembDob
        '
        lblMembDob_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembDob.Appearance = lblMembDob_DesignerAppearance
        Me.lblMembDob.Location = New System.Drawing.Point(12, 107)
        Me.lblMembDob.Name = "lblMembDob"
        Me.lblMembDob.Size = New System.Drawing.Size(64, 24)
        Me.lblMembDob.TabIndex = 14
        Me.lblMembDob.Text = "DOB/Age"
        '
        'lblMembRace
        '
        lblMembRace_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembRace.Appearance = lblMembRace_DesignerAppearance
        Me.lblMembRace.Location = New System.Drawing.Point(269, 77)
        Me.lblMembRace.Name = "lblMembRace"
        Me.lblMembRace.Size = New System.Drawing.Size(40, 24)
        Me.lblMembRace.TabIndex = 12
        Me.lblMembRace.Text = "Race"
        '
        'lblMembGender
        '
        lblMembGender_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembGender.Appearance = lblMembGender_DesignerAppearance
        Me.lblMembGender.Location = New System.Drawing.Point(12, 77)
        Me.lblMembGender.Name = "lblMembGender"
        Me.lblMembGender.Size = New System.Drawing.Size(56, 24)
        Me.lblMembGender.TabIndex = 10
        Me.lblMembGender.Text = "Gender"
        '
        'txtMembSuffix
        '
        Me.txtMembSuffix.Location = New System.Drawing.Point(561, 47)
        Me.txtMembSuffix.MaxLength = 5
        Me.txtMembSuffix.Name = "txtMembSuffix"
        Me.txtMembSuffix.Size = New System.Drawing.Size(40, 24)
        Me.txtMembSuffix.TabIndex = 3
        '
        'lblMembSuffix
        '
        Me.lblMembSuffix.Location = New System.Drawing.Point(561, 31)
        Me.lblMembSuffix.Name = "lblMembSuffix"
        Me.lblMembSuffix.Size = New System.Drawing.Size(40, 16)
        Me.lblMembSuffix.TabIndex = 6
        Me.lblMembSuffix.Text = "Suffix"
        '
        'txtMembMI
        '
        Me.txtMembMI.Location = New System.Drawing.Point(525, 47)
        Me.txtMembMI.MaxLength = 1
        Me.txtMembMI.Name = "txtMembMI"
        Me.txtMembMI.Size = New System.Drawing.Size(24, 24)
        Me.txtMembMI.TabIndex = 2
        '
        'lblMembMI
        '
        Me.lblMembMI.Location = New System.Drawing.Point(525, 31)
        Me.lblMembMI.Name = "lblMembMI"
        Me.lblMembMI.Size = New System.Drawing.Size(24, 16)
        Me.lblMembMI.TabIndex = 4
        Me.lblMembMI.Text = "MI"
        '
        'txtMembFirstName
        '
        Me.txtMembFirstName.Location = New System.Drawing.Point(309, 47)
        Me.txtMembFirstName.MaxLength = 100
        Me.txtMembFirstName.Name = "txtMembFirstName"
        Me.txtMembFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtMembFirstName.TabIndex = 1
        '
        'lblMembFirstName
        '
        Me.lblMembFirstName.Location = New System.Drawing.Point(309, 31)
        Me.lblMembFirstName.Name = "lblMembFirstName"
        Me.lblMembFirstName.Size = New System.Drawing.Size(88, 16)
        Me.lblMembFirstName.TabIndex = 2
        Me.lblMembFirstName.Text = "First Name"
        '
        'txtMembLastName
        '
        Me.txtMembLastName.Location = New System.Drawing.Point(52, 47)
        Me.txtMembLastName.MaxLength = 100
        Me.txtMembLastName.Name = "txtMembLastName"
        Me.txtMembLastName.Size = New System.Drawing.Size(200, 24)
        Me.txtMembLastName.TabIndex = 0
        '
        'lblMembLastName
        '
        Me.lblMembLastName.Location = New System.Drawing.Point(52, 31)
        Me.lblMembLastName.Name = "lblMembLastName"
        Me.lblMembLastName.Size = New System.Drawing.Size(88, 16)
        Me.lblMembLastName.TabIndex = 0
        Me.lblMembLastName.Text = "Last Name"
        '
        'btnAddMember
        '
        btnAddMember_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnAddMember.Appearance = btnAddMember_DesignerAppearance
        Me.btnAddMember.Location = New System.Drawing.Point(12, 319)
        Me.btnAddMember.Name = "btnAddMember"
        Me.btnAddMember.Size = New System.Drawing.Size(128, 24)
        Me.btnAddMember.TabIndex = 23
        Me.btnAddMember.Text = "Add &Member"
        '
        'btnRemoveMember
        '
        btnRemoveMember_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnRemoveMember.Appearance = btnRemoveMember_DesignerAppearance
        Me.btnRemoveMember.Location = New System.Drawing.Point(146, 319)
        Me.btnRemoveMember.Name = "btnRemoveMember"
        Me.btnRemoveMember.Size = New System.Drawing.Size(128, 24)
        Me.btnRemoveMember.TabIndex = 24
        Me.btnRemoveMember.Text = "Remove Member"
        '
        'ugdMembers
        '
        Me.ugdMembers.Cursor = System.Windows.Forms.Cursors.Hand
        ugdMembers_DesignerDisplayLayout.FontData.SizeInPoints = 8.0!
        Me.ugdMembers.DisplayLayout.Appearance = ugdMembers_DesignerDisplayLayout
        Me.ugdMembers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ugdMembers_DesignerDisplayLayout_Band_0.AddButtonCaption = "Band 0"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_0.Header.Caption = "Name"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_0.Width = 302
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Format = "###-##-####"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Header.Caption = "SSN"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Width = 194
        ugdMembers_DesignerDisplayLayout_Band_0_Column_3.Header.Caption = "DOB"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_3.Width = 148
        ugdMembers_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {ugdMembers_DesignerDisplayLayout_Band_0_Column_0, ugdMembers_DesignerDisplayLayout_Band_0_Column_1, ugdMembers_DesignerDisplayLayout_Band_0_Column_3})
        ugdMembers_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        ugdMembers_DesignerDisplayLayout_Band_0_Group_0.Key = "NewGroup0"
        ugdMembers_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {ugdMembers_DesignerDisplayLayout_Band_0_Group_0})
        ugdMembers_DesignerDisplayLayout_Band_0.Indentation = 0
        ugdMembers_DesignerDisplayLayout_Band_0.ScrollTipField = "FullNameReversed"
        Me.ugdMembers.DisplayLayout.BandsSerializer.Add(ugdMembers_DesignerDisplayLayout_Band_0)
        ugdMembers_DesignerDisplayLayout_Appearance.BackColor = System.Drawing.Color.LightGray
        ugdMembers_DesignerDisplayLayout_Appearance.ForeColor = System.Drawing.Color.Black
        ugdMembers_DesignerDisplayLayout_Appearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.ugdMembers.DisplayLayout.Override.ActiveRowAppearance = ugdMembers_DesignerDisplayLayout_Appearance
        Me.ugdMembers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugdMembers.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ugdMembers.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ugdMembers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugdMembers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugdMembers.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.ugdMembers.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugdMembers.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugdMembers.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ugdMembers.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugdMembers.Location = New System.Drawing.Point(8, 351)
        Me.ugdMembers.Name = "ugdMembers"
        Me.ugdMembers.Size = New System.Drawing.Size(665, 150)
        Me.ugdMembers.TabIndex = 25
        Me.ugdMembers.Text = "Application Members"
        '
        'lblMembersTabTitle
        '
        lblMembersTabTitle_DesignerAppearance.TextHAlignAsString = "Center"
        Me.lblMembersTabTitle.Appearance = lblMembersTabTitle_DesignerAppearance
        Me.lblMembersTabTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMembersTabTitle.Location = New System.Drawing.Point(341, 3)
        Me.lblMembersTabTitle.Name = "lblMembersTabTitle"
        Me.lblMembersTabTitle.Size = New System.Drawing.Size(168, 24)
        Me.lblMembersTabTitle.TabIndex = 26
        Me.lblMembersTabTitle.Text = "Application Members"
        '
        'tpcIncomeCalculator
        '
        Me.tpcIncomeCalculator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcIncomeCalculator.Controls.Add(Me.eIncomeCalculator)
        Me.tpcIncomeCalculator.Controls.Add(Me.uceActualValueHidden)
        Me.tpcIncomeCalculator.Controls.Add(Me.uceTotalThisLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblGrandTotalIncome)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel16)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel13)
        Me.tpcIncomeCalculator.Controls.Add(Me.txtIncomeDescription)
        Me.tpcIncomeCalculator.Controls.Add(Me.dteEndIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel11)
        Me.tpcIncomeCalculator.Controls.Add(Me.uneTimeFrame)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel10)
        Me.tpcIncomeCalculator.Controls.Add(Me.uneHowOften)
        Me.tpcIncomeCalculator.Controls.Add(Me.ucePaymentAmount)
        Me.tpcIncomeCalculator.Controls.Add(Me.dteStartIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblNumPayments)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboIncomeType)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboTimeType)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboMemberForIncome)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel18)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel20)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel21)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel24)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel26)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel29)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel30)
        Me.tpcIncomeCalculator.Controls.Add(Me.btnAddIncomeLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.btnRemoveIncomeLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.grdIncomeDetails)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblIncomeCalculatorTitle)
        Me.tpcIncomeCalculator.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcIncomeCalculator.Name = "tpcIncomeCalculator"
        Me.tpcIncomeCalculator.Size = New System.Drawing.Size(855, 508)
        '
        'eIncomeCalculator
        '
        Me.eIncomeCalculator.BorderStyle = Infragistics.Win.UIElementBorderStyle.Underline
        Me.eIncomeCalculator.Location = New System.Drawing.Point(675, 32)
        Me.eIncomeCalculator.Name = "eIncomeCalculator"
        Me.eIncomeCalculator.Size = New System.Drawing.Size(171, 178)
        Me.eIncomeCalculator.TabIndex = 15
        Me.eIncomeCalculator.Text = "0."
        '
        'uceActualValueHidden
        '
        Me.uceActualValueHidden.Location = New System.Drawing.Point(592, 149)
        Me.uceActualValueHidden.Name = "uceActualValueHidden"
        Me.uceActualValueHidden.ReadOnly = True
        Me.uceActualValueHidden.Size = New System.Drawing.Size(48, 24)
        Me.uceActualValueHidden.TabIndex = 10
        Me.uceActualValueHidden.Visible = False
        '
        'uceTotalThisLine
        '
        uceTotalThisLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalThisLine.Appearance = uceTotalThisLine_DesignerAppearance
        Me.uceTotalThisLine.FormatString = "$#####0.00"
        Me.uceTotalThisLine.Location = New System.Drawing.Point(496, 149)
        Me.uceTotalThisLine.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.uceTotalThisLine.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uceTotalThisLine.Name = "uceTotalThisLine"
        Me.uceTotalThisLine.Size = New System.Drawing.Size(88, 24)
        Me.uceTotalThisLine.TabIndex = 9
        '
        'lblGrandTotalIncome
        '
        lblGrandTotalIncome_DesignerAppearance.BorderColor = System.Drawing.SystemColors.GrayText
        lblGrandTotalIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblGrandTotalIncome.Appearance = lblGrandTotalIncome_DesignerAppearance
        Me.lblGrandTotalIncome.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblGrandTotalIncome.Location = New System.Drawing.Point(723, 469)
        Me.lblGrandTotalIncome.Name = "lblGrandTotalIncome"
        Me.lblGrandTotalIncome.Size = New System.Drawing.Size(112, 23)
        Me.lblGrandTotalIncome.TabIndex = 16
        '
        'UltraLabel16
        '
        UltraLabel16_DesignerAppearance.TextHAlignAsString = "Right"
        UltraLabel16_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = UltraLabel16_DesignerAppearance
        Me.UltraLabel16.Location = New System.Drawing.Point(579, 469)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel16.TabIndex = 24
        Me.UltraLabel16.Text = "Grand Total Income"
        '
        'lblIncomePeriod
        '
        lblIncomePeriod_DesignerAppearance.FontData.BoldAsString = "True"
        lblIncomePeriod_DesignerAppearance.TextHAlignAsString = "Center"
        lblIncomePeriod_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblIncomePeriod.Appearance = lblIncomePeriod_DesignerAppearance
        Me.lblIncomePeriod.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblIncomePeriod.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIncomePeriod.Location = New System.Drawing.Point(374, 32)
        Me.lblIncomePeriod.Name = "lblIncomePeriod"
        Me.lblIncomePeriod.Size = New System.Drawing.Size(296, 37)
        Me.lblIncomePeriod.TabIndex = 27
        Me.lblIncomePeriod.Text = "Income Period 08/22/2009 to 08/21/2010"
        '
        'UltraLabel13
        '
        UltraLabel13_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = UltraLabel13_DesignerAppearance
        Me.UltraLabel13.Location = New System.Drawing.Point(360, 149)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel13.TabIndex = 17
        Me.UltraLabel13.Text = "Income, this Item"
        '
        'txtIncomeDescription
        '
        Me.txtIncomeDescription.Location = New System.Drawing.Point(102, 190)
        Me.txtIncomeDescription.MaxLength = 100
        Me.txtIncomeDescription.Name = "txtIncomeDescription"
        Me.txtIncomeDescription.Size = New System.Drawing.Size(298, 24)
        Me.txtIncomeDescription.TabIndex = 11
        '
        'dteEndIncomePeriod
        '
        Me.dteEndIncomePeriod.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteEndIncomePeriod.Location = New System.Drawing.Point(254, 111)
        Me.dteEndIncomePeriod.Name = "dteEndIncomePeriod"
        Me.dteEndIncomePeriod.Size = New System.Drawing.Size(96, 23)
        Me.dteEndIncomePeriod.TabIndex = 6
        Me.dteEndIncomePeriod.Text = "//"
        '
        'UltraLabel11
        '
        UltraLabel11_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = UltraLabel11_DesignerAppearance
        Me.UltraLabel11.Location = New System.Drawing.Point(206, 113)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(40, 18)
        Me.UltraLabel11.TabIndex = 11
        Me.UltraLabel11.Text = "thru"
        '
        'uneTimeFrame
        '
        Me.uneTimeFrame.FormatString = "##0.00"
        Me.uneTimeFrame.Location = New System.Drawing.Point(414, 76)
        Me.uneTimeFrame.MaxValue = 366
        Me.uneTimeFrame.MinValue = 1
        Me.uneTimeFrame.Name = "uneTimeFrame"
        Me.uneTimeFrame.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.uneTimeFrame.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneTimeFrame.Size = New System.Drawing.Size(56, 24)
        Me.uneTimeFrame.TabIndex = 3
        Me.uneTimeFrame.Value = 1.0R
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(334, 80)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(80, 18)
        Me.UltraLabel10.TabIndex = 6
        Me.UltraLabel10.Text = "times every"
        '
        'uneHowOften
        '
        Me.uneHowOften.FormatString = "##0.00"
        Me.uneHowOften.Location = New System.Drawing.Point(254, 76)
        Me.uneHowOften.MaxValue = 366
        Me.uneHowOften.MinValue = 1
        Me.uneHowOften.Name = "uneHowOften"
        Me.uneHowOften.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.uneHowOften.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneHowOften.Size = New System.Drawing.Size(56, 24)
        Me.uneHowOften.TabIndex = 2
        Me.uneHowOften.Value = 1.0R
        '
        'ucePaymentAmount
        '
        ucePaymentAmount_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.ucePaymentAmount.Appearance = ucePaymentAmount_DesignerAppearance
        Me.ucePaymentAmount.FormatString = "$#####0.00"
        Me.ucePaymentAmount.Location = New System.Drawing.Point(102, 76)
        Me.ucePaymentAmount.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.ucePaymentAmount.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ucePaymentAmount.Name = "ucePaymentAmount"
        Me.ucePaymentAmount.Size = New System.Drawing.Size(96, 24)
        Me.ucePaymentAmount.TabIndex = 1
        '
        'dteStartIncomePeriod
        '
        Me.dteStartIncomePeriod.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteStartIncomePeriod.Location = New System.Drawing.Point(102, 111)
        Me.dteStartIncomePeriod.Name = "dteStartIncomePeriod"
        Me.dteStartIncomePeriod.Size = New System.Drawing.Size(96, 23)
        Me.dteStartIncomePeriod.TabIndex = 5
        Me.dteStartIncomePeriod.Text = "//"
        '
        'lblNumPayments
        '
        lblNumPayments_DesignerAppearance.BorderColor = System.Drawing.SystemColors.GrayText
        lblNumPayments_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblNumPayments.Appearance = lblNumPayments_DesignerAppearance
        Me.lblNumPayments.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblNumPayments.Location = New System.Drawing.Point(494, 111)
        Me.lblNumPayments.Name = "lblNumPayments"
        Me.lblNumPayments.Size = New System.Drawing.Size(88, 23)
        Me.lblNumPayments.TabIndex = 7
        '
        'cboIncomeType
        '
        cboIncomeType_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboIncomeType_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboIncomeType.Appearance = cboIncomeType_DesignerAppearance
        Me.cboIncomeType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboIncomeType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboIncomeType_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_1.Width = 209
        cboIncomeType_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboIncomeType_DesignerDisplayLayout_Band_0_Column_0, cboIncomeType_DesignerDisplayLayout_Band_0_Column_1})
        cboIncomeType_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboIncomeType_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboIncomeType_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboIncomeType.DisplayLayout.BandsSerializer.Add(cboIncomeType_DesignerDisplayLayout_Band_0)
        Me.cboIncomeType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboIncomeType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboIncomeType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboIncomeType.Location = New System.Drawing.Point(104, 149)
        Me.cboIncomeType.Name = "cboIncomeType"
        Me.cboIncomeType.Size = New System.Drawing.Size(240, 25)
        Me.cboIncomeType.TabIndex = 8
        Me.cboIncomeType.ValueMember = "CodeKey"
        '
        'cboTimeType
        '
        cboTimeType_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboTimeType_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboTimeType.Appearance = cboTimeType_DesignerAppearance
        Me.cboTimeType.AutoSize = False
        Me.cboTimeType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboTimeType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboTimeType_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboTimeType_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboTimeType_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboTimeType_DesignerDisplayLayout_Band_0_Column_1.Width = 105
        cboTimeType_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboTimeType_DesignerDisplayLayout_Band_0_Column_0, cboTimeType_DesignerDisplayLayout_Band_0_Column_1})
        cboTimeType_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboTimeType_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboTimeType_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboTimeType.DisplayLayout.BandsSerializer.Add(cboTimeType_DesignerDisplayLayout_Band_0)
        Me.cboTimeType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboTimeType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboTimeType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboTimeType.Location = New System.Drawing.Point(470, 76)
        Me.cboTimeType.Name = "cboTimeType"
        Me.cboTimeType.Size = New System.Drawing.Size(136, 24)
        Me.cboTimeType.TabIndex = 4
        Me.cboTimeType.ValueMember = "IncomeFrequencyKey"
        '
        'cboMemberForIncome
        '
        cboMemberForIncome_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboMemberForIncome_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMemberForIncome.Appearance = cboMemberForIncome_DesignerAppearance
        Me.cboMemberForIncome.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMemberForIncome.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboMemberForIncome_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1.Width = 235
        cboMemberForIncome_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0, cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1})
        cboMemberForIncome_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboMemberForIncome_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboMemberForIncome_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboMemberForIncome.DisplayLayout.BandsSerializer.Add(cboMemberForIncome_DesignerDisplayLayout_Band_0)
        Me.cboMemberForIncome.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMemberForIncome.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMemberForIncome.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMemberForIncome.Location = New System.Drawing.Point(102, 40)
        Me.cboMemberForIncome.Name = "cboMemberForIncome"
        Me.cboMemberForIncome.Size = New System.Drawing.Size(266, 25)
        Me.cboMemberForIncome.TabIndex = 0
        Me.cboMemberForIncome.ValueMember = "AppMemberKey"
        '
        'UltraLabel18
        '
        UltraLabel18_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = UltraLabel18_DesignerAppearance
        Me.UltraLabel18.Location = New System.Drawing.Point(8, 151)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(88, 18)
        Me.UltraLabel18.TabIndex = 15
        Me.UltraLabel18.Text = "Income Type"
        '
        'UltraLabel20
        '
        UltraLabel20_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = UltraLabel20_DesignerAppearance
        Me.UltraLabel20.Location = New System.Drawing.Point(8, 192)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(80, 18)
        Me.UltraLabel20.TabIndex = 19
        Me.UltraLabel20.Text = "Description"
        '
        'UltraLabel21
        '
        UltraLabel21_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = UltraLabel21_DesignerAppearance
        Me.UltraLabel21.Location = New System.Drawing.Point(358, 111)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(136, 18)
        Me.UltraLabel21.TabIndex = 13
        Me.UltraLabel21.Text = "Number of Payments"
        '
        'UltraLabel24
        '
        UltraLabel24_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = UltraLabel24_DesignerAppearance
        Me.UltraLabel24.Location = New System.Drawing.Point(8, 115)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel24.TabIndex = 9
        Me.UltraLabel24.Text = "Starting"
        '
        'UltraLabel26
        '
        UltraLabel26_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = UltraLabel26_DesignerAppearance
        Me.UltraLabel26.Location = New System.Drawing.Point(8, 42)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = "Member"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(206, 80)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(40, 18)
        Me.UltraLabel29.TabIndex = 4
        Me.UltraLabel29.Text = "Paid"
        '
        'UltraLabel30
        '
        Me.UltraLabel30.Location = New System.Drawing.Point(6, 82)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(78, 18)
        Me.UltraLabel30.TabIndex = 2
        Me.UltraLabel30.Text = "Payment of"
        '
        'btnAddIncomeLine
        '
        btnAddIncomeLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnAddIncomeLine.Appearance = btnAddIncomeLine_DesignerAppearance
        Me.btnAddIncomeLine.Location = New System.Drawing.Point(416, 190)
        Me.btnAddIncomeLine.Name = "btnAddIncomeLine"
        Me.btnAddIncomeLine.Size = New System.Drawing.Size(80, 24)
        Me.btnAddIncomeLine.TabIndex = 12
        Me.btnAddIncomeLine.Text = "Add to list"
        '
        'btnRemoveIncomeLine
        '
        btnRemoveIncomeLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnRemoveIncomeLine.Appearance = btnRemoveIncomeLine_DesignerAppearance
        Me.btnRemoveIncomeLine.Location = New System.Drawing.Point(504, 190)
        Me.btnRemoveIncomeLine.Name = "btnRemoveIncomeLine"
        Me.btnRemoveIncomeLine.Size = New System.Drawing.Size(72, 24)
        Me.btnRemoveIncomeLine.TabIndex = 13
        Me.btnRemoveIncomeLine.Text = "Remove"
    End Sub

#End Region

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 0, Nothing, 38195633, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeTypeAbbrev", 1, Nothing, 38195633, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeDesc", 2, Nothing, 38195633, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeAmount", 3, Nothing, 38195633, 3, 0)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PayCount", 4, Nothing, 38195633, 4, 0)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyCount", 5, Nothing, 38195633, 5, 0)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyDesc", 6, Nothing, 38195633, 6, 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StartDate", 7, Nothing, 38195633, 7, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EndDate", 8, Nothing, 38195633, 8, 0)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PayPeriodCount", 9, Nothing, 38195633, 9, 0)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeLineTotal", 10, Nothing, 38195633, 10, 0)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("IncomeGroup", 38195633)
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand31 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup31 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand32 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195423, 0, 0)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195423, 1, 0)
        Dim UltraGridGroup32 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195423)
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand33 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup33 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand34 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Initials", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridGroup34 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppliedAt", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppliedAtDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup35 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'grdIncomeDetails
        '
        Me.grdIncomeDetails.Cursor = Cursors.Hand
        Appearance18.FontData.SizeInPoints = 8.0!
        Me.grdIncomeDetails.DisplayLayout.Appearance = Appearance18
        UltraGridBand1.AddButtonCaption = "Band 0"
        UltraGridColumn1.Header.Caption = "Member"
        UltraGridColumn1.Width = 84
        UltraGridColumn2.Header.Caption = ""
        UltraGridColumn2.Width = 18
        UltraGridColumn3.Header.Caption = "Description"
        UltraGridColumn3.Width = 116
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance19
        UltraGridColumn4.Format = "###,##0.00"
        UltraGridColumn4.Header.Caption = "Amount"
        UltraGridColumn4.Width = 64
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance20
        UltraGridColumn5.Format = "##0.00"
        UltraGridColumn5.Header.Caption = "How Often"
        UltraGridColumn5.Width = 68
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance21
        UltraGridColumn6.Format = "##0.00"
        UltraGridColumn6.Header.Caption = "Every"
        UltraGridColumn6.Width = 44
        UltraGridColumn7.Header.Caption = ""
        UltraGridColumn7.Width = 48
        UltraGridColumn8.Header.Caption = "Start"
        UltraGridColumn8.Width = 66
        UltraGridColumn9.Header.Caption = "End"
        UltraGridColumn9.Width = 66
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance22
        UltraGridColumn10.Format = "##0.00"
        UltraGridColumn10.Header.Caption = "# Paid"
        UltraGridColumn10.Width = 44
        Appearance23.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance23
        UltraGridColumn11.Format = "###,##0.00"
        UltraGridColumn11.Header.Caption = "Total Paid"
        UltraGridColumn11.Width = 68
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridGroup1.Key = "IncomeGroup"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.ScrollTipField = "FullName"
        Me.grdIncomeDetails.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance82.BackColor = System.Drawing.Color.LightGray
        Appearance82.ForeColor = System.Drawing.Color.Black
        Appearance82.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdIncomeDetails.DisplayLayout.Override.ActiveRowAppearance = Appearance82
        Me.grdIncomeDetails.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdIncomeDetails.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdIncomeDetails.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdIncomeDetails.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdIncomeDetails.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdIncomeDetails.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdIncomeDetails.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdIncomeDetails.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdIncomeDetails.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdIncomeDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdIncomeDetails.Location = New System.Drawing.Point(8, 233)
        Me.grdIncomeDetails.Name = "grdIncomeDetails"
        Me.grdIncomeDetails.Size = New System.Drawing.Size(836, 230)
        Me.grdIncomeDetails.TabIndex = 14
        Me.grdIncomeDetails.Text = "Income Details"
        '
        'lblIncomeCalculatorTitle
        '
        Appearance156.TextHAlignAsString = "Center"
        Me.lblIncomeCalculatorTitle.Appearance = Appearance156
        Me.lblIncomeCalculatorTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncomeCalculatorTitle.Location = New System.Drawing.Point(341, 0)
        Me.lblIncomeCalculatorTitle.Name = "lblIncomeCalculatorTitle"
        Me.lblIncomeCalculatorTitle.Size = New System.Drawing.Size(168, 24)
        Me.lblIncomeCalculatorTitle.TabIndex = 26
        Me.lblIncomeCalculatorTitle.Text = "Income Calculator"
        '
        'tpcDwelling
        '
        Me.tpcDwelling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcDwelling.Controls.Add(Me.grpNotifications)
        Me.tpcDwelling.Controls.Add(Me.HeatSourceOperableChk)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel35)
        Me.tpcDwelling.Controls.Add(Me.cboCoolingSource)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel23)
        Me.tpcDwelling.Controls.Add(Me.YearBuiltNE)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel22)
        Me.tpcDwelling.Controls.Add(Me.WaterHeaterInstallationYearTxt)
        Me.tpcDwelling.Controls.Add(Me.HeatSourceInstallationYearTxt)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel19)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel17)
        Me.tpcDwelling.Controls.Add(Me.chkHoosierRX)
        Me.tpcDwelling.Controls.Add(Me.lblHoosierRX)
        Me.tpcDwelling.Controls.Add(Me.chkLifeline)
        Me.tpcDwelling.Controls.Add(Me.lblLifelineLinkup)
        Me.tpcDwelling.Controls.Add(Me.chkDoNotMail)
        Me.tpcDwelling.Controls.Add(Me.lblDoNotMail)
        Me.tpcDwelling.Controls.Add(Me.chkElectricIncluded)
        Me.tpcDwelling.Controls.Add(Me.lblElectIncluded)
        Me.tpcDwelling.Controls.Add(Me.chkHeatIncluded)
        Me.tpcDwelling.Controls.Add(Me.lblHeatIncluded)
        Me.tpcDwelling.Controls.Add(Me.chkSubsidized)
        Me.tpcDwelling.Controls.Add(Me.lblSubsidized)
        Me.tpcDwelling.Controls.Add(Me.txtDteApplication)
        Me.tpcDwelling.Controls.Add(Me.cboFamilyType)
        Me.tpcDwelling.Controls.Add(Me.cboRelationshipToHOH)
        Me.tpcDwelling.Controls.Add(Me.cboInterviewer)
        Me.tpcDwelling.Controls.Add(Me.cboWhereAppTaken)
        Me.tpcDwelling.Controls.Add(Me.txtSite)
        Me.tpcDwelling.Controls.Add(Me.lblSite)
        Me.tpcDwelling.Controls.Add(Me.lblFamilyType)
        Me.tpcDwelling.Controls.Add(Me.lblRelationshiptoHOH)
        Me.tpcDwelling.Controls.Add(Me.txtApplicationSignedBy)
        Me.tpcDwelling.Controls.Add(Me.lblSignedBy)
        Me.tpcDwelling.Controls.Add(Me.lblInterviewer)
        Me.tpcDwelling.Controls.Add(Me.lblApplicationDate)
        Me.tpcDwelling.Controls.Add(Me.lblWhereAppTaken)
        Me.tpcDwelling.Controls.Add(Me.cboSecondaryFuel)
        Me.tpcDwelling.Controls.Add(Me.cboHeatingFuel)
        Me.tpcDwelling.Controls.Add(Me.cboOwnership)
        Me.tpcDwelling.Controls.Add(Me.cboDwellingtype)
        Me.tpcDwelling.Controls.Add(Me.lblIncomeLevelNumber)
        Me.tpcDwelling.Controls.Add(Me.lblIncomeLevel)
        Me.tpcDwelling.Controls.Add(Me.lblSecondaryFuel)
        Me.tpcDwelling.Controls.Add(Me.lblHeatingFuel)
        Me.tpcDwelling.Controls.Add(Me.lblOwnership)
        Me.tpcDwelling.Controls.Add(Me.lblDwellingType)
        Me.tpcDwelling.Controls.Add(Me.lblDwellingInfo)
        Me.tpcDwelling.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcDwelling.Name = "tpcDwelling"
        Me.tpcDwelling.Size = New System.Drawing.Size(855, 508)
        '
        'grpNotifications
        '
        Me.grpNotifications.Controls.Add(Me.chkEmailNotify)
        Me.grpNotifications.Controls.Add(Me.UltraLabel40)
        Me.grpNotifications.Controls.Add(Me.AppNotificationEmailTxt)
        Me.grpNotifications.Controls.Add(Me.lblNotificationQuestion)
        Me.grpNotifications.Controls.Add(Me.cboMobileCarrier)
        Me.grpNotifications.Controls.Add(Me.UltraLabel12)
        Me.grpNotifications.Controls.Add(Me.mskMobileNumber)
        Me.grpNotifications.Controls.Add(Me.lblMobileNotify)
        Me.grpNotifications.Controls.Add(Me.lblMobileCarrier)
        Me.grpNotifications.Controls.Add(Me.chkMobileNotification)
        Me.grpNotifications.Controls.Add(Me.lblMobileNumber)
        Me.grpNotifications.Location = New System.Drawing.Point(522, 239)
        Me.grpNotifications.Name = "grpNotifications"
        Me.grpNotifications.Size = New System.Drawing.Size(322, 181)
        Me.grpNotifications.TabIndex = 183
        Me.grpNotifications.TabStop = False
        '
        'chkEmailNotify
        '
        Me.chkEmailNotify.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEmailNotify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEmailNotify.Location = New System.Drawing.Point(76, 59)
        Me.chkEmailNotify.Name = "chkEmailNotify"
        Me.chkEmailNotify.Size = New System.Drawing.Size(16, 16)
        Me.chkEmailNotify.TabIndex = 186
        '
        'UltraLabel40
        '
        Appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance189
        Me.UltraLabel40.Location = New System.Drawing.Point(12, 55)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(64, 24)
        Me.UltraLabel40.TabIndex = 185
        Me.UltraLabel40.Text = "Email"
        '
        'AppNotificationEmailTxt
        '
        Me.AppNotificationEmailTxt.Location = New System.Drawing.Point(110, 55)
        Me.AppNotificationEmailTxt.MaxLength = 250
        Me.AppNotificationEmailTxt.Name = "AppNotificationEmailTxt"
        Me.AppNotificationEmailTxt.Size = New System.Drawing.Size(200, 24)
        Me.AppNotificationEmailTxt.TabIndex = 184
        Me.AppNotificationEmailTxt.WordWrap = False
        '
        'lblNotificationQuestion
        '
        Me.lblNotificationQuestion.Location = New System.Drawing.Point(12, 12)
        Me.lblNotificationQuestion.Name = "lblNotificationQuestion"
        Me.lblNotificationQuestion.Size = New System.Drawing.Size(296, 37)
        Me.lblNotificationQuestion.TabIndex = 150
        Me.lblNotificationQuestion.Text = "Do you wish to recieve notifications of benefit payments and other information?"
        '
        'cboMobileCarrier
        '
        Me.cboMobileCarrier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMobileCarrier.FormattingEnabled = True
        Me.cboMobileCarrier.Location = New System.Drawing.Point(110, 143)
        Me.cboMobileCarrier.Name = "cboMobileCarrier"
        Me.cboMobileCarrier.Size = New System.Drawing.Size(198, 24)
        Me.cboMobileCarrier.TabIndex = 182
        '
        'UltraLabel12
        '
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance190
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(116, 84)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(194, 24)
        Me.UltraLabel12.TabIndex = 177
        Me.UltraLabel12.Text = "Standard Text Rates Apply"
        '
        'mskMobileNumber
        '
        Me.mskMobileNumber.Location = New System.Drawing.Point(110, 113)
        Me.mskMobileNumber.Mask = "(999) 000-0000"
        Me.mskMobileNumber.Name = "mskMobileNumber"
        Me.mskMobileNumber.Size = New System.Drawing.Size(198, 23)
        Me.mskMobileNumber.TabIndex = 178
        '
        'lblMobileNotify
        '
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblMobileNotify.Appearance = Appearance188
        Me.lblMobileNotify.Location = New System.Drawing.Point(12, 84)
        Me.lblMobileNotify.Name = "lblMobileNotify"
        Me.lblMobileNotify.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileNotify.TabIndex = 179
        Me.lblMobileNotify.Text = "Text"
        '
        'lblMobileCarrier
        '
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblMobileCarrier.Appearance = Appearance187
        Me.lblMobileCarrier.Location = New System.Drawing.Point(28, 142)
        Me.lblMobileCarrier.Name = "lblMobileCarrier"
        Me.lblMobileCarrier.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileCarrier.TabIndex = 181
        Me.lblMobileCarrier.Text = "Carrier"
        '
        'chkMobileNotification
        '
        Me.chkMobileNotification.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMobileNotification.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMobileNotification.Location = New System.Drawing.Point(76, 88)
        Me.chkMobileNotification.Name = "chkMobileNotification"
        Me.chkMobileNotification.Size = New System.Drawing.Size(16, 16)
        Me.chkMobileNotification.TabIndex = 176
        '
        'lblMobileNumber
        '
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblMobileNumber.Appearance = Appearance186
        Me.lblMobileNumber.Location = New System.Drawing.Point(28, 112)
        Me.lblMobileNumber.Name = "lblMobileNumber"
        Me.lblMobileNumber.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileNumber.TabIndex = 180
        Me.lblMobileNumber.Text = "Mobile #"
        '
        'HeatSourceOperableChk
        '
        Me.HeatSourceOperableChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HeatSourceOperableChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HeatSourceOperableChk.Location = New System.Drawing.Point(708, 105)
        Me.HeatSourceOperableChk.Name = "HeatSourceOperableChk"
        Me.HeatSourceOperableChk.Size = New System.Drawing.Size(16, 16)
        Me.HeatSourceOperableChk.TabIndex = 7
        '
        'UltraLabel35
        '
        Appearance175.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance175
        Me.UltraLabel35.AutoSize = True
        Me.UltraLabel35.Location = New System.Drawing.Point(608, 105)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(94, 17)
        Me.UltraLabel35.TabIndex = 175
        Me.UltraLabel35.Text = "Heat Operable"
        '
        'cboCoolingSource
        '
        Appearance176.FontData.SizeInPoints = 10.0!
        Appearance176.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCoolingSource.Appearance = Appearance176
        Me.cboCoolingSource.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCoolingSource.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand31.ColHeadersVisible = False
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 36
        UltraGridColumn13.Width = 129
        UltraGridBand31.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13})
        UltraGridBand31.GroupHeadersVisible = False
        UltraGridBand31.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup31})
        Me.cboCoolingSource.DisplayLayout.BandsSerializer.Add(UltraGridBand31)
        Me.cboCoolingSource.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCoolingSource.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCoolingSource.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCoolingSource.Location = New System.Drawing.Point(136, 239)
        Me.cboCoolingSource.Name = "cboCoolingSource"
        Me.cboCoolingSource.Size = New System.Drawing.Size(184, 25)
        Me.cboCoolingSource.TabIndex = 11
        Me.cboCoolingSource.ValueMember = "CodeKey"
        '
        'UltraLabel23
        '
        Me.UltraLabel23.Location = New System.Drawing.Point(8, 248)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(112, 16)
        Me.UltraLabel23.TabIndex = 172
        Me.UltraLabel23.Text = "Cooling Source"
        '
        'YearBuiltNE
        '
        Me.YearBuiltNE.FormatString = "####"
        Me.YearBuiltNE.Location = New System.Drawing.Point(546, 72)
        Me.YearBuiltNE.MaxValue = 2045
        Me.YearBuiltNE.MinValue = 0
        Me.YearBuiltNE.Name = "YearBuiltNE"
        Me.YearBuiltNE.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.YearBuiltNE.Size = New System.Drawing.Size(56, 24)
        Me.YearBuiltNE.TabIndex = 5
        '
        'UltraLabel22
        '
        Me.UltraLabel22.AutoSize = True
        Me.UltraLabel22.Location = New System.Drawing.Point(467, 79)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(64, 17)
        Me.UltraLabel22.TabIndex = 169
        Me.UltraLabel22.Text = "Year Built"
        '
        'WaterHeaterInstallationYearTxt
        '
        Me.WaterHeaterInstallationYearTxt.FormatString = "####"
        Me.WaterHeaterInstallationYearTxt.Location = New System.Drawing.Point(546, 131)
        Me.WaterHeaterInstallationYearTxt.MaskInput = "nnnn"
        Me.WaterHeaterInstallationYearTxt.MaxValue = 2012.0R
        Me.WaterHeaterInstallationYearTxt.MinValue = 0.0R
        Me.WaterHeaterInstallationYearTxt.Name = "WaterHeaterInstallationYearTxt"
        Me.WaterHeaterInstallationYearTxt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WaterHeaterInstallationYearTxt.Size = New System.Drawing.Size(56, 24)
        Me.WaterHeaterInstallationYearTxt.TabIndex = 8
        '
        'HeatSourceInstallationYearTxt
        '
        Me.HeatSourceInstallationYearTxt.FormatString = "####"
        Me.HeatSourceInstallationYearTxt.Location = New System.Drawing.Point(546, 102)
        Me.HeatSourceInstallationYearTxt.MaxValue = 2012.0R
        Me.HeatSourceInstallationYearTxt.MinValue = 0
        Me.HeatSourceInstallationYearTxt.Name = "HeatSourceInstallationYearTxt"
        Me.HeatSourceInstallationYearTxt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.HeatSourceInstallationYearTxt.Size = New System.Drawing.Size(56, 24)
        Me.HeatSourceInstallationYearTxt.TabIndex = 6
        '
        'UltraLabel19
        '
        Me.UltraLabel19.AutoSize = True
        Me.UltraLabel19.Location = New System.Drawing.Point(357, 105)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(183, 17)
        Me.UltraLabel19.TabIndex = 166
        Me.UltraLabel19.Text = "Heat Source Installation Year"
        '
        'UltraLabel17
        '
        Me.UltraLabel17.AutoSize = True
        Me.UltraLabel17.Location = New System.Drawing.Point(353, 135)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(189, 17)
        Me.UltraLabel17.TabIndex = 165
        Me.UltraLabel17.Text = "Water Heater Installation Year"
        '
        'chkHoosierRX
        '
        Me.chkHoosierRX.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHoosierRX.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHoosierRX.Location = New System.Drawing.Point(828, 477)
        Me.chkHoosierRX.Name = "chkHoosierRX"
        Me.chkHoosierRX.Size = New System.Drawing.Size(16, 16)
        Me.chkHoosierRX.TabIndex = 21
        Me.chkHoosierRX.Visible = False
        '
        'lblHoosierRX
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblHoosierRX.Appearance = Appearance151
        Me.lblHoosierRX.AutoSize = True
        Me.lblHoosierRX.Location = New System.Drawing.Point(271, 476)
        Me.lblHoosierRX.Name = "lblHoosierRX"
        Me.lblHoosierRX.Size = New System.Drawing.Size(551, 17)
        Me.lblHoosierRX.TabIndex = 148
        Me.lblHoosierRX.Text = "Would you like to receive information on HoosierRx, Indiana's Drug Prescription P" & _
    "rogram?"
        Me.lblHoosierRX.Visible = False
        '
        'chkLifeline
        '
        Me.chkLifeline.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLifeline.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkLifeline.Location = New System.Drawing.Point(828, 453)
        Me.chkLifeline.Name = "chkLifeline"
        Me.chkLifeline.Size = New System.Drawing.Size(16, 16)
        Me.chkLifeline.TabIndex = 20
        '
        'lblLifelineLinkup
        '
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblLifelineLinkup.Appearance = Appearance152
        Me.lblLifelineLinkup.AutoSize = True
        Me.lblLifelineLinkup.Location = New System.Drawing.Point(468, 452)
        Me.lblLifelineLinkup.Name = "lblLifelineLinkup"
        Me.lblLifelineLinkup.Size = New System.Drawing.Size(354, 17)
        Me.lblLifelineLinkup.TabIndex = 147
        Me.lblLifelineLinkup.Text = "Would you like to receive information on Lifeline/Link-Up?"
        '
        'chkDoNotMail
        '
        Me.chkDoNotMail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDoNotMail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDoNotMail.Location = New System.Drawing.Point(828, 425)
        Me.chkDoNotMail.Name = "chkDoNotMail"
        Me.chkDoNotMail.Size = New System.Drawing.Size(16, 16)
        Me.chkDoNotMail.TabIndex = 19
        '
        'lblDoNotMail
        '
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblDoNotMail.Appearance = Appearance150
        Me.lblDoNotMail.AutoSize = True
        Me.lblDoNotMail.Location = New System.Drawing.Point(654, 424)
        Me.lblDoNotMail.Name = "lblDoNotMail"
        Me.lblDoNotMail.Size = New System.Drawing.Size(168, 17)
        Me.lblDoNotMail.TabIndex = 145
        Me.lblDoNotMail.Text = "Do Not Include in Mailings:"
        '
        'chkElectricIncluded
        '
        Me.chkElectricIncluded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkElectricIncluded.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkElectricIncluded.Location = New System.Drawing.Point(176, 124)
        Me.chkElectricIncluded.Name = "chkElectricIncluded"
        Me.chkElectricIncluded.Size = New System.Drawing.Size(16, 16)
        Me.chkElectricIncluded.TabIndex = 4
        '
        'lblElectIncluded
        '
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblElectIncluded.Appearance = Appearance168
        Me.lblElectIncluded.Location = New System.Drawing.Point(8, 124)
        Me.lblElectIncluded.Name = "lblElectIncluded"
        Me.lblElectIncluded.Size = New System.Drawing.Size(160, 16)
        Me.lblElectIncluded.TabIndex = 143
        Me.lblElectIncluded.Text = "Electric Included in Rent"
        '
        'chkHeatIncluded
        '
        Me.chkHeatIncluded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHeatIncluded.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHeatIncluded.Location = New System.Drawing.Point(176, 102)
        Me.chkHeatIncluded.Name = "chkHeatIncluded"
        Me.chkHeatIncluded.Size = New System.Drawing.Size(16, 16)
        Me.chkHeatIncluded.TabIndex = 3
        '
        'lblHeatIncluded
        '
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblHeatIncluded.Appearance = Appearance169
        Me.lblHeatIncluded.Location = New System.Drawing.Point(8, 102)
        Me.lblHeatIncluded.Name = "lblHeatIncluded"
        Me.lblHeatIncluded.Size = New System.Drawing.Size(144, 16)
        Me.lblHeatIncluded.TabIndex = 141
        Me.lblHeatIncluded.Text = "Heat Included in Rent"
        '
        'chkSubsidized
        '
        Me.chkSubsidized.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSubsidized.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSubsidized.Location = New System.Drawing.Point(176, 80)
        Me.chkSubsidized.Name = "chkSubsidized"
        Me.chkSubsidized.Size = New System.Drawing.Size(16, 16)
        Me.chkSubsidized.TabIndex = 2
        '
        'lblSubsidized
        '
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblSubsidized.Appearance = Appearance167
        Me.lblSubsidized.Location = New System.Drawing.Point(8, 80)
        Me.lblSubsidized.Name = "lblSubsidized"
        Me.lblSubsidized.Size = New System.Drawing.Size(80, 16)
        Me.lblSubsidized.TabIndex = 139
        Me.lblSubsidized.Text = "Subsidized"
        '
        'txtDteApplication
        '
        Appearance170.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtDteApplication.Appearance = Appearance170
        Me.txtDteApplication.DateTime = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.txtDteApplication.Location = New System.Drawing.Point(136, 375)
        Me.txtDteApplication.Name = "txtDteApplication"
        Me.txtDteApplication.Size = New System.Drawing.Size(120, 24)
        Me.txtDteApplication.TabIndex = 16
        Me.txtDteApplication.Value = New Date(2011, 8, 17, 0, 0, 0, 0)
        '
        'cboFamilyType
        '
        Appearance177.FontData.SizeInPoints = 10.0!
        Appearance177.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboFamilyType.Appearance = Appearance177
        Me.cboFamilyType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboFamilyType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand32.ColHeadersVisible = False
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 12
        UltraGridColumn15.Width = 153
        UltraGridBand32.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15})
        UltraGridBand32.GroupHeadersVisible = False
        UltraGridBand32.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup32})
        Me.cboFamilyType.DisplayLayout.BandsSerializer.Add(UltraGridBand32)
        Me.cboFamilyType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboFamilyType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboFamilyType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboFamilyType.Location = New System.Drawing.Point(531, 176)
        Me.cboFamilyType.Name = "cboFamilyType"
        Me.cboFamilyType.Size = New System.Drawing.Size(184, 25)
        Me.cboFamilyType.TabIndex = 12
        Me.cboFamilyType.ValueMember = "CodeKey"
        '
        'cboRelationshipToHOH
        '
        Appearance98.FontData.SizeInPoints = 10.0!
        Appearance98.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboRelationshipToHOH.Appearance = Appearance98
        Me.cboRelationshipToHOH.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboRelationshipToHOH.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand33.ColHeadersVisible = False
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 12
        UltraGridColumn17.Width = 129
        UltraGridBand33.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17})
        UltraGridBand33.GroupHeadersVisible = False
        UltraGridBand33.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup33})
        Me.cboRelationshipToHOH.DisplayLayout.BandsSerializer.Add(UltraGridBand33)
        Me.cboRelationshipToHOH.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboRelationshipToHOH.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboRelationshipToHOH.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboRelationshipToHOH.Location = New System.Drawing.Point(531, 207)
        Me.cboRelationshipToHOH.Name = "cboRelationshipToHOH"
        Me.cboRelationshipToHOH.Size = New System.Drawing.Size(160, 25)
        Me.cboRelationshipToHOH.TabIndex = 13
        Me.cboRelationshipToHOH.ValueMember = "CodeKey"
        '
        'cboInterviewer
        '
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboInterviewer.Appearance = Appearance7
        Me.cboInterviewer.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboInterviewer.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand34.ColHeadersVisible = False
        UltraGridColumn18.Width = 101
        UltraGridBand34.Columns.AddRange(New Object() {UltraGridColumn18})
        UltraGridBand34.GroupHeadersVisible = False
        UltraGridBand34.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup34})
        Me.cboInterviewer.DisplayLayout.BandsSerializer.Add(UltraGridBand34)
        Me.cboInterviewer.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboInterviewer.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboInterviewer.Location = New System.Drawing.Point(136, 405)
        Me.cboInterviewer.Name = "cboInterviewer"
        Me.cboInterviewer.Size = New System.Drawing.Size(120, 25)
        Me.cboInterviewer.TabIndex = 17
        Me.cboInterviewer.ValueMember = "Initials"
        '
        'cboWhereAppTaken
        '
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboWhereAppTaken.Appearance = Appearance8
        Me.cboWhereAppTaken.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboWhereAppTaken.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand35.ColHeadersVisible = False
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 12
        UltraGridColumn20.Width = 153
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20})
        UltraGridBand35.GroupHeadersVisible = False
        UltraGridBand35.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup35})
        Me.cboWhereAppTaken.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Me.cboWhereAppTaken.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboWhereAppTaken.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboWhereAppTaken.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboWhereAppTaken.Location = New System.Drawing.Point(136, 314)
        Me.cboWhereAppTaken.Name = "cboWhereAppTaken"
        Me.cboWhereAppTaken.Size = New System.Drawing.Size(184, 25)
        Me.cboWhereAppTaken.TabIndex = 14
        Me.cboWhereAppTaken.ValueMember = "AppliedAt"
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(136, 345)
        Me.txtSite.MaxLength = 50
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(120, 24)
        Me.txtSite.TabIndex = 15
        '
        'lblSite
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSite.Appearance = Appearance9
        Me.lblSite.Location = New System.Drawing.Point(8, 345)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(102, 24)
        Me.lblSite.TabIndex = 135
        Me.lblSite.Text = "Site if not office:"
        '
        'lblFamilyType
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFamilyType.Appearance = Appearance6
        Me.lblFamilyType.Location = New System.Drawing.Point(403, 177)
        Me.lblFamilyType.Name = "lblFamilyType"
        Me.lblFamilyType.Size = New System.Drawing.Size(88, 24)
        Me.lblFamilyType.TabIndex = 134
        Me.lblFamilyType.Text = "Family Type:"
        '
        'lblRelationshiptoHOH
        '
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblRelationshiptoHOH.Appearance = Appearance99
        Me.lblRelationshiptoHOH.Location = New System.Drawing.Point(401, 208)
        Me.lblRelationshiptoHOH.Name = "lblRelationshiptoHOH"
        Me.lblRelationshiptoHOH.Size = New System.Drawing.Size(136, 24)
        Me.lblRelationshiptoHOH.TabIndex = 133
        Me.lblRelationshiptoHOH.Text = "Relationship to HOH:"
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatrixCategoryDesc", 0, Nothing, 38195463, 0, 0)
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Factors", 1, Nothing, 38195463, 1, 0)
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PointValue", 2, Nothing, 38195463, 2, 0)
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PointAward", 3, Nothing, 38195463, 3, 0)
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sequence", 4, Nothing, 38195463, 4, 0)
        Dim UltraGridGroup58 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195463)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195473, 0, 0)
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195473, 1, 0)
        Dim UltraGridGroup59 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195473)
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance26.FontData.SizeInPoints = 8.0!
        Appearance26.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtBasicBenefit.Appearance = Appearance26
        Me.txtBasicBenefit.Enabled = False
        Me.txtBasicBenefit.FormatString = "#,##0.00"
        Me.txtBasicBenefit.Location = New System.Drawing.Point(254, 386)
        Me.txtBasicBenefit.Name = "txtBasicBenefit"
        Me.txtBasicBenefit.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtBasicBenefit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtBasicBenefit.Size = New System.Drawing.Size(56, 21)
        Me.txtBasicBenefit.TabIndex = 14
        Appearance27.FontData.SizeInPoints = 8.0!
        Appearance27.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtDollarsPerPoint.Appearance = Appearance27
        Me.txtDollarsPerPoint.Enabled = False
        Me.txtDollarsPerPoint.FormatString = "#,##0.00"
        Me.txtDollarsPerPoint.Location = New System.Drawing.Point(166, 386)
        Me.txtDollarsPerPoint.Name = "txtDollarsPerPoint"
        Me.txtDollarsPerPoint.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDollarsPerPoint.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDollarsPerPoint.Size = New System.Drawing.Size(56, 21)
        Me.txtDollarsPerPoint.TabIndex = 12
        Appearance28.FontData.SizeInPoints = 8.0!
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTotalPoints.Appearance = Appearance28
        Me.txtTotalPoints.Enabled = False
        Me.txtTotalPoints.FormatString = "#,##0.00"
        Me.txtTotalPoints.Location = New System.Drawing.Point(86, 386)
        Me.txtTotalPoints.Name = "txtTotalPoints"
        Me.txtTotalPoints.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalPoints.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalPoints.Size = New System.Drawing.Size(56, 21)
        Me.txtTotalPoints.TabIndex = 10
        Appearance29.ForeColor = System.Drawing.Color.Red
        Me.lblSubsHeatInclud.Appearance = Appearance29
        Me.lblSubsHeatInclud.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsHeatInclud.Location = New System.Drawing.Point(534, 418)
        Me.lblSubsHeatInclud.Name = "lblSubsHeatInclud"
        Me.lblSubsHeatInclud.Size = New System.Drawing.Size(120, 16)
        Me.lblSubsHeatInclud.TabIndex = 26
        Me.lblSubsHeatInclud.Text = "*Subs/Heat Incl*"
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 12.0!
        Appearance30.TextVAlignAsString = "Bottom"
        Me.lblMatrixIncomeLevelNum.Appearance = Appearance30
        Me.lblMatrixIncomeLevelNum.Location = New System.Drawing.Point(350, 410)
        Me.lblMatrixIncomeLevelNum.Name = "lblMatrixIncomeLevelNum"
        Me.lblMatrixIncomeLevelNum.Size = New System.Drawing.Size(160, 24)
        Me.lblMatrixIncomeLevelNum.TabIndex = 25
        Me.lblMatrixIncomeLevel.Location = New System.Drawing.Point(246, 418)
        Me.lblMatrixIncomeLevel.Name = "lblMatrixIncomeLevel"
        Me.lblMatrixIncomeLevel.Size = New System.Drawing.Size(96, 16)
        Me.lblMatrixIncomeLevel.TabIndex = 105
        Me.lblMatrixIncomeLevel.Text = "Income Level"
        Me.lblTotalEAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEAP.Location = New System.Drawing.Point(686, 354)
        Me.lblTotalEAP.Name = "lblTotalEAP"
        Me.lblTotalEAP.Size = New System.Drawing.Size(56, 32)
        Me.lblTotalEAP.TabIndex = 9
        Me.lblTotalEAP.Text = "Total EAP Benefit"
        Me.lblEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals.Location = New System.Drawing.Point(662, 386)
        Me.lblEquals.Name = "lblEquals"
        Me.lblEquals.Size = New System.Drawing.Size(16, 16)
        Me.lblEquals.TabIndex = 23
        Me.lblEquals.Text = "="
        Me.lblCrisisEAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrisisEAP.Location = New System.Drawing.Point(606, 354)
        Me.lblCrisisEAP.Name = "lblCrisisEAP"
        Me.lblCrisisEAP.Size = New System.Drawing.Size(40, 24)
        Me.lblCrisisEAP.TabIndex = 8
        Me.lblCrisisEAP.Text = "Crisis EAP"
        Me.lblPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus.Location = New System.Drawing.Point(582, 386)
        Me.lblPlus.Name = "lblPlus"
        Me.lblPlus.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus.TabIndex = 21
        Me.lblPlus.Text = "+"
        Me.lblSummerFillPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummerFillPrev.Location = New System.Drawing.Point(518, 354)
        Me.lblSummerFillPrev.Name = "lblSummerFillPrev"
        Me.lblSummerFillPrev.Size = New System.Drawing.Size(56, 24)
        Me.lblSummerFillPrev.TabIndex = 7
        Me.lblSummerFillPrev.Text = "Summer Fill - Prev"
        Me.lblMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinus.Location = New System.Drawing.Point(494, 386)
        Me.lblMinus.Name = "lblMinus"
        Me.lblMinus.Padding = New System.Drawing.Size(2, 0)
        Me.lblMinus.Size = New System.Drawing.Size(16, 16)
        Me.lblMinus.TabIndex = 19
        Me.lblMinus.Text = "-"
        Me.lblElectricAdder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricAdder.Location = New System.Drawing.Point(430, 354)
        Me.lblElectricAdder.Name = "lblElectricAdder"
        Me.lblElectricAdder.Size = New System.Drawing.Size(56, 24)
        Me.lblElectricAdder.TabIndex = 6
        Me.lblElectricAdder.Text = "Electric Adder"
        Me.lblPlus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus1.Location = New System.Drawing.Point(406, 386)
        Me.lblPlus1.Name = "lblPlus1"
        Me.lblPlus1.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus1.TabIndex = 17
        Me.lblPlus1.Text = "+"
        Me.lblRegionDifferential.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegionDifferential.Location = New System.Drawing.Point(342, 354)
        Me.lblRegionDifferential.Name = "lblRegionDifferential"
        Me.lblRegionDifferential.Size = New System.Drawing.Size(64, 24)
        Me.lblRegionDifferential.TabIndex = 5
        Me.lblRegionDifferential.Text = "Region Differential"
        Me.lblPlus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus2.Location = New System.Drawing.Point(318, 386)
        Me.lblPlus2.Name = "lblPlus2"
        Me.lblPlus2.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus2.TabIndex = 15
        Me.lblPlus2.Text = "+"
        Me.lblBasicBenefit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasicBenefit.Location = New System.Drawing.Point(254, 354)
        Me.lblBasicBenefit.Name = "lblBasicBenefit"
        Me.lblBasicBenefit.Size = New System.Drawing.Size(48, 24)
        Me.lblBasicBenefit.TabIndex = 4
        Me.lblBasicBenefit.Text = "Basic Benefit"
        Me.lblEquals1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals1.Location = New System.Drawing.Point(230, 386)
        Me.lblEquals1.Name = "lblEquals1"
        Me.lblEquals1.Size = New System.Drawing.Size(16, 16)
        Me.lblEquals1.TabIndex = 13
        Me.lblEquals1.Text = "="
        Me.lblDollarsPerPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDollarsPerPoint.Location = New System.Drawing.Point(166, 354)
        Me.lblDollarsPerPoint.Name = "lblDollarsPerPoint"
        Me.lblDollarsPerPoint.Size = New System.Drawing.Size(64, 24)
        Me.lblDollarsPerPoint.TabIndex = 3
        Me.lblDollarsPerPoint.Text = "Dollars Per Point"
        Appearance31.FontData.SizeInPoints = 8.0!
        Me.lblTimes.Appearance = Appearance31
        Me.lblTimes.Location = New System.Drawing.Point(142, 386)
        Me.lblTimes.Name = "lblTimes"
        Me.lblTimes.Padding = New System.Drawing.Size(2, 2)
        Me.lblTimes.Size = New System.Drawing.Size(16, 16)
        Me.lblTimes.TabIndex = 11
        Me.lblTimes.Text = "X"
        Me.lblTotalPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPoints.Location = New System.Drawing.Point(86, 354)
        Me.lblTotalPoints.Name = "lblTotalPoints"
        Me.lblTotalPoints.Size = New System.Drawing.Size(40, 24)
        Me.lblTotalPoints.TabIndex = 2
        Me.lblTotalPoints.Text = "Total Points"
        Me.grdMatrix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMatrix.Cursor = System.Windows.Forms.Cursors.Default
        Appearance32.FontData.SizeInPoints = 8.0!
        Me.grdMatrix.DisplayLayout.Appearance = Appearance32
        Me.grdMatrix.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand19.AddButtonCaption = "Band 0"
        UltraGridColumn138.Header.Caption = "Category"
        UltraGridColumn138.Width = 225
        UltraGridColumn139.Width = 300
        UltraGridColumn140.DataType = GetType(Integer)
        UltraGridColumn140.Header.Caption = "Possible"
        UltraGridColumn140.Width = 109
        UltraGridColumn141.DataType = GetType(Integer)
        UltraGridColumn141.Header.Caption = "Point Award"
        UltraGridColumn141.Width = 178
        UltraGridColumn142.DataType = GetType(Integer)
        UltraGridColumn142.Hidden = True
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142})
        UltraGridBand19.GroupHeadersVisible = False
        UltraGridGroup58.Key = "NewGroup0"
        UltraGridBand19.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup58})
        UltraGridBand19.ScrollTipField = "MatrixCategoryDesc"
        Me.grdMatrix.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Me.grdMatrix.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdMatrix.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdMatrix.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdMatrix.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMatrix.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMatrix.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMatrix.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdMatrix.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMatrix.Location = New System.Drawing.Point(6, 74)
        Me.grdMatrix.Name = "grdMatrix"
        Me.grdMatrix.Size = New System.Drawing.Size(833, 272)
        Me.grdMatrix.TabIndex = 1
        Appearance33.TextHAlignAsString = "Center"
        Me.lblMatrix.Appearance = Appearance33
        Me.lblMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix.Location = New System.Drawing.Point(341, 0)
        Me.lblMatrix.Name = "lblMatrix"
        Me.lblMatrix.Size = New System.Drawing.Size(168, 24)
        Me.lblMatrix.TabIndex = 28
        Me.lblMatrix.Text = "Matrix"
        Me.tpcAppStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAppStatus.Controls.Add(Me.chkAppliedForWap)
        Me.tpcAppStatus.Controls.Add(Me.lblAppliedWAP)
        Me.tpcAppStatus.Controls.Add(Me.lblRemoteIntakeNum)
        Me.tpcAppStatus.Controls.Add(Me.lblRemoteSite)
        Me.tpcAppStatus.Controls.Add(Me.Panel1)
        Me.tpcAppStatus.Controls.Add(Me.Panel2)
        Me.tpcAppStatus.Controls.Add(Me.cboLocalFundingProgram)
        Me.tpcAppStatus.Controls.Add(Me.lblLocalFunding)
        Me.tpcAppStatus.Controls.Add(Me.cboSummerCoolStatus)
        Me.tpcAppStatus.Controls.Add(Me.cboSummerFillStatus)
        Me.tpcAppStatus.Controls.Add(Me.cboEAPStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblApplicationKey)
        Me.tpcAppStatus.Controls.Add(Me.lblApplicationKeyNumber)
        Me.tpcAppStatus.Controls.Add(Me.lblSummerCoolAppStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblSummerFillAppStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblEAPApp)
        Me.tpcAppStatus.Controls.Add(Me.lblAppStatus)
        Me.tpcAppStatus.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAppStatus.Name = "tpcAppStatus"
        Me.tpcAppStatus.Size = New System.Drawing.Size(855, 508)
        Me.chkAppliedForWap.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAppliedForWap.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAppliedForWap.Location = New System.Drawing.Point(17, 137)
        Me.chkAppliedForWap.Name = "chkAppliedForWap"
        Me.chkAppliedForWap.Size = New System.Drawing.Size(16, 16)
        Me.chkAppliedForWap.TabIndex = 2
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblAppliedWAP.Appearance = Appearance34
        Me.lblAppliedWAP.Location = New System.Drawing.Point(37, 137)
        Me.lblAppliedWAP.Name = "lblAppliedWAP"
        Me.lblAppliedWAP.Size = New System.Drawing.Size(152, 16)
        Me.lblAppliedWAP.TabIndex = 160
        Me.lblAppliedWAP.Text = "Applied for WAP"
        Appearance35.BorderColor = System.Drawing.SystemColors.GrayText
        Me.lblRemoteIntakeNum.Appearance = Appearance35
        Me.lblRemoteIntakeNum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRemoteIntakeNum.Location = New System.Drawing.Point(139, 436)
        Me.lblRemoteIntakeNum.Name = "lblRemoteIntakeNum"
        Me.lblRemoteIntakeNum.Size = New System.Drawing.Size(232, 24)
        Me.lblRemoteIntakeNum.TabIndex = 3
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblRemoteSite.Appearance = Appearance36
        Me.lblRemoteSite.Location = New System.Drawing.Point(11, 436)
        Me.lblRemoteSite.Name = "lblRemoteSite"
        Me.lblRemoteSite.Size = New System.Drawing.Size(128, 24)
        Me.lblRemoteSite.TabIndex = 129
        Me.lblRemoteSite.Text = "Remote Intake Site:"
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtTotChild0to18)
        Me.Panel1.Controls.Add(Me.txtTotChild0to5)
        Me.Panel1.Controls.Add(Me.txtTotChild3to5)
        Me.Panel1.Controls.Add(Me.txtTotChild0to2)
        Me.Panel1.Controls.Add(Me.lblTotElderly)
        Me.Panel1.Controls.Add(Me.txtTotEderly)
        Me.Panel1.Controls.Add(Me.txtTotVeterans)
        Me.Panel1.Controls.Add(Me.txtTotNativeAmerican)
        Me.Panel1.Controls.Add(Me.txtTotDisabled)
        Me.Panel1.Controls.Add(Me.lblTotChild0to18)
        Me.Panel1.Controls.Add(Me.lblTotChild0to5)
        Me.Panel1.Controls.Add(Me.lblTotChild3to5)
        Me.Panel1.Controls.Add(Me.lblTotChild0to2)
        Me.Panel1.Controls.Add(Me.lblTotChildren)
        Me.Panel1.Controls.Add(Me.lblTotVeterans)
        Me.Panel1.Controls.Add(Me.lblTotNativeAmerican)
        Me.Panel1.Controls.Add(Me.lblTotDisabled)
        Me.Panel1.Controls.Add(Me.lblTotinHousehold)
        Me.Panel1.Controls.Add(Me.lblHouseholdItems)
        Me.Panel1.Controls.Add(Me.txtTotinHousehold)
        Me.Panel1.Location = New System.Drawing.Point(9, 167)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 160)
        Me.Panel1.TabIndex = 128
        Me.txtTotChild0to18.Enabled = False
        Me.txtTotChild0to18.Location = New System.Drawing.Point(248, 112)
        Me.txtTotChild0to18.MaxLength = 50
        Me.txtTotChild0to18.Name = "txtTotChild0to18"
        Me.txtTotChild0to18.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to18.TabIndex = 17
        Me.txtTotChild0to5.Enabled = False
        Me.txtTotChild0to5.Location = New System.Drawing.Point(248, 88)
        Me.txtTotChild0to5.MaxLength = 50
        Me.txtTotChild0to5.Name = "txtTotChild0to5"
        Me.txtTotChild0to5.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to5.TabIndex = 15
        Me.txtTotChild3to5.Enabled = False
        Me.txtTotChild3to5.Location = New System.Drawing.Point(248, 64)
        Me.txtTotChild3to5.MaxLength = 50
        Me.txtTotChild3to5.Name = "txtTotChild3to5"
        Me.txtTotChild3to5.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild3to5.TabIndex = 13
        Me.txtTotChild0to2.Enabled = False
        Me.txtTotChild0to2.Location = New System.Drawing.Point(248, 40)
        Me.txtTotChild0to2.MaxLength = 50
        Me.txtTotChild0to2.Name = "txtTotChild0to2"
        Me.txtTotChild0to2.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to2.TabIndex = 11
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblTotElderly.Appearance = Appearance37
        Me.lblTotElderly.Location = New System.Drawing.Point(56, 88)
        Me.lblTotElderly.Name = "lblTotElderly"
        Me.lblTotElderly.Size = New System.Drawing.Size(152, 24)
        Me.lblTotElderly.TabIndex = 6
        Me.lblTotElderly.Text = "Total No. Elderly"
        Me.txtTotEderly.Enabled = False
        Me.txtTotEderly.Location = New System.Drawing.Point(8, 88)
        Me.txtTotEderly.MaxLength = 50
        Me.txtTotEderly.Name = "txtTotEderly"
        Me.txtTotEderly.Size = New System.Drawing.Size(40, 24)
        Me.txtTotEderly.TabIndex = 5
        Me.txtTotVeterans.Enabled = False
        Me.txtTotVeterans.Location = New System.Drawing.Point(8, 112)
        Me.txtTotVeterans.MaxLength = 50
        Me.txtTotVeterans.Name = "txtTotVeterans"
        Me.txtTotVeterans.Size = New System.Drawing.Size(40, 24)
        Me.txtTotVeterans.TabIndex = 8
        Me.txtTotNativeAmerican.Enabled = False
        Me.txtTotNativeAmerican.Location = New System.Drawing.Point(176, 136)
        Me.txtTotNativeAmerican.MaxLength = 50
        Me.txtTotNativeAmerican.Name = "txtTotNativeAmerican"
        Me.txtTotNativeAmerican.Size = New System.Drawing.Size(40, 24)
        Me.txtTotNativeAmerican.TabIndex = 19
        Me.txtTotNativeAmerican.Visible = False
        Me.txtTotDisabled.Enabled = False
        Me.txtTotDisabled.Location = New System.Drawing.Point(8, 64)
        Me.txtTotDisabled.MaxLength = 50
        Me.txtTotDisabled.Name = "txtTotDisabled"
        Me.txtTotDisabled.Size = New System.Drawing.Size(40, 24)
        Me.txtTotDisabled.TabIndex = 3
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTotChild0to18.Appearance = Appearance38
        Me.lblTotChild0to18.Location = New System.Drawing.Point(296, 112)
        Me.lblTotChild0to18.Name = "lblTotChild0to18"
        Me.lblTotChild0to18.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to18.TabIndex = 18
        Me.lblTotChild0to18.Text = "0-18 yrs Old"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTotChild0to5.Appearance = Appearance39
        Me.lblTotChild0to5.Location = New System.Drawing.Point(296, 88)
        Me.lblTotChild0to5.Name = "lblTotChild0to5"
        Me.lblTotChild0to5.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to5.TabIndex = 16
        Me.lblTotChild0to5.Text = "0-5 yrs Old"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblTotChild3to5.Appearance = Appearance40
        Me.lblTotChild3to5.Location = New System.Drawing.Point(296, 64)
        Me.lblTotChild3to5.Name = "lblTotChild3to5"
        Me.lblTotChild3to5.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild3to5.TabIndex = 14
        Me.lblTotChild3to5.Text = "3-5 yrs Old"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTotChild0to2.Appearance = Appearance41
        Me.lblTotChild0to2.Location = New System.Drawing.Point(296, 40)
        Me.lblTotChild0to2.Name = "lblTotChild0to2"
        Me.lblTotChild0to2.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to2.TabIndex = 12
        Me.lblTotChild0to2.Text = "0-2 yrs Old"
        Me.lblTotChildren.Location = New System.Drawing.Point(240, 16)
        Me.lblTotChildren.Name = "lblTotChildren"
        Me.lblTotChildren.Size = New System.Drawing.Size(144, 16)
        Me.lblTotChildren.TabIndex = 10
        Me.lblTotChildren.Text = "Total of Children Age:"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblTotVeterans.Appearance = Appearance42
        Me.lblTotVeterans.Location = New System.Drawing.Point(56, 112)
        Me.lblTotVeterans.Name = "lblTotVeterans"
        Me.lblTotVeterans.Size = New System.Drawing.Size(152, 26)
        Me.lblTotVeterans.TabIndex = 9
        Me.lblTotVeterans.Text = "Total No. Veterans"
        Me.lblTotNativeAmerican.Location = New System.Drawing.Point(224, 136)
        Me.lblTotNativeAmerican.Name = "lblTotNativeAmerican"
        Me.lblTotNativeAmerican.Size = New System.Drawing.Size(24, 16)
        Me.lblTotNativeAmerican.TabIndex = 0
        Me.lblTotNativeAmerican.Text = "Total No. Native American"
        Me.lblTotNativeAmerican.Visible = False
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTotDisabled.Appearance = Appearance43
        Me.lblTotDisabled.Location = New System.Drawing.Point(56, 64)
        Me.lblTotDisabled.Name = "lblTotDisabled"
        Me.lblTotDisabled.Size = New System.Drawing.Size(152, 22)
        Me.lblTotDisabled.TabIndex = 4
        Me.lblTotDisabled.Text = "Total No. Disabled"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblTotinHousehold.Appearance = Appearance44
        Me.lblTotinHousehold.Location = New System.Drawing.Point(56, 40)
        Me.lblTotinHousehold.Name = "lblTotinHousehold"
        Me.lblTotinHousehold.Size = New System.Drawing.Size(152, 24)
        Me.lblTotinHousehold.TabIndex = 2
        Me.lblTotinHousehold.Text = "Total No. in Household"
        Me.lblHouseholdItems.Location = New System.Drawing.Point(8, 16)
        Me.lblHouseholdItems.Name = "lblHouseholdItems"
        Me.lblHouseholdItems.Size = New System.Drawing.Size(128, 16)
        Me.lblHouseholdItems.TabIndex = 0
        Me.lblHouseholdItems.Text = "Household Totals:"
        Me.txtTotinHousehold.Enabled = False
        Me.txtTotinHousehold.Location = New System.Drawing.Point(8, 40)
        Me.txtTotinHousehold.MaxLength = 50
        Me.txtTotinHousehold.Name = "txtTotinHousehold"
        Me.txtTotinHousehold.Size = New System.Drawing.Size(40, 24)
        Me.txtTotinHousehold.TabIndex = 1
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.chkEAPFoodStamps)
        Me.Panel2.Controls.Add(Me.lblEAPFoodStamps)
        Me.Panel2.Controls.Add(Me.chkFarmer)
        Me.Panel2.Controls.Add(Me.lblFarmer)
        Me.Panel2.Controls.Add(Me.chkSeasonalFarmer)
        Me.Panel2.Controls.Add(Me.lblSeasonalFarmer)
        Me.Panel2.Controls.Add(Me.lblHouseholdInfo)
        Me.Panel2.Controls.Add(Me.chkMigrant)
        Me.Panel2.Controls.Add(Me.lblMigrant)
        Me.Panel2.Location = New System.Drawing.Point(433, 167)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(192, 160)
        Me.Panel2.TabIndex = 131
        Me.chkEAPFoodStamps.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEAPFoodStamps.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEAPFoodStamps.Location = New System.Drawing.Point(12, 112)
        Me.chkEAPFoodStamps.Name = "chkEAPFoodStamps"
        Me.chkEAPFoodStamps.Size = New System.Drawing.Size(16, 16)
        Me.chkEAPFoodStamps.TabIndex = 7
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblEAPFoodStamps.Appearance = Appearance45
        Me.lblEAPFoodStamps.Location = New System.Drawing.Point(40, 112)
        Me.lblEAPFoodStamps.Name = "lblEAPFoodStamps"
        Me.lblEAPFoodStamps.Size = New System.Drawing.Size(112, 16)
        Me.lblEAPFoodStamps.TabIndex = 8
        Me.lblEAPFoodStamps.Text = "Food Stamp"
        Me.chkFarmer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFarmer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFarmer.Location = New System.Drawing.Point(12, 88)
        Me.chkFarmer.Name = "chkFarmer"
        Me.chkFarmer.Size = New System.Drawing.Size(16, 16)
        Me.chkFarmer.TabIndex = 5
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblFarmer.Appearance = Appearance46
        Me.lblFarmer.Location = New System.Drawing.Point(40, 88)
        Me.lblFarmer.Name = "lblFarmer"
        Me.lblFarmer.Size = New System.Drawing.Size(112, 16)
        Me.lblFarmer.TabIndex = 6
        Me.lblFarmer.Text = "Farmer"
        Me.chkSeasonalFarmer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSeasonalFarmer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSeasonalFarmer.Location = New System.Drawing.Point(12, 64)
        Me.chkSeasonalFarmer.Name = "chkSeasonalFarmer"
        Me.chkSeasonalFarmer.Size = New System.Drawing.Size(16, 16)
        Me.chkSeasonalFarmer.TabIndex = 3
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblSeasonalFarmer.Appearance = Appearance47
        Me.lblSeasonalFarmer.Location = New System.Drawing.Point(40, 64)
        Me.lblSeasonalFarmer.Name = "lblSeasonalFarmer"
        Me.lblSeasonalFarmer.Size = New System.Drawing.Size(112, 16)
        Me.lblSeasonalFarmer.TabIndex = 4
        Me.lblSeasonalFarmer.Text = "Seasonal Farmer"
        Me.lblHouseholdInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblHouseholdInfo.Name = "lblHouseholdInfo"
        Me.lblHouseholdInfo.Size = New System.Drawing.Size(88, 16)
        Me.lblHouseholdInfo.TabIndex = 0
        Me.lblHouseholdInfo.Text = "Household:"
        Me.chkMigrant.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMigrant.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMigrant.Location = New System.Drawing.Point(12, 40)
        Me.chkMigrant.Name = "chkMigrant"
        Me.chkMigrant.Size = New System.Drawing.Size(16, 16)
        Me.chkMigrant.TabIndex = 1
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblMigrant.Appearance = Appearance48
        Me.lblMigrant.Location = New System.Drawing.Point(40, 40)
        Me.lblMigrant.Name = "lblMigrant"
        Me.lblMigrant.Size = New System.Drawing.Size(104, 16)
        Me.lblMigrant.TabIndex = 2
        Me.lblMigrant.Text = "Migrant"
        Appearance49.FontData.SizeInPoints = 10.0!
        Appearance49.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboLocalFundingProgram.Appearance = Appearance49
        Me.cboLocalFundingProgram.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboLocalFundingProgram.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand20.ColHeadersVisible = False
        UltraGridColumn143.Hidden = True
        UltraGridColumn143.Width = 12
        UltraGridColumn144.Width = 273
        UltraGridBand20.Columns.AddRange(New Object() {UltraGridColumn143, UltraGridColumn144})
        UltraGridBand20.GroupHeadersVisible = False
        UltraGridBand20.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup59})
        Me.cboLocalFundingProgram.DisplayLayout.BandsSerializer.Add(UltraGridBand20)
        Me.cboLocalFundingProgram.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboLocalFundingProgram.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboLocalFundingProgram.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboLocalFundingProgram.Location = New System.Drawing.Point(433, 95)
        Me.cboLocalFundingProgram.Name = "cboLocalFundingProgram"
        Me.cboLocalFundingProgram.Size = New System.Drawing.Size(304, 25)
        Me.cboLocalFundingProgram.TabIndex = 143
        Me.cboLocalFundingProgram.ValueMember = "CodeKey"
        Me.lblLocalFunding.Location = New System.Drawing.Point(433, 79)
        Me.lblLocalFunding.Name = "lblLocalFunding"
        Me.lblLocalFunding.Size = New System.Drawing.Size(280, 16)
        Me.lblLocalFunding.TabIndex = 117
        Me.lblLocalFunding.Text = "Local Funding Application Status"
        Appearance50.FontData.SizeInPoints = 10.0!
        Appearance50.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboSummerCoolStatus.Appearance = Appearance50
        Me.cboSummerCoolStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSummerCoolStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim layout1 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout("test")
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim dteClaim As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteClaim")
        Dim VendorName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName")
        Dim ClaimAmount As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaimAmount")
        Dim FundName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FundName")
        Dim dtePaid As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dtePaid")
        Dim AccountNmbr As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountNmbr")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195513, 0, 0)
        Dim CodeDescription1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195513, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195513)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim EAPVendorKey As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EAPVendorKey", 0, Nothing, 38195523, 0, 0)
        Dim VendorName1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 1, Nothing, 38195523, 1, 0)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195523)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195523, 0, 0)
        Dim CodeDescription2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195523, 1, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195523)
        Dim layout2 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim CodeDescription3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim layout3 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim CodeDescription4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup5 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band21 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195583, 0, 0)
        Dim CodeDescription5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195583, 1, 0)
        Dim UltraGridGroup6 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195583)
        Me.grdClaims.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdClaims.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdClaims.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdClaims.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdClaims.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdClaims.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdClaims.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdClaims.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdClaims.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        appearance1.FontData.SizeInPoints = 8.0!
        layout1.Appearance = appearance1
        layout1.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        dteClaim.Header.Caption = "Claim Date"
        dteClaim.Header.VisiblePosition = 0
        dteClaim.Width = 87
        VendorName.Header.Caption = "Vendor"
        VendorName.Header.VisiblePosition = 1
        VendorName.Width = 96
        ClaimAmount.Header.Caption = "Amount"
        ClaimAmount.Header.VisiblePosition = 2
        ClaimAmount.Width = 80
        FundName.Header.Caption = "Fund Source"
        FundName.Header.VisiblePosition = 3
        FundName.Width = 96
        dtePaid.Header.Caption = "Date Paid"
        dtePaid.Header.VisiblePosition = 4
        dtePaid.Width = 96
        AccountNmbr.Header.Caption = "Account #"
        AccountNmbr.Header.VisiblePosition = 5
        AccountNmbr.Width = 100
        Band0.Columns.AddRange(New Object() {dteClaim, VendorName, ClaimAmount, FundName, dtePaid, AccountNmbr})
        Band0.UseRowLayout = True
        layout1.BandsSerializer.Add(Band0)
        layout1.Key = "test"
        layout1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        layout1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        layout1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        layout1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        layout1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        layout1.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        layout1.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdClaims.Layouts.Add(layout1)
        Me.grdClaims.Location = New System.Drawing.Point(8, 273)
        Me.grdClaims.Name = "grdClaims"
        Me.grdClaims.Size = New System.Drawing.Size(840, 199)
        Me.grdClaims.TabIndex = 21
        Me.grdClaims.Text = "Claims Submitted"
        Appearance2.TextHAlignAsString = "Center"
        Me.lblClaims.Appearance = Appearance2
        Me.lblClaims.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaims.Location = New System.Drawing.Point(341, 0)
        Me.lblClaims.Name = "lblClaims"
        Me.lblClaims.Size = New System.Drawing.Size(168, 24)
        Me.lblClaims.TabIndex = 0
        Me.lblClaims.Text = "Claims"
        Me.tpcAdditionalInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSalvationArmy)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkEF_SP)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboMedSelectInfoFrom)
        Me.tpcAdditionalInfo.Controls.Add(Me.UltraLabel2)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFSS)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkIDA)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFoodPantry)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFoodStamps)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboUtilityCo)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblUtilityCo)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboCIHeating)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIHeating)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboCIDwellingType)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIDwelling)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIOwnership)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboOwnerInfo)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkMedSelectReturned)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkMedSelectReceive)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkECWorkshop)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblAdditionalInfo)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSection8)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkCaseManagement)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkEmergencyShelter)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkWIC)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkChildScholarshipprogram)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkAddInfoHeadStart)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkWAPApp)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSafetynet)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkCCDF)
        Me.tpcAdditionalInfo.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAdditionalInfo.Name = "tpcAdditionalInfo"
        Me.tpcAdditionalInfo.Size = New System.Drawing.Size(855, 508)
        Me.chkSalvationArmy.Location = New System.Drawing.Point(504, 420)
        Me.chkSalvationArmy.Name = "chkSalvationArmy"
        Me.chkSalvationArmy.Size = New System.Drawing.Size(200, 20)
        Me.chkSalvationArmy.TabIndex = 203
        Me.chkSalvationArmy.Text = "Salvation Army"
        Me.chkEF_SP.Location = New System.Drawing.Point(504, 444)
        Me.chkEF_SP.Name = "chkEF_SP"
        Me.chkEF_SP.Size = New System.Drawing.Size(200, 20)
        Me.chkEF_SP.TabIndex = 202
        Me.chkEF_SP.Text = "EF&SP"
        appearance64.FontData.SizeInPoints = 10.0!
        appearance64.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMedSelectInfoFrom.Appearance = appearance64
        Me.cboMedSelectInfoFrom.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMedSelectInfoFrom.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band13.ColHeadersVisible = False
        CodeKey1.Hidden = True
        CodeKey1.Width = 12
        CodeDescription1.Width = 113
        band13.Columns.AddRange(New Object() {CodeKey1, CodeDescription1})
        band13.GroupHeadersVisible = False
        band13.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.cboMedSelectInfoFrom.DisplayLayout.BandsSerializer.Add(band13)
        Me.cboMedSelectInfoFrom.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboMedSelectInfoFrom.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMedSelectInfoFrom.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMedSelectInfoFrom.Location = New System.Drawing.Point(256, 348)
        Me.cboMedSelectInfoFrom.Name = "cboMedSelectInfoFrom"
        Me.cboMedSelectInfoFrom.Size = New System.Drawing.Size(144, 25)
        Me.cboMedSelectInfoFrom.TabIndex = 192
        Me.cboMedSelectInfoFrom.ValueMember = "CodeKey"
        Me.UltraLabel2.Location = New System.Drawing.Point(128, 348)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(128, 16)
        Me.UltraLabel2.TabIndex = 191
        Me.UltraLabel2.Text = "If yes, where from?"
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFSS.Appearance = Appearance3
        Me.chkFSS.Location = New System.Drawing.Point(32, 276)
        Me.chkFSS.Name = "chkFSS"
        Me.chkFSS.Size = New System.Drawing.Size(368, 20)
        Me.chkFSS.TabIndex = 187
        Me.chkFSS.Text = "Are you on the FSS. Program?"
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkIDA.Appearance = Appearance4
        Me.chkIDA.Location = New System.Drawing.Point(32, 252)
        Me.chkIDA.Name = "chkIDA"
        Me.chkIDA.Size = New System.Drawing.Size(368, 20)
        Me.chkIDA.TabIndex = 186
        Me.chkIDA.Text = "Do you have an I.D.A. Account?"
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFoodPantry.Appearance = Appearance5
        Me.chkFoodPantry.Location = New System.Drawing.Point(32, 228)
        Me.chkFoodPantry.Name = "chkFoodPantry"
        Me.chkFoodPantry.Size = New System.Drawing.Size(368, 20)
        Me.chkFoodPantry.TabIndex = 185
        Me.chkFoodPantry.Text = "Do you receive Food Pantry?"
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFoodStamps.Appearance = Appearance6
        Me.chkFoodStamps.Location = New System.Drawing.Point(32, 204)
        Me.chkFoodStamps.Name = "chkFoodStamps"
        Me.chkFoodStamps.Size = New System.Drawing.Size(368, 20)
        Me.chkFoodStamps.TabIndex = 184
        Me.chkFoodStamps.Text = "Do you receive Food Stamps?"
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboUtilityCo.Appearance = Appearance7
        Me.cboUtilityCo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboUtilityCo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band17.ColHeadersVisible = False
        EAPVendorKey.Hidden = True
        EAPVendorKey.Width = 108
        band17.Columns.AddRange(New Object() {EAPVendorKey, VendorName1})
        band17.GroupHeadersVisible = False
        band17.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboUtilityCo.DisplayLayout.BandsSerializer.Add(band17)
        Me.cboUtilityCo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboUtilityCo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboUtilityCo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboUtilityCo.Location = New System.Drawing.Point(142, 150)
        Me.cboUtilityCo.Name = "cboUtilityCo"
        Me.cboUtilityCo.Size = New System.Drawing.Size(247, 25)
        Me.cboUtilityCo.TabIndex = 183
        Me.cboUtilityCo.ValueMember = "EAPVendorKey"
        Me.lblUtilityCo.Location = New System.Drawing.Point(32, 159)
        Me.lblUtilityCo.Name = "lblUtilityCo"
        Me.lblUtilityCo.Size = New System.Drawing.Size(104, 16)
        Me.lblUtilityCo.TabIndex = 92
        Me.lblUtilityCo.Text = "Heating Vendor"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCIHeating.Appearance = Appearance8
        Me.cboCIHeating.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCIHeating.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band18.ColHeadersVisible = False
        CodeKey2.Hidden = True
        CodeKey2.Width = 111
        CodeDescription2.Width = 117
        band18.Columns.AddRange(New Object() {CodeKey2, CodeDescription2})
        band18.GroupHeadersVisible = False
        band18.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        Me.cboCIHeating.DisplayLayout.BandsSerializer.Add(band18)
        Me.cboCIHeating.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCIHeating.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCIHeating.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCIHeating.Layouts.Add(layout2)
        Me.cboCIHeating.Location = New System.Drawing.Point(142, 119)
        Me.cboCIHeating.Name = "cboCIHeating"
        Me.cboCIHeating.Size = New System.Drawing.Size(247, 25)
        Me.cboCIHeating.TabIndex = 182
        Me.cboCIHeating.ValueMember = "CodeKey"
        Me.lblCIHeating.Location = New System.Drawing.Point(32, 128)
        Me.lblCIHeating.Name = "lblCIHeating"
        Me.lblCIHeating.Size = New System.Drawing.Size(96, 16)
        Me.lblCIHeating.TabIndex = 90
        Me.lblCIHeating.Text = "Heating Fuel"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCIDwellingType.Appearance = Appearance9
        Me.cboCIDwellingType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCIDwellingType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band19.ColHeadersVisible = False
        CodeKey3.Hidden = True
        CodeKey3.Width = 111
        CodeDescription3.Width = 117
        band19.Columns.AddRange(New Object() {CodeKey3, CodeDescription3})
        band19.GroupHeadersVisible = False
        band19.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        Me.cboCIDwellingType.DisplayLayout.BandsSerializer.Add(band19)
        Me.cboCIDwellingType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCIDwellingType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCIDwellingType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCIDwellingType.Layouts.Add(layout3)
        Me.cboCIDwellingType.Location = New System.Drawing.Point(142, 88)
        Me.cboCIDwellingType.Name = "cboCIDwellingType"
        Me.cboCIDwellingType.Size = New System.Drawing.Size(247, 25)
        Me.cboCIDwellingType.TabIndex = 181
        Me.cboCIDwellingType.ValueMember = "CodeKey"
        Me.lblCIDwelling.Location = New System.Drawing.Point(32, 97)
        Me.lblCIDwelling.Name = "lblCIDwelling"
        Me.lblCIDwelling.Size = New System.Drawing.Size(96, 16)
        Me.lblCIDwelling.TabIndex = 85
        Me.lblCIDwelling.Text = "Dwelling Type"
        Me.lblCIOwnership.Location = New System.Drawing.Point(32, 66)
        Me.lblCIOwnership.Name = "lblCIOwnership"
        Me.lblCIOwnership.Size = New System.Drawing.Size(80, 16)
        Me.lblCIOwnership.TabIndex = 84
        Me.lblCIOwnership.Text = "Ownership"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboOwnerInfo.Appearance = Appearance10
        Me.cboOwnerInfo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboOwnerInfo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band20.ColHeadersVisible = False
        CodeKey4.Hidden = True
        CodeKey4.Width = 118
        CodeDescription4.Width = 110
        band20.Columns.AddRange(New Object() {CodeKey4, CodeDescription4})
        band20.GroupHeadersVisible = False
        band20.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup5})
        Me.cboOwnerInfo.DisplayLayout.BandsSerializer.Add(band20)
        Me.cboOwnerInfo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboOwnerInfo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboOwnerInfo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboOwnerInfo.Location = New System.Drawing.Point(142, 57)
        Me.cboOwnerInfo.Name = "cboOwnerInfo"
        Me.cboOwnerInfo.Size = New System.Drawing.Size(247, 25)
        Me.cboOwnerInfo.TabIndex = 180
        Me.cboOwnerInfo.ValueMember = "CodeKey"
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMedSelectReturned.Appearance = Appearance11
        Me.chkMedSelectReturned.Location = New System.Drawing.Point(32, 372)
        Me.chkMedSelectReturned.Name = "chkMedSelectReturned"
        Me.chkMedSelectReturned.Size = New System.Drawing.Size(368, 20)
        Me.chkMedSelectReturned.TabIndex = 190
        Me.chkMedSelectReturned.Text = "Have you returned the information for Medicaid Select?"
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMedSelectReceive.Appearance = Appearance12
        Me.chkMedSelectReceive.Location = New System.Drawing.Point(32, 324)
        Me.chkMedSelectReceive.Name = "chkMedSelectReceive"
        Me.chkMedSelectReceive.Size = New System.Drawing.Size(368, 20)
        Me.chkMedSelectReceive.TabIndex = 189
        Me.chkMedSelectReceive.Text = "Have you received information about Medicaid Select?"
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkECWorkshop.Appearance = Appearance13
        Me.chkECWorkshop.Location = New System.Drawing.Point(32, 300)
        Me.chkECWorkshop.Name = "chkECWorkshop"
        Me.chkECWorkshop.Size = New System.Drawing.Size(368, 20)
        Me.chkECWorkshop.TabIndex = 188
        Me.chkECWorkshop.Text = "Have you attended our Energy Conservation Workshop?"
        Appearance73.TextHAlignAsString = "Center"
        Me.lblAdditionalInfo.Appearance = Appearance73
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(205, 0)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(440, 24)
        Me.lblAdditionalInfo.TabIndex = 29
        Me.lblAdditionalInfo.Text = "Additional Information for Initial Application for Services"
        Me.chkSection8.Location = New System.Drawing.Point(504, 324)
        Me.chkSection8.Name = "chkSection8"
        Me.chkSection8.Size = New System.Drawing.Size(200, 20)
        Me.chkSection8.TabIndex = 197
        Me.chkSection8.Text = "Section 8"
        Me.chkCaseManagement.Location = New System.Drawing.Point(504, 204)
        Me.chkCaseManagement.Name = "chkCaseManagement"
        Me.chkCaseManagement.Size = New System.Drawing.Size(200, 20)
        Me.chkCaseManagement.TabIndex = 196
        Me.chkCaseManagement.Text = "Case Management"
        Me.chkEmergencyShelter.Location = New System.Drawing.Point(504, 228)
        Me.chkEmergencyShelter.Name = "chkEmergencyShelter"
        Me.chkEmergencyShelter.Size = New System.Drawing.Size(200, 20)
        Me.chkEmergencyShelter.TabIndex = 193
        Me.chkEmergencyShelter.Text = "Emergency Shelter"
        Me.chkWIC.Location = New System.Drawing.Point(504, 348)
        Me.chkWIC.Name = "chkWIC"
        Me.chkWIC.Size = New System.Drawing.Size(200, 20)
        Me.chkWIC.TabIndex = 195
        Me.chkWIC.Text = "WIC"
        Me.chkChildScholarshipprogram.Location = New System.Drawing.Point(504, 252)
        Me.chkChildScholarshipprogram.Name = "chkChildScholarshipprogram"
        Me.chkChildScholarshipprogram.Size = New System.Drawing.Size(200, 20)
        Me.chkChildScholarshipprogram.TabIndex = 194
        Me.chkChildScholarshipprogram.Text = "Child Scholarship program"
        Me.chkAddInfoHeadStart.Location = New System.Drawing.Point(504, 396)
        Me.chkAddInfoHeadStart.Name = "chkAddInfoHeadStart"
        Me.chkAddInfoHeadStart.Size = New System.Drawing.Size(200, 20)
        Me.chkAddInfoHeadStart.TabIndex = 200
        Me.chkAddInfoHeadStart.Text = "Head Start"
        Me.chkWAPApp.Location = New System.Drawing.Point(504, 372)
        Me.chkWAPApp.Name = "chkWAPApp"
        Me.chkWAPApp.Size = New System.Drawing.Size(200, 20)
        Me.chkWAPApp.TabIndex = 201
        Me.chkWAPApp.Text = "Applied For Wap"
        Me.chkSafetynet.Location = New System.Drawing.Point(504, 276)
        Me.chkSafetynet.Name = "chkSafetynet"
        Me.chkSafetynet.Size = New System.Drawing.Size(200, 20)
        Me.chkSafetynet.TabIndex = 199
        Me.chkSafetynet.Text = "Safety Net"
        Me.chkCCDF.Location = New System.Drawing.Point(504, 300)
        Me.chkCCDF.Name = "chkCCDF"
        Me.chkCCDF.Size = New System.Drawing.Size(200, 20)
        Me.chkCCDF.TabIndex = 198
        Me.chkCCDF.Text = "CCDF"
        Me.tpcEnergyHousing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEnergyHousing.Controls.Add(Me.lblClientInfo)
        Me.tpcEnergyHousing.Controls.Add(Me.grpEnergyHousing)
        Me.tpcEnergyHousing.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEnergyHousing.Name = "tpcEnergyHousing"
        Me.tpcEnergyHousing.Size = New System.Drawing.Size(855, 508)
        appearance74.TextHAlignAsString = "Center"
        Me.lblClientInfo.Appearance = appearance74
        Me.lblClientInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientInfo.Location = New System.Drawing.Point(349, 0)
        Me.lblClientInfo.Name = "lblClientInfo"
        Me.lblClientInfo.Size = New System.Drawing.Size(152, 24)
        Me.lblClientInfo.TabIndex = 32
        Me.lblClientInfo.Text = "Client Information"
        Me.grpEnergyHousing.Controls.Add(Me.txtUtilityCompany)
        Me.grpEnergyHousing.Controls.Add(Me.txtWorkshopLocation)
        Me.grpEnergyHousing.Controls.Add(Me.lblWorkshopLocation)
        Me.grpEnergyHousing.Controls.Add(Me.uceDwellingMonthlyCost)
        Me.grpEnergyHousing.Controls.Add(Me.lblDwellingMonthlyCost)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingPaymentPaidConsistently)
        Me.grpEnergyHousing.Controls.Add(Me.chkReceivedAssistance)
        Me.grpEnergyHousing.Controls.Add(Me.chkAttendedEnergyConservationWorkshop)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingSafeAndSecure)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingPreviouslyWeatherized)
        Me.grpEnergyHousing.Controls.Add(Me.lblIfNoSelect)
        Me.grpEnergyHousing.Controls.Add(Me.chkUtiltiesOn)
        Me.grpEnergyHousing.Location = New System.Drawing.Point(8, 32)
        Me.grpEnergyHousing.Name = "grpEnergyHousing"
        Me.grpEnergyHousing.Size = New System.Drawing.Size(648, 256)
        Me.grpEnergyHousing.TabIndex = 31
        Me.grpEnergyHousing.TabStop = False
        Me.grpEnergyHousing.Text = "ENERGY/HOUSING"
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtUtilityCompany.Appearance = Appearance14
        Me.txtUtilityCompany.Location = New System.Drawing.Point(448, 24)
        Me.txtUtilityCompany.Name = "txtUtilityCompany"
        Me.txtUtilityCompany.ReadOnly = True
        Me.txtUtilityCompany.Size = New System.Drawing.Size(144, 24)
        Me.txtUtilityCompany.TabIndex = 192
        Me.txtWorkshopLocation.Location = New System.Drawing.Point(168, 136)
        Me.txtWorkshopLocation.Name = "txtWorkshopLocation"
        Me.txtWorkshopLocation.Size = New System.Drawing.Size(424, 24)
        Me.txtWorkshopLocation.TabIndex = 196
        Me.lblWorkshopLocation.Location = New System.Drawing.Point(72, 139)
        Me.lblWorkshopLocation.Name = "lblWorkshopLocation"
        Me.lblWorkshopLocation.Size = New System.Drawing.Size(96, 16)
        Me.lblWorkshopLocation.TabIndex = 11
        Me.lblWorkshopLocation.Text = "If yes, where?"
        Me.uceDwellingMonthlyCost.FormatString = "$#,##0.00"
        Me.uceDwellingMonthlyCost.Location = New System.Drawing.Point(280, 224)
        Me.uceDwellingMonthlyCost.Name = "uceDwellingMonthlyCost"
        Me.uceDwellingMonthlyCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceDwellingMonthlyCost.Size = New System.Drawing.Size(100, 24)
        Me.uceDwellingMonthlyCost.TabIndex = 199
        Me.lblDwellingMonthlyCost.Location = New System.Drawing.Point(34, 224)
        Me.lblDwellingMonthlyCost.Name = "lblDwellingMonthlyCost"
        Me.lblDwellingMonthlyCost.Size = New System.Drawing.Size(239, 16)
        Me.lblDwellingMonthlyCost.TabIndex = 199
        Me.lblDwellingMonthlyCost.Text = "7.  What do you pay for rent/mortgage?"
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingPaymentPaidConsistently.Appearance = Appearance15
        Me.chkDwellingPaymentPaidConsistently.Location = New System.Drawing.Point(16, 192)
        Me.chkDwellingPaymentPaidConsistently.Name = "chkDwellingPaymentPaidConsistently"
        Me.chkDwellingPaymentPaidConsistently.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingPaymentPaidConsistently.TabIndex = 198
        Me.chkDwellingPaymentPaidConsistently.Text = "6.  Do you pay your rent/mortgage each month in full and on time?"
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkReceivedAssistance.Appearance = Appearance16
        Me.chkReceivedAssistance.Location = New System.Drawing.Point(16, 160)
        Me.chkReceivedAssistance.Name = "chkReceivedAssistance"
        Me.chkReceivedAssistance.Size = New System.Drawing.Size(488, 20)
        Me.chkReceivedAssistance.TabIndex = 197
        Me.chkReceivedAssistance.Text = "5.  Have you ever received utility assistance (EAP, Trustee)?"
        Appearance17.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendedEnergyConservationWorkshop.Appearance = Appearance17
        Me.chkAttendedEnergyConservationWorkshop.Enabled = False
        Me.chkAttendedEnergyConservationWorkshop.Location = New System.Drawing.Point(16, 112)
        Me.chkAttendedEnergyConservationWorkshop.Name = "chkAttendedEnergyConservationWorkshop"
        Me.chkAttendedEnergyConservationWorkshop.Size = New System.Drawing.Size(488, 20)
        Me.chkAttendedEnergyConservationWorkshop.TabIndex = 195
        Me.chkAttendedEnergyConservationWorkshop.TabStop = False
        Me.chkAttendedEnergyConservationWorkshop.Text = "4.  Have you ever attended a class or workshop about energy use?"
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingSafeAndSecure.Appearance = Appearance18
        Me.chkDwellingSafeAndSecure.Location = New System.Drawing.Point(16, 86)
        Me.chkDwellingSafeAndSecure.Name = "chkDwellingSafeAndSecure"
        Me.chkDwellingSafeAndSecure.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingSafeAndSecure.TabIndex = 194
        Me.chkDwellingSafeAndSecure.Text = "3.  Is the house you live in safe and secure (do all the doors; windows lock)?"
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingPreviouslyWeatherized.Appearance = Appearance19
        Me.chkDwellingPreviouslyWeatherized.Location = New System.Drawing.Point(16, 56)
        Me.chkDwellingPreviouslyWeatherized.Name = "chkDwellingPreviouslyWeatherized"
        Me.chkDwellingPreviouslyWeatherized.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingPreviouslyWeatherized.TabIndex = 193
        Me.chkDwellingPreviouslyWeatherized.Text = "2.  Has your home been weatherized?"
        Me.lblIfNoSelect.Location = New System.Drawing.Point(272, 24)
        Me.lblIfNoSelect.Name = "lblIfNoSelect"
        Me.lblIfNoSelect.Size = New System.Drawing.Size(176, 16)
        Me.lblIfNoSelect.TabIndex = 2
        Me.lblIfNoSelect.Text = "If no, select utility company."
        Appearance20.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkUtiltiesOn.Appearance = Appearance20
        Me.chkUtiltiesOn.Location = New System.Drawing.Point(16, 24)
        Me.chkUtiltiesOn.Name = "chkUtiltiesOn"
        Me.chkUtiltiesOn.Size = New System.Drawing.Size(168, 20)
        Me.chkUtiltiesOn.TabIndex = 191
        Me.chkUtiltiesOn.Text = "1.  Are your Utilities on?"
        Me.tpcIncome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcIncome.Controls.Add(Me.grpIncomeEmployment)
        Me.tpcIncome.Controls.Add(Me.lblIncomeEmpl)
        Me.tpcIncome.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcIncome.Name = "tpcIncome"
        Me.tpcIncome.Size = New System.Drawing.Size(855, 508)
        Me.grpIncomeEmployment.Controls.Add(Me.cboAssistanceWhere)
        Me.grpIncomeEmployment.Controls.Add(Me.txtSpecialSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.txtLengthJob)
        Me.grpIncomeEmployment.Controls.Add(Me.lblSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.lblLengthJob)
        Me.grpIncomeEmployment.Controls.Add(Me.chkBenefits)
        Me.grpIncomeEmployment.Controls.Add(Me.opgWorking)
        Me.grpIncomeEmployment.Controls.Add(Me.lblAssistanceWhere)
        Me.grpIncomeEmployment.Controls.Add(Me.chkSpecialSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.chkLackChildCareTrans)
        Me.grpIncomeEmployment.Controls.Add(Me.lblWorking)
        Me.grpIncomeEmployment.Controls.Add(Me.chkSeekAssistance)
        Me.grpIncomeEmployment.Controls.Add(Me.chkIncomeMeetsBasicExpenses)
        Me.grpIncomeEmployment.Controls.Add(Me.lblIncomeSource)
        Me.grpIncomeEmployment.Controls.Add(Me.txtIncome)
        Me.grpIncomeEmployment.Location = New System.Drawing.Point(16, 32)
        Me.grpIncomeEmployment.Name = "grpIncomeEmployment"
        Me.grpIncomeEmployment.Size = New System.Drawing.Size(812, 359)
        Me.grpIncomeEmployment.TabIndex = 33
        Me.grpIncomeEmployment.TabStop = False
        Me.grpIncomeEmployment.Text = "INCOME/EMPLOYMENT"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboAssistanceWhere.Appearance = Appearance21
        Me.cboAssistanceWhere.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboAssistanceWhere.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band21.ColHeadersVisible = False
        CodeKey5.Hidden = True
        CodeKey5.Width = 12
        CodeDescription5.Width = 113
        band21.Columns.AddRange(New Object() {CodeKey5, CodeDescription5})
        band21.GroupHeadersVisible = False
        band21.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup6})
        Me.cboAssistanceWhere.DisplayLayout.BandsSerializer.Add(band21)
        Me.cboAssistanceWhere.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboAssistanceWhere.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboAssistanceWhere.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    End Sub

#End Region

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195543, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195543, 1, 0)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195543)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cboAssistanceWhere.Location = New System.Drawing.Point(288, 161)
        Me.cboAssistanceWhere.Name = "cboAssistanceWhere"
        Me.cboAssistanceWhere.Size = New System.Drawing.Size(144, 25)
        Me.cboAssistanceWhere.TabIndex = 8
        Me.cboAssistanceWhere.ValueMember = "CodeKey"
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSpecialSkills.Appearance = Appearance42
        Me.txtSpecialSkills.Location = New System.Drawing.Point(288, 252)
        Me.txtSpecialSkills.Name = "txtSpecialSkills"
        Me.txtSpecialSkills.Size = New System.Drawing.Size(352, 24)
        Me.txtSpecialSkills.TabIndex = 12
        Appearance43.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtLengthJob.Appearance = Appearance43
        Me.txtLengthJob.Location = New System.Drawing.Point(580, 73)
        Me.txtLengthJob.Name = "txtLengthJob"
        Me.txtLengthJob.Size = New System.Drawing.Size(44, 24)
        Me.txtLengthJob.TabIndex = 4
        Me.lblSkills.Location = New System.Drawing.Point(112, 254)
        Me.lblSkills.Name = "lblSkills"
        Me.lblSkills.Size = New System.Drawing.Size(184, 16)
        Me.lblSkills.TabIndex = 11
        Me.lblSkills.Text = "Please list any special skills:"
        Me.lblLengthJob.Location = New System.Drawing.Point(414, 81)
        Me.lblLengthJob.Name = "lblLengthJob"
        Me.lblLengthJob.Size = New System.Drawing.Size(160, 16)
        Me.lblLengthJob.TabIndex = 3
        Me.lblLengthJob.Text = "How long at current job?"
        Appearance44.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBenefits.Appearance = Appearance44
        Me.chkBenefits.Location = New System.Drawing.Point(288, 77)
        Me.chkBenefits.Name = "chkBenefits"
        Me.chkBenefits.Size = New System.Drawing.Size(80, 20)
        Me.chkBenefits.TabIndex = 2
        Me.chkBenefits.Text = "Benefits"
        Appearance45.ForeColorDisabled = System.Drawing.Color.Black
        Me.opgWorking.Appearance = Appearance45
        Me.opgWorking.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Me.opgWorking.ItemOrigin = New System.Drawing.Point(5, 1)
        ValueListItem1.DataValue = 228
        ValueListItem1.DisplayText = "Full-time"
        ValueListItem2.DataValue = 229
        ValueListItem2.DisplayText = "Part-time"
        Me.opgWorking.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.opgWorking.ItemSpacingVertical = 1
        Me.opgWorking.Location = New System.Drawing.Point(288, 48)
        Me.opgWorking.Name = "opgWorking"
        Me.opgWorking.Size = New System.Drawing.Size(168, 24)
        Me.opgWorking.TabIndex = 1
        Me.lblAssistanceWhere.Location = New System.Drawing.Point(184, 169)
        Me.lblAssistanceWhere.Name = "lblAssistanceWhere"
        Me.lblAssistanceWhere.Size = New System.Drawing.Size(100, 16)
        Me.lblAssistanceWhere.TabIndex = 7
        Me.lblAssistanceWhere.Text = "If yes, where?"
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkSpecialSkills.Appearance = Appearance6
        Me.chkSpecialSkills.Enabled = False
        Me.chkSpecialSkills.Location = New System.Drawing.Point(16, 230)
        Me.chkSpecialSkills.Name = "chkSpecialSkills"
        Me.chkSpecialSkills.Size = New System.Drawing.Size(568, 16)
        Me.chkSpecialSkills.TabIndex = 10
        Me.chkSpecialSkills.TabStop = False
        Me.chkSpecialSkills.Text = "6.  Do you have special skills that would help you in a job?"
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkLackChildCareTrans.Appearance = Appearance1
        Me.chkLackChildCareTrans.Location = New System.Drawing.Point(16, 192)
        Me.chkLackChildCareTrans.Name = "chkLackChildCareTrans"
        Me.chkLackChildCareTrans.Size = New System.Drawing.Size(728, 32)
        Me.chkLackChildCareTrans.TabIndex = 9
        Me.chkLackChildCareTrans.Text = "5.  Is a lack of available/affordable child care or transportation keeping you fr" & _
            "om getting a or keeping a job?"
        Me.lblWorking.Location = New System.Drawing.Point(34, 48)
        Me.lblWorking.Name = "lblWorking"
        Me.lblWorking.Size = New System.Drawing.Size(248, 16)
        Me.lblWorking.TabIndex = 10
        Me.lblWorking.Text = "2.  If you are working, are you working?"
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkSeekAssistance.Appearance = Appearance2
        Me.chkSeekAssistance.Location = New System.Drawing.Point(16, 139)
        Me.chkSeekAssistance.Name = "chkSeekAssistance"
        Me.chkSeekAssistance.Size = New System.Drawing.Size(568, 16)
        Me.chkSeekAssistance.TabIndex = 6
        Me.chkSeekAssistance.Text = "4.  Do you ever seek assistance with rent, utilities or food pantries?"
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkIncomeMeetsBasicExpenses.Appearance = Appearance3
        Me.chkIncomeMeetsBasicExpenses.Location = New System.Drawing.Point(16, 103)
        Me.chkIncomeMeetsBasicExpenses.Name = "chkIncomeMeetsBasicExpenses"
        Me.chkIncomeMeetsBasicExpenses.Size = New System.Drawing.Size(774, 30)
        Me.chkIncomeMeetsBasicExpenses.TabIndex = 5
        Me.chkIncomeMeetsBasicExpenses.Text = "3.  Does your income meet your basic household expenses, which include food, shelt" & _
            "er, clothing and household supplies?"
        Me.lblIncomeSource.Location = New System.Drawing.Point(34, 24)
        Me.lblIncomeSource.Name = "lblIncomeSource"
        Me.lblIncomeSource.Size = New System.Drawing.Size(216, 16)
        Me.lblIncomeSource.TabIndex = 2
        Me.lblIncomeSource.Text = "1.  What is your source of income?"
        Appearance46.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtIncome.Appearance = Appearance46
        Me.txtIncome.Enabled = False
        Me.txtIncome.Location = New System.Drawing.Point(288, 16)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Size = New System.Drawing.Size(368, 24)
        Me.txtIncome.TabIndex = 0
        Appearance25.TextHAlignAsString = "Center"
        Me.lblIncomeEmpl.Appearance = Appearance25
        Me.lblIncomeEmpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncomeEmpl.Location = New System.Drawing.Point(296, 0)
        Me.lblIncomeEmpl.Name = "lblIncomeEmpl"
        Me.lblIncomeEmpl.Size = New System.Drawing.Size(258, 24)
        Me.lblIncomeEmpl.TabIndex = 32
        Me.lblIncomeEmpl.Text = "Client Information Continued"
        Me.tpcEducation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEducation.Controls.Add(Me.grpAdultEducation)
        Me.tpcEducation.Controls.Add(Me.lblEducationTab)
        Me.tpcEducation.Controls.Add(Me.grpChildEducation)
        Me.tpcEducation.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEducation.Name = "tpcEducation"
        Me.tpcEducation.Size = New System.Drawing.Size(855, 508)
        Me.grpAdultEducation.Controls.Add(Me.cboDiplomaGED)
        Me.grpAdultEducation.Controls.Add(Me.chkTechProTraining)
        Me.grpAdultEducation.Controls.Add(Me.lblDiplomaGED)
        Me.grpAdultEducation.Location = New System.Drawing.Point(8, 24)
        Me.grpAdultEducation.Name = "grpAdultEducation"
        Me.grpAdultEducation.Size = New System.Drawing.Size(825, 88)
        Me.grpAdultEducation.TabIndex = 33
        Me.grpAdultEducation.TabStop = False
        Me.grpAdultEducation.Text = "ADULT EDUCATION"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboDiplomaGED.Appearance = Appearance4
        Me.cboDiplomaGED.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboDiplomaGED.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 183
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn1})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.cboDiplomaGED.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboDiplomaGED.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDiplomaGED.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboDiplomaGED.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboDiplomaGED.Location = New System.Drawing.Point(352, 24)
        Me.cboDiplomaGED.Name = "cboDiplomaGED"
        Me.cboDiplomaGED.Size = New System.Drawing.Size(302, 25)
        Me.cboDiplomaGED.TabIndex = 1
        Me.cboDiplomaGED.ValueMember = "CodeKey"
        Appearance47.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkTechProTraining.Appearance = Appearance47
        Me.chkTechProTraining.Location = New System.Drawing.Point(16, 56)
        Me.chkTechProTraining.Name = "chkTechProTraining"
        Me.chkTechProTraining.Size = New System.Drawing.Size(790, 30)
        Me.chkTechProTraining.TabIndex = 2
        Me.chkTechProTraining.Text = "2.  Are you (or another adult) or have you (or another adult) ever attended a te" & _
            "chnical or professional training program?"
        Me.lblDiplomaGED.Location = New System.Drawing.Point(33, 28)
        Me.lblDiplomaGED.Name = "lblDiplomaGED"
        Me.lblDiplomaGED.Size = New System.Drawing.Size(288, 24)
        Me.lblDiplomaGED.TabIndex = 0
        Me.lblDiplomaGED.Text = "1.  Do you or another adult in the house have:"
        Appearance26.TextHAlignAsString = "Center"
        Me.lblEducationTab.Appearance = Appearance26
        Me.lblEducationTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducationTab.Location = New System.Drawing.Point(294, 0)
        Me.lblEducationTab.Name = "lblEducationTab"
        Me.lblEducationTab.Size = New System.Drawing.Size(262, 24)
        Me.lblEducationTab.TabIndex = 31
        Me.lblEducationTab.Text = "Client Information Continued"
        Me.grpChildEducation.Controls.Add(Me.txtChildConcerns)
        Me.grpChildEducation.Controls.Add(Me.chkHeadStart)
        Me.grpChildEducation.Controls.Add(Me.chkDayCare)
        Me.grpChildEducation.Controls.Add(Me.chkAttendRegularly)
        Me.grpChildEducation.Controls.Add(Me.txtChildSchoolPerformance)
        Me.grpChildEducation.Controls.Add(Me.txtSchoolName)
        Me.grpChildEducation.Controls.Add(Me.lblSchoolName)
        Me.grpChildEducation.Controls.Add(Me.lblPrimaryLanguage)
        Me.grpChildEducation.Controls.Add(Me.chkHavePositiveInteractionWithChildren)
        Me.grpChildEducation.Controls.Add(Me.lblHaveChildrenDevelopmentConcerns)
        Me.grpChildEducation.Controls.Add(Me.chkAttendSchool)
        Me.grpChildEducation.Controls.Add(Me.lblChildrenSchoolPerformance)
        Me.grpChildEducation.Controls.Add(Me.chkReceiveDayCareBooksSchoolLunchAssistance)
        Me.grpChildEducation.Controls.Add(Me.lblChildAttend)
        Me.grpChildEducation.Controls.Add(Me.cboPrimaryLanguage)
        Me.grpChildEducation.Location = New System.Drawing.Point(8, 120)
        Me.grpChildEducation.Name = "grpChildEducation"
        Me.grpChildEducation.Size = New System.Drawing.Size(825, 342)
        Me.grpChildEducation.TabIndex = 34
        Me.grpChildEducation.TabStop = False
        Me.grpChildEducation.Text = "CHILD DEVELOPMENT AND EDUCATION"
        Me.txtChildConcerns.Location = New System.Drawing.Point(54, 198)
        Me.txtChildConcerns.Name = "txtChildConcerns"
        Me.txtChildConcerns.Size = New System.Drawing.Size(600, 24)
        Me.txtChildConcerns.TabIndex = 10
        Appearance48.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHeadStart.Appearance = Appearance48
        Me.chkHeadStart.Location = New System.Drawing.Point(390, 69)
        Me.chkHeadStart.Name = "chkHeadStart"
        Me.chkHeadStart.Size = New System.Drawing.Size(88, 16)
        Me.chkHeadStart.TabIndex = 4
        Me.chkHeadStart.Text = "Head Start"
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDayCare.Appearance = Appearance5
        Me.chkDayCare.Location = New System.Drawing.Point(390, 46)
        Me.chkDayCare.Name = "chkDayCare"
        Me.chkDayCare.Size = New System.Drawing.Size(80, 16)
        Me.chkDayCare.TabIndex = 3
        Me.chkDayCare.Text = "day care"
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendRegularly.Appearance = Appearance8
        Me.chkAttendRegularly.Location = New System.Drawing.Point(16, 148)
        Me.chkAttendRegularly.Name = "chkAttendRegularly"
        Me.chkAttendRegularly.Size = New System.Drawing.Size(600, 24)
        Me.chkAttendRegularly.TabIndex = 8
        Me.chkAttendRegularly.Text = "4.  Does your child(ren) attend school regularly?"
        Me.txtChildSchoolPerformance.Location = New System.Drawing.Point(342, 124)
        Me.txtChildSchoolPerformance.Name = "txtChildSchoolPerformance"
        Me.txtChildSchoolPerformance.Size = New System.Drawing.Size(312, 24)
        Me.txtChildSchoolPerformance.TabIndex = 7
        Me.txtSchoolName.Location = New System.Drawing.Point(594, 16)
        Me.txtSchoolName.Name = "txtSchoolName"
        Me.txtSchoolName.Size = New System.Drawing.Size(212, 24)
        Me.txtSchoolName.TabIndex = 2
        Me.lblSchoolName.Location = New System.Drawing.Point(501, 24)
        Me.lblSchoolName.Name = "lblSchoolName"
        Me.lblSchoolName.Size = New System.Drawing.Size(96, 16)
        Me.lblSchoolName.TabIndex = 20
        Me.lblSchoolName.Text = "School Name"
        Me.lblPrimaryLanguage.Location = New System.Drawing.Point(33, 266)
        Me.lblPrimaryLanguage.Name = "lblPrimaryLanguage"
        Me.lblPrimaryLanguage.Size = New System.Drawing.Size(368, 16)
        Me.lblPrimaryLanguage.TabIndex = 12
        Me.lblPrimaryLanguage.Text = "7.  What primary language does your child speak at home?"
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHavePositiveInteractionWithChildren.Appearance = Appearance7
        Me.chkHavePositiveInteractionWithChildren.Location = New System.Drawing.Point(16, 228)
        Me.chkHavePositiveInteractionWithChildren.Name = "chkHavePositiveInteractionWithChildren"
        Me.chkHavePositiveInteractionWithChildren.Size = New System.Drawing.Size(600, 32)
        Me.chkHavePositiveInteractionWithChildren.TabIndex = 11
        Me.chkHavePositiveInteractionWithChildren.Text = "6.  Do you feel that most of the time you interact in a positive manner with your " & _
            "child(ren)?"
        Me.lblHaveChildrenDevelopmentConcerns.Location = New System.Drawing.Point(33, 177)
        Me.lblHaveChildrenDevelopmentConcerns.Name = "lblHaveChildrenDevelopmentConcerns"
        Me.lblHaveChildrenDevelopmentConcerns.Size = New System.Drawing.Size(710, 32)
        Me.lblHaveChildrenDevelopmentConcerns.TabIndex = 9
        Me.lblHaveChildrenDevelopmentConcerns.Text = "5.  What concerns do you have about your child(ren) academic and social behavior " & _
            "or physical development?"
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendSchool.Appearance = Appearance9
        Me.chkAttendSchool.Location = New System.Drawing.Point(390, 24)
        Me.chkAttendSchool.Name = "chkAttendSchool"
        Me.chkAttendSchool.Size = New System.Drawing.Size(64, 16)
        Me.chkAttendSchool.TabIndex = 1
        Me.chkAttendSchool.Text = "school"
        Me.lblChildrenSchoolPerformance.Location = New System.Drawing.Point(34, 127)
        Me.lblChildrenSchoolPerformance.Name = "lblChildrenSchoolPerformance"
        Me.lblChildrenSchoolPerformance.Size = New System.Drawing.Size(288, 16)
        Me.lblChildrenSchoolPerformance.TabIndex = 6
        Me.lblChildrenSchoolPerformance.Text = "3.  How well does your child(ren) do in school?"
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Appearance = Appearance10
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Location = New System.Drawing.Point(16, 100)
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Name = "chkReceiveDayCareBooksSchoolLunchAssistance"
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Size = New System.Drawing.Size(600, 24)
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.TabIndex = 5
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Text = "2. Do you receive assistance in paying for daycare/reduced books/lunches?"
        Me.lblChildAttend.Location = New System.Drawing.Point(33, 24)
        Me.lblChildAttend.Name = "lblChildAttend"
        Me.lblChildAttend.Size = New System.Drawing.Size(328, 16)
        Me.lblChildAttend.TabIndex = 0
        Me.lblChildAttend.Text = "1.  Does your child(ren) attend  (pick any that apply):"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboPrimaryLanguage.Appearance = Appearance11
        Me.cboPrimaryLanguage.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn42.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn42, UltraGridColumn2})
        UltraGridBand2.GroupHeadersVisible = False
        UltraGridBand2.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboPrimaryLanguage.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboPrimaryLanguage.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPrimaryLanguage.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboPrimaryLanguage.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboPrimaryLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrimaryLanguage.Location = New System.Drawing.Point(406, 257)
        Me.cboPrimaryLanguage.Name = "cboPrimaryLanguage"
        Me.cboPrimaryLanguage.Size = New System.Drawing.Size(248, 25)
        Me.cboPrimaryLanguage.TabIndex = 13
        Me.cboPrimaryLanguage.ValueMember = "CodeKey"
        Me.tpcHealth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcHealth.Controls.Add(Me.lblHealth)
        Me.tpcHealth.Controls.Add(Me.grpHealth)
        Me.tpcHealth.Controls.Add(Me.grpTransportation)
        Me.tpcHealth.Controls.Add(Me.grpSupportServices)
        Me.tpcHealth.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcHealth.Name = "tpcHealth"
        Me.tpcHealth.Size = New System.Drawing.Size(855, 508)
        Appearance39.TextHAlignAsString = "Center"
        Me.lblHealth.Appearance = Appearance39
        Me.lblHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.Location = New System.Drawing.Point(290, 0)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(271, 24)
        Me.lblHealth.TabIndex = 37
        Me.lblHealth.Text = "Client Information Continued"
        Me.grpHealth.BackColor = System.Drawing.SystemColors.Control
        Me.grpHealth.Controls.Add(Me.chkCanObtainPrescriptions)
        Me.grpHealth.Controls.Add(Me.chkCoPaymentsPaid)
        Me.grpHealth.Controls.Add(Me.chkYouPrimaryDoctor)
        Me.grpHealth.Controls.Add(Me.chkImmediateMedicalAttentionMet)
        Me.grpHealth.Controls.Add(Me.chkUseFreeClinics)
        Me.grpHealth.Controls.Add(Me.chkChildPrimaryDoctor)
        Me.grpHealth.Controls.Add(Me.chkCurrentImmunizations)
        Me.grpHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHealth.Location = New System.Drawing.Point(16, 24)
        Me.grpHealth.Name = "grpHealth"
        Me.grpHealth.Size = New System.Drawing.Size(832, 117)
        Me.grpHealth.TabIndex = 36
        Me.grpHealth.TabStop = False
        Me.grpHealth.Text = "HEALTH - Select all that pertains to you/your family:"
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCanObtainPrescriptions.Appearance = Appearance12
        Me.chkCanObtainPrescriptions.Location = New System.Drawing.Point(8, 90)
        Me.chkCanObtainPrescriptions.Name = "chkCanObtainPrescriptions"
        Me.chkCanObtainPrescriptions.Size = New System.Drawing.Size(480, 16)
        Me.chkCanObtainPrescriptions.TabIndex = 3
        Me.chkCanObtainPrescriptions.Text = "Can obtain medical prescriptions that have been prescribed by your doctor."
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCoPaymentsPaid.Appearance = Appearance13
        Me.chkCoPaymentsPaid.Location = New System.Drawing.Point(542, 68)
        Me.chkCoPaymentsPaid.Name = "chkCoPaymentsPaid"
        Me.chkCoPaymentsPaid.Size = New System.Drawing.Size(168, 16)
        Me.chkCoPaymentsPaid.TabIndex = 6
        Me.chkCoPaymentsPaid.Text = "Co-payments are paid"
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkYouPrimaryDoctor.Appearance = Appearance14
        Me.chkYouPrimaryDoctor.Location = New System.Drawing.Point(542, 46)
        Me.chkYouPrimaryDoctor.Name = "chkYouPrimaryDoctor"
        Me.chkYouPrimaryDoctor.Size = New System.Drawing.Size(256, 16)
        Me.chkYouPrimaryDoctor.TabIndex = 5
        Me.chkYouPrimaryDoctor.Text = "You have a Primary Care Doctor"
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkImmediateMedicalAttentionMet.Appearance = Appearance15
        Me.chkImmediateMedicalAttentionMet.Location = New System.Drawing.Point(8, 68)
        Me.chkImmediateMedicalAttentionMet.Name = "chkImmediateMedicalAttentionMet"
        Me.chkImmediateMedicalAttentionMet.Size = New System.Drawing.Size(344, 16)
        Me.chkImmediateMedicalAttentionMet.TabIndex = 2
        Me.chkImmediateMedicalAttentionMet.Text = "Medical treatment is sought right away when needed"
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkUseFreeClinics.Appearance = Appearance16
        Me.chkUseFreeClinics.Location = New System.Drawing.Point(8, 46)
        Me.chkUseFreeClinics.Name = "chkUseFreeClinics"
        Me.chkUseFreeClinics.Size = New System.Drawing.Size(232, 16)
        Me.chkUseFreeClinics.TabIndex = 1
        Me.chkUseFreeClinics.Text = "Use free or sliding scale fee clinics"
        Appearance17.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkChildPrimaryDoctor.Appearance = Appearance17
        Me.chkChildPrimaryDoctor.Location = New System.Drawing.Point(542, 24)
        Me.chkChildPrimaryDoctor.Name = "chkChildPrimaryDoctor"
        Me.chkChildPrimaryDoctor.Size = New System.Drawing.Size(256, 16)
        Me.chkChildPrimaryDoctor.TabIndex = 4
        Me.chkChildPrimaryDoctor.Text = "Child(ren) have a Primary Care Doctor"
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCurrentImmunizations.Appearance = Appearance18
        Me.chkCurrentImmunizations.Location = New System.Drawing.Point(8, 24)
        Me.chkCurrentImmunizations.Name = "chkCurrentImmunizations"
        Me.chkCurrentImmunizations.Size = New System.Drawing.Size(232, 16)
        Me.chkCurrentImmunizations.TabIndex = 0
        Me.chkCurrentImmunizations.Text = "Child(ren) immunizations current"
        Me.grpTransportation.BackColor = System.Drawing.SystemColors.Control
        Me.grpTransportation.Controls.Add(Me.chkCurrentLicense)
        Me.grpTransportation.Controls.Add(Me.txtTransportationNeedsDescription)
        Me.grpTransportation.Controls.Add(Me.lblTransportationNeedsDesc)
        Me.grpTransportation.Controls.Add(Me.chkMostTransportationNeedsMet)
        Me.grpTransportation.Controls.Add(Me.chkPlatesRegisteredInYourName)
        Me.grpTransportation.Controls.Add(Me.chkPlatesRegistered)
        Me.grpTransportation.Controls.Add(Me.chkCarInsurance)
        Me.grpTransportation.Controls.Add(Me.chkDoYouOwnCar)
        Me.grpTransportation.Controls.Add(Me.chkVehiclesReliable)
        Me.grpTransportation.Controls.Add(Me.chkDoYouDrive)
        Me.grpTransportation.Controls.Add(Me.chkDriversLicense)
        Me.grpTransportation.Controls.Add(Me.chkPublicTransportationAvailable)
        Me.grpTransportation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTransportation.Location = New System.Drawing.Point(16, 147)
        Me.grpTransportation.Name = "grpTransportation"
        Me.grpTransportation.Size = New System.Drawing.Size(832, 188)
        Me.grpTransportation.TabIndex = 37
        Me.grpTransportation.TabStop = False
        Me.grpTransportation.Text = "TRANSPORTATION - Select all that pertains to your Household"
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCurrentLicense.Appearance = Appearance19
        Me.chkCurrentLicense.Location = New System.Drawing.Point(542, 46)
        Me.chkCurrentLicense.Name = "chkCurrentLicense"
        Me.chkCurrentLicense.Size = New System.Drawing.Size(112, 16)
        Me.chkCurrentLicense.TabIndex = 7
        Me.chkCurrentLicense.Text = "Is it Current?"
        Me.txtTransportationNeedsDescription.Location = New System.Drawing.Point(170, 150)
        Me.txtTransportationNeedsDescription.Name = "txtTransportationNeedsDescription"
        Me.txtTransportationNeedsDescription.Size = New System.Drawing.Size(432, 24)
        Me.txtTransportationNeedsDescription.TabIndex = 6
        Me.lblTransportationNeedsDesc.Location = New System.Drawing.Point(26, 156)
        Me.lblTransportationNeedsDesc.Name = "lblTransportationNeedsDesc"
        Me.lblTransportationNeedsDesc.Size = New System.Drawing.Size(136, 16)
        Me.lblTransportationNeedsDesc.TabIndex = 28
        Me.lblTransportationNeedsDesc.Text = "If not, please explain:"
        Appearance20.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMostTransportationNeedsMet.Appearance = Appearance20
        Me.chkMostTransportationNeedsMet.Location = New System.Drawing.Point(8, 134)
        Me.chkMostTransportationNeedsMet.Name = "chkMostTransportationNeedsMet"
        Me.chkMostTransportationNeedsMet.Size = New System.Drawing.Size(616, 16)
        Me.chkMostTransportationNeedsMet.TabIndex = 5
        Me.chkMostTransportationNeedsMet.Text = "Would you say that most or all of your transportation needs are met?"
        Appearance21.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPlatesRegisteredInYourName.Appearance = Appearance21
        Me.chkPlatesRegisteredInYourName.Location = New System.Drawing.Point(542, 112)
        Me.chkPlatesRegisteredInYourName.Name = "chkPlatesRegisteredInYourName"
        Me.chkPlatesRegisteredInYourName.Size = New System.Drawing.Size(240, 16)
        Me.chkPlatesRegisteredInYourName.TabIndex = 10
        Me.chkPlatesRegisteredInYourName.Text = "Is your car registered in your name?"
        Appearance22.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPlatesRegistered.Appearance = Appearance22
        Me.chkPlatesRegistered.Location = New System.Drawing.Point(8, 112)
        Me.chkPlatesRegistered.Name = "chkPlatesRegistered"
        Me.chkPlatesRegistered.Size = New System.Drawing.Size(280, 16)
        Me.chkPlatesRegistered.TabIndex = 4
        Me.chkPlatesRegistered.Text = "Is your car registered with current plates?"
        Appearance23.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCarInsurance.Appearance = Appearance23
        Me.chkCarInsurance.Location = New System.Drawing.Point(542, 90)
        Me.chkCarInsurance.Name = "chkCarInsurance"
        Me.chkCarInsurance.Size = New System.Drawing.Size(192, 16)
        Me.chkCarInsurance.TabIndex = 9
        Me.chkCarInsurance.Text = "Do you have car insurance?"
        Appearance24.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDoYouOwnCar.Appearance = Appearance24
        Me.chkDoYouOwnCar.Location = New System.Drawing.Point(542, 68)
        Me.chkDoYouOwnCar.Name = "chkDoYouOwnCar"
        Me.chkDoYouOwnCar.Size = New System.Drawing.Size(136, 16)
        Me.chkDoYouOwnCar.TabIndex = 8
        Me.chkDoYouOwnCar.Text = "Do you own a car?"
        Appearance40.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkVehiclesReliable.Appearance = Appearance40
        Me.chkVehiclesReliable.Location = New System.Drawing.Point(8, 90)
        Me.chkVehiclesReliable.Name = "chkVehiclesReliable"
        Me.chkVehiclesReliable.Size = New System.Drawing.Size(280, 16)
        Me.chkVehiclesReliable.TabIndex = 3
        Me.chkVehiclesReliable.Text = "If you own a car, is it reliable and safe?"
        Appearance41.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDoYouDrive.Appearance = Appearance41
        Me.chkDoYouDrive.Location = New System.Drawing.Point(8, 68)
        Me.chkDoYouDrive.Name = "chkDoYouDrive"
        Me.chkDoYouDrive.Size = New System.Drawing.Size(232, 16)
        Me.chkDoYouDrive.TabIndex = 2
        Me.chkDoYouDrive.Text = "Do you drive?"
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDriversLicense.Appearance = Appearance28
        Me.chkDriversLicense.Location = New System.Drawing.Point(8, 46)
        Me.chkDriversLicense.Name = "chkDriversLicense"
        Me.chkDriversLicense.Size = New System.Drawing.Size(232, 16)
        Me.chkDriversLicense.TabIndex = 1
        Me.chkDriversLicense.Text = "Do you have a driver's license?"
        Appearance29.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPublicTransportationAvailable.Appearance = Appearance29
        Me.chkPublicTransportationAvailable.Location = New System.Drawing.Point(8, 24)
        Me.chkPublicTransportationAvailable.Name = "chkPublicTransportationAvailable"
        Me.chkPublicTransportationAvailable.Size = New System.Drawing.Size(616, 16)
        Me.chkPublicTransportationAvailable.TabIndex = 0
        Me.chkPublicTransportationAvailable.Text = "Is public transportation available to you or available in your area?"
        Me.grpSupportServices.BackColor = System.Drawing.SystemColors.Control
        Me.grpSupportServices.Controls.Add(Me.chkActiveInSocialGroups)
        Me.grpSupportServices.Controls.Add(Me.chkRelyOnOthersToAccessServices)
        Me.grpSupportServices.Controls.Add(Me.chkCanAccessServices)
        Me.grpSupportServices.Controls.Add(Me.lblSocialGroups)
        Me.grpSupportServices.Controls.Add(Me.txtSocialGroups)
        Me.grpSupportServices.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSupportServices.Location = New System.Drawing.Point(16, 341)
        Me.grpSupportServices.Name = "grpSupportServices"
        Me.grpSupportServices.Size = New System.Drawing.Size(832, 151)
        Me.grpSupportServices.TabIndex = 0
        Me.grpSupportServices.TabStop = False
        Me.grpSupportServices.Text = "SUPPORT SERVICES"
        Appearance30.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkActiveInSocialGroups.Appearance = Appearance30
        Me.chkActiveInSocialGroups.Enabled = False
        Me.chkActiveInSocialGroups.Location = New System.Drawing.Point(8, 66)
        Me.chkActiveInSocialGroups.Name = "chkActiveInSocialGroups"
        Me.chkActiveInSocialGroups.Size = New System.Drawing.Size(616, 24)

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteDisbursed", 0, Nothing, 38195563, 0, 0)
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StickerCount", 1, Nothing, 38195563, 1, 0)
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BagCount", 2, Nothing, 38195563, 2, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195563)
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'chkActiveInSocialGroups
        '
        Me.chkActiveInSocialGroups.TabIndex = 2
        Me.chkActiveInSocialGroups.TabStop = False
        Me.chkActiveInSocialGroups.Text = "3.  Are you actively involved in social groups, such as your church, child(ren)'" & _
            "s schools or others?"
        '
        'chkRelyOnOthersToAccessServices
        '
        Appearance177.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkRelyOnOthersToAccessServices.Appearance = Appearance177
        Me.chkRelyOnOthersToAccessServices.Location = New System.Drawing.Point(8, 44)
        Me.chkRelyOnOthersToAccessServices.Name = "chkRelyOnOthersToAccessServices"
        Me.chkRelyOnOthersToAccessServices.Size = New System.Drawing.Size(616, 16)
        Me.chkRelyOnOthersToAccessServices.TabIndex = 1
        Me.chkRelyOnOthersToAccessServices.Text = "2.  Do you rely on others to access resrouces for you and your family?"
        '
        'chkCanAccessServices
        '
        Appearance186.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCanAccessServices.Appearance = Appearance186
        Me.chkCanAccessServices.Location = New System.Drawing.Point(8, 22)
        Me.chkCanAccessServices.Name = "chkCanAccessServices"
        Me.chkCanAccessServices.Size = New System.Drawing.Size(616, 16)
        Me.chkCanAccessServices.TabIndex = 0
        Me.chkCanAccessServices.Text = "1.  Can you access necessary services in your community?"
        '
        'lblSocialGroups
        '
        Me.lblSocialGroups.Location = New System.Drawing.Point(26, 101)
        Me.lblSocialGroups.Name = "lblSocialGroups"
        Me.lblSocialGroups.Size = New System.Drawing.Size(112, 16)
        Me.lblSocialGroups.TabIndex = 30
        Me.lblSocialGroups.Text = "If yes, please list:"
        '
        'txtSocialGroups
        '
        Me.txtSocialGroups.Location = New System.Drawing.Point(170, 96)
        Me.txtSocialGroups.Name = "txtSocialGroups"
        Me.txtSocialGroups.Size = New System.Drawing.Size(432, 24)
        Me.txtSocialGroups.TabIndex = 3
        '
        'tpcSubstance
        '
        Me.tpcSubstance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcSubstance.Controls.Add(Me.grpSubstance)
        Me.tpcSubstance.Controls.Add(Me.lblSubstance)
        Me.tpcSubstance.Controls.Add(Me.grpFamilyRelations)
        Me.tpcSubstance.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcSubstance.Name = "tpcSubstance"
        Me.tpcSubstance.Size = New System.Drawing.Size(855, 508)
        '
        'grpSubstance
        '
        Me.grpSubstance.BackColor = System.Drawing.SystemColors.Control
        Me.grpSubstance.Controls.Add(Me.chkHadRecourseFromSubstanceAbuse)
        Me.grpSubstance.Controls.Add(Me.chkAnyoneUseIllegalDrugs)
        Me.grpSubstance.Controls.Add(Me.chkBeenInvolvedInSubstanceAbuse)
        Me.grpSubstance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSubstance.Location = New System.Drawing.Point(16, 24)
        Me.grpSubstance.Name = "grpSubstance"
        Me.grpSubstance.Size = New System.Drawing.Size(821, 112)
        Me.grpSubstance.TabIndex = 39
        Me.grpSubstance.TabStop = False
        Me.grpSubstance.Text = "SUBSTANCE USE"
        '
        'chkHadRecourseFromSubstanceAbuse
        '
        Appearance178.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHadRecourseFromSubstanceAbuse.Appearance = Appearance178
        Me.chkHadRecourseFromSubstanceAbuse.Location = New System.Drawing.Point(8, 56)
        Me.chkHadRecourseFromSubstanceAbuse.Name = "chkHadRecourseFromSubstanceAbuse"
        Me.chkHadRecourseFromSubstanceAbuse.Size = New System.Drawing.Size(782, 32)
        Me.chkHadRecourseFromSubstanceAbuse.TabIndex = 246
        Me.chkHadRecourseFromSubstanceAbuse.Text = "2.  Have you or anyone in your family ever lost a job, not gotten a job or had leg" & _
            "al problems because of substance use?"
        '
        'chkAnyoneUseIllegalDrugs
        '
        Appearance187.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAnyoneUseIllegalDrugs.Appearance = Appearance187
        Me.chkAnyoneUseIllegalDrugs.Location = New System.Drawing.Point(8, 88)
        Me.chkAnyoneUseIllegalDrugs.Name = "chkAnyoneUseIllegalDrugs"
        Me.chkAnyoneUseIllegalDrugs.Size = New System.Drawing.Size(616, 16)
        Me.chkAnyoneUseIllegalDrugs.TabIndex = 247
        Me.chkAnyoneUseIllegalDrugs.Text = "3.  Does anyone in your family use illegal drugs?"
        '
        'chkBeenInvolvedInSubstanceAbuse
        '
        Appearance179.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBeenInvolvedInSubstanceAbuse.Appearance = Appearance179
        Me.chkBeenInvolvedInSubstanceAbuse.Location = New System.Drawing.Point(8, 24)
        Me.chkBeenInvolvedInSubstanceAbuse.Name = "chkBeenInvolvedInSubstanceAbuse"
        Me.chkBeenInvolvedInSubstanceAbuse.Size = New System.Drawing.Size(782, 32)
        Me.chkBeenInvolvedInSubstanceAbuse.TabIndex = 245
        Me.chkBeenInvolvedInSubstanceAbuse.Text = "1.  Have you or anyone in your family ever been involved in substance abuse or eve" & _
            "r attended a recovery program?"
        '
        'lblSubstance
        '
        Appearance199.TextHAlignAsString = "Center"
        Me.lblSubstance.Appearance = Appearance199
        Me.lblSubstance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubstance.Location = New System.Drawing.Point(266, 0)
        Me.lblSubstance.Name = "lblSubstance"
        Me.lblSubstance.Size = New System.Drawing.Size(318, 24)
        Me.lblSubstance.TabIndex = 38
        Me.lblSubstance.Text = "Client Information Continued"
        '
        'grpFamilyRelations
        '
        Me.grpFamilyRelations.BackColor = System.Drawing.SystemColors.Control
        Me.grpFamilyRelations.Controls.Add(Me.chkFamilyBeenExposedToDomesticViolence)
        Me.grpFamilyRelations.Controls.Add(Me.chkHaveSoughtCounselingForAbuse)
        Me.grpFamilyRelations.Controls.Add(Me.chkBeenExposedToDomesticViolence)
        Me.grpFamilyRelations.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFamilyRelations.Location = New System.Drawing.Point(16, 152)
        Me.grpFamilyRelations.Name = "grpFamilyRelations"
        Me.grpFamilyRelations.Size = New System.Drawing.Size(821, 112)
        Me.grpFamilyRelations.TabIndex = 40
        Me.grpFamilyRelations.TabStop = False
        Me.grpFamilyRelations.Text = "FAMILY RELATIONS/DOMESTIC VIOLENCE"
        '
        'chkFamilyBeenExposedToDomesticViolence
        '
        Appearance180.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFamilyBeenExposedToDomesticViolence.Appearance = Appearance180
        Me.chkFamilyBeenExposedToDomesticViolence.Location = New System.Drawing.Point(8, 56)
        Me.chkFamilyBeenExposedToDomesticViolence.Name = "chkFamilyBeenExposedToDomesticViolence"
        Me.chkFamilyBeenExposedToDomesticViolence.Size = New System.Drawing.Size(758, 32)
        Me.chkFamilyBeenExposedToDomesticViolence.TabIndex = 249
        Me.chkFamilyBeenExposedToDomesticViolence.Text = "2.  Is domestic violence or child abuse/neglect currently happening in your family" & _
            " or has happened in the past?"
        '
        'chkHaveSoughtCounselingForAbuse
        '
        Appearance181.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHaveSoughtCounselingForAbuse.Appearance = Appearance181
        Me.chkHaveSoughtCounselingForAbuse.Location = New System.Drawing.Point(8, 88)
        Me.chkHaveSoughtCounselingForAbuse.Name = "chkHaveSoughtCounselingForAbuse"
        Me.chkHaveSoughtCounselingForAbuse.Size = New System.Drawing.Size(616, 16)
        Me.chkHaveSoughtCounselingForAbuse.TabIndex = 250
        Me.chkHaveSoughtCounselingForAbuse.Text = "3.  If there has been abuse/neglect are you seeking counseling?"
        '
        'chkBeenExposedToDomesticViolence
        '
        Appearance182.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBeenExposedToDomesticViolence.Appearance = Appearance182
        Me.chkBeenExposedToDomesticViolence.Location = New System.Drawing.Point(8, 24)
        Me.chkBeenExposedToDomesticViolence.Name = "chkBeenExposedToDomesticViolence"
        Me.chkBeenExposedToDomesticViolence.Size = New System.Drawing.Size(710, 32)
        Me.chkBeenExposedToDomesticViolence.TabIndex = 248
        Me.chkBeenExposedToDomesticViolence.Text = "1.  Have you or anyone close to you ever experienced domestic violence or child ab" & _
            "use/neglect?"
        '
        'tpcTrash
        '
        Me.tpcTrash.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcTrash.Controls.Add(Me.cmdRemoveTrashSticker)
        Me.tpcTrash.Controls.Add(Me.cmdAddTrashSticker)
        Me.tpcTrash.Controls.Add(Me.grdTrashStickers)
        Me.tpcTrash.Controls.Add(Me.lblTrash)
        Me.tpcTrash.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcTrash.Name = "tpcTrash"
        Me.tpcTrash.Size = New System.Drawing.Size(855, 508)
        '
        'cmdRemoveTrashSticker
        '
        Appearance183.FontData.SizeInPoints = 8.0!
        Me.cmdRemoveTrashSticker.Appearance = Appearance183
        Me.cmdRemoveTrashSticker.Location = New System.Drawing.Point(472, 102)
        Me.cmdRemoveTrashSticker.Name = "cmdRemoveTrashSticker"
        Me.cmdRemoveTrashSticker.Size = New System.Drawing.Size(128, 24)
        Me.cmdRemoveTrashSticker.TabIndex = 253
        Me.cmdRemoveTrashSticker.Text = "Remove Trash Sticker"
        '
        'cmdAddTrashSticker
        '
        Appearance184.FontData.SizeInPoints = 8.0!
        Me.cmdAddTrashSticker.Appearance = Appearance184
        Me.cmdAddTrashSticker.Location = New System.Drawing.Point(472, 72)
        Me.cmdAddTrashSticker.Name = "cmdAddTrashSticker"
        Me.cmdAddTrashSticker.Size = New System.Drawing.Size(128, 24)
        Me.cmdAddTrashSticker.TabIndex = 251
        Me.cmdAddTrashSticker.Text = "Add &Trash Sticker"
        '
        'grdTrashStickers
        '
        Appearance185.FontData.SizeInPoints = 8.0!
        Me.grdTrashStickers.DisplayLayout.Appearance = Appearance185
        Me.grdTrashStickers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn68.DataType = GetType(Date)
        UltraGridColumn68.Header.Caption = "Date Disbursed"
        UltraGridColumn68.Width = 134
        UltraGridColumn69.DataType = GetType(Integer)
        UltraGridColumn69.Header.Caption = "Sticker Count"
        UltraGridColumn69.Width = 157
        UltraGridColumn70.DataType = GetType(Integer)
        UltraGridColumn70.Header.Caption = "Bag Count"
        UltraGridColumn70.Width = 111
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn68, UltraGridColumn69, UltraGridColumn70})
        UltraGridBand8.GroupHeadersVisible = False
        UltraGridBand8.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        UltraGridBand8.ScrollTipField = "dteDisbursed"
        Me.grdTrashStickers.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.grdTrashStickers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdTrashStickers.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdTrashStickers.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdTrashStickers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdTrashStickers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTrashStickers.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdTrashStickers.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdTrashStickers.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.grdTrashStickers.Location = New System.Drawing.Point(16, 40)
        Me.grdTrashStickers.Name = "grdTrashStickers"
        Me.grdTrashStickers.Size = New System.Drawing.Size(440, 210)
        Me.grdTrashStickers.TabIndex = 252
        Me.grdTrashStickers.Text = "Trash Stickers"
        '
        'lblTrash
        '
        Appearance188.TextHAlignAsString = "Center"
        Me.lblTrash.Appearance = Appearance188
        Me.lblTrash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrash.Location = New System.Drawing.Point(331, 0)
        Me.lblTrash.Name = "lblTrash"
        Me.lblTrash.Size = New System.Drawing.Size(189, 24)
        Me.lblTrash.TabIndex = 39
        Me.lblTrash.Text = "Trash Sticker Program"
        '
        'tpcWater
        '
        Me.tpcWater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcWater.Controls.Add(Me.lblDateofService2)
        Me.tpcWater.Controls.Add(Me.uccDateOfService2)
        Me.tpcWater.Controls.Add(Me.uceBenefitAmount2)
        Me.tpcWater.Controls.Add(Me.lblBenefitAmount2)
        Me.tpcWater.Controls.Add(Me.lblIneligibleAssisted)
        Me.tpcWater.Controls.Add(Me.chkAlreadyBeenAssisted)
        Me.tpcWater.Controls.Add(Me.lblIneligibleOverdue)
        Me.tpcWater.Controls.Add(Me.chkOverdueBill)
        Me.tpcWater.Controls.Add(Me.lblDateofService)
        Me.tpcWater.Controls.Add(Me.uccDateofService)
        Me.tpcWater.Controls.Add(Me.uceBenefitAmount)
        Me.tpcWater.Controls.Add(Me.lblBenefitAmount)
        Me.tpcWater.Controls.Add(Me.txtNameonAccount)
        Me.tpcWater.Controls.Add(Me.lblNameonAccount)
        Me.tpcWater.Controls.Add(Me.txtAccountNumber)
        Me.tpcWater.Controls.Add(Me.lblAccountNumber)
        Me.tpcWater.Controls.Add(Me.lblWater)
        Me.tpcWater.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcWater.Name = "tpcWater"
        Me.tpcWater.Size = New System.Drawing.Size(855, 508)
        '
        'lblDateofService2
        '
        Me.lblDateofService2.Location = New System.Drawing.Point(320, 112)
        Me.lblDateofService2.Name = "lblDateofService2"
        Me.lblDateofService2.Size = New System.Drawing.Size(128, 23)
        Me.lblDateofService2.TabIndex = 11
        Me.lblDateofService2.Text = "2nd Date of Service"
        '
        'uccDateOfService2
        '
        Appearance189.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccDateOfService2.Appearance = Appearance189
        Me.uccDateOfService2.BackColor = System.Drawing.SystemColors.Window
        Me.uccDateOfService2.DateButtons.Add(DateButton1)
        Me.uccDateOfService2.Location = New System.Drawing.Point(456, 112)
        Me.uccDateOfService2.Name = "uccDateOfService2"
        Me.uccDateOfService2.NonAutoSizeHeight = 21
        Me.uccDateOfService2.Size = New System.Drawing.Size(104, 21)
        Me.uccDateOfService2.TabIndex = 12
        Me.uccDateOfService2.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'uceBenefitAmount2
        '
        Me.uceBenefitAmount2.Location = New System.Drawing.Point(160, 112)
        Me.uceBenefitAmount2.Name = "uceBenefitAmount2"
        Me.uceBenefitAmount2.Size = New System.Drawing.Size(100, 24)
        Me.uceBenefitAmount2.TabIndex = 10
        '
        'lblBenefitAmount2
        '
        Me.lblBenefitAmount2.Location = New System.Drawing.Point(24, 112)
        Me.lblBenefitAmount2.Name = "lblBenefitAmount2"
        Me.lblBenefitAmount2.Size = New System.Drawing.Size(128, 23)
        Me.lblBenefitAmount2.TabIndex = 9
        Me.lblBenefitAmount2.Text = "2nd Benefit Amount"
        '
        'lblIneligibleAssisted
        '
        Appearance190.ForeColor = System.Drawing.Color.Red
        Me.lblIneligibleAssisted.Appearance = Appearance190
        Me.lblIneligibleAssisted.Location = New System.Drawing.Point(48, 240)
        Me.lblIneligibleAssisted.Name = "lblIneligibleAssisted"
        Me.lblIneligibleAssisted.Size = New System.Drawing.Size(224, 23)
        Me.lblIneligibleAssisted.TabIndex = 16
        Me.lblIneligibleAssisted.Text = "**Client is Ineligible if  checked."
        '
        'chkAlreadyBeenAssisted
        '
        Appearance191.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAlreadyBeenAssisted.Appearance = Appearance191
        Me.chkAlreadyBeenAssisted.Location = New System.Drawing.Point(32, 216)
        Me.chkAlreadyBeenAssisted.Name = "chkAlreadyBeenAssisted"
        Me.chkAlreadyBeenAssisted.Size = New System.Drawing.Size(440, 20)
        Me.chkAlreadyBeenAssisted.TabIndex = 15
        Me.chkAlreadyBeenAssisted.Text = "Has client already been assisted this calendar year?"
        '
        'lblIneligibleOverdue
        '
        Appearance192.ForeColor = System.Drawing.Color.Red
        Me.lblIneligibleOverdue.Appearance = Appearance192
        Me.lblIneligibleOverdue.Location = New System.Drawing.Point(48, 176)
        Me.lblIneligibleOverdue.Name = "lblIneligibleOverdue"
        Me.lblIneligibleOverdue.Size = New System.Drawing.Size(224, 23)
        Me.lblIneligibleOverdue.TabIndex = 14
        Me.lblIneligibleOverdue.Text = "**Client is Ineligible if not checked."
        '
        'chkOverdueBill
        '
        Appearance193.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkOverdueBill.Appearance = Appearance193
        Me.chkOverdueBill.Location = New System.Drawing.Point(32, 152)
        Me.chkOverdueBill.Name = "chkOverdueBill"
        Me.chkOverdueBill.Size = New System.Drawing.Size(440, 20)
        Me.chkOverdueBill.TabIndex = 13
        Me.chkOverdueBill.Text = "Does overdue bill include at least two months of service charges?"
        '
        'lblDateofService
        '
        Me.lblDateofService.Location = New System.Drawing.Point(320, 72)
        Me.lblDateofService.Name = "lblDateofService"
        Me.lblDateofService.Size = New System.Drawing.Size(104, 23)
        Me.lblDateofService.TabIndex = 7
        Me.lblDateofService.Text = "Date of Service"
        '
        'uccDateofService
        '
        Appearance194.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccDateofService.Appearance = Appearance194
        Me.uccDateofService.BackColor = System.Drawing.SystemColors.Window
        Me.uccDateofService.DateButtons.Add(DateButton2)
        Me.uccDateofService.Location = New System.Drawing.Point(456, 72)
        Me.uccDateofService.Name = "uccDateofService"
        Me.uccDateofService.NonAutoSizeHeight = 21
        Me.uccDateofService.Size = New System.Drawing.Size(104, 21)
        Me.uccDateofService.TabIndex = 8
        Me.uccDateofService.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'uceBenefitAmount
        '
        Me.uceBenefitAmount.Location = New System.Drawing.Point(160, 72)
        Me.uceBenefitAmount.Name = "uceBenefitAmount"
        Me.uceBenefitAmount.Size = New System.Drawing.Size(100, 24)
        Me.uceBenefitAmount.TabIndex = 6
        '
        'lblBenefitAmount
        '
        Me.lblBenefitAmount.Location = New System.Drawing.Point(24, 72)
        Me.lblBenefitAmount.Name = "lblBenefitAmount"
        Me.lblBenefitAmount.Size = New System.Drawing.Size(120, 23)
        Me.lblBenefitAmount.TabIndex = 5
        Me.lblBenefitAmount.Text = "Benefit Amount"
        '
        'txtNameonAccount
        '
        Me.txtNameonAccount.Location = New System.Drawing.Point(456, 32)
        Me.txtNameonAccount.Name = "txtNameonAccount"
        Me.txtNameonAccount.Size = New System.Drawing.Size(160, 24)
        Me.txtNameonAccount.TabIndex = 4
        '
        'lblNameonAccount
        '
        Me.lblNameonAccount.Location = New System.Drawing.Point(320, 32)
        Me.lblNameonAccount.Name = "lblNameonAccount"
        Me.lblNameonAccount.Size = New System.Drawing.Size(120, 16)
        Me.lblNameonAccount.TabIndex = 3
        Me.lblNameonAccount.Text = "Name on Account"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(160, 32)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtAccountNumber.TabIndex = 2
        '
        'lblAccountNumber
        '
        Me.lblAccountNumber.Location = New System.Drawing.Point(24, 32)
        Me.lblAccountNumber.Name = "lblAccountNumber"
        Me.lblAccountNumber.Size = New System.Drawing.Size(120, 23)
        Me.lblAccountNumber.TabIndex = 1
        Me.lblAccountNumber.Text = "Account Number"
        '
        'lblWater
        '
        Appearance195.TextHAlignAsString = "Center"
        Me.lblWater.Appearance = Appearance195
        Me.lblWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWater.Location = New System.Drawing.Point(358, 0)
        Me.lblWater.Name = "lblWater"
        Me.lblWater.Size = New System.Drawing.Size(134, 24)
        Me.lblWater.TabIndex = 0
        Me.lblWater.Text = "Water Program"
        '
        'tpcWheels
        '
        Me.tpcWheels.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcWheels.Controls.Add(Me.grpNeeds)
        Me.tpcWheels.Controls.Add(Me.grpCarInsuranceInfo)
        Me.tpcWheels.Controls.Add(Me.lblWheelsToWork)
        Me.tpcWheels.Controls.Add(Me.grpVehicleInfo)
        Me.tpcWheels.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcWheels.Name = "tpcWheels"
        Me.tpcWheels.Size = New System.Drawing.Size(855, 508)
        '
        'grpNeeds
        '
        Me.grpNeeds.BackColor = System.Drawing.SystemColors.Control
        Me.grpNeeds.Controls.Add(Me.chkOperateStandardTrans)
        Me.grpNeeds.Controls.Add(Me.chkNeedCarForSchool)
        Me.grpNeeds.Controls.Add(Me.lblNeedCarReasons)
        Me.grpNeeds.Controls.Add(Me.chkDriveMiles)
        Me.grpNeeds.Controls.Add(Me.chkTransportChildren)
        Me.grpNeeds.Controls.Add(Me.chkShiftWorked)
        Me.grpNeeds.Controls.Add(Me.chkNeedCarForWork)
        Me.grpNeeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpNeeds.Location = New System.Drawing.Point(24, 224)
        Me.grpNeeds.Name = "grpNeeds"
        Me.grpNeeds.Size = New System.Drawing.Size(632, 194)
        Me.grpNeeds.TabIndex = 52
        Me.grpNeeds.TabStop = False
        Me.grpNeeds.Text = "TRANSPORTATION NEEDS QUESTIONS"
        '
        'chkOperateStandardTrans
        '
        Appearance196.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkOperateStandardTrans.Appearance = Appearance196
        Me.chkOperateStandardTrans.Location = New System.Drawing.Point(16, 148)
        Me.chkOperateStandardTrans.Name = "chkOperateStandardTrans"
        Me.chkOperateStandardTrans.Size = New System.Drawing.Size(584, 16)
        Me.chkOperateStandardTrans.TabIndex = 272
        Me.chkOperateStandardTrans.Text = "Can the applicant operate a vehicle with standard transmission?"
        '
        'chkNeedCarForSchool
        '
        Appearance197.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkNeedCarForSchool.Appearance = Appearance197
        Me.chkNeedCarForSchool.Location = New System.Drawing.Point(248, 126)
        Me.chkNeedCarForSchool.Name = "chkNeedCarForSchool"
        Me.chkNeedCarForSchool.Size = New System.Drawing.Size(64, 16)
        Me.chkNeedCarForSchool.TabIndex = 271
        Me.chkNeedCarForSchool.Text = "school"
        '
        'lblNeedCarReasons
        '
        Me.lblNeedCarReasons.Location = New System.Drawing.Point(32, 104)
        Me.lblNeedCarReasons.Name = "lblNeedCarReasons"
        Me.lblNeedCarReasons.Size = New System.Drawing.Size(192, 16)
        Me.lblNeedCarReasons.TabIndex = 52
        Me.lblNeedCarReasons.Text = "Does applicant need a car for:"
        '
        'chkDriveMiles
        '
        Appearance198.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDriveMiles.Appearance = Appearance198
        Me.chkDriveMiles.Location = New System.Drawing.Point(16, 72)
        Me.chkDriveMiles.Name = "chkDriveMiles"
        Me.chkDriveMiles.Size = New System.Drawing.Size(584, 24)
        Me.chkDriveMiles.TabIndex = 269
        Me.chkDriveMiles.Text = "Is there an adult family member driving more than 20 miles to work/school/childca" & _
            "re?"
        '
        'chkTransportChildren
        '
        Appearance200.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkTransportChildren.Appearance = Appearance200
        Me.chkTransportChildren.Location = New System.Drawing.Point(16, 24)
        Me.chkTransportChildren.Name = "chkTransportChildren"
        Me.chkTransportChildren.Size = New System.Drawing.Size(584, 16)
        Me.chkTransportChildren.TabIndex = 267
        Me.chkTransportChildren.Text = "Does Applicant transport children to child care?"
        '
        'chkShiftWorked
        '
        Appearance201.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkShiftWorked.Appearance = Appearance201
        Me.chkShiftWorked.Location = New System.Drawing.Point(16, 48)
        Me.chkShiftWorked.Name = "chkShiftWorked"
        Me.chkShiftWorked.Size = New System.Drawing.Size(584, 16)
        Me.chkShiftWorked.TabIndex = 268
        Me.chkShiftWorked.Text = "Is there an adult family member working 2nd or 3rd shift?"
        '
        'chkNeedCarForWork
        '
        Appearance202.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkNeedCarForWork.Appearance = Appearance202
        Me.chkNeedCarForWork.Location = New System.Drawing.Point(248, 104)
        Me.chkNeedCarForWork.Name = "chkNeedCarForWork"
        Me.chkNeedCarForWork.Size = New System.Drawing.Size(56, 16)
        Me.chkNeedCarForWork.TabIndex = 270
        Me.chkNeedCarForWork.Text = "work"
        '
        'grpCarInsuranceInfo
        '
        Me.grpCarInsuranceInfo.BackColor = System.Drawing.SystemColors.Control
        Me.grpCarInsuranceInfo.Controls.Add(Me.txtPolicyNumber)
        Me.grpCarInsuranceInfo.Controls.Add(Me.lblPolicyNumber)
        Me.grpCarInsuranceInfo.Controls.Add(Me.lblCarInsuranceCompany)
        Me.grpCarInsuranceInfo.Controls.Add(Me.txtCarInsuranceCompany)
        Me.grpCarInsuranceInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCarInsuranceInfo.Location = New System.Drawing.Point(24, 32)
        Me.grpCarInsuranceInfo.Name = "grpCarInsuranceInfo"
        Me.grpCarInsuranceInfo.Size = New System.Drawing.Size(632, 88)
        Me.grpCarInsuranceInfo.TabIndex = 47
        Me.grpCarInsuranceInfo.TabStop = False
        Me.grpCarInsuranceInfo.Text = "CAR INSURANCE INFORMATION"
        '
        'txtPolicyNumber
        '
        Me.txtPolicyNumber.Location = New System.Drawing.Point(152, 56)
        Me.txtPolicyNumber.Name = "txtPolicyNumber"
        Me.txtPolicyNumber.Size = New System.Drawing.Size(448, 24)
        Me.txtPolicyNumber.TabIndex = 261
        '
        'lblPolicyNumber
        '
        Me.lblPolicyNumber.Location = New System.Drawing.Point(32, 56)
        Me.lblPolicyNumber.Name = "lblPolicyNumber"
        Me.lblPolicyNumber.Size = New System.Drawing.Size(112, 16)
        Me.lblPolicyNumber.TabIndex = 49
        Me.lblPolicyNumber.Text = "Policy Number"
        '
        'lblCarInsuranceCompany
        '
        Me.lblCarInsuranceCompany.Location = New System.Drawing.Point(32, 24)
        Me.lblCarInsuranceCompany.Name = "lblCarInsuranceCompany"
        Me.lblCarInsuranceCompany.Size = New System.Drawing.Size(112, 16)
        Me.lblCarInsuranceCompany.TabIndex = 48
        Me.lblCarInsuranceCompany.Text = "Company Name"
        '
        'txtCarInsuranceCompany
        '
        Me.txtCarInsuranceCompany.Location = New System.Drawing.Point(152, 24)
        Me.txtCarInsuranceCompany.Name = "txtCarInsuranceCompany"
        Me.txtCarInsuranceCompany.Size = New System.Drawing.Size(448, 24)
        Me.txtCarInsuranceCompany.TabIndex = 260
        '
        'lblWheelsToWork
        '
        Appearance203.TextHAlignAsString = "Center"
        Me.lblWheelsToWork.Appearance = Appearance203
        Me.lblWheelsToWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheelsToWork.Location = New System.Drawing.Point(324, 0)
        Me.lblWheelsToWork.Name = "lblWheelsToWork"
        Me.lblWheelsToWork.Size = New System.Drawing.Size(203, 24)
        Me.lblWheelsToWork.TabIndex = 41
        Me.lblWheelsToWork.Text = "Wheels to Work Program"
        '
        'grpVehicleInfo
        '
        Me.grpVehicleInfo.BackColor = System.Drawing.SystemColors.Control
        Me.grpVehicleInfo.Controls.Add(Me.txtVINNumber)
        Me.grpVehicleInfo.Controls.Add(Me.lblVINNumber)
        Me.grpVehicleInfo.Controls.Add(Me.uneCarYear)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarYear)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarModel)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarModel)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarColor)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarColor)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarMake)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarMake)
        Me.grpVehicleInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVehicleInfo.Location = New System.Drawing.Point(24, 128)
        Me.grpVehicleInfo.Name = "grpVehicleInfo"
        Me.grpVehicleInfo.Size = New System.Drawing.Size(632, 88)
        Me.grpVehicleInfo.TabIndex = 51
        Me.grpVehicleInfo.TabStop = False
        Me.grpVehicleInfo.Text = "VEHICLE INFORMATION"
        '
        'txtVINNumber
        '
        Me.txtVINNumber.Location = New System.Drawing.Point(296, 56)
        Me.txtVINNumber.Name = "txtVINNumber"
        Me.txtVINNumber.Size = New System.Drawing.Size(256, 24)
        Me.txtVINNumber.TabIndex = 266
        '
        'lblVINNumber
        '
        Me.lblVINNumber.Location = New System.Drawing.Point(208, 56)
        Me.lblVINNumber.Name = "lblVINNumber"
        Me.lblVINNumber.Size = New System.Drawing.Size(80, 16)
        Me.lblVINNumber.TabIndex = 55
        Me.lblVINNumber.Text = "VIN Number"
        '
        'uneCarYear
        '
        Me.uneCarYear.Location = New System.Drawing.Point(472, 24)
        Me.uneCarYear.MaxValue = 2010
        Me.uneCarYear.MinValue = 1900
        Me.uneCarYear.Name = "uneCarYear"
        Me.uneCarYear.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneCarYear.Size = New System.Drawing.Size(80, 24)
        Me.uneCarYear.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.uneCarYear.TabIndex = 264
        Me.uneCarYear.Value = 2004
        '
        'lblCarYear
        '
        Me.lblCarYear.Location = New System.Drawing.Point(424, 24)
        Me.lblCarYear.Name = "lblCarYear"
        Me.lblCarYear.Size = New System.Drawing.Size(40, 16)
        Me.lblCarYear.TabIndex = 53
        Me.lblCarYear.Text = "Year"
        '
        'txtCarModel
        '
        Me.txtCarModel.Location = New System.Drawing.Point(256, 24)
        Me.txtCarModel.Name = "txtCarModel"
        Me.txtCarModel.Size = New System.Drawing.Size(128, 24)
        Me.txtCarModel.TabIndex = 263
        '
        'lblCarModel
        '
        Me.lblCarModel.Location = New System.Drawing.Point(208, 24)
        Me.lblCarModel.Name = "lblCarModel"
        Me.lblCarModel.Size = New System.Drawing.Size(48, 16)
        Me.lblCarModel.TabIndex = 51
        Me.lblCarModel.Text = "Model"
        '
        'txtCarColor
        '
        Me.txtCarColor.Location = New System.Drawing.Point(72, 56)
        Me.txtCarColor.Name = "txtCarColor"
        Me.txtCarColor.Size = New System.Drawing.Size(120, 24)
        Me.txtCarColor.TabIndex = 265
        '
        'lblCarColor
        '
        Me.lblCarColor.Location = New System.Drawing.Point(32, 56)
        Me.lblCarColor.Name = "lblCarColor"
        Me.lblCarColor.Size = New System.Drawing.Size(40, 16)
        Me.lblCarColor.TabIndex = 49
        Me.lblCarColor.Text = "Color"
        '
        'lblCarMake
        '
        Me.lblCarMake.Location = New System.Drawing.Point(32, 24)
        Me.lblCarMake.Name = "lblCarMake"
        Me.lblCarMake.Size = New System.Drawing.Size(48, 16)
        Me.lblCarMake.TabIndex = 48
        Me.lblCarMake.Text = "Make"
        '
        'txtCarMake
        '
        Me.txtCarMake.Location = New System.Drawing.Point(80, 24)
        Me.txtCarMake.Name = "txtCarMake"
        Me.txtCarMake.Size = New System.Drawing.Size(88, 24)
        Me.txtCarMake.TabIndex = 262
        '
        'tpcAppDet
        '
        Me.tpcAppDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAppDet.Controls.Add(Me.cmdReValidate)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveNote)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveReferral)
        Me.tpcAppDet.Controls.Add(Me.cboActionKey)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveAction)
        Me.tpcAppDet.Controls.Add(Me.cmdAddAction)
        Me.tpcAppDet.Controls.Add(Me.grdActions)
        Me.tpcAppDet.Controls.Add(Me.cboReferralDropdown)
        Me.tpcAppDet.Controls.Add(Me.cmdAddReferral)
        Me.tpcAppDet.Controls.Add(Me.grdReferrals)
        Me.tpcAppDet.Controls.Add(Me.cmdAddNote)
        Me.tpcAppDet.Controls.Add(Me.grdNotes)
        Me.tpcAppDet.Controls.Add(Me.UltraLabel1)
        Me.tpcAppDet.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAppDet.Name = "tpcAppDet"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim Appearance1 = New Infragistics.Win.Appearance
        Dim Appearance27 = New Infragistics.Win.Appearance
        Dim UltraGridBand11 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn21 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActionKey", 0, Nothing, 38195593, 0, 0)
        Dim UltraGridColumn22 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActionDescription", 1, Nothing, 38195593, 1, 0)
        Dim UltraGridGroup14 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195593)
        Dim Appearance12 = New Infragistics.Win.Appearance
        Dim Appearance26 = New Infragistics.Win.Appearance
        Dim Appearance9 = New Infragistics.Win.Appearance
        Dim UltraGridBand13 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn25 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteAction", 0, Nothing, 38195593, 0, 0)
        Dim UltraGridColumn26 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActionKey", 1, Nothing, 38195593, 1, 0)
        Dim UltraGridGroup15 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195593)
        Dim Appearance15 = New Infragistics.Win.Appearance
        Dim UltraGridBand15 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn32 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195593, 0, 0)
        Dim UltraGridColumn33 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195593, 1, 0)
        Dim UltraGridGroup16 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195593)
        Dim Appearance16 = New Infragistics.Win.Appearance
        Dim Appearance17 = New Infragistics.Win.Appearance
        Dim UltraGridBand17 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn35 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteReferral", 0, Nothing, 38195593, 0, 0)
        Dim UltraGridColumn36 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReferralCK", 1, Nothing, 38195593, 1, 0)
        Dim UltraGridGroup17 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195593)
        Dim Appearance18 = New Infragistics.Win.Appearance
        Dim Appearance38 = New Infragistics.Win.Appearance
        Dim Appearance39 = New Infragistics.Win.Appearance
        Dim UltraGridBand19 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn39 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteNote", 0, Nothing, 38195603, 0, 0)
        Dim UltraGridColumn40 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Topic", 1, Nothing, 38195603, 1, 0)
        Dim UltraGridColumn41 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notes", 2, Nothing, 38195603, 2, 0)
        Dim UltraGridColumn42 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 3, Nothing, 38195603, 3, 0)
        Dim UltraGridGroup18 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195603)
        Dim Appearance40 = New Infragistics.Win.Appearance
        Dim Appearance46 = New Infragistics.Win.Appearance
        Dim Appearance20 = New Infragistics.Win.Appearance
        Dim Appearance22 = New Infragistics.Win.Appearance
        Dim Appearance23 = New Infragistics.Win.Appearance
        Dim Appearance24 = New Infragistics.Win.Appearance
        Dim Appearance25 = New Infragistics.Win.Appearance
        Dim UltraGridBand21 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance28 = New Infragistics.Win.Appearance
        Dim Appearance29 = New Infragistics.Win.Appearance
        Dim Appearance30 = New Infragistics.Win.Appearance
        Dim Appearance31 = New Infragistics.Win.Appearance
        Dim Appearance32 = New Infragistics.Win.Appearance
        Dim Appearance33 = New Infragistics.Win.Appearance
        Dim Appearance34 = New Infragistics.Win.Appearance
        Dim Appearance35 = New Infragistics.Win.Appearance
        Dim Appearance36 = New Infragistics.Win.Appearance
        Dim Appearance37 = New Infragistics.Win.Appearance
        Dim Appearance41 = New Infragistics.Win.Appearance
        Dim Appearance42 = New Infragistics.Win.Appearance
        Dim Appearance43 = New Infragistics.Win.Appearance
        Dim Appearance44 = New Infragistics.Win.Appearance
        Dim Appearance54 = New Infragistics.Win.Appearance
        Dim Appearance55 = New Infragistics.Win.Appearance
        Dim Appearance8 = New Infragistics.Win.Appearance
        Dim Appearance11 = New Infragistics.Win.Appearance
        Dim Appearance19 = New Infragistics.Win.Appearance
        Dim Appearance2 = New Infragistics.Win.Appearance
        Dim UltraGridBand23 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn43 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDActionPlanKey", 0, Nothing, 38195603, 0, 0, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn44 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActionPlanDate", 1, Nothing, 38195603, 1, 0)
        Dim UltraGridColumn45 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalNumber", 2, Nothing, 38195603, 3, 0)
        Dim UltraGridColumn46 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 3, Nothing, 38195603, 5, 0)
        Dim UltraGridColumn47 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RevisionNumber", 4, Nothing, 38195603, 4, 0)
        Dim UltraGridColumn48 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixLifeAreaKey", 5)
        Dim UltraGridColumn49 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalThresholdNumber", 6)
        Dim UltraGridColumn50 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InitialThresholdNumber", 7)
        Dim UltraGridColumn51 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatrixLifeAreaDescription", 8, Nothing, 38195603, 2, 0)
        Dim UltraGridGroup20 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195603)
        Dim Appearance21 = New Infragistics.Win.Appearance
        Dim Appearance45 = New Infragistics.Win.Appearance
        Dim Appearance53 = New Infragistics.Win.Appearance
        Dim Appearance52 = New Infragistics.Win.Appearance
        Dim UltraGridBand25 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn52 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixAssessmentKey", 0, Nothing, 38195603, 0, 0, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn53 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentDate", 1, Nothing, 38195603, 1, 0)
        Dim UltraGridColumn54 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", 2, Nothing, 38195603, 2, 0)
        Dim UltraGridColumn55 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 3, Nothing, 38195603, 4, 0)
        Dim UltraGridColumn56 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentType", 4, Nothing, 38195603, 3, 0)
        Dim UltraGridGroup21 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195603)
        Dim Appearance51 = New Infragistics.Win.Appearance
        Dim Appearance58 = New Infragistics.Win.Appearance
        Dim UltraGridBand27 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn57 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Document Type", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn58 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Required", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridGroup22 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance10 = New Infragistics.Win.Appearance
        Dim UltraGridBand29 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn59 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Document Type", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn60 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Active", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn61 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Required", 2, Nothing, 38195322, 2, 0)
        Dim UltraGridGroup23 = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim UltraGridBand31 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn62 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActionPlanDate", 0, Nothing, 38195603, 0, 0)
        Dim UltraGridColumn63 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalNumber", 1, Nothing, 38195603, 1, 0)
        Dim UltraGridColumn64 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RevisionNumber", 2, Nothing, 38195603, 2, 0)
        Dim UltraGridColumn65 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 3, Nothing, 38195603, 3, 0)
        Dim UltraGridColumn66 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDActionPlanKey", 4)
        Dim UltraGridGroup24 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195603)
        Dim Appearance14 = New Infragistics.Win.Appearance
        Dim Appearance59 = New Infragistics.Win.Appearance
        Dim Appearance60 = New Infragistics.Win.Appearance
        Dim Appearance61 = New Infragistics.Win.Appearance
        Dim UltraGridBand33 = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn67 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentDate", 0, Nothing, 38195603, 0, 0)
        Dim UltraGridColumn68 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Score", 1, Nothing, 38195603, 1, 0)
        Dim UltraGridColumn69 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentType", 2, Nothing, 38195603, 2, 0)
        Dim UltraGridColumn70 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 3, Nothing, 38195603, 3, 0)
        Dim UltraGridColumn71 = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixAssessmentKey", 4)
        Dim UltraGridGroup25 = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195603)
        Dim Appearance62 = New Infragistics.Win.Appearance
        tpcAppDet.Size = New System.Drawing.Size(855, 508)
        Me.cmdReValidate.Location = New System.Drawing.Point(733, 478)
        Me.cmdReValidate.Name = "cmdReValidate"
        Me.cmdReValidate.Size = New System.Drawing.Size(104, 23)
        Me.cmdReValidate.TabIndex = 282
        Me.cmdReValidate.Text = "Re-Validate"
        Appearance1.FontData.SizeInPoints = 8.0!
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdRemoveNote.Appearance = Appearance1
        Me.cmdRemoveNote.BackColorInternal = System.Drawing.SystemColors.Control
        Me.cmdRemoveNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveNote.Location = New System.Drawing.Point(733, 56)
        Me.cmdRemoveNote.Name = "cmdRemoveNote"
        Me.cmdRemoveNote.Size = New System.Drawing.Size(104, 24)
        Me.cmdRemoveNote.TabIndex = 275
        Me.cmdRemoveNote.Text = "Remove Note"
        Appearance27.FontData.SizeInPoints = 8.0!
        Appearance27.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdRemoveReferral.Appearance = Appearance27
        Me.cmdRemoveReferral.BackColorInternal = System.Drawing.SystemColors.Control
        Me.cmdRemoveReferral.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveReferral.Location = New System.Drawing.Point(733, 237)
        Me.cmdRemoveReferral.Name = "cmdRemoveReferral"
        Me.cmdRemoveReferral.Size = New System.Drawing.Size(104, 24)
        Me.cmdRemoveReferral.TabIndex = 278
        Me.cmdRemoveReferral.Text = "Remove Referral"
        Me.cboActionKey.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand11.ColHeadersVisible = False
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.Width = 12
        UltraGridColumn22.Width = 330
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22})
        UltraGridBand11.GroupHeadersVisible = False
        UltraGridBand11.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup14})
        Me.cboActionKey.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.cboActionKey.Location = New System.Drawing.Point(152, 336)
        Me.cboActionKey.Name = "cboActionKey"
        Me.cboActionKey.Size = New System.Drawing.Size(361, 24)
        Me.cboActionKey.TabIndex = 280
        Me.cboActionKey.ValueMember = "ActionKey"
        Me.cboActionKey.Visible = False
        Appearance12.FontData.SizeInPoints = 8.0!
        Me.cmdRemoveAction.Appearance = Appearance12
        Me.cmdRemoveAction.Location = New System.Drawing.Point(733, 355)
        Me.cmdRemoveAction.Name = "cmdRemoveAction"
        Me.cmdRemoveAction.Size = New System.Drawing.Size(104, 24)
        Me.cmdRemoveAction.TabIndex = 281
        Me.cmdRemoveAction.Text = "Remove Action"
        Appearance26.FontData.SizeInPoints = 8.0!
        Me.cmdAddAction.Appearance = Appearance26
        Me.cmdAddAction.Location = New System.Drawing.Point(733, 331)
        Me.cmdAddAction.Name = "cmdAddAction"
        Me.cmdAddAction.Size = New System.Drawing.Size(104, 24)
        Me.cmdAddAction.TabIndex = 279
        Me.cmdAddAction.Text = "Add &Action"
        Appearance9.FontData.SizeInPoints = 8.0!
        Me.grdActions.DisplayLayout.Appearance = Appearance9
        Me.grdActions.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn25.Header.Caption = "Date"
        UltraGridColumn25.Width = 168
        UltraGridColumn26.Header.Caption = "Action"
        UltraGridColumn26.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn26.Width = 505
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26})
        UltraGridBand13.GroupHeadersVisible = False
        UltraGridBand13.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup15})
        UltraGridBand13.Indentation = 0
        UltraGridBand13.ScrollTipField = "dteAction"
        Me.grdActions.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Appearance15.FontData.BoldAsString = "True"
        Me.grdActions.DisplayLayout.CaptionAppearance = Appearance15
        Me.grdActions.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdActions.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdActions.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdActions.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdActions.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdActions.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdActions.Location = New System.Drawing.Point(16, 331)
        Me.grdActions.Name = "grdActions"
        Me.grdActions.Size = New System.Drawing.Size(711, 170)
        Me.grdActions.TabIndex = 130
        Me.grdActions.Text = "Actions"
        Me.cboReferralDropdown.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand15.ColHeadersVisible = False
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.Width = 12
        UltraGridColumn33.Width = 330
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn32, UltraGridColumn33})
        UltraGridBand15.GroupHeadersVisible = False
        UltraGridBand15.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup16})
        Me.cboReferralDropdown.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.cboReferralDropdown.Location = New System.Drawing.Point(152, 218)
        Me.cboReferralDropdown.Name = "cboReferralDropdown"
        Me.cboReferralDropdown.Size = New System.Drawing.Size(361, 23)
        Me.cboReferralDropdown.TabIndex = 129
        Me.cboReferralDropdown.ValueMember = "CodeKey"
        Me.cboReferralDropdown.Visible = False
        Appearance16.FontData.SizeInPoints = 8.0!
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdAddReferral.Appearance = Appearance16
        Me.cmdAddReferral.BackColorInternal = System.Drawing.SystemColors.Control
        Me.cmdAddReferral.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddReferral.Location = New System.Drawing.Point(733, 213)
        Me.cmdAddReferral.Name = "cmdAddReferral"
        Me.cmdAddReferral.Size = New System.Drawing.Size(104, 24)
        Me.cmdAddReferral.TabIndex = 276
        Me.cmdAddReferral.Text = "Add &Referral"
        Me.grdReferrals.Cursor = System.Windows.Forms.Cursors.Default
        Appearance17.FontData.SizeInPoints = 8.0!
        Me.grdReferrals.DisplayLayout.Appearance = Appearance17
        Me.grdReferrals.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand17.AddButtonCaption = "Band 0"
        UltraGridColumn35.DataType = GetType(Date)
        UltraGridColumn35.Header.Caption = "Referral Date"
        UltraGridColumn35.Width = 167
        UltraGridColumn36.DataType = GetType(Integer)
        UltraGridColumn36.Header.Caption = "Referred To"
        UltraGridColumn36.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn36.Width = 506
        UltraGridBand17.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn36})
        UltraGridBand17.GroupHeadersVisible = False
        UltraGridGroup17.Key = "NewGroup0"
        UltraGridBand17.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup17})
        UltraGridBand17.Indentation = 0
        UltraGridBand17.ScrollTipField = "dteReferral"
        Me.grdReferrals.DisplayLayout.BandsSerializer.Add(UltraGridBand17)
        Appearance18.FontData.BoldAsString = "True"
        Me.grdReferrals.DisplayLayout.CaptionAppearance = Appearance18
        Me.grdReferrals.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdReferrals.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdReferrals.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdReferrals.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdReferrals.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdReferrals.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdReferrals.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdReferrals.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdReferrals.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdReferrals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdReferrals.Location = New System.Drawing.Point(16, 213)
        Me.grdReferrals.Name = "grdReferrals"
        Me.grdReferrals.Size = New System.Drawing.Size(711, 112)
        Me.grdReferrals.TabIndex = 277
        Me.grdReferrals.Text = "Referrals"
        Appearance38.FontData.SizeInPoints = 8.0!
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdAddNote.Appearance = Appearance38
        Me.cmdAddNote.BackColorInternal = System.Drawing.SystemColors.Control
        Me.cmdAddNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddNote.Location = New System.Drawing.Point(733, 32)
        Me.cmdAddNote.Name = "cmdAddNote"
        Me.cmdAddNote.Size = New System.Drawing.Size(104, 24)
        Me.cmdAddNote.TabIndex = 273
        Me.cmdAddNote.Text = "Add &Note"
        Me.grdNotes.Cursor = System.Windows.Forms.Cursors.Default
        Appearance39.FontData.SizeInPoints = 8.0!
        Me.grdNotes.DisplayLayout.Appearance = Appearance39
        Me.grdNotes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand19.AddButtonCaption = "Band 0"
        UltraGridColumn39.DataType = GetType(Date)
        UltraGridColumn39.Header.Caption = "Date"
        UltraGridColumn39.Width = 125
        UltraGridColumn40.Width = 181
        UltraGridColumn41.Header.Caption = "About"
        UltraGridColumn41.Width = 267
        UltraGridColumn42.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn42.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn42.Width = 100
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42})
        UltraGridBand19.GroupHeadersVisible = False
        UltraGridGroup18.Key = "NewGroup0"
        UltraGridBand19.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup18})
        UltraGridBand19.Indentation = 0
        UltraGridBand19.ScrollTipField = "dteNote"
        Me.grdNotes.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Appearance40.FontData.BoldAsString = "True"
        Me.grdNotes.DisplayLayout.CaptionAppearance = Appearance40
        Me.grdNotes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdNotes.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdNotes.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdNotes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdNotes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdNotes.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdNotes.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdNotes.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdNotes.Location = New System.Drawing.Point(16, 32)
        Me.grdNotes.Name = "grdNotes"
        Me.grdNotes.Size = New System.Drawing.Size(711, 175)
        Me.grdNotes.TabIndex = 274
        Me.grdNotes.Text = "Notes"
        Appearance46.TextHAlignAsString = "Center"
        Me.UltraLabel1.Appearance = Appearance46
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(324, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(203, 24)
        Me.UltraLabel1.TabIndex = 42
        Me.UltraLabel1.Text = "Application Details"
        tpcAudit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        tpcAudit.Controls.Add(Me.lblAuditQuestAdded)
        tpcAudit.Controls.Add(Me.txtAuditAgencyQuestionComment)
        tpcAudit.Controls.Add(Me.txtAuditStateQuestionComment)
        tpcAudit.Controls.Add(Me.lblAuditAgencyQuestionComment)
        tpcAudit.Controls.Add(Me.lblAuditStateQuestionComment)
        tpcAudit.Controls.Add(Me.cmdAuditDebug)
        tpcAudit.Controls.Add(Me.grdAuditQuestions)
        tpcAudit.Controls.Add(Me.lblAudit)
        tpcAudit.Controls.Add(Me.grpAuditComplete)
        tpcAudit.Location = New System.Drawing.Point(-10000, -10000)
        tpcAudit.Name = "tpcAudit"
        tpcAudit.Size = New System.Drawing.Size(855, 508)
        Appearance20.FontData.SizeInPoints = 8.0!
        Appearance20.ForeColor = System.Drawing.Color.Red
        Me.lblAuditQuestAdded.Appearance = Appearance20
        Me.lblAuditQuestAdded.Location = New System.Drawing.Point(208, 6)
        Me.lblAuditQuestAdded.Name = "lblAuditQuestAdded"
        Me.lblAuditQuestAdded.Size = New System.Drawing.Size(200, 14)
        Me.lblAuditQuestAdded.TabIndex = 269
        Me.lblAuditQuestAdded.Text = "Questions added since completion."
        Me.lblAuditQuestAdded.Visible = False
        Appearance22.FontData.SizeInPoints = 9.0!
        Me.txtAuditAgencyQuestionComment.Appearance = Appearance22
        Me.txtAuditAgencyQuestionComment.Location = New System.Drawing.Point(425, 409)
        Me.txtAuditAgencyQuestionComment.Multiline = True
        Me.txtAuditAgencyQuestionComment.Name = "txtAuditAgencyQuestionComment"
        Me.txtAuditAgencyQuestionComment.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAuditAgencyQuestionComment.Size = New System.Drawing.Size(412, 80)
        Me.txtAuditAgencyQuestionComment.TabIndex = 268
        Appearance23.FontData.SizeInPoints = 9.0!
        Me.txtAuditStateQuestionComment.Appearance = Appearance23
        Me.txtAuditStateQuestionComment.Location = New System.Drawing.Point(17, 409)
        Me.txtAuditStateQuestionComment.Multiline = True
        Me.txtAuditStateQuestionComment.Name = "txtAuditStateQuestionComment"
        Me.txtAuditStateQuestionComment.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAuditStateQuestionComment.Size = New System.Drawing.Size(400, 80)
        Me.txtAuditStateQuestionComment.TabIndex = 267
        Appearance24.FontData.SizeInPoints = 8.0!
        Me.lblAuditAgencyQuestionComment.Appearance = Appearance24
        Me.lblAuditAgencyQuestionComment.Location = New System.Drawing.Point(425, 394)
        Me.lblAuditAgencyQuestionComment.Name = "lblAuditAgencyQuestionComment"
        Me.lblAuditAgencyQuestionComment.Size = New System.Drawing.Size(168, 14)
        Me.lblAuditAgencyQuestionComment.TabIndex = 141
        Me.lblAuditAgencyQuestionComment.Text = "Agency Question Comment"
        Appearance25.FontData.SizeInPoints = 8.0!
        Me.lblAuditStateQuestionComment.Appearance = Appearance25
        Me.lblAuditStateQuestionComment.Location = New System.Drawing.Point(17, 394)
        Me.lblAuditStateQuestionComment.Name = "lblAuditStateQuestionComment"
        Me.lblAuditStateQuestionComment.Size = New System.Drawing.Size(168, 14)
        Me.lblAuditStateQuestionComment.TabIndex = 140
        Me.lblAuditStateQuestionComment.Text = "State Question Comment"
        Me.cmdAuditDebug.Location = New System.Drawing.Point(8, 4)
        Me.cmdAuditDebug.Name = "cmdAuditDebug"
        Me.cmdAuditDebug.Size = New System.Drawing.Size(18, 14)
        Me.cmdAuditDebug.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.cmdAuditDebug, "Switch to edit mode")
        Me.cmdAuditDebug.Visible = False
        Me.grdAuditQuestions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAuditQuestions.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridBand21.AddButtonCaption = "QuestionCategories"
        UltraGridBand21.ColHeadersVisible = False
        UltraGridBand21.Indentation = 0
        UltraGridBand21.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand21.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand21.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Appearance28.BackColor = System.Drawing.Color.Gainsboro
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.SizeInPoints = 12.0!
        UltraGridBand21.Override.CellAppearance = Appearance28
        Me.grdAuditQuestions.DisplayLayout.BandsSerializer.Add(UltraGridBand21)
        Me.grdAuditQuestions.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.grdAuditQuestions.DisplayLayout.MaxColScrollRegions = 1
        Me.grdAuditQuestions.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.grdAuditQuestions.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdAuditQuestions.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.WithinBand
        Me.grdAuditQuestions.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.WithinBand
        Me.grdAuditQuestions.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdAuditQuestions.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Appearance29.BackColor = System.Drawing.SystemColors.InactiveBorder
        Appearance29.FontData.SizeInPoints = 7.0!
        Me.grdAuditQuestions.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.grdAuditQuestions.DisplayLayout.Override.NullText = ""
        Me.grdAuditQuestions.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdAuditQuestions.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdAuditQuestions.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdAuditQuestions.Location = New System.Drawing.Point(4, 24)
        Me.grdAuditQuestions.Name = "grdAuditQuestions"
        Me.grdAuditQuestions.Size = New System.Drawing.Size(843, 359)
        Me.grdAuditQuestions.TabIndex = 44
        Appearance30.TextHAlignAsString = "Center"
        Me.lblAudit.Appearance = Appearance30
        Me.lblAudit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudit.Location = New System.Drawing.Point(112, 0)
        Me.lblAudit.Name = "lblAudit"
        Me.lblAudit.Size = New System.Drawing.Size(79, 24)
        Me.lblAudit.TabIndex = 43
        Me.lblAudit.Text = "Audit"
        Me.grpAuditComplete.Controls.Add(Me.chkAuditStateComplete)
        Me.grpAuditComplete.Controls.Add(Me.chkAuditAgencyComplete)
        Me.grpAuditComplete.Controls.Add(Me.lblAuditStateComplete)
        Me.grpAuditComplete.Controls.Add(Me.lblAuditAgencyComplete)
        Me.grpAuditComplete.Location = New System.Drawing.Point(416, -6)
        Me.grpAuditComplete.Name = "grpAuditComplete"
        Me.grpAuditComplete.Size = New System.Drawing.Size(248, 30)
        Me.grpAuditComplete.TabIndex = 139
        Me.grpAuditComplete.TabStop = False
        Appearance31.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAuditStateComplete.Appearance = Appearance31
        Me.chkAuditStateComplete.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAuditStateComplete.Location = New System.Drawing.Point(96, 11)
        Me.chkAuditStateComplete.Name = "chkAuditStateComplete"
        Me.chkAuditStateComplete.Size = New System.Drawing.Size(16, 16)
        Me.chkAuditStateComplete.TabIndex = 273
        Appearance32.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAuditAgencyComplete.Appearance = Appearance32
        Me.chkAuditAgencyComplete.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAuditAgencyComplete.Location = New System.Drawing.Point(224, 11)
        Me.chkAuditAgencyComplete.Name = "chkAuditAgencyComplete"
        Me.chkAuditAgencyComplete.Size = New System.Drawing.Size(16, 16)
        Me.chkAuditAgencyComplete.TabIndex = 272
        Appearance33.FontData.SizeInPoints = 8.0!
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblAuditStateComplete.Appearance = Appearance33
        Me.lblAuditStateComplete.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblAuditStateComplete.Location = New System.Drawing.Point(0, 11)
        Me.lblAuditStateComplete.Name = "lblAuditStateComplete"
        Me.lblAuditStateComplete.Size = New System.Drawing.Size(93, 16)
        Me.lblAuditStateComplete.TabIndex = 142
        Me.lblAuditStateComplete.Text = "State Completed:"
        Appearance34.FontData.SizeInPoints = 8.0!
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblAuditAgencyComplete.Appearance = Appearance34
        Me.lblAuditAgencyComplete.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblAuditAgencyComplete.Location = New System.Drawing.Point(116, 11)
        Me.lblAuditAgencyComplete.Name = "lblAuditAgencyComplete"
        Me.lblAuditAgencyComplete.Size = New System.Drawing.Size(104, 16)
        Me.lblAuditAgencyComplete.TabIndex = 140
        Me.lblAuditAgencyComplete.Text = "Agency Completed:"
        tpcAuditStatus.Controls.Add(Me.lblAuditStateDate)
        tpcAuditStatus.Controls.Add(Me.lblAuditStateUser)
        tpcAuditStatus.Controls.Add(Me.lblAuditAgencyDate)
        tpcAuditStatus.Controls.Add(Me.lblAuditAgencyUser)
        tpcAuditStatus.Controls.Add(Me.lblAuditStateDateLabel)
        tpcAuditStatus.Controls.Add(Me.lblAuditAgencyDateLabel)
        tpcAuditStatus.Controls.Add(Me.lblAuditStateUserLabel)
        tpcAuditStatus.Controls.Add(Me.lblAuditAgencyUserLabel)
        tpcAuditStatus.Controls.Add(Me.lblAuditStatus)
        tpcAuditStatus.Location = New System.Drawing.Point(-10000, -10000)
        tpcAuditStatus.Name = "tpcAuditStatus"
        tpcAuditStatus.Size = New System.Drawing.Size(855, 508)
        Appearance35.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblAuditStateDate.Appearance = Appearance35
        Me.lblAuditStateDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAuditStateDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditStateDate.Location = New System.Drawing.Point(176, 144)
        Me.lblAuditStateDate.Name = "lblAuditStateDate"
        Me.lblAuditStateDate.Size = New System.Drawing.Size(232, 24)
        Me.lblAuditStateDate.TabIndex = 52
        Me.lblAuditStateDate.WrapText = False
        Appearance36.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblAuditStateUser.Appearance = Appearance36
        Me.lblAuditStateUser.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAuditStateUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditStateUser.Location = New System.Drawing.Point(176, 112)
        Me.lblAuditStateUser.Name = "lblAuditStateUser"
        Me.lblAuditStateUser.Size = New System.Drawing.Size(232, 24)
        Me.lblAuditStateUser.TabIndex = 51
        Me.lblAuditStateUser.WrapText = False
        Appearance37.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblAuditAgencyDate.Appearance = Appearance37
        Me.lblAuditAgencyDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAuditAgencyDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditAgencyDate.Location = New System.Drawing.Point(176, 64)
        Me.lblAuditAgencyDate.Name = "lblAuditAgencyDate"
        Me.lblAuditAgencyDate.Size = New System.Drawing.Size(232, 24)
        Me.lblAuditAgencyDate.TabIndex = 50
        Me.lblAuditAgencyDate.WrapText = False
        Appearance41.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblAuditAgencyUser.Appearance = Appearance41
        Me.lblAuditAgencyUser.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAuditAgencyUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditAgencyUser.Location = New System.Drawing.Point(176, 32)
        Me.lblAuditAgencyUser.Name = "lblAuditAgencyUser"
        Me.lblAuditAgencyUser.Size = New System.Drawing.Size(232, 24)
        Me.lblAuditAgencyUser.TabIndex = 49
        Me.lblAuditAgencyUser.WrapText = False
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblAuditStateDateLabel.Appearance = Appearance42
        Me.lblAuditStateDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditStateDateLabel.Location = New System.Drawing.Point(8, 144)
        Me.lblAuditStateDateLabel.Name = "lblAuditStateDateLabel"
        Me.lblAuditStateDateLabel.Size = New System.Drawing.Size(160, 24)
        Me.lblAuditStateDateLabel.TabIndex = 48
        Me.lblAuditStateDateLabel.Text = "State DateCompleted:"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblAuditAgencyDateLabel.Appearance = Appearance43
        Me.lblAuditAgencyDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditAgencyDateLabel.Location = New System.Drawing.Point(8, 64)
        Me.lblAuditAgencyDateLabel.Name = "lblAuditAgencyDateLabel"
        Me.lblAuditAgencyDateLabel.Size = New System.Drawing.Size(160, 24)
        Me.lblAuditAgencyDateLabel.TabIndex = 47
        Me.lblAuditAgencyDateLabel.Text = "Agency Date Completed:"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblAuditStateUserLabel.Appearance = Appearance44
        Me.lblAuditStateUserLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditStateUserLabel.Location = New System.Drawing.Point(8, 112)
        Me.lblAuditStateUserLabel.Name = "lblAuditStateUserLabel"
        Me.lblAuditStateUserLabel.Size = New System.Drawing.Size(160, 24)
        Me.lblAuditStateUserLabel.TabIndex = 46
        Me.lblAuditStateUserLabel.Text = "State User Completed:"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblAuditAgencyUserLabel.Appearance = Appearance54
        Me.lblAuditAgencyUserLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditAgencyUserLabel.Location = New System.Drawing.Point(8, 32)
        Me.lblAuditAgencyUserLabel.Name = "lblAuditAgencyUserLabel"
        Me.lblAuditAgencyUserLabel.Size = New System.Drawing.Size(160, 24)
        Me.lblAuditAgencyUserLabel.TabIndex = 45
        Me.lblAuditAgencyUserLabel.Text = "Agency User Completed:"
        Appearance55.TextHAlignAsString = "Center"
        Me.lblAuditStatus.Appearance = Appearance55
        Me.lblAuditStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuditStatus.Location = New System.Drawing.Point(192, 0)
        Me.lblAuditStatus.Name = "lblAuditStatus"
        Me.lblAuditStatus.Size = New System.Drawing.Size(119, 24)
        Me.lblAuditStatus.TabIndex = 44
        Me.lblAuditStatus.Text = "Audit Status"
        tcpFamilyDevelopment.Controls.Add(Me.uBtnPrintScoreSheet)
        tcpFamilyDevelopment.Controls.Add(Me.RemoveActionPlanbtn)
        tcpFamilyDevelopment.Controls.Add(Me.AddActionPlanbtn)
        tcpFamilyDevelopment.Controls.Add(Me.FDActionPlangrd)
        tcpFamilyDevelopment.Controls.Add(Me.RemoveAssessmentbtn)
        tcpFamilyDevelopment.Controls.Add(Me.AddAssessmentbtn)
        tcpFamilyDevelopment.Controls.Add(Me.FDAssessmentgrd)
        tcpFamilyDevelopment.Controls.Add(Me.lblFD)
        tcpFamilyDevelopment.Location = New System.Drawing.Point(-10000, -10000)
        tcpFamilyDevelopment.Name = "tcpFamilyDevelopment"
        tcpFamilyDevelopment.Size = New System.Drawing.Size(855, 508)
        Appearance8.FontData.SizeInPoints = 8.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.uBtnPrintScoreSheet.Appearance = Appearance8
        Me.uBtnPrintScoreSheet.BackColorInternal = System.Drawing.SystemColors.Control
        Me.uBtnPrintScoreSheet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uBtnPrintScoreSheet.Location = New System.Drawing.Point(748, 116)
        Me.uBtnPrintScoreSheet.Name = "uBtnPrintScoreSheet"
        Me.uBtnPrintScoreSheet.Size = New System.Drawing.Size(104, 24)
        Me.uBtnPrintScoreSheet.TabIndex = 311
        Me.uBtnPrintScoreSheet.Text = "Print Score Sheet"
        Me.ToolTip1.SetToolTip(Me.uBtnPrintScoreSheet, "Select up to 4 assessments")
        Appearance11.FontData.SizeInPoints = 8.0!
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.RemoveActionPlanbtn.Appearance = Appearance11
        Me.RemoveActionPlanbtn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.RemoveActionPlanbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveActionPlanbtn.Location = New System.Drawing.Point(748, 303)
        Me.RemoveActionPlanbtn.Name = "RemoveActionPlanbtn"
        Me.RemoveActionPlanbtn.Size = New System.Drawing.Size(104, 24)
        Me.RemoveActionPlanbtn.TabIndex = 282
        Me.RemoveActionPlanbtn.Text = "Remove"
        Appearance19.FontData.SizeInPoints = 8.0!
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.AddActionPlanbtn.Appearance = Appearance19
        Me.AddActionPlanbtn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.AddActionPlanbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddActionPlanbtn.Location = New System.Drawing.Point(748, 279)
        Me.AddActionPlanbtn.Name = "AddActionPlanbtn"
        Me.AddActionPlanbtn.Size = New System.Drawing.Size(104, 24)
        Me.AddActionPlanbtn.TabIndex = 280
        Me.AddActionPlanbtn.Text = "Add Plan"
        Me.FDActionPlangrd.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.FDActionPlangrd.DisplayLayout.Appearance = Appearance2
        Me.FDActionPlangrd.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand23.AddButtonCaption = "Band 0"
        UltraGridColumn43.DataType = GetType(Short)
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.Width = 125
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn44.DataType = GetType(Date)
        UltraGridColumn44.Header.Caption = "Date"
        UltraGridColumn44.Width = 81
        UltraGridColumn45.Header.Caption = "Goal Number"
        UltraGridColumn45.Width = 78
        UltraGridColumn46.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn46.NullText = "Edit"
        UltraGridColumn46.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn46.Width = 100
        UltraGridColumn47.Header.Caption = "Revision Number"
        UltraGridColumn47.Width = 107
        UltraGridColumn48.Header.VisiblePosition = 5
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 6
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 7
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.Caption = "Matrix Life Area"
        UltraGridColumn51.Width = 324
        UltraGridBand23.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51})
        UltraGridBand23.GroupHeadersVisible = False
        UltraGridGroup20.Key = "NewGroup0"
        UltraGridBand23.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup20})
        UltraGridBand23.Indentation = 0
        UltraGridBand23.ScrollTipField = "dteNote"
        Me.FDActionPlangrd.DisplayLayout.BandsSerializer.Add(UltraGridBand23)
        Appearance21.FontData.BoldAsString = "True"
        Me.FDActionPlangrd.DisplayLayout.CaptionAppearance = Appearance21
        Me.FDActionPlangrd.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.FDActionPlangrd.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.FDActionPlangrd.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.FDActionPlangrd.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.FDActionPlangrd.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.FDActionPlangrd.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.FDActionPlangrd.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.FDActionPlangrd.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.FDActionPlangrd.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.FDActionPlangrd.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.FDActionPlangrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDActionPlangrd.Location = New System.Drawing.Point(17, 279)
        Me.FDActionPlangrd.Name = "FDActionPlangrd"
        Me.FDActionPlangrd.Size = New System.Drawing.Size(711, 175)
        Me.FDActionPlangrd.TabIndex = 281
        Me.FDActionPlangrd.Text = "Action Plans"
        Appearance45.FontData.SizeInPoints = 8.0!
        Appearance45.ForeColorDisabled = System.Drawing.Color.Black
        Me.RemoveAssessmentbtn.Appearance = Appearance45
        Me.RemoveAssessmentbtn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.RemoveAssessmentbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAssessmentbtn.Location = New System.Drawing.Point(748, 86)
        Me.RemoveAssessmentbtn.Name = "RemoveAssessmentbtn"
        Me.RemoveAssessmentbtn.Size = New System.Drawing.Size(104, 24)
        Me.RemoveAssessmentbtn.TabIndex = 279
        Me.RemoveAssessmentbtn.Text = "Remove"
        Appearance53.FontData.SizeInPoints = 8.0!
        Appearance53.ForeColorDisabled = System.Drawing.Color.Black
        Me.AddAssessmentbtn.Appearance = Appearance53
        Me.AddAssessmentbtn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.AddAssessmentbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddAssessmentbtn.Location = New System.Drawing.Point(748, 56)
        Me.AddAssessmentbtn.Name = "AddAssessmentbtn"
        Me.AddAssessmentbtn.Size = New System.Drawing.Size(104, 24)
        Me.AddAssessmentbtn.TabIndex = 277
        Me.AddAssessmentbtn.Text = "Add Assessment"
        Me.FDAssessmentgrd.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance52.FontData.SizeInPoints = 8.0!
        Me.FDAssessmentgrd.DisplayLayout.Appearance = Appearance52
        Me.FDAssessmentgrd.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand25.AddButtonCaption = "Band 0"
        UltraGridColumn52.DataType = GetType(Short)
        UltraGridColumn52.Hidden = True
        UltraGridColumn52.Width = 125
        UltraGridColumn53.DataType = GetType(Date)
        UltraGridColumn53.Header.Caption = "Date"
        UltraGridColumn53.Width = 186
        UltraGridColumn54.Header.Caption = "About"
        UltraGridColumn54.Width = 277
        UltraGridColumn55.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn55.NullText = "Edit"
        UltraGridColumn55.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn55.Width = 100
        UltraGridColumn56.Header.Caption = "Assessment Type"
        UltraGridColumn56.Width = 127
        UltraGridBand25.Columns.AddRange(New Object() {UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56})
        UltraGridBand25.GroupHeadersVisible = False
        UltraGridGroup21.Key = "NewGroup0"
        UltraGridBand25.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup21})
        UltraGridBand25.Indentation = 0
        UltraGridBand25.ScrollTipField = "dteNote"
        Me.FDAssessmentgrd.DisplayLayout.BandsSerializer.Add(UltraGridBand25)
        Appearance51.FontData.BoldAsString = "True"
        Me.FDAssessmentgrd.DisplayLayout.CaptionAppearance = Appearance51
        Me.FDAssessmentgrd.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.FDAssessmentgrd.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.FDAssessmentgrd.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.FDAssessmentgrd.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.FDAssessmentgrd.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.FDAssessmentgrd.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.FDAssessmentgrd.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.FDAssessmentgrd.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.FDAssessmentgrd.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.FDAssessmentgrd.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.FDAssessmentgrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDAssessmentgrd.Location = New System.Drawing.Point(17, 56)
        Me.FDAssessmentgrd.Name = "FDAssessmentgrd"
        Me.FDAssessmentgrd.Size = New System.Drawing.Size(711, 175)
        Me.FDAssessmentgrd.TabIndex = 278
        Me.FDAssessmentgrd.Text = "Matrix Assessments"
        Appearance58.TextHAlignAsString = "Center"
        Me.lblFD.Appearance = Appearance58
        Me.lblFD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFD.Location = New System.Drawing.Point(330, 16)
        Me.lblFD.Name = "lblFD"
        Me.lblFD.Size = New System.Drawing.Size(170, 24)
        Me.lblFD.TabIndex = 45
        Me.lblFD.Text = "Family Development"
        tpcDocuments.Controls.Add(Me.grdDocAssociation)
        tpcDocuments.Controls.Add(Me.chkBoxDocAssocEntity)
        tpcDocuments.Controls.Add(Me.chkBoxDocReqType)
        tpcDocuments.Controls.Add(Me.chkBoxDocActive)
        tpcDocuments.Controls.Add(Me.UltraLabel41)
        tpcDocuments.Controls.Add(Me.grdDocuments)
        tpcDocuments.Location = New System.Drawing.Point(-10000, -10000)
        tpcDocuments.Name = "tpcDocuments"
        tpcDocuments.Size = New System.Drawing.Size(855, 508)
        Me.grdDocAssociation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDocAssociation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdDocAssociation.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand27.ColHeadersVisible = False
        UltraGridColumn57.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn57.Header.Caption = "Document Association "
        UltraGridColumn57.Width = 683
        UltraGridColumn58.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn58.DataType = GetType(Boolean)
        UltraGridColumn58.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn58.Width = 123
        UltraGridBand27.Columns.AddRange(New Object() {UltraGridColumn57, UltraGridColumn58})
        UltraGridBand27.GroupHeadersVisible = False
        UltraGridBand27.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup22})
        UltraGridBand27.Header.Caption = "Document Association"
        UltraGridBand27.HeaderVisible = True
        UltraGridBand27.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand27.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand27.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand27.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand27.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand27.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdDocAssociation.DisplayLayout.BandsSerializer.Add(UltraGridBand27)
        Me.grdDocAssociation.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdDocAssociation.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdDocAssociation.Location = New System.Drawing.Point(8, 296)
        Me.grdDocAssociation.Name = "grdDocAssociation"
        Me.grdDocAssociation.Size = New System.Drawing.Size(844, 188)
        Me.grdDocAssociation.TabIndex = 140
        Me.chkBoxDocAssocEntity.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBoxDocAssocEntity.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkBoxDocAssocEntity.Location = New System.Drawing.Point(552, 264)
        Me.chkBoxDocAssocEntity.Name = "chkBoxDocAssocEntity"
        Me.chkBoxDocAssocEntity.Size = New System.Drawing.Size(219, 16)
        Me.chkBoxDocAssocEntity.TabIndex = 139
        Me.chkBoxDocAssocEntity.Text = "Associated Document Required"
        Me.chkBoxDocAssocEntity.Visible = False
        Me.chkBoxDocReqType.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBoxDocReqType.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkBoxDocReqType.Location = New System.Drawing.Point(319, 264)
        Me.chkBoxDocReqType.Name = "chkBoxDocReqType"
        Me.chkBoxDocReqType.Size = New System.Drawing.Size(145, 16)
        Me.chkBoxDocReqType.TabIndex = 138
        Me.chkBoxDocReqType.Text = "Document Required"
        Me.chkBoxDocReqType.Visible = False
        Me.chkBoxDocActive.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBoxDocActive.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkBoxDocActive.Location = New System.Drawing.Point(52, 264)
        Me.chkBoxDocActive.Name = "chkBoxDocActive"
        Me.chkBoxDocActive.Size = New System.Drawing.Size(130, 16)
        Me.chkBoxDocActive.TabIndex = 137
        Me.chkBoxDocActive.Text = "Document Active"
        Me.chkBoxDocActive.Visible = False
        Appearance10.TextHAlignAsString = "Center"
        Me.UltraLabel41.Appearance = Appearance10
        Me.UltraLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel41.Location = New System.Drawing.Point(319, 27)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel41.TabIndex = 76
        Me.UltraLabel41.Text = "Documents"
        Me.grdDocuments.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDocuments.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdDocuments.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand29.ColHeadersVisible = False
        UltraGridColumn59.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn59.Width = 594
        UltraGridColumn60.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn60.DataType = GetType(Boolean)
        UltraGridColumn60.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn60.Width = 106
        UltraGridColumn61.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn61.DataType = GetType(Boolean)
        UltraGridColumn61.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn61.Width = 106
        UltraGridBand29.Columns.AddRange(New Object() {UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        UltraGridBand29.GroupHeadersVisible = False
        UltraGridBand29.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup23})
        UltraGridBand29.Header.Caption = "Document Type"
        UltraGridBand29.HeaderVisible = True
        UltraGridBand29.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand29.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand29.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand29.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand29.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand29.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdDocuments.DisplayLayout.BandsSerializer.Add(UltraGridBand29)
        Me.grdDocuments.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdDocuments.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdDocuments.Location = New System.Drawing.Point(8, 57)
        Me.grdDocuments.Name = "grdDocuments"
        Me.grdDocuments.Size = New System.Drawing.Size(844, 188)
        Me.grdDocuments.TabIndex = 75
        tpcFamilyDevelopment.Controls.Add(Me.btnRemoveActionPlan)
        tpcFamilyDevelopment.Controls.Add(Me.btnAddActionPlan)
        tpcFamilyDevelopment.Controls.Add(Me.grdFDActionPlans)
        tpcFamilyDevelopment.Controls.Add(Me.btnRemoveAssessment)
        tpcFamilyDevelopment.Controls.Add(Me.btnAddAssessment)
        tpcFamilyDevelopment.Controls.Add(Me.grdFDAssessment)
        tpcFamilyDevelopment.Controls.Add(Me.UltraLabel39)
        tpcFamilyDevelopment.Location = New System.Drawing.Point(-10000, -10000)
        tpcFamilyDevelopment.Name = "tpcFamilyDevelopment"
        tpcFamilyDevelopment.Size = New System.Drawing.Size(855, 508)
        Me.btnRemoveActionPlan.Appearance = Appearance1
        Me.btnRemoveActionPlan.BackColorInternal = System.Drawing.SystemColors.Control
        Me.btnRemoveActionPlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveActionPlan.Location = New System.Drawing.Point(739, 279)
        Me.btnRemoveActionPlan.Name = "btnRemoveActionPlan"
        Me.btnRemoveActionPlan.Size = New System.Drawing.Size(104, 24)
        Me.btnRemoveActionPlan.TabIndex = 282
        Me.btnRemoveActionPlan.Text = "Remove "
        Me.btnAddActionPlan.Appearance = Appearance38
        Me.btnAddActionPlan.BackColorInternal = System.Drawing.SystemColors.Control
        Me.btnAddActionPlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddActionPlan.Location = New System.Drawing.Point(739, 255)
        Me.btnAddActionPlan.Name = "btnAddActionPlan"
        Me.btnAddActionPlan.Size = New System.Drawing.Size(104, 24)
        Me.btnAddActionPlan.TabIndex = 280
        Me.btnAddActionPlan.Text = "Add Action Plan"
        Me.grdFDActionPlans.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdFDActionPlans.DisplayLayout.Appearance = Appearance39
        Me.grdFDActionPlans.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand31.AddButtonCaption = "Band 0"
        UltraGridColumn62.DataType = GetType(Date)
        UltraGridColumn62.Header.Caption = "Date"
        UltraGridColumn62.Width = 125
        UltraGridColumn63.Header.Caption = "Goal Number"
        UltraGridColumn63.Width = 181
        UltraGridColumn64.Header.Caption = "Revision Number"
        UltraGridColumn64.Width = 267
        UltraGridColumn65.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn65.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn65.Width = 100
        UltraGridColumn66.Header.VisiblePosition = 4
        UltraGridColumn66.Hidden = True
        UltraGridBand31.Columns.AddRange(New Object() {UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66})
        UltraGridBand31.GroupHeadersVisible = False
        UltraGridGroup24.Key = "NewGroup0"
        UltraGridBand31.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup24})
        UltraGridBand31.Indentation = 0
        UltraGridBand31.ScrollTipField = "dteNote"
        Me.grdFDActionPlans.DisplayLayout.BandsSerializer.Add(UltraGridBand31)
        Appearance14.FontData.BoldAsString = "True"
        Me.grdFDActionPlans.DisplayLayout.CaptionAppearance = Appearance14
        Me.grdFDActionPlans.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdFDActionPlans.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdFDActionPlans.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdFDActionPlans.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdFDActionPlans.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdFDActionPlans.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdFDActionPlans.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdFDActionPlans.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdFDActionPlans.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdFDActionPlans.Location = New System.Drawing.Point(22, 257)
        Me.grdFDActionPlans.Name = "grdFDActionPlans"
        Me.grdFDActionPlans.Size = New System.Drawing.Size(711, 175)
        Me.grdFDActionPlans.TabIndex = 281
        Me.grdFDActionPlans.Text = "Action Plans"
        Appearance59.FontData.SizeInPoints = 8.0!
        Appearance59.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnRemoveAssessment.Appearance = Appearance59
        Me.btnRemoveAssessment.BackColorInternal = System.Drawing.SystemColors.Control
        Me.btnRemoveAssessment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAssessment.Location = New System.Drawing.Point(739, 75)
        Me.btnRemoveAssessment.Name = "btnRemoveAssessment"
        Me.btnRemoveAssessment.Size = New System.Drawing.Size(104, 24)
        Me.btnRemoveAssessment.TabIndex = 279
        Me.btnRemoveAssessment.Text = "Remove"
        Appearance60.FontData.SizeInPoints = 8.0!
        Appearance60.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnAddAssessment.Appearance = Appearance60
        Me.btnAddAssessment.BackColorInternal = System.Drawing.SystemColors.Control
        Me.btnAddAssessment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAssessment.Location = New System.Drawing.Point(739, 51)
        Me.btnAddAssessment.Name = "btnAddAssessment"
        Me.btnAddAssessment.Size = New System.Drawing.Size(104, 24)
        Me.btnAddAssessment.TabIndex = 277
        Me.btnAddAssessment.Text = "Add Assessment"
        Me.grdFDAssessment.Cursor = System.Windows.Forms.Cursors.Default
        Appearance61.FontData.SizeInPoints = 8.0!
        Me.grdFDAssessment.DisplayLayout.Appearance = Appearance61
        Me.grdFDAssessment.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand33.AddButtonCaption = "Band 0"
        UltraGridColumn67.DataType = GetType(Date)
        UltraGridColumn67.Header.Caption = "Date"
        UltraGridColumn67.Width = 125
        UltraGridColumn68.DataType = GetType(Double)
        UltraGridColumn68.Width = 181
        UltraGridColumn69.Header.Caption = "Assessment Type"
        UltraGridColumn69.Width = 267
        UltraGridColumn70.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn70.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn70.Width = 100
        UltraGridColumn71.Header.VisiblePosition = 4
        UltraGridColumn71.Hidden = True
        UltraGridBand33.Columns.AddRange(New Object() {UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71})
        UltraGridBand33.GroupHeadersVisible = False
        UltraGridGroup25.Key = "NewGroup0"
        UltraGridBand33.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup25})
        UltraGridBand33.Indentation = 0
        UltraGridBand33.ScrollTipField = "dteNote"
        Me.grdFDAssessment.DisplayLayout.BandsSerializer.Add(UltraGridBand33)
        Appearance62.FontData.BoldAsString = "True"
        Me.grdFDAssessment.DisplayLayout.CaptionAppearance = Appearance62
        Me.grdFDAssessment.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdFDAssessment.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdFDAssessment.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdFDAssessment.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdFDAssessment.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdFDAssessment.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        Me.grdFDAssessment.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdFDAssessment.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.grdFDAssessment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdFDAssessment.Location = New System.Drawing.Point(22, 51)
        Me.grdFDAssessment.Name = "grdFDAssessment"
        Me.grdFDAssessment.Size = New System.Drawing.Size(711, 175)
        Me.grdFDAssessment.TabIndex = 278
        Me.grdFDAssessment.Text = "Matrix Assessments"
        Me.UltraLabel39.Appearance = Appearance46
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab27 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RuleDesc", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Acknowledged", 2, Nothing, 38195322, 2, 0)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 3, Nothing, 38195322, 3, 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniqueKey", 4, Nothing, 38195322, 4, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem11 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem12 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem13 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem14 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem15 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem16 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem17 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem27 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem28 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem29 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem30 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem31 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem32 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem33 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem34 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem35 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem36 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem37 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem38 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem39 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem40 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem41 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem42 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem43 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem45 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem46 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem47 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem48 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem49 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem50 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem51 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem52 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem18 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem19 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem20 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem21 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem22 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem23 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraToolbar7 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("uToolBar")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuProvider")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuProvider")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddAProvider")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRemoveAProvider")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddAProvider")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRemoveAProvider")
        '
        'UltraLabel39
        '
        Me.UltraLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel39.Location = New System.Drawing.Point(330, 19)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(203, 24)
        Me.UltraLabel39.TabIndex = 276
        Me.UltraLabel39.Text = "Family Development"
        '
        'utcApp
        '
        Appearance50.BackColor = System.Drawing.SystemColors.Control
        Me.utcApp.ActiveTabAppearance = Appearance50
        Appearance90.BackColor = System.Drawing.SystemColors.Control
        Appearance90.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance90.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance90.BorderColor3DBase = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.utcApp.Appearance = Appearance90
        Me.utcApp.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcApp.Controls.Add(Me.tpcHoh)
        Me.utcApp.Controls.Add(Me.tpcMembers)
        Me.utcApp.Controls.Add(Me.tpcDwelling)
        Me.utcApp.Controls.Add(Me.tpcMatrix)
        Me.utcApp.Controls.Add(Me.tpcAppStatus)
        Me.utcApp.Controls.Add(Me.tpcEapClaims)
        Me.utcApp.Controls.Add(Me.tpcAdditionalInfo)
        Me.utcApp.Controls.Add(Me.tpcEnergyHousing)
        Me.utcApp.Controls.Add(Me.tpcEducation)
        Me.utcApp.Controls.Add(Me.tpcHealth)
        Me.utcApp.Controls.Add(Me.tpcSubstance)
        Me.utcApp.Controls.Add(Me.tpcWater)
        Me.utcApp.Controls.Add(Me.tpcTrash)
        Me.utcApp.Controls.Add(Me.tpcWheels)
        Me.utcApp.Controls.Add(Me.tpcIncome)
        Me.utcApp.Controls.Add(Me.tpcAppDet)
        Me.utcApp.Controls.Add(Me.tpcAudit)
        Me.utcApp.Controls.Add(Me.tpcAuditStatus)
        Me.utcApp.Controls.Add(Me.tpcIncomeCalculator)
        Me.utcApp.Controls.Add(Me.tpcUtilities)
        Me.utcApp.Controls.Add(Me.tcpFamilyDevelopment)
        Me.utcApp.Controls.Add(Me.tpcDocuments)
        Me.utcApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utcApp.Location = New System.Drawing.Point(112, 54)
        Me.utcApp.Name = "utcApp"
        Me.utcApp.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcApp.Size = New System.Drawing.Size(855, 508)
        Me.utcApp.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.utcApp.TabIndex = 8
        UltraTab1.TabPage = Me.tpcHoh
        UltraTab1.Tag = "tpcHoh"
        UltraTab1.Text = "EAP Application"
        UltraTab1.ToolTipText = "EAP HOH"
        UltraTab2.TabPage = Me.tpcMembers
        UltraTab2.Tag = "tpcMembers"
        UltraTab2.Text = "Members"
        UltraTab5.TabPage = Me.tpcIncomeCalculator
        UltraTab5.Tag = "tpcIncomeCalculator"
        UltraTab5.Text = "Income Calculator"
        UltraTab3.TabPage = Me.tpcDwelling
        UltraTab3.Text = "Dwelling"
        UltraTab27.TabPage = Me.tpcUtilities
        UltraTab27.Tag = "tpcUtilities"
        UltraTab27.Text = "Utilities"
        UltraTab15.TabPage = Me.tpcMatrix
        UltraTab15.Text = "Matrix"
        UltraTab16.TabPage = Me.tpcAppStatus
        UltraTab16.Text = "App Status"
        UltraTab17.TabPage = Me.tpcEapClaims
        UltraTab17.Text = "Claims"
        UltraTab18.TabPage = Me.tpcAdditionalInfo
        UltraTab18.Text = "Additional Information"
        UltraTab12.TabPage = Me.tpcEnergyHousing
        UltraTab12.Text = "Client Information"
        UltraTab6.TabPage = Me.tpcIncome
        UltraTab6.Text = "Income/Employment"
        UltraTab7.TabPage = Me.tpcEducation
        UltraTab7.Text = "Education"
        UltraTab13.TabPage = Me.tpcHealth
        UltraTab13.Text = "Health"
        UltraTab14.TabPage = Me.tpcSubstance
        UltraTab14.Text = "Substance"
        UltraTab8.TabPage = Me.tpcTrash
        UltraTab8.Text = "Trash"
        UltraTab9.TabPage = Me.tpcWater
        UltraTab9.Text = "Water"
        UltraTab10.TabPage = Me.tpcWheels
        UltraTab10.Text = "Wheels to Work"
        UltraTab11.TabPage = Me.tpcAppDet
        UltraTab11.Text = "Application Details"
        UltraTab23.TabPage = Me.tpcAudit
        UltraTab23.Tag = "tpcAudit"
        UltraTab23.Text = "Audit"
        UltraTab19.TabPage = Me.tpcAuditStatus
        UltraTab19.Tag = "tpcAuditStatus"
        UltraTab19.Text = "Status"
        UltraTab24.TabPage = Me.tcpFamilyDevelopment
        UltraTab24.Text = "Family Development"
        UltraTab25.TabPage = Me.tpcDocuments
        UltraTab25.Text = "Documents"
        Me.utcApp.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab5, UltraTab3, UltraTab27, UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab12, UltraTab6, UltraTab7, UltraTab13, UltraTab14, UltraTab8, UltraTab9, UltraTab10, UltraTab11, UltraTab23, UltraTab19, UltraTab24, UltraTab25})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(855, 508)
        '
        'lblHOHNameLabel
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblHOHNameLabel.Appearance = Appearance24
        Me.lblHOHNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOHNameLabel.Location = New System.Drawing.Point(120, 2)
        Me.lblHOHNameLabel.Name = "lblHOHNameLabel"
        Me.lblHOHNameLabel.Size = New System.Drawing.Size(80, 24)
        Me.lblHOHNameLabel.TabIndex = 0
        Me.lblHOHNameLabel.Text = "HOH Name:"
        '
        'lblHOHName
        '
        Appearance3.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHOHName.Appearance = Appearance3
        Me.lblHOHName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHOHName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOHName.Location = New System.Drawing.Point(200, 2)
        Me.lblHOHName.Name = "lblHOHName"
        Me.lblHOHName.Size = New System.Drawing.Size(232, 24)
        Me.lblHOHName.TabIndex = 0
        Me.lblHOHName.WrapText = False
        '
        'lblAddressLabel
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblAddressLabel.Appearance = Appearance51
        Me.lblAddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressLabel.Location = New System.Drawing.Point(120, 28)
        Me.lblAddressLabel.Name = "lblAddressLabel"
        Me.lblAddressLabel.Size = New System.Drawing.Size(64, 24)
        Me.lblAddressLabel.TabIndex = 4
        Me.lblAddressLabel.Text = "Address:"
        '
        'lblAddress
        '
        Appearance73.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblAddress.Appearance = Appearance73
        Me.lblAddress.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(200, 28)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(232, 24)
        Me.lblAddress.TabIndex = 1
        Me.lblAddress.WrapText = False
        '
        'lblHohSsnLabel
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHohSsnLabel.Appearance = Appearance2
        Me.lblHohSsnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohSsnLabel.Location = New System.Drawing.Point(442, 2)
        Me.lblHohSsnLabel.Name = "lblHohSsnLabel"
        Me.lblHohSsnLabel.Size = New System.Drawing.Size(80, 24)
        Me.lblHohSsnLabel.TabIndex = 2
        Me.lblHohSsnLabel.Text = "HOH SSN:"
        '
        'lblAppDateLabel
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblAppDateLabel.Appearance = Appearance23
        Me.lblAppDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppDateLabel.Location = New System.Drawing.Point(442, 28)
        Me.lblAppDateLabel.Name = "lblAppDateLabel"
        Me.lblAppDateLabel.Size = New System.Drawing.Size(112, 24)
        Me.lblAppDateLabel.TabIndex = 6
        Me.lblAppDateLabel.Text = "Application Date:"
        '
        'lblHohSsn
        '
        Appearance91.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblHohSsn.Appearance = Appearance91
        Me.lblHohSsn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHohSsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohSsn.Location = New System.Drawing.Point(554, 2)
        Me.lblHohSsn.Name = "lblHohSsn"
        Me.lblHohSsn.Size = New System.Drawing.Size(120, 24)
        Me.lblHohSsn.TabIndex = 2
        Me.lblHohSsn.WrapText = False
        '
        'lblAppDate
        '
        Appearance36.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblAppDate.Appearance = Appearance36
        Me.lblAppDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAppDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppDate.Location = New System.Drawing.Point(554, 28)
        Me.lblAppDate.Name = "lblAppDate"
        Me.lblAppDate.Size = New System.Drawing.Size(120, 24)
        Me.lblAppDate.TabIndex = 4
        Me.lblAppDate.WrapText = False
        '
        'grdProblems
        '
        Me.grdProblems.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProblems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdProblems.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn37.Width = 85
        UltraGridColumn38.Width = 550
        UltraGridColumn39.Width = 35
        UltraGridColumn40.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn40.CellAppearance = Appearance58
        UltraGridColumn40.DefaultCellValue = "Details"
        UltraGridColumn40.NullText = "Details"
        UltraGridColumn40.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn40.Width = 147
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41})
        UltraGridBand1.ColHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdProblems.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdProblems.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdProblems.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.grdProblems.Location = New System.Drawing.Point(120, 568)
        Me.grdProblems.Name = "grdProblems"
        Me.grdProblems.Size = New System.Drawing.Size(855, 90)
        Me.grdProblems.TabIndex = 74
        '
        'uebNavigation
        '
        Me.uebNavigation.AcceptsFocus = Infragistics.Win.DefaultableBoolean.[True]
        Appearance26.TextHAlignAsString = "Left"
        Me.uebNavigation.Appearance = Appearance26
        UltraExplorerBarItem2.Checked = True
        UltraExplorerBarItem2.Key = "tpcHoh"
        UltraExplorerBarItem2.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem2.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem2.Tag = "tpcHoh"
        UltraExplorerBarItem2.Text = "HOH"
        UltraExplorerBarItem2.ToolTipText = "Head of Household"
        UltraExplorerBarItem3.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem3.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem3.Tag = "tpcMembers"
        UltraExplorerBarItem3.Text = "Members"
        UltraExplorerBarItem3.ToolTipText = "Household Members"
        UltraExplorerBarItem4.Tag = "tpcIncomeCalculator"
        UltraExplorerBarItem4.Text = "Income Calc."
        UltraExplorerBarItem4.ToolTipText = "Income Calculator"
        UltraExplorerBarItem10.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem10.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem10.Tag = "tpcDwelling"
        UltraExplorerBarItem10.Text = "Dwelling / HH"
        UltraExplorerBarItem10.ToolTipText = "Dwelling Information"
        UltraExplorerBarItem11.Key = "tpcUtilities"
        UltraExplorerBarItem11.Tag = "tpcUtilities"
        UltraExplorerBarItem11.Text = "Utilities"
        UltraExplorerBarItem11.ToolTipText = "Utility Information"
        UltraExplorerBarItem12.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem12.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem12.Tag = "tpcMatrix"
        UltraExplorerBarItem12.Text = "Matrix"
        UltraExplorerBarItem12.ToolTipText = "EAP Matrix Calculations"
        UltraExplorerBarItem13.Tag = "tpcAppStatus"
        UltraExplorerBarItem13.Text = "App Status"
        UltraExplorerBarItem13.ToolTipText = "Application Status"
        UltraExplorerBarItem14.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem14.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem14.Tag = "tpcEapClaims"
        UltraExplorerBarItem14.Text = "Claims"
        UltraExplorerBarItem14.ToolTipText = "EAP Claims"
        UltraExplorerBarItem15.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem15.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem15.Tag = "tpcAppDet"
        UltraExplorerBarItem15.Text = "App Details"
        UltraExplorerBarItem15.ToolTipText = "Application Details"
        UltraExplorerBarItem16.Tag = "tcpViewSSN"
        UltraExplorerBarItem16.Text = "View SSN"
        UltraExplorerBarItem16.ToolTipText = "View SSN"
        UltraExplorerBarItem17.Key = "tpcOptOutNotification"
        UltraExplorerBarItem17.Tag = "tpcOptOutNotification"
        UltraExplorerBarItem17.Text = "Unsubscribe Notifications"
        UltraExplorerBarItem17.ToolTipText = "Unsubscribe from email/SMS alerts"
        UltraExplorerBarItem1.Key = "tpcDocuments"
        UltraExplorerBarItem1.Tag = "tpcDocuments"
        UltraExplorerBarItem1.Text = "Documents"
        UltraExplorerBarItem1.ToolTipText = "Documents"
        UltraExplorerBarItem1.Visible = False
        UltraExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem2, UltraExplorerBarItem3, UltraExplorerBarItem4, UltraExplorerBarItem10, UltraExplorerBarItem11, UltraExplorerBarItem12, UltraExplorerBarItem13, UltraExplorerBarItem14, UltraExplorerBarItem15, UltraExplorerBarItem16, UltraExplorerBarItem17, UltraExplorerBarItem1})
        UltraExplorerBarGroup1.Key = "EnergyAssistance"
        UltraExplorerBarGroup1.Tag = "EAP"
        UltraExplorerBarGroup1.Text = "Energy Asst."
        UltraExplorerBarItem27.Checked = True
        UltraExplorerBarItem27.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem27.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem27.Tag = "tpcHoh"
        UltraExplorerBarItem27.Text = "HOH"
        UltraExplorerBarItem27.ToolTipText = "Head of Household"
        UltraExplorerBarItem28.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem28.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem28.Tag = "tpcMembers"
        UltraExplorerBarItem28.Text = "Members"
        UltraExplorerBarItem28.ToolTipText = "Application Members"
        UltraExplorerBarItem29.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem29.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem29.Tag = "tpcAdditionalInfo"
        UltraExplorerBarItem29.Text = "Additional Information"
        UltraExplorerBarItem30.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem30.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem30.Tag = "tpcEnergyHousing"
        UltraExplorerBarItem30.Text = "Energy/Housing"
        UltraExplorerBarItem31.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem31.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem31.Tag = "tpcIncome"
        UltraExplorerBarItem31.Text = "Income/Employment"
        UltraExplorerBarItem32.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem32.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem32.Tag = "tpcEducation"
        UltraExplorerBarItem32.Text = "Education"
        UltraExplorerBarItem33.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem33.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem33.Tag = "tpcHealth"
        UltraExplorerBarItem33.Text = "Health"
        UltraExplorerBarItem34.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem34.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem34.Tag = "tpcSubstance"
        UltraExplorerBarItem34.Text = "Substance"
        UltraExplorerBarItem35.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem35.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem35.Tag = "tpcTrash"
        UltraExplorerBarItem35.Text = "Trash Program"
        UltraExplorerBarItem36.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem36.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem36.Tag = "tpcWater"
        UltraExplorerBarItem36.Text = "Water Program"
        UltraExplorerBarItem37.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem37.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem37.Tag = "tpcWheels"
        UltraExplorerBarItem37.Text = "Wheels to Work"
        UltraExplorerBarItem38.Settings.Indent = 0
        UltraExplorerBarItem38.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem38.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem38.Tag = "tpcAppDet2"
        UltraExplorerBarItem38.Text = "App Details"
        UltraExplorerBarItem38.ToolTipText = "Application Details"
        UltraExplorerBarItem39.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem39.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem39.Tag = "tpcPrintCI"
        UltraExplorerBarItem39.Text = "Print Central Intake"
        UltraExplorerBarItem39.ToolTipText = "Print Central Intake"
        UltraExplorerBarItem40.Tag = "tpcPrintCC"
        UltraExplorerBarItem40.Text = "Print CLient Characteristics"
        UltraExplorerBarItem40.ToolTipText = "Print CLient Characteristics"
        UltraExplorerBarItem41.Tag = "tcpViewSSN"
        UltraExplorerBarItem41.Text = "View SSN"
        UltraExplorerBarItem41.ToolTipText = "View SSN"
        UltraExplorerBarItem42.Tag = "tcpFamilyDevelopment"
        UltraExplorerBarItem42.Text = "Family Development"
        UltraExplorerBarItem42.ToolTipText = "Family Development"
        UltraExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem27, UltraExplorerBarItem28, UltraExplorerBarItem29, UltraExplorerBarItem30, UltraExplorerBarItem31, UltraExplorerBarItem32, UltraExplorerBarItem33, UltraExplorerBarItem34, UltraExplorerBarItem35, UltraExplorerBarItem36, UltraExplorerBarItem37, UltraExplorerBarItem38, UltraExplorerBarItem39, UltraExplorerBarItem40, UltraExplorerBarItem41, UltraExplorerBarItem42})
        UltraExplorerBarGroup2.Key = "CentralIntake"
        UltraExplorerBarGroup2.Tag = "CentralIntake"
        UltraExplorerBarGroup2.Text = "Central Intake"
        UltraExplorerBarItem43.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem43.Tag = "tpcPrintAppNotificationLetter"
        UltraExplorerBarItem43.Text = "EAP Notification Letter"
        UltraExplorerBarItem43.ToolTipText = "EAP Notification Letter"
        UltraExplorerBarItem45.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem45.Tag = "tpcPrintClaimsAuditTrail"
        UltraExplorerBarItem45.Text = "Claim Audit Trail"
        UltraExplorerBarItem45.ToolTipText = "Claim Audit Trail"
        UltraExplorerBarItem46.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem46.Tag = "tpcPrintAppLetter"
        UltraExplorerBarItem46.Text = "EAP Application (Letter Size)"
        UltraExplorerBarItem46.ToolTipText = "EAP Application (Letter Size)"
        UltraExplorerBarItem47.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem47.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem47.Tag = "tpcPrintAppLetterCopy"
        UltraExplorerBarItem47.Text = "Copy of Application (Letter Size)"
        UltraExplorerBarItem47.ToolTipText = "Print Copy of Application (Letter Size)"
        Appearance49.TextHAlignAsString = "Left"
        UltraExplorerBarItem48.Settings.AppearancesLarge.Appearance = Appearance49
        Appearance83.TextHAlignAsString = "Left"
        UltraExplorerBarItem48.Settings.AppearancesSmall.Appearance = Appearance83
        UltraExplorerBarItem48.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem48.Tag = "tpcPrintNotes"
        UltraExplorerBarItem48.Text = "Notes"
        UltraExplorerBarItem48.ToolTipText = "Notes"
        UltraExplorerBarItem49.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem49.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem49.Tag = "tcpEAPMatrix"
        UltraExplorerBarItem49.Text = "EAP Matrix"
        UltraExplorerBarItem49.ToolTipText = "EAP Benefit Matrix"
        UltraExplorerBarItem50.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem50.Tag = "tpcPrintAppNoPreview"
        UltraExplorerBarItem50.Text = "EAP App No Preview"
        UltraExplorerBarItem50.Visible = False
        UltraExplorerBarItem51.Tag = "tcpEAPMatrixAuditTrail"
        UltraExplorerBarItem51.Text = "EAP Matrix Audit Trail"
        UltraExplorerBarItem51.ToolTipText = "EAP Matrix Audit Trail"
        UltraExplorerBarItem52.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem52.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem52.Tag = "tpcAppStatus1"
        UltraExplorerBarItem52.Text = "App Status"
        UltraExplorerBarItem52.ToolTipText = "Application Status"
        UltraExplorerBarItem52.Visible = False
        UltraExplorerBarItem6.Key = "tpcCoolVouch"
        UltraExplorerBarItem6.Tag = "tpcCoolVouch"
        UltraExplorerBarItem6.Text = "Cooling Voucher"
        UltraExplorerBarItem6.ToolTipText = "Cooling Voucher"
        UltraExplorerBarItem7.Key = "tpcUtilityBill"
        UltraExplorerBarItem7.Tag = "tpcUtilityBill"
        UltraExplorerBarItem7.Text = "Utility Bill"
        UltraExplorerBarItem7.ToolTipText = "Utility Bill"
        UltraExplorerBarItem8.Key = "tpcIncomeCalc"
        UltraExplorerBarItem8.Tag = "tpcIncomeCalc"
        UltraExplorerBarItem8.Text = "Income Calc"
        UltraExplorerBarItem8.ToolTipText = "Income Calc"
        UltraExplorerBarItem9.Key = "tpcLandLordAffidavit"
        UltraExplorerBarItem9.Tag = "tpcLandLordAffidavit"
        UltraExplorerBarItem9.Text = "Landlord Affidavit"
        UltraExplorerBarItem9.ToolTipText = "Landlord Affidavit"
        UltraExplorerBarItem18.Key = "tpcPrintAll"
        UltraExplorerBarItem18.Tag = "tpcPrintAll"
        UltraExplorerBarItem18.Text = "Print All"
        UltraExplorerBarItem18.ToolTipText = "Print All"
        UltraExplorerBarItem19.Key = "tpappvalack"
        UltraExplorerBarItem19.Tag = "tpappvalack"
        UltraExplorerBarItem19.Text = "Acknowledgements"
        UltraExplorerBarItem20.Tag = "tpcPrintActions"
        UltraExplorerBarItem20.Text = "Actions"
        UltraExplorerBarItem20.ToolTipText = "Print Actions Report"
        UltraExplorerBarGroup3.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem43, UltraExplorerBarItem45, UltraExplorerBarItem46, UltraExplorerBarItem47, UltraExplorerBarItem48, UltraExplorerBarItem49, UltraExplorerBarItem50, UltraExplorerBarItem51, UltraExplorerBarItem52, UltraExplorerBarItem6, UltraExplorerBarItem7, UltraExplorerBarItem8, UltraExplorerBarItem9, UltraExplorerBarItem18, UltraExplorerBarItem19, UltraExplorerBarItem20})
        UltraExplorerBarGroup3.ItemSettings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarGroup3.Key = "Print"
        UltraExplorerBarGroup3.Tag = "Print"
        UltraExplorerBarGroup3.Text = "Print"
        UltraExplorerBarItem21.Checked = True
        UltraExplorerBarItem21.Key = "tpcAudit"
        UltraExplorerBarItem21.Tag = "tpcAudit"
        UltraExplorerBarItem21.Text = "Audit"
        UltraExplorerBarItem21.ToolTipText = "Audit"
        UltraExplorerBarItem22.Key = "tpcAuditStatus"
        UltraExplorerBarItem22.Tag = "tpcAuditStatus"
        UltraExplorerBarItem22.Text = "Status"
        UltraExplorerBarItem23.Key = "tpcAuditReport"
        UltraExplorerBarItem23.Tag = "tpcAuditReport"
        UltraExplorerBarItem23.Text = "Report"
        UltraExplorerBarItem23.ToolTipText = "Report"
        UltraExplorerBarGroup4.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem21, UltraExplorerBarItem22, UltraExplorerBarItem23})
        UltraExplorerBarGroup4.Key = "Audit"
        UltraExplorerBarGroup4.Tag = "Audit"
        UltraExplorerBarGroup4.Text = "Audit"
        UltraExplorerBarGroup4.Visible = False
        Me.uebNavigation.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {UltraExplorerBarGroup1, UltraExplorerBarGroup2, UltraExplorerBarGroup3, UltraExplorerBarGroup4})
        Me.uebNavigation.GroupSpacing = 5
        Me.uebNavigation.ItemSettings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        Me.uebNavigation.ItemSettings.ShowToolTips = Infragistics.Win.DefaultableBoolean.[True]
        Me.uebNavigation.ItemSettings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        Me.uebNavigation.Location = New System.Drawing.Point(0, 0)
        Me.uebNavigation.Name = "uebNavigation"
        Me.uebNavigation.Size = New System.Drawing.Size(104, 608)
        Me.uebNavigation.Style = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle.Listbar
        Me.uebNavigation.TabIndex = 9
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(867, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 24)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Save"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(867, 28)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(100, 24)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Cancel any changes made and close this form")
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(867, 16)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(100, 24)
        Me.cmdEdit.TabIndex = 5
        Me.cmdEdit.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Switch to edit mode")
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(0, 623)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 24)
        Me.cmdDelete.TabIndex = 80
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Permanently delete this application")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSomePages = True
        '
        'cbViewSSN
        '
        Me.cbViewSSN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbViewSSN.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbViewSSN.Location = New System.Drawing.Point(88, 623)
        Me.cbViewSSN.Name = "cbViewSSN"
        Me.cbViewSSN.Size = New System.Drawing.Size(16, 16)
        Me.cbViewSSN.TabIndex = 136
        Me.cbViewSSN.Visible = False
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Left
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Left"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 670)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ToolbarsManager = Me.utmPopUps
        '
        'utmPopUps
        '
        Me.utmPopUps.DesignerFlags = 1
        Me.utmPopUps.DockWithinContainer = Me
        Me.utmPopUps.DockWithinContainerBaseType = GetType(DrateRex.BL.WelleFen.RIAAFormBase)
        Me.utmPopUps.ShowFullMenusDelay = 500
        UltraToolbar7.DockedColumn = 0
        UltraToolbar7.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Floating
        UltraToolbar7.DockedRow = 0
        UltraToolbar7.FloatingLocation = New System.Drawing.Point(1245, 307)
        UltraToolbar7.FloatingSize = New System.Drawing.Size(63, 22)
        UltraToolbar7.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1})
        UltraToolbar7.ShowInToolbarList = False
        UltraToolbar7.Text = "uToolBar"
        UltraToolbar7.Visible = False
        Me.utmPopUps.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar7})
        PopupMenuTool7.SharedProps.Caption = "Provider"
        PopupMenuTool7.SharedProps.Category = "Provider"
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool7, ButtonTool8})
        ButtonTool9.SharedProps.Caption = "Add A Provider"
        ButtonTool9.SharedProps.Category = "Provider"
        ButtonTool10.SharedProps.Caption = "Remove A Provider"
        ButtonTool10.SharedProps.Category = "Provider"
        Me.utmPopUps.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool7, ButtonTool9, ButtonTool10})
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Right
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(977, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Right"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 670)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ToolbarsManager = Me.utmPopUps
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Top
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Top"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(977, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ToolbarsManager = Me.utmPopUps
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Applicationfrm))
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 670)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Bottom"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(977, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.utmPopUps
        Me.ExceptionCodeTxt.Location = New System.Drawing.Point(789, 5)
        Me.ExceptionCodeTxt.MaxLength = 100
        Me.ExceptionCodeTxt.Name = "ExceptionCodeTxt"
        Me.ExceptionCodeTxt.ReadOnly = True
        Me.ExceptionCodeTxt.Size = New System.Drawing.Size(72, 21)
        Me.ExceptionCodeTxt.TabIndex = 142
        Appearance127.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance127
        Me.UltraLabel25.AutoSize = True
        Me.UltraLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(680, 7)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(103, 17)
        Me.UltraLabel25.TabIndex = 141
        Me.UltraLabel25.Text = "Exception Code:"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(977, 670)
        Me.Controls.Add(Me.ExceptionCodeTxt)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lblAppDate)
        Me.Controls.Add(Me.lblHohSsn)
        Me.Controls.Add(Me.lblAppDateLabel)
        Me.Controls.Add(Me.lblHohSsnLabel)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblAddressLabel)
        Me.Controls.Add(Me.lblHOHName)
        Me.Controls.Add(Me.lblHOHNameLabel)
        Me.Controls.Add(Me.utcApp)
        Me.Controls.Add(Me.uebNavigation)
        Me.Controls.Add(Me.cbViewSSN)
        Me.Controls.Add(Me.grdProblems)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Applicationfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Application"
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Top, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Right, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Left, 0)
        Me.Controls.SetChildIndex(Me.grdProblems, 0)
        Me.Controls.SetChildIndex(Me.cbViewSSN, 0)
        Me.Controls.SetChildIndex(Me.uebNavigation, 0)
        Me.Controls.SetChildIndex(Me.utcApp, 0)
        Me.Controls.SetChildIndex(Me.lblHOHNameLabel, 0)
        Me.Controls.SetChildIndex(Me.lblHOHName, 0)
        Me.Controls.SetChildIndex(Me.lblAddressLabel, 0)
        Me.Controls.SetChildIndex(Me.lblAddress, 0)
        Me.Controls.SetChildIndex(Me.lblHohSsnLabel, 0)
        Me.Controls.SetChildIndex(Me.lblAppDateLabel, 0)
        Me.Controls.SetChildIndex(Me.lblHohSsn, 0)
        Me.Controls.SetChildIndex(Me.lblAppDate, 0)
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdEdit, 0)
        Me.Controls.SetChildIndex(Me.cmdDelete, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel25, 0)
        Me.Controls.SetChildIndex(Me.ExceptionCodeTxt, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.tpcHoh.ResumeLayout(False)
        Me.tpcHoh.PerformLayout()
        CType(Me.oHOHCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEthnicityHH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInsuranceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTownship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAnnualIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nedCongDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nedZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHouseNmbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuffix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcMembers.ResumeLayout(False)
        Me.tpcMembers.PerformLayout()
        CType(Me.grdMemberRelationships, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberEmailAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oMembCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembAnnualIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMembEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembEducation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMembInsuranceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMembRace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMembGender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembTotalAnnualIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembSuffix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMembLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugdMembers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcIncomeCalculator.ResumeLayout(False)
        Me.tpcIncomeCalculator.PerformLayout()
        CType(Me.eIncomeCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceActualValueHidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceTotalThisLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneTimeFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneHowOften, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucePaymentAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIncomeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTimeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMemberForIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdIncomeDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcDwelling.ResumeLayout(False)
        Me.tpcDwelling.PerformLayout()
        Me.grpNotifications.ResumeLayout(False)
        Me.grpNotifications.PerformLayout()
        CType(Me.AppNotificationEmailTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCoolingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearBuiltNE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaterHeaterInstallationYearTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeatSourceInstallationYearTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDteApplication, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFamilyType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRelationshipToHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInterviewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWhereAppTaken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApplicationSignedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSecondaryFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHeatingFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOwnership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDwellingtype, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcUtilities.ResumeLayout(False)
        Me.tpcUtilities.PerformLayout()
        Me.grBoxHeatingUtility.ResumeLayout(False)
        Me.grBoxHeatingUtility.PerformLayout()
        CType(Me.BudgetBillingCbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualUnitUsage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAnnualUtilityCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAverageUnitRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uCboHVDenialReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uCboEVDenialReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElectricAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboElectricUtility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeatingAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHeatingUtility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcMatrix.ResumeLayout(False)
        Me.tpcMatrix.PerformLayout()
        CType(Me.txtTotalEAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCrisisEAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillPrev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElectricAdder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegionDifferential, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBasicBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDollarsPerPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcAppStatus.ResumeLayout(False)
        Me.tpcAppStatus.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtTotChild0to18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotChild0to5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotChild3to5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotChild0to2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotEderly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotVeterans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotNativeAmerican, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotinHousehold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.cboLocalFundingProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSummerCoolStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSummerFillStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEAPStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcEapClaims.ResumeLayout(False)
        Me.tpcEapClaims.PerformLayout()
        CType(Me.cboVendorName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTypeOfClaim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFundingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddClaimHHMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceCurrentClaimTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceTotalClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillingLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillingFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneUnitCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceRemaining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceTotalEAPBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransmittalNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboConnectStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udeClaimDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceClaimAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcAdditionalInfo.ResumeLayout(False)
        Me.tpcAdditionalInfo.PerformLayout()
        CType(Me.cboMedSelectInfoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUtilityCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCIHeating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCIDwellingType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOwnerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcEnergyHousing.ResumeLayout(False)
        Me.grpEnergyHousing.ResumeLayout(False)
        Me.grpEnergyHousing.PerformLayout()
        CType(Me.txtUtilityCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkshopLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceDwellingMonthlyCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcIncome.ResumeLayout(False)
        Me.grpIncomeEmployment.ResumeLayout(False)
        Me.grpIncomeEmployment.PerformLayout()
        CType(Me.cboAssistanceWhere, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLengthJob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opgWorking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcEducation.ResumeLayout(False)
        Me.grpAdultEducation.ResumeLayout(False)
        Me.grpAdultEducation.PerformLayout()
        CType(Me.cboDiplomaGED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChildEducation.ResumeLayout(False)
        Me.grpChildEducation.PerformLayout()
        CType(Me.txtChildConcerns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSchoolPerformance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPrimaryLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcHealth.ResumeLayout(False)
        Me.grpHealth.ResumeLayout(False)
        Me.grpTransportation.ResumeLayout(False)
        Me.grpTransportation.PerformLayout()
        CType(Me.txtTransportationNeedsDescription, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSupportServices.ResumeLayout(False)
        Me.grpSupportServices.PerformLayout()
        CType(Me.txtSocialGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcSubstance.ResumeLayout(False)
        Me.grpSubstance.ResumeLayout(False)
        Me.grpFamilyRelations.ResumeLayout(False)
        Me.tpcTrash.ResumeLayout(False)
        CType(Me.grdTrashStickers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcWater.ResumeLayout(False)
        Me.tpcWater.PerformLayout()
        CType(Me.uccDateOfService2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceBenefitAmount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccDateofService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceBenefitAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNameonAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcWheels.ResumeLayout(False)
        Me.grpNeeds.ResumeLayout(False)
        Me.grpCarInsuranceInfo.ResumeLayout(False)
        Me.grpCarInsuranceInfo.PerformLayout()
        CType(Me.txtPolicyNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarInsuranceCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVehicleInfo.ResumeLayout(False)
        Me.grpVehicleInfo.PerformLayout()
        CType(Me.txtVINNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneCarYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarMake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcAppDet.ResumeLayout(False)
        CType(Me.cboActionKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboReferralDropdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdReferrals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcAudit.ResumeLayout(False)
        Me.tpcAudit.PerformLayout()
        CType(Me.txtAuditAgencyQuestionComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuditStateQuestionComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAuditQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAuditComplete.ResumeLayout(False)
        Me.tpcAuditStatus.ResumeLayout(False)
        Me.tcpFamilyDevelopment.ResumeLayout(False)
        CType(Me.FDActionPlangrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FDAssessmentgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcDocuments.ResumeLayout(False)
        CType(Me.grdDocAssociation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcFamilyDevelopment.ResumeLayout(False)
        CType(Me.grdFDActionPlans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdFDAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utcApp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcApp.ResumeLayout(False)
        CType(Me.grdProblems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uebNavigation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utmPopUps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExceptionCodeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ddClaimHHMember As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents IsPOAChk As System.Windows.Forms.CheckBox
    Friend WithEvents IsThirdPartyChk As System.Windows.Forms.CheckBox
    Friend WithEvents PreviousIncomeCodesLbl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PreviousIncomeCodesMemberLbl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExceptionCodeTxt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboFundingSource As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cboVendorName As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cboTypeOfClaim As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcUtilities As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblUtilities As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccounts As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uCboEVDenialReason As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtElectricAccountNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cboElectricUtility As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblElectricUtility As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboHeatingUtility As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcFamilyDevelopment As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnRemoveAssessment As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddAssessment As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdFDAssessment As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnRemoveActionPlan As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddActionPlan As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdFDActionPlans As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tcpFamilyDevelopment As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblFD As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents RemoveActionPlanbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AddActionPlanbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents FDActionPlangrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RemoveAssessmentbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AddAssessmentbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents FDAssessmentgrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboMobileCarrier As System.Windows.Forms.ComboBox

End Class
