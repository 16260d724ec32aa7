Imports System.ComponentModel

Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.EVDELINAgency

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    ''' <summary>
    ''' Partial class: members declared here share one type with every other Partial declaration of
    ''' Applicationfrm in this namespace, so no name here may be declared again in another part. The
    ''' component container is the usual Windows Forms holder for non-visual components; disposing a
    ''' Container disposes every component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' UltraTabPageControl fields such as tpcHoh are the page surfaces of an UltraTabControl. Each
    ''' page's controls are its children.
    ''' </summary>
    Friend WithEvents utcApp As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' UltraTabSharedControlsPage holds the controls that appear on every tab of utcApp instead of
    ''' on a single page.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents lblHOHNameLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHOHName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAddressLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAddress As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHohSsnLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAppDateLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHohSsn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAppDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcHoh As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblCounty As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblZip4 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UltraNumericEditor holds a number, so a leading zero is not part of its value. A ZIP code
    ''' typed as 01234 reads back as 1234 unless it is padded when shown or stored.
    ''' </summary>
    Friend WithEvents nedZipCode As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblZipCode As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtState As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblState As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCity As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCity As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAddress2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAddress2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAddress1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtHouseNmbr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAddress1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtSuffix As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSuffix As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMI As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMI As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFirstName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFirstName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtLastName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblLastName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHohInfoPage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPhone As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents mskPhone As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblPhoneType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPhoneType As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCongressionalDistrict As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblGender As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRace As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEducation As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblIncomeCodes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAnnualIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcMembers As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcDwelling As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcMatrix As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcAppStatus As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents tpcEapClaims As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblMembersTabTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnRemoveMember As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddMember As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblMembLastName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMembSuffix As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMembSuffix As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMembMI As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMembMI As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMembFirstName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMembFirstName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMembLastName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMembDob As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembRace As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembGender As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembSSN As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembTotalIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembAnnualIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembIncomeCodes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMembEducation As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDwellingType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblOwnership As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHeatingFuel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSecondaryFuel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMatrix As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdMatrix As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblTotalPoints As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotalEAP As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCrisisEAP As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSummerFillPrev As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblElectricAdder As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRegionDifferential As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblBasicBenefit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDollarsPerPoint As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblClaims As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdAddClaim As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRemoveClaim As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtAnnualIncome As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtMembAnnualIncome As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    ''' <summary>
    ''' Unlike nedZipCode, this is a masked editor, so the ZIP+4 extension is held as text and keeps
    ''' its leading zeros.
    ''' </summary>
    Friend WithEvents nedZip4 As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    ''' <summary>
    ''' The congressional district is numeric, so a leading zero is not kept in its value.
    ''' </summary>
    Friend WithEvents nedCongDist As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblDisabled As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkTANF As System.Windows.Forms.CheckBox
    Friend WithEvents lblReceivingTANF As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkVeteran2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsHouseholdWithinCityLimits As System.Windows.Forms.CheckBox
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHOHHasHealthIns As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSpecialReview As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblVeteran As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkMembVeteran As System.Windows.Forms.CheckBox
    Friend WithEvents lblMembVeteran As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkMembDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents lblMembDisabled As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkHealthInsurance As System.Windows.Forms.CheckBox
    Friend WithEvents lblMembHasHealthIns As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkSubsidized As System.Windows.Forms.CheckBox
    Friend WithEvents lblSubsidized As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkHeatIncluded As System.Windows.Forms.CheckBox
    Friend WithEvents lblHeatIncluded As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkElectricIncluded As System.Windows.Forms.CheckBox
    Friend WithEvents lblElectIncluded As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkDoNotMail As System.Windows.Forms.CheckBox
    Friend WithEvents lblDoNotMail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkLifeline As System.Windows.Forms.CheckBox
    Friend WithEvents lblLifelineLinkup As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblHoosierRX As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkHoosierRX As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncome As System.Windows.Forms.CheckBox
    Friend WithEvents lblUnearnedIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkAppliedForWap As System.Windows.Forms.CheckBox
    Friend WithEvents lblAppliedWAP As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkMigrant As System.Windows.Forms.CheckBox
    Friend WithEvents lblMigrant As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkSeasonalFarmer As System.Windows.Forms.CheckBox
    Friend WithEvents lblSeasonalFarmer As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkFarmer As System.Windows.Forms.CheckBox
    Friend WithEvents lblFarmer As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkEAPFoodStamps As System.Windows.Forms.CheckBox
    Friend WithEvents lblEAPFoodStamps As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtBillingLastName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtBillingFirstName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkIsLandlord As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceTotalClaims As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceCurrentClaimTax As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents cmdReValidate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboCurrentProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDateofService2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccDateOfService2 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents uceBenefitAmount2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblBenefitAmount2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkCaseManagement As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkEmergencyShelter As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkChildScholarshipprogram As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkSafetynet As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkCCDF As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkSection8 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkWIC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkWAPApp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkAddInfoHeadStart As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cbViewSSN As System.Windows.Forms.CheckBox
    Friend WithEvents chkEF_SP As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkSalvationArmy As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cbHoH As System.Windows.Forms.CheckBox
    Friend WithEvents ulHoH As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The toolbars manager only places toolbars on the form through the four dock areas below, one
    ''' for each edge.
    ''' </summary>
    Friend WithEvents utmPopUps As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    ''' <summary>
    ''' These dock areas are Private. Unlike the Friend controls, no other class in the assembly can
    ''' reach them.
    ''' </summary>
    Private WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Private WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Private WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Private WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' These installation-year, year-built and cooling-source fields are Private, not Friend, so
    ''' only this class can reach them.
    ''' </summary>
    Private WithEvents WaterHeaterInstallationYearTxt As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents HeatSourceInstallationYearTxt As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents YearBuiltNE As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents cboCoolingSource As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents HeatSourceOperableChk As System.Windows.Forms.CheckBox
    Private WithEvents txtPremiseCode As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Private WithEvents txtClaimAccountNumber As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Private WithEvents PreviousCFLProgramLbl As Infragistics.Win.Misc.UltraLabel
    Private WithEvents CFLChk As System.Windows.Forms.CheckBox
    Private WithEvents grBoxHeatingUtility As System.Windows.Forms.GroupBox
    Private WithEvents BudgetBillingCbo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Private WithEvents txtAnnualUnitUsage As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Private WithEvents txtTotalAnnualUtilityCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents txtAverageUnitRate As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Private WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Private WithEvents CFLProgramLbl As Infragistics.Win.Misc.UltraLabel
    Private WithEvents uCboHVDenialReason As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Private WithEvents txtHeatingAccountNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents mskMobileNumber As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblMobileCarrier As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMobileNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkMobileNotification As System.Windows.Forms.CheckBox
    Friend WithEvents lblMobileNotify As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEmailNotify As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMemberEmailAddress As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents grpNotifications As System.Windows.Forms.GroupBox
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents AppNotificationEmailTxt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNotificationQuestion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkEmailNotify As System.Windows.Forms.CheckBox
    Friend WithEvents uBtnPrintScoreSheet As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tpcDocuments As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdDocuments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdDocAssociation As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents chkBoxDocAssocEntity As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxDocReqType As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxDocActive As System.Windows.Forms.CheckBox
    Friend WithEvents grdMemberRelationships As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ugdMembers As Infragistics.Win.UltraWinGrid.UltraGrid

#Region " Private Data Members "

    ''' <summary>
    ''' Because this is WithEvents, assigning a new Application detaches every Handles-clause
    ''' handler from the old object and attaches it to the new one. Setting it to Nothing stops all
    ''' of its events reaching the form. Never swap in an object whose events should not drive the
    ''' form.
    ''' </summary>
    Private WithEvents _oApplication As DrateRex.BL.App.Application
    ''' <summary>
    ''' WithEvents: reassigning this field moves the form's VendorSource handlers to the new
    ''' instance, and Nothing silences them.
    ''' </summary>
    Private WithEvents _oVendors As VendorSource
    ''' <summary>
    ''' This string is Nothing until a tab is recorded, so comparisons against it must allow for
    ''' Nothing.
    ''' </summary>
    Private _sCurrentTab As String

    ' This variable holds an instance of the codes object.

    '  Audit tabs.

    ''' <summary>
    ''' This is Nothing until assigned, and the income views at 658 onward work alongside it.
    ''' </summary>
    Private oIncomeDetails As DrateRex.BL.App.IncomeDetails
    ''' <summary>
    ''' A DataView reads through to its table instead of copying rows. Filtering or sorting these
    ''' views never removes data, and an edit made through a view changes the underlying table. The
    ''' four views are Nothing until assigned, so code that runs before that must not touch them.
    ''' </summary>
    Private dvIncomeDetails As System.Data.DataView
    Private dvIncomeMembers As System.Data.DataView
    Private dvIncomePeriods As System.Data.DataView
    Private dvIncomeCodes As System.Data.DataView

    ''' <summary>
    ''' _dsAudit and _dtAuditQuestions are two separate WithEvents fields. Assigning a new AuditDS
    ''' to _dsAudit does not move _dtAuditQuestions, so also assign the new dataset's Questions
    ''' table. Otherwise the table handlers keep firing on rows of the old dataset.
    ''' </summary>
    Private WithEvents _dsAudit As AuditDS
    Private WithEvents _dtAuditQuestions As AuditDS.QuestionsDataTable
    Private _AuditInfo As AuditInfo

    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The income calculator and the two calculator fields are WithEvents, so reassigning one moves
    ''' its Handles-clause handlers to the new instance.
    ''' </summary>
    Friend WithEvents eIncomeCalculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
    Friend WithEvents oHOHCalculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
    Friend WithEvents oMembCalculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator

    ''' <summary>
    ''' The family-development keys are Integer and start at 0 until a row is chosen.
    ''' </summary>
    Private _FDMatrixAssessmentKey As Integer
    Private _FDActionPlanKey As Integer
    Private MemberRelationInAgency As System.Data.DataTable

#End Region

End Class
