Option Explicit On

Imports System.ComponentModel

Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.EVDELINFundSrc
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports DrateRex.BL.CymeNia
Imports EVDELINSecurity.BL.EVDELINSecurity
Imports RIAAUser.BL.RIAAUser
Imports Utils.BL.UTLS
Imports DrateRex.DL.EVDELINVendors
Imports EVDELINCodes.DL.EVDELINCodes
Imports EVDELINAgency.DL.EVDELINAgency
Imports SecurityBase.DL
Imports EVDELINFundSrc.DL.EVDELINFundSrcs
Imports DrateRex.BL
Imports DrateRex.BL.Base
Imports DrateRex.BL.Pmt
Imports DrateRex.BL.App
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.FundSrc
Imports DrateRex.BL.Validation
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.QualeDor
Imports RIAAReportLogic.BL
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinEditors.UltraWinCalc
Imports EVDELIN.Analysis
Imports EVDELIN.Analysis.ValidationReport
Imports System.Drawing.Printing
Imports System.IO
Imports EVDELIN.Windows.ReportViewer
Imports Infragistics.Documents.Excel
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports ReportLogic
Imports ReportFrms
Imports Microsoft.Reporting.WinForms
Imports ReportLogic.WSAPIService
Imports EVDELIN.Disbursement
Imports Utils
Imports System.Data.SqlClient
Imports System.Drawing.SystemIcons
Imports DrateRex.RIAAStructures
Imports RIAAAgency.DL
Imports DrateRex.DL
Imports RIAACodes.DL
Imports RIAAException.BL
Imports RIAAFundSrc.BL
Imports RIAAFundSrc.DL
Imports RIAACodes.BL
Imports RIAAVendors.BL
Imports DrateRex.BL.Party
Imports DrateRex.BL.Local
Imports DrateRex.BL.Agency
Imports DrateRex.BL.Fund
Imports DrateRex.BL.Util
Imports DrateRex.BL.Code
Imports DrateRex.BL.Vendor
Imports System
Imports System.data
Imports System.Collections.Generic
Imports System.Math
Imports System.xml
Imports System.Xml.Serialization
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports System.text
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinTree
Imports DrateRex.BL.DrateRexControls
Imports DrateRex.BL.DrateRexWSP
Imports DrateRex.BL.EVDELINSecurity
Imports ActiveReports6
Imports ActiveReports.Document
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.LorraVio.EVDELINFunding
Imports DrateRex.BL.ZennoLio
Imports VB = Microsoft.VisualBasic
Imports Normetra.Utils
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports DrateRex.BL.QualeFen.Util
Imports DrateRex.BL.Reports
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.Screens
Imports DrateRex.BL.Codes.CodeTableRowTypes
Imports DrateRex.BL.Screens.ExportScreenFields
Imports DrateRex.BL.RIAAUser
Imports DrateRex.BL.ClaimAcct
Imports System.Text.RegularExpressions
Imports DrateRex.BL.Codes
Imports DrateRex.BL.User
Imports DrateRex.BL.Funding
Imports DrateRex.BL.Vendors
Imports DrateRex.BL.Common
Imports DrateRex.UTL
Imports DrateRex.DataTools.SQLDataTypeSignatureText
Imports DrateRex.BL.WelleFen.RIAADBAccessLayer
Imports DrateRex.DataTools
Imports DrateRex.BL.Reg
Imports DrateRex.BL.Session
Imports DrateRex.BL.Logic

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
    ''' The vendor source, report and code objects are created once per form and live as long as it
    ''' does.
    ''' </summary>
    Private WithEvents _oVendors As New VendorSource
    ''' <summary>
    ''' This string is Nothing until a tab is recorded, so comparisons against it must allow for
    ''' Nothing.
    ''' </summary>
    Private _sCurrentTab As String

    ' This variable holds an instance of the codes object.

    '  Audit tabs.

    ''' <summary>
    ''' This is Nothing until assigned, and the income views below work alongside it.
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

    ''' <summary>
    ''' The identity is read once, when the form is built, from the principal of the thread that
    ''' builds it. That principal must already be set to a RIAAIdentity at that point. The
    ''' implicit narrowing from IIdentity throws InvalidCastException for any other identity type,
    ''' so the form never gets constructed.
    ''' </summary>
    Dim oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Dim oClientReports As New ClientReports
    Dim oCodes As New Codes(Codes.CodeCategories.UseConstructor, False, "Select All", False, "IsSelected")
    Dim _bForceClearBindings As Boolean = False

    ''' <summary>
    ''' Each form instance builds its own agency object during construction, so opening several
    ''' forms builds several agencies.
    ''' </summary>
    Private _Agency As New DrateRex.BL.AlleRix.Agency(True)
    ''' <summary>
    ''' This initializer reads _Agency.CurrentProgramYear. VB runs field initializers in declaration
    ''' order, so _Agency must stay declared above this line or it will still be Nothing here.
    ''' </summary>
    Private _ProgramYears As New ProgramYears(_Agency.CurrentProgramYear)
    Private _showAudit As Boolean = False
    Private iEditIncomeDetailKey As Integer = 0
    Private nNumPayments As Decimal = 1
    Private _AuditBound As Boolean = False
    Private _AuditDirty As Boolean = False
    Private _AuditAnswersDirty As Boolean = False
    Private _AuditAgencyQuestionCommentReadOnly As Boolean = False
    Private _AuditStateQuestionCommentReadOnly As Boolean = False
    ''' <summary>
    ''' This is a public field rather than a property, so other code can change it at any time
    ''' without notice.
    ''' </summary>
    Public ActiveMaskValidate As Boolean = False
    Private _Load As Boolean = True
    Private _bMembersBound As Boolean

    ''' <summary>
    ''' These tables start empty and belong to this form instance alone, so other forms never see
    ''' their rows.
    ''' </summary>
    Private MatrixAssessmentListDataTable As New DataTable
    Private MatrixAssessmentDataTable As New DataTable
    Private ActionPlanDataTable As New DataTable
    Private ActionPlanGoalsTable As New DataTable
    Private ActionPlanNotesTable As New DataTable

    ''' <summary>
    ''' All field initializers in this class, including the agency, program years and codes objects,
    ''' run before this body. None of them can touch a control, because InitializeComponent has not
    ''' run yet.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
        Catch ex As Exception
        End Try
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is Nothing when the designer added no non-visual components, so it is checked
        ' before disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class must be disposed on both the Dispose and the finalizer paths. Only the
        ' component list is skipped when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

#End Region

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

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim NewBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195483)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195483)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup5 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195483)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridLayout1 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteClaim", 0, Nothing, 38195513, 0, 0)
        Dim NewColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 1, Nothing, 38195513, 1, 0)
        Dim NewColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaimAmount", 2, Nothing, 38195513, 2, 0)
        Dim NewColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FundName", 3, Nothing, 38195513, 3, 0)
        Dim NewColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dtePaid", 4, Nothing, 38195513, 4, 0)
        Dim NewColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountNmbr", 5, Nothing, 38195513, 5, 0)
        Dim UltraGridGroup6 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("0", 38195513)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        NewBand3.ColHeadersVisible = False
        NewColumn1.Hidden = True
        NewColumn1.Width = 12
        NewColumn2.Width = 249
        NewBand3.Columns.AddRange(New Object() {NewColumn1, NewColumn2})
        NewBand3.GroupHeadersVisible = False
        NewBand3.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        Me.cboSummerCoolStatus.DisplayLayout.BandsSerializer.Add(NewBand3)
        Me.cboSummerCoolStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboSummerCoolStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboSummerCoolStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboSummerCoolStatus.Location = New System.Drawing.Point(17, 95)
        Me.cboSummerCoolStatus.Name = "cboSummerCoolStatus"
        Me.cboSummerCoolStatus.Size = New System.Drawing.Size(280, 25)
        Me.cboSummerCoolStatus.TabIndex = 1
        Me.cboSummerCoolStatus.ValueMember = "CodeKey"
        Appearance23.FontData.SizeInPoints = 10.0!
        Appearance23.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboSummerFillStatus.Appearance = Appearance23
        Me.cboSummerFillStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        NewBand4.ColHeadersVisible = False
        NewColumn3.Hidden = True
        NewColumn4.Width = 304
        NewBand4.Columns.AddRange(New Object() {NewColumn3, NewColumn4})
        NewBand4.GroupHeadersVisible = False
        UltraGridGroup4.Key = "NewGroup0"
        NewBand4.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        Me.cboSummerFillStatus.DisplayLayout.BandsSerializer.Add(NewBand4)
        Me.cboSummerFillStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboSummerFillStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboSummerFillStatus.Location = New System.Drawing.Point(433, 47)
        Me.cboSummerFillStatus.Name = "cboSummerFillStatus"
        Me.cboSummerFillStatus.Size = New System.Drawing.Size(304, 25)
        Me.cboSummerFillStatus.TabIndex = 141
        Me.cboSummerFillStatus.ValueMember = "CodeKey"
        Appearance24.FontData.SizeInPoints = 10.0!
        Appearance24.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboEAPStatus.Appearance = Appearance24
        Me.cboEAPStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboEAPStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        NewBand5.ColHeadersVisible = False
        NewColumn5.Hidden = True
        NewColumn5.Width = 12
        NewColumn6.Width = 249
        NewBand5.Columns.AddRange(New Object() {NewColumn5, NewColumn6})
        NewBand5.GroupHeadersVisible = False
        NewBand5.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup5})
        Me.cboEAPStatus.DisplayLayout.BandsSerializer.Add(NewBand5)
        Me.cboEAPStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboEAPStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboEAPStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboEAPStatus.Location = New System.Drawing.Point(17, 47)
        Me.cboEAPStatus.Name = "cboEAPStatus"
        Me.cboEAPStatus.Size = New System.Drawing.Size(280, 25)
        Me.cboEAPStatus.TabIndex = 0
        Me.cboEAPStatus.ValueMember = "CodeKey"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblApplicationKey.Appearance = Appearance25
        Me.lblApplicationKey.Location = New System.Drawing.Point(27, 466)
        Me.lblApplicationKey.Name = "lblApplicationKey"
        Me.lblApplicationKey.Size = New System.Drawing.Size(104, 24)
        Me.lblApplicationKey.TabIndex = 95
        Me.lblApplicationKey.Text = "Application Key:"
        Appearance26.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblApplicationKeyNumber.Appearance = Appearance26
        Me.lblApplicationKeyNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblApplicationKeyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApplicationKeyNumber.Location = New System.Drawing.Point(139, 466)
        Me.lblApplicationKeyNumber.Name = "lblApplicationKeyNumber"
        Me.lblApplicationKeyNumber.Size = New System.Drawing.Size(104, 24)
        Me.lblApplicationKeyNumber.TabIndex = 4
        Me.lblSummerCoolAppStatus.Location = New System.Drawing.Point(17, 79)
        Me.lblSummerCoolAppStatus.Name = "lblSummerCoolAppStatus"
        Me.lblSummerCoolAppStatus.Size = New System.Drawing.Size(280, 16)
        Me.lblSummerCoolAppStatus.TabIndex = 88
        Me.lblSummerCoolAppStatus.Text = "Summer Cool Application Status"
        Me.lblSummerFillAppStatus.Location = New System.Drawing.Point(433, 31)
        Me.lblSummerFillAppStatus.Name = "lblSummerFillAppStatus"
        Me.lblSummerFillAppStatus.Size = New System.Drawing.Size(288, 16)
        Me.lblSummerFillAppStatus.TabIndex = 86
        Me.lblSummerFillAppStatus.Text = "Summer Fill Application Status"
        Me.lblEAPApp.Location = New System.Drawing.Point(17, 31)
        Me.lblEAPApp.Name = "lblEAPApp"
        Me.lblEAPApp.Size = New System.Drawing.Size(248, 16)
        Me.lblEAPApp.TabIndex = 84
        Me.lblEAPApp.Text = "EAP Application Status"
        Appearance27.TextHAlignAsString = "Center"
        Me.lblAppStatus.Appearance = Appearance27
        Me.lblAppStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppStatus.Location = New System.Drawing.Point(341, 0)
        Me.lblAppStatus.Name = "lblAppStatus"
        Me.lblAppStatus.Size = New System.Drawing.Size(168, 24)
        Me.lblAppStatus.TabIndex = 29
        Me.lblAppStatus.Text = "Application Status"
        Me.tpcEapClaims.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEapClaims.Controls.Add(Me.txtClaimAccountNumber)
        Me.tpcEapClaims.Controls.Add(Me.txtPremiseCode)
        Me.tpcEapClaims.Controls.Add(Me.cboVendorName)
        Me.tpcEapClaims.Controls.Add(Me.cboTypeOfClaim)
        Me.tpcEapClaims.Controls.Add(Me.cboFundingSource)
        Me.tpcEapClaims.Controls.Add(Me.IsPOAChk)
        Me.tpcEapClaims.Controls.Add(Me.IsThirdPartyChk)
        Me.tpcEapClaims.Controls.Add(Me.ddClaimHHMember)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel8)
        Me.tpcEapClaims.Controls.Add(Me.uceCurrentClaimTax)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel6)
        Me.tpcEapClaims.Controls.Add(Me.uceTotalClaims)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel5)
        Me.tpcEapClaims.Controls.Add(Me.chkIsLandlord)
        Me.tpcEapClaims.Controls.Add(Me.txtBillingLastName)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel3)
        Me.tpcEapClaims.Controls.Add(Me.txtBillingFirstName)
        Me.tpcEapClaims.Controls.Add(Me.uneUnitCount)
        Me.tpcEapClaims.Controls.Add(Me.uceRemaining)
        Me.tpcEapClaims.Controls.Add(Me.uceTotalEAPBenefit)
        Me.tpcEapClaims.Controls.Add(Me.lblRemaining)
        Me.tpcEapClaims.Controls.Add(Me.lblTotalEAPBenefit)
        Me.tpcEapClaims.Controls.Add(Me.txtTransmittalNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblTransmittalNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblUnitCount)
        Me.tpcEapClaims.Controls.Add(Me.cboConnectStatus)
        Me.tpcEapClaims.Controls.Add(Me.lblConnectStatus)
        Me.tpcEapClaims.Controls.Add(Me.lblPremiseCode)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimAccountNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblBillingName)
        Me.tpcEapClaims.Controls.Add(Me.lblVendorName)
        Me.tpcEapClaims.Controls.Add(Me.udeClaimDate)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimDate)
        Me.tpcEapClaims.Controls.Add(Me.lblFundingSource)
        Me.tpcEapClaims.Controls.Add(Me.uceClaimAmount)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimAmount)
        Me.tpcEapClaims.Controls.Add(Me.lblTypeofClaim)
        Me.tpcEapClaims.Controls.Add(Me.cmdAddClaim)
        Me.tpcEapClaims.Controls.Add(Me.cmdRemoveClaim)
        Me.tpcEapClaims.Controls.Add(Me.grdClaims)
        Me.tpcEapClaims.Controls.Add(Me.lblClaims)
        Me.tpcEapClaims.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEapClaims.Name = "tpcEapClaims"
        Me.tpcEapClaims.Size = New System.Drawing.Size(855, 508)
        Appearance28.FontData.BoldAsString = "False"
        Appearance28.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.Appearance = Appearance28
        Me.txtClaimAccountNumber.AutoSize = False
        Me.txtClaimAccountNumber.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtClaimAccountNumber.Location = New System.Drawing.Point(551, 127)
        Appearance29.FontData.BoldAsString = "False"
        Appearance29.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.MaskLiteralsAppearance = Appearance29
        Me.txtClaimAccountNumber.Name = "txtClaimAccountNumber"
        Appearance30.FontData.BoldAsString = "False"
        Appearance30.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.PromptCharacterAppearance = Appearance30
        Me.txtClaimAccountNumber.Size = New System.Drawing.Size(168, 23)
        Me.txtClaimAccountNumber.TabIndex = 15
        Me.txtClaimAccountNumber.Text = "() -"
        Appearance31.FontData.BoldAsString = "False"
        Appearance31.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.Appearance = Appearance31
        Me.txtPremiseCode.AutoSize = False
        Me.txtPremiseCode.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtPremiseCode.Location = New System.Drawing.Point(551, 158)
        Appearance32.FontData.BoldAsString = "False"
        Appearance32.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.MaskLiteralsAppearance = Appearance32
        Me.txtPremiseCode.Name = "txtPremiseCode"
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.PromptCharacterAppearance = Appearance33
        Me.txtPremiseCode.Size = New System.Drawing.Size(168, 23)
        Me.txtPremiseCode.TabIndex = 16
        Me.txtPremiseCode.Text = "() -"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboVendorName.Appearance = Appearance34
        Me.cboVendorName.DropDownListWidth = -1
        Me.cboVendorName.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboVendorName.Location = New System.Drawing.Point(152, 126)
        Me.cboVendorName.Name = "cboVendorName"
        Me.cboVendorName.Size = New System.Drawing.Size(276, 24)
        Me.cboVendorName.TabIndex = 40
        Appearance35.FontData.SizeInPoints = 10.0!
        Appearance35.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboTypeOfClaim.Appearance = Appearance35
        Me.cboTypeOfClaim.DropDownListWidth = -1
        Me.cboTypeOfClaim.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboTypeOfClaim.Location = New System.Drawing.Point(152, 95)
        Me.cboTypeOfClaim.Name = "cboTypeOfClaim"
        Me.cboTypeOfClaim.Size = New System.Drawing.Size(276, 24)
        Me.cboTypeOfClaim.TabIndex = 39
        Appearance36.FontData.SizeInPoints = 10.0!
        Appearance36.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboFundingSource.Appearance = Appearance36
        Me.cboFundingSource.DropDownListWidth = -1
        Me.cboFundingSource.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboFundingSource.Location = New System.Drawing.Point(152, 64)
        Me.cboFundingSource.Name = "cboFundingSource"
        Me.cboFundingSource.Size = New System.Drawing.Size(276, 24)
        Me.cboFundingSource.TabIndex = 38
        Me.IsPOAChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IsPOAChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IsPOAChk.Location = New System.Drawing.Point(439, 247)
        Me.IsPOAChk.Name = "IsPOAChk"
        Me.IsPOAChk.Size = New System.Drawing.Size(124, 20)
        Me.IsPOAChk.TabIndex = 37
        Me.IsPOAChk.Text = "Is POA"
        Me.IsThirdPartyChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IsThirdPartyChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IsThirdPartyChk.Location = New System.Drawing.Point(8, 247)
        Me.IsThirdPartyChk.Name = "IsThirdPartyChk"
        Me.IsThirdPartyChk.Size = New System.Drawing.Size(157, 20)
        Me.IsThirdPartyChk.TabIndex = 36
        Me.IsThirdPartyChk.Text = "Third Party Claim"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddClaimHHMember.Appearance = Appearance37
        Me.ddClaimHHMember.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ddClaimHHMember.Location = New System.Drawing.Point(152, 155)
        Me.ddClaimHHMember.Name = "ddClaimHHMember"
        Me.ddClaimHHMember.Size = New System.Drawing.Size(180, 24)
        Me.ddClaimHHMember.TabIndex = 35
        Appearance283.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance283
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 161)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(125, 17)
        Me.UltraLabel8.TabIndex = 34
        Me.UltraLabel8.Text = "Household Member"
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceCurrentClaimTax.Appearance = Appearance38
        Me.uceCurrentClaimTax.Enabled = False
        Me.uceCurrentClaimTax.FormatString = "$#,##0.00"
        Me.uceCurrentClaimTax.Location = New System.Drawing.Point(663, 64)
        Me.uceCurrentClaimTax.MaskInput = ""
        Me.uceCurrentClaimTax.Name = "uceCurrentClaimTax"
        Me.uceCurrentClaimTax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceCurrentClaimTax.Size = New System.Drawing.Size(56, 24)
        Me.uceCurrentClaimTax.TabIndex = 13
        Me.uceCurrentClaimTax.TabStop = False
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance46
        Me.UltraLabel6.Location = New System.Drawing.Point(631, 64)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(32, 24)
        Me.UltraLabel6.TabIndex = 12
        Me.UltraLabel6.Text = "Tax"
        Appearance39.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalClaims.Appearance = Appearance39
        Me.uceTotalClaims.Enabled = False
        Me.uceTotalClaims.FormatString = "$#,##0.00"
        Me.uceTotalClaims.Location = New System.Drawing.Point(584, 24)
        Me.uceTotalClaims.Name = "uceTotalClaims"
        Me.uceTotalClaims.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceTotalClaims.Size = New System.Drawing.Size(72, 24)
        Me.uceTotalClaims.TabIndex = 2
        Me.uceTotalClaims.TabStop = False
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance40
        Me.UltraLabel5.Location = New System.Drawing.Point(456, 24)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(144, 24)
        Me.UltraLabel5.TabIndex = 33
        Me.UltraLabel5.Text = "Claims total (incl. tax):"
        Me.chkIsLandlord.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsLandlord.Location = New System.Drawing.Point(338, 158)
        Me.chkIsLandlord.Name = "chkIsLandlord"
        Me.chkIsLandlord.Size = New System.Drawing.Size(86, 20)
        Me.chkIsLandlord.TabIndex = 9
        Me.chkIsLandlord.Text = "Landlord:"
        Me.txtBillingLastName.Location = New System.Drawing.Point(152, 187)
        Me.txtBillingLastName.Name = "txtBillingLastName"
        Me.txtBillingLastName.Size = New System.Drawing.Size(104, 24)
        Me.txtBillingLastName.TabIndex = 7
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance41
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(86, 187)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(66, 24)
        Me.UltraLabel3.TabIndex = 6
        Me.UltraLabel3.Text = "(Last/First):"
        Me.txtBillingFirstName.Location = New System.Drawing.Point(257, 187)
        Me.txtBillingFirstName.Name = "txtBillingFirstName"
        Me.txtBillingFirstName.Size = New System.Drawing.Size(171, 24)
        Me.txtBillingFirstName.TabIndex = 8
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.uneUnitCount.Appearance = Appearance42
        Me.uneUnitCount.Location = New System.Drawing.Point(551, 187)
        Me.uneUnitCount.MaskInput = "99"
        Me.uneUnitCount.MaxValue = 10
        Me.uneUnitCount.MinValue = 0
        Me.uneUnitCount.Name = "uneUnitCount"
        Me.uneUnitCount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneUnitCount.Size = New System.Drawing.Size(72, 24)
        Me.uneUnitCount.TabIndex = 17
        Appearance44.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceRemaining.Appearance = Appearance44
        Me.uceRemaining.Enabled = False
        Me.uceRemaining.FormatString = "$#,##0.00"
        Me.uceRemaining.Location = New System.Drawing.Point(368, 24)
        Me.uceRemaining.Name = "uceRemaining"
        Me.uceRemaining.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceRemaining.Size = New System.Drawing.Size(72, 24)
        Me.uceRemaining.TabIndex = 1
        Me.uceRemaining.Value = New Decimal(New Integer() {175, 0, 0, 0})
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalEAPBenefit.Appearance = Appearance4
        Me.uceTotalEAPBenefit.Enabled = False
        Me.uceTotalEAPBenefit.FormatString = "$#,##0.00"
        Me.uceTotalEAPBenefit.Location = New System.Drawing.Point(216, 24)
        Me.uceTotalEAPBenefit.Name = "uceTotalEAPBenefit"
        Me.uceTotalEAPBenefit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceTotalEAPBenefit.Size = New System.Drawing.Size(72, 24)
        Me.uceTotalEAPBenefit.TabIndex = 0
        Appearance331.TextVAlignAsString = "Middle"
        Me.lblRemaining.Appearance = Appearance331
        Me.lblRemaining.Location = New System.Drawing.Point(296, 24)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(80, 24)
        Me.lblRemaining.TabIndex = 3
        Me.lblRemaining.Text = "Remaining:"
        Appearance332.TextVAlignAsString = "Middle"
        Me.lblTotalEAPBenefit.Appearance = Appearance332
        Me.lblTotalEAPBenefit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEAPBenefit.Location = New System.Drawing.Point(8, 24)
        Me.lblTotalEAPBenefit.Name = "lblTotalEAPBenefit"
        Me.lblTotalEAPBenefit.Size = New System.Drawing.Size(200, 24)
        Me.lblTotalEAPBenefit.TabIndex = 1
        Me.lblTotalEAPBenefit.Text = "Total EAP Benefit from Matrix:"
        Appearance397.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTransmittalNumber.Appearance = Appearance397
        Me.txtTransmittalNumber.Enabled = False
        Me.txtTransmittalNumber.Location = New System.Drawing.Point(551, 217)
        Me.txtTransmittalNumber.Name = "txtTransmittalNumber"
        Me.txtTransmittalNumber.Size = New System.Drawing.Size(168, 24)
        Me.txtTransmittalNumber.TabIndex = 18
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTransmittalNumber.Appearance = Appearance43
        Me.lblTransmittalNumber.Location = New System.Drawing.Point(439, 217)
        Me.lblTransmittalNumber.Name = "lblTransmittalNumber"
        Me.lblTransmittalNumber.Size = New System.Drawing.Size(88, 24)
        Me.lblTransmittalNumber.TabIndex = 28
        Me.lblTransmittalNumber.Text = "Transmittal #"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblUnitCount.Appearance = Appearance17
        Me.lblUnitCount.Location = New System.Drawing.Point(439, 187)
        Me.lblUnitCount.Name = "lblUnitCount"
        Me.lblUnitCount.Size = New System.Drawing.Size(80, 24)
        Me.lblUnitCount.TabIndex = 26
        Me.lblUnitCount.Text = "Unit Count:"
        Appearance368.FontData.SizeInPoints = 10.0!
        Appearance368.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboConnectStatus.Appearance = Appearance368
        Me.cboConnectStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboConnectStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboConnectStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboConnectStatus.Layouts.Add(UltraGridLayout1)
        Me.cboConnectStatus.Location = New System.Drawing.Point(152, 217)
        Me.cboConnectStatus.Name = "cboConnectStatus"
        Me.cboConnectStatus.Size = New System.Drawing.Size(128, 25)
        Me.cboConnectStatus.TabIndex = 10
        Me.cboConnectStatus.ValueMember = "CodeKey"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblConnectStatus.Appearance = Appearance145
        Me.lblConnectStatus.Location = New System.Drawing.Point(8, 217)
        Me.lblConnectStatus.Name = "lblConnectStatus"
        Me.lblConnectStatus.Size = New System.Drawing.Size(104, 24)
        Me.lblConnectStatus.TabIndex = 16
        Me.lblConnectStatus.Text = "Connect Status:"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblPremiseCode.Appearance = Appearance45
        Me.lblPremiseCode.Location = New System.Drawing.Point(439, 157)
        Me.lblPremiseCode.Name = "lblPremiseCode"
        Me.lblPremiseCode.Size = New System.Drawing.Size(96, 24)
        Me.lblPremiseCode.TabIndex = 24
        Me.lblPremiseCode.Text = "Premise Code:"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblClaimAccountNumber.Appearance = Appearance55
        Me.lblClaimAccountNumber.Location = New System.Drawing.Point(439, 126)
        Me.lblClaimAccountNumber.Name = "lblClaimAccountNumber"
        Me.lblClaimAccountNumber.Size = New System.Drawing.Size(112, 24)
        Me.lblClaimAccountNumber.TabIndex = 22
        Me.lblClaimAccountNumber.Text = "Account Number:"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblBillingName.Appearance = Appearance56
        Me.lblBillingName.Location = New System.Drawing.Point(8, 187)
        Me.lblBillingName.Name = "lblBillingName"
        Me.lblBillingName.Size = New System.Drawing.Size(88, 24)
        Me.lblBillingName.TabIndex = 11
        Me.lblBillingName.Text = "Billing Name"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblVendorName.Appearance = Appearance57
        Me.lblVendorName.Location = New System.Drawing.Point(8, 126)
        Me.lblVendorName.Name = "lblVendorName"
        Me.lblVendorName.Size = New System.Drawing.Size(104, 24)
        Me.lblVendorName.TabIndex = 9
        Me.lblVendorName.Text = "Vendor Name:"
        Appearance47.FontData.SizeInPoints = 10.0!
        Appearance47.ForeColorDisabled = System.Drawing.Color.Black
        Me.udeClaimDate.Appearance = Appearance47
        Me.udeClaimDate.DateTime = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.udeClaimDate.Enabled = False
        Me.udeClaimDate.Location = New System.Drawing.Point(551, 94)
        Me.udeClaimDate.Name = "udeClaimDate"
        Me.udeClaimDate.Size = New System.Drawing.Size(104, 24)
        Me.udeClaimDate.TabIndex = 14
        Me.udeClaimDate.Value = New Date(2011, 8, 17, 0, 0, 0, 0)
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblClaimDate.Appearance = Appearance48
        Me.lblClaimDate.Location = New System.Drawing.Point(439, 94)
        Me.lblClaimDate.Name = "lblClaimDate"
        Me.lblClaimDate.Size = New System.Drawing.Size(88, 24)
        Me.lblClaimDate.TabIndex = 20
        Me.lblClaimDate.Text = "Claim Date:"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblFundingSource.Appearance = Appearance49
        Me.lblFundingSource.Location = New System.Drawing.Point(8, 64)
        Me.lblFundingSource.Name = "lblFundingSource"
        Me.lblFundingSource.Size = New System.Drawing.Size(112, 24)
        Me.lblFundingSource.TabIndex = 5
        Me.lblFundingSource.Text = "Funding Source:"
        Me.uceClaimAmount.Location = New System.Drawing.Point(551, 64)
        Me.uceClaimAmount.MaskInput = ""
        Me.uceClaimAmount.Name = "uceClaimAmount"
        Me.uceClaimAmount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceClaimAmount.Size = New System.Drawing.Size(72, 24)
        Me.uceClaimAmount.TabIndex = 11
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblClaimAmount.Appearance = Appearance50
        Me.lblClaimAmount.Location = New System.Drawing.Point(439, 64)
        Me.lblClaimAmount.Name = "lblClaimAmount"
        Me.lblClaimAmount.Size = New System.Drawing.Size(96, 24)
        Me.lblClaimAmount.TabIndex = 18
        Me.lblClaimAmount.Text = "Claim Amount:"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblTypeofClaim.Appearance = Appearance51
        Me.lblTypeofClaim.Location = New System.Drawing.Point(8, 95)
        Me.lblTypeofClaim.Name = "lblTypeofClaim"
        Me.lblTypeofClaim.Size = New System.Drawing.Size(96, 24)
        Me.lblTypeofClaim.TabIndex = 7
        Me.lblTypeofClaim.Text = "Type of Claim:"
        Appearance52.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdAddClaim.Appearance = Appearance52
        Me.cmdAddClaim.Location = New System.Drawing.Point(586, 477)
        Me.cmdAddClaim.Name = "cmdAddClaim"
        Me.cmdAddClaim.Size = New System.Drawing.Size(128, 24)
        Me.cmdAddClaim.TabIndex = 19
        Me.cmdAddClaim.Text = "Add &Claim"
        Appearance53.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdRemoveClaim.Appearance = Appearance53
        Me.cmdRemoveClaim.Location = New System.Drawing.Point(720, 477)
        Me.cmdRemoveClaim.Name = "cmdRemoveClaim"
        Me.cmdRemoveClaim.Size = New System.Drawing.Size(128, 24)
        Me.cmdRemoveClaim.TabIndex = 20
        Me.cmdRemoveClaim.Text = "Remove Claim"
        Me.grdClaims.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance54.FontData.SizeInPoints = 8.0!
        Me.grdClaims.DisplayLayout.Appearance = Appearance54
        Me.grdClaims.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        NewBand6.AddButtonCaption = "Band 0"
        NewColumn7.DataType = GetType(Date)
        NewColumn7.Header.Caption = "Claim Date"
        NewColumn7.Width = 85
        NewColumn8.Header.Caption = "Vendor"
        NewColumn8.Width = 151
        NewColumn9.DataType = GetType(Decimal)
        NewColumn9.Format = "$#,##0.00"
        NewColumn9.Header.Caption = "Amount"
        NewColumn9.Width = 108
        NewColumn10.Header.Caption = "Fund Source"
        NewColumn10.Width = 172
        NewColumn11.DataType = GetType(Date)
        NewColumn11.Header.Caption = "Date Paid"
        NewColumn11.Width = 110
        NewColumn12.Header.Caption = "Account #"
        NewColumn12.Width = 193
        NewBand6.Columns.AddRange(New Object() {NewColumn7, NewColumn8, NewColumn9, NewColumn10, NewColumn11, NewColumn12})
        NewBand6.GroupHeadersVisible = False
        UltraGridGroup6.Key = "0"
        NewBand6.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup6})
        NewBand6.Indentation = 0
        NewBand6.ScrollTipField = "dteClaim"
        Me.grdClaims.DisplayLayout.BandsSerializer.Add(NewBand6)
        Appearance1.BackColor = System.Drawing.Color.LightGray
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdClaims.DisplayLayout.Override.ActiveRowAppearance = Appearance1
        Me.grdClaims.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdClaims.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
    End Sub

#End Region

#Region " Constructors "
    ''' <summary>
    ''' Callers must read IsValidAgencyApp after construction, because the form is still built when
    ''' the application belongs to another agency.
    ''' </summary>
    Public Sub New(ByVal nApplicationKey As Integer, Optional ByRef IsValidAgencyApp As Boolean = True)
        MyClass.New()
        LoadApp(nApplicationKey)
        'Make sure the user can not enter an application from another agency through the QS list
        If _oApplication.ObjectData.Rows(0).Item("AgencyKey") <> _Agency.AgencyKey Then
            IsValidAgencyApp = False
        End If
        ' Leaves only once the application is not validating. While validation runs, both messages
        ' repeat on every pass.
        Do While IsValidAgencyApp = False
            MessageBox.Show("This application was not entered by your agency.", "Wrong Agency Application", MessageBoxButtons.OK)
            If _oApplication.Validating = True Then
                MessageBox.Show("Validation in process, unable to close the form.  Please wait a few seconds and try again.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Exit Do
            End If
        Loop
    End Sub
    Private Sub LoadApp(ByVal nApplicationKey As Integer)
        Try
            _oApplication = New App.Application(nApplicationKey)
            ' An older application keeps its own program year. For example, agency year 5 and
            ' application year 3 give ProgramYears(3).
            _ProgramYears = New ProgramYears(Math.Min(_Agency.CurrentProgramYear, _oApplication.ProgramYear))
            SetNavigationSecurity()
            ' When both groups are visible, the central application group wins over the EAP group.
            ' Groups hidden by SetNavigationSecurity are never selected.
            If uebNavigation.Groups(1).Visible And uebNavigation.Groups(0).Visible Then
                If _oApplication.HasCentralApp Then
                    uebNavigation.Groups(1).Selected = True
                ElseIf _oApplication.HasEAPApp Then
                    uebNavigation.Groups(0).Selected = True
                End If
            ElseIf uebNavigation.Groups(1).Visible Then
                uebNavigation.Groups(1).Selected = True
            ElseIf uebNavigation.Groups(0).Visible Then
                uebNavigation.Groups(0).Selected = True
            End If

            Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")

            Dim dt As DataTable
            dt = RIAAWServiceProxy.ChkPreviousParticipationVendorSponsoredProgram(nApplicationKey)
            ' The label shows if the earlier-participation check returns any row at all.
            If dt.Rows.Count = 0 Then
                Me.PreviousCFLProgramLbl.Visible = False
            Else
                Me.PreviousCFLProgramLbl.Visible = True
            End If
            dt = Nothing

            SetCentralPropertiesVisibility()
            MatrixAssessmentDataTable = _oApplication.FamilyDevelopmentMatrix
            ActionPlanDataTable = _oApplication.FamilyDevelopmentActionPlan

        Catch ex As Exception
            ' Throw without an argument rethrows with the original stack trace.
            Throw
        End Try

    End Sub
    Public Sub New(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal DOB As Date, ByVal nProgramType As Integer, _
      Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "", Optional ByVal ProgramYear As Integer = 0)
        MyClass.New()
        Try
            ' The False argument is for the first attempt. RIAAPossibleImportException means a
            ' matching earlier record may exist and should be offered for import.
            _oApplication = New App.Application(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, False, ProgramYear)
            ' _ProgramYears is set here only on the path with no import exception.
            _ProgramYears = New ProgramYears(_Agency.CurrentProgramYear)
        Catch ex As DrateRex.BL.App.RIAAPossibleImportException
            'We are right in the middle of startup. If we let the form show itself, we run into problems
            Dim nSelectedApp As Integer
            Dim bIsNotesImport As Boolean
            Dim oImportFrm As ImportApplicationFrm = New ImportApplicationFrm(ex.ObjectData)
            If oImportFrm.ShowDialog() = DialogResult.OK Then
                nSelectedApp = oImportFrm.SelectedApplication
                bIsNotesImport = oImportFrm.ImportNotes
            End If
            ' The import dialog is shown and disposed here, before this form has finished
            ' construction.
            oImportFrm.Dispose()
            oImportFrm = Nothing
            If nSelectedApp <> 0 Then 'This isn't a user import
                _oApplication = New App.Application(nSelectedApp, bIsNotesImport, nProgramType, ProgramYear)

                ' The label reflects the vendor sponsorship of the imported source record.
                If _oApplication.VendorSponsoredProgramKey > 0 Then
                    ''IF VENDOR SPONSOR 
                    Me.PreviousCFLProgramLbl.Visible = True
                Else
                    '' If NON VENDOR SPONSOR
                    Me.PreviousCFLProgramLbl.Visible = False
                End If

                ' Cleared after the label is set, so the label still shows the source's
                ' sponsorship. The new application carries no vendor-sponsored program key.
                _oApplication.VendorSponsoredProgramKey = 0
            Else
                ' Retried with the same values, but True in place of False.
                _oApplication = New App.Application(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, True, ProgramYear)
            End If
            SetNavigationSecurity()
            ' The starting group follows the program type: ProgramCK selects group 0 and
            ' CentralAppCK selects group 1.
            If nProgramType = oUser.ProgramCK Then
                uebNavigation.Groups(0).Selected = True
            ElseIf nProgramType = oUser.CentralAppCK Then
                uebNavigation.Groups(1).Selected = True
            End If
            If _oApplication IsNot Nothing Then Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")

            ' Print starts disabled for an application created through the import path.
            uebNavigation.Groups("Print").Enabled = False

            SetCentralPropertiesVisibility()
        End Try
    End Sub

    Public Sub New(ByVal FileName As String)
        MyClass.New()
        _oApplication = New App.Application(FileName)
        ' Same program-year rule as for an application opened by key.
        _ProgramYears = New ProgramYears(Math.Min(_Agency.CurrentProgramYear, _oApplication.ProgramYear))
        Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")
        SetCentralPropertiesVisibility()
    End Sub

#Region " Audit Processing Constructor "
    ''' <summary>
    ''' Runs the agency check first, through the key constructor.
    ''' </summary>
    Public Sub New(ByVal nApplicationKey As Integer, ByRef IsValidAgencyApp As Boolean, ByRef _AuditInfo As AuditInfo)
        MyClass.New(nApplicationKey, IsValidAgencyApp)
        ' The parameter shares the field's name, so Me. is needed to reach the field.
        Me._AuditInfo = _AuditInfo
        ' The starting findings counts are captured from the row so later counts can be compared
        ' against them. CInt fails if the cell holds DBNull.
        Me._AuditInfo.iAgencyFindingsCountOrig = CInt(Me._AuditInfo.drInfo(Me._AuditInfo.iAgencyFindingsCountCol))
        Me._AuditInfo.iStateFindingsCountOrig = CInt(Me._AuditInfo.drInfo(Me._AuditInfo.iStateFindingsCountCol))
        _showAudit = True

    End Sub

    ''' <summary>
    ''' Handles both ItemClick and Click. Errors are shown to the user and then NotWorking runs,
    ''' rather than the exception propagating.
    ''' </summary>
    Private Sub uebNavigation_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uebNavigation.ItemClick, uebNavigation.Click
        Try
            ''CALL SUBROUTINE CHANGETAB
            ChangeTab()

        Catch ex As Exception
            Dim ex2 As RIAAException = New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NotWorking()
        End Try


    End Sub
#End Region

    ''' <summary>
    ''' Follows the checked item of the navigation bar. A print item runs its print routine, View
    ''' SSN switches between the masked and the full SSNs, Unsubscribe Notifications takes the
    ''' household off the agency's notifications, and any other item shows the tab page its Tag
    ''' names (App Details and App Status of the other groups show the same pages) and binds it.
    ''' </summary>
    Private Sub ChangeTab()
        Dim oItem As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = uebNavigation.CheckedItem
        If oItem Is Nothing OrElse oItem.Tag Is Nothing Then Exit Sub
        Dim sTag As String = oItem.Tag.ToString.ToLower

        Select Case sTag
            Case "tpcprintappnotificationletter"
                PrintAppNotificationLetter()
            Case "tpcprintclaimsaudittrail"
                PrintClaimsAuditTrail()
            Case "tpcprintappletter"
                PrintAppLetter(False)
            Case "tpcprintapplettercopy"
                PrintAppLetter(True)
            Case "tpcprintnotes"
                PrintNotes()
            Case "tcpeapmatrix"
                PrintEAPBenefitMatrix()
            Case "tpcprintappnopreview"
                PrintAppLetterNoPreview(False)
            Case "tcpeapmatrixaudittrail"
                PrintMatrixAuditTrail()
            Case "tpccoolvouch"
                PrintCoolVouch()
            Case "tpcutilitybill"
                PrintUtilityBill()
            Case "tpcincomecalc"
                PrintIncomeCalc()
            Case "tpclandlordaffidavit"
                PrintLandlordAffidavit()
            Case "tpcprintall"
                PrintAll()
            Case "tpappvalack"
                PrintAppValAcknowledgements(_oApplication.ApplicationKey)
            Case "tpcprintactions"
                PrintActions()
            Case "tpcprintci"
                PrintCI()
            Case "tpcprintcc"
                PrintCC()
            Case "tpcauditreport"
                PrintAuditReport()
            Case "tcpviewssn"
                cbViewSSN.Checked = Not cbViewSSN.Checked
                ViewMaskedSSNFields()
            Case "tpcoptoutnotification"
                RIAAWServiceProxy.UnsubscribeFromNotifications(_oApplication.ApplicationKey)
                oItem.Visible = False
                MessageBox.Show("The household will get no more notifications.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Case Else
                For Each oTab As Infragistics.Win.UltraWinTabControl.UltraTab In utcApp.Tabs
                    If oTab.TabPage.Name.ToLower = sTag OrElse oTab.TabPage.Name.ToLower = sTag.TrimEnd("1"c, "2"c) Then
                        ' A tab not showing yet is shown by its change (utcApp_SelectedTabChanged).
                        If utcApp.SelectedTab Is oTab Then ShowTab(oTab) Else utcApp.SelectedTab = oTab
                        Exit For
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Binds the page of the tab shown, chosen on the navigation bar or by its own header; the
    ''' family development page gets its data while online; the income calculator page starts
    ''' on the application's income period.
    ''' </summary>
    Private Sub ShowTab(ByVal oTab As Infragistics.Win.UltraWinTabControl.UltraTab)
        BindTab(oTab.TabPage)
        If oTab.TabPage.Name.ToLower = "tpcincomecalculator" Then ActivateIncomeCalculatorPage()
        If oTab.TabPage.Name.ToLower = "tcpfamilydevelopment" AndAlso _oApplication.IsOnline Then
            LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
        End If
    End Sub

    Private Sub utcApp_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcApp.SelectedTabChanged
        If _oApplication Is Nothing OrElse e.Tab Is Nothing Then Exit Sub
        Try
            ShowTab(e.Tab)
        Catch ex As Exception
            Dim ex2 As RIAAException = New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Edit Codes of the HOH tab: the head of household's income types.
    ''' </summary>
    Private Sub cmdSelectHOHIncomeCodes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectHOHIncomeCodes.Click
        Using frm As New IncomeTypes(_oApplication.HOH)
            frm.ShowDialog(Me)
        End Using
        BindField(lblHOHIncomeCodes, "text", _oApplication.HOH, "IncomeTypesString")
    End Sub

    ''' <summary>
    ''' Edit Codes of the Members tab: the income types of the member selected in the grid.
    ''' </summary>
    Private Sub cmdSelectMemberIncomeCodes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectMemberIncomeCodes.Click
        If ugdMembers.ActiveRow Is Nothing Then Return
        Using frm As New IncomeTypes(_oApplication.Members(ugdMembers.ActiveRow.Index))
            frm.ShowDialog(Me)
        End Using
        BindField(lblMemberIncomeCodes, "text", _oApplication.Members, "IncomeTypesString")
    End Sub

    ''' <summary>
    ''' The button of a problem row shows the details of that broken rule.
    ''' </summary>
    Private Sub grdProblems_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdProblems.ClickCellButton
        Using frm As New BrokenRulesDetailsFrm(CType(e.Cell.Row.ListObject, DataRowView).Row)
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Only a warning can be acknowledged; an error stops the upload whatever its box says.
    ''' </summary>
    Private Sub grdProblems_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdProblems.InitializeRow
        e.Row.Cells("Acknowledged").Activation = IIf(e.Row.Cells("Status").Value = "Warning", Activation.AllowEdit, Activation.Disabled)
    End Sub

    ''' <summary>
    ''' The rules are found on a background thread, so the list is redrawn when the user turns to it.
    ''' </summary>
    Private Sub grdProblems_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdProblems.GotFocus
        grdProblems.Refresh()
    End Sub

    ''' <summary>
    ''' The date boxes show BirthdateString, which is not written back: a changed date is stored
    ''' through BirthDate when the box is left, and the age beside it is read again.
    ''' </summary>
    Private Sub txtDOB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDOB.Validated
        If Not IsDate(txtDOB.Text) OrElse CDate(txtDOB.Text).ToString("d") = _oApplication.HOH.BirthdateString Then Exit Sub
        _oApplication.HOH.BirthDate = CDate(txtDOB.Text)
        BindField(lblAge, "text", _oApplication.HOH, "AgeString")
    End Sub

    Private Sub txtMembDOB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMembDOB.Validated
        Dim oMember As App.Member
        If Not IsDate(txtMembDOB.Text) Then Exit Sub
        oMember = CType(BindingContext(_oApplication.Members).Current, App.Member)
        If CDate(txtMembDOB.Text).ToString("d") = oMember.BirthdateString Then Exit Sub
        oMember.BirthDate = CDate(txtMembDOB.Text)
        BindField(lblMembAge, "text", _oApplication.Members, "AgeString")
    End Sub

    ''' <summary>
    ''' The household total is summed from the members, so it is read again after a member's income.
    ''' </summary>
    Private Sub txtMembAnnualIncome_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMembAnnualIncome.Validated
        BindField(txtMembTotalAnnualIncome, "text", _oApplication, "AnnualIncome")
    End Sub

    Private Sub grdMatrix_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdMatrix.InitializeLayout

        ' The arguments are descending = False and groupBy = False, so rows sort ascending by
        ' Sequence with no grouping.
        e.Layout.Bands(0).SortedColumns.Add(e.Layout.Bands(0).Columns("Sequence"), False, False)
    End Sub

#End Region

    Private Sub Applicationfrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            'set window focus
            Me.cmdCancel.Focus()


            'validate app
            If Not _oApplication Is Nothing Then
                ' Closing is refused while validation runs, so the object is not torn down
                ' mid-check.
                If _oApplication.Validating Then
                    System.Windows.Forms.MessageBox.Show("Unable to close the form.  The application is validating.  Please wait a few seconds and try again.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    e.Cancel = True
                    Exit Sub
                End If

                Dim msgResult As System.Windows.Forms.DialogResult
                If _oApplication.HasChanges Then
                    'there are unsaved changes 
                    msgResult = System.Windows.Forms.MessageBox.Show("Changes have been made to this application.  Do you want to save these changes?", "EVDELIN", _
                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    ' Working is called only after the prompt is answered, so the busy state does
                    ' not cover the dialog.
                    Working()
                    Select Case msgResult
                        Case System.Windows.Forms.DialogResult.Yes
                            If _oApplication.IsSharedEnabled Then
                                Call SaveApplication()
                            End If

                            'save audit
                            If _showAudit Then SaveAudit()
                        Case System.Windows.Forms.DialogResult.No
                            ' Declining to save still has to undo the findings counts, which were
                            ' adjusted as each answer changed.
                            If _showAudit Then BackOutFindingsCount()
                        Case System.Windows.Forms.DialogResult.Cancel
                            e.Cancel = True
                            Exit Sub
                    End Select
                End If
            End If

        Catch ex As RIAAInformationException
            ' A halting error keeps the form open. A non-halting one is only shown, and the close
            ' goes ahead.
            If ex.Halt Then
                System.Windows.Forms.MessageBox.Show("Unable to save the application. The close has been canceled. The following problems were found. " & vbCrLf & vbCrLf & ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)
                e.Cancel = True
            Else
                System.Windows.Forms.MessageBox.Show(ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)
            End If
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' However the form is closed, the application lets go of its local file, as Cancel does.
    ''' </summary>
    Private Sub Applicationfrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If _oApplication IsNot Nothing Then _oApplication.Close()
    End Sub

    Private Sub Applicationfrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Working()

            ' The form opens on its first page (HOH), bound before the combos below are sized.
            BindTab(utcApp.Tabs(0).TabPage)

            'bind the defaults
            With Me.uceClaimAmount
                ' The mask allows a negative sign and amounts up to 999,999.99, for example
                ' "$-1,250.00".
                .MaskInput = "$-nnn,nnn.nn"
                .FormatString = "$#,##0.00;$-#,##0.00"
            End With



            ' The single visible column is sized to the combo so the dropdown matches the
            ' control's width.
            Me.cboRace.DisplayLayout.Bands(0).Columns(0).Width = Me.cboRace.Width
            Me.cboGender.DisplayLayout.Bands(0).Columns(0).Width = Me.cboGender.Width

            ' The county combo shows its third column (index 2) at full width.
            Me.cboCounty.DisplayLayout.Bands(0).Columns(2).Width = Me.cboCounty.Width

            'dropdown
            If _oApplication.HOH.Race2 = 0 Then
                Me.cboRace.SelectedRow = Nothing
            End If

            If _oApplication.HOH.Gender = vbNullString Then
                Me.cboGender.SelectedRow = Nothing
            End If

            'set form size
            Me.Width = 995
            Me.Height = 697

            Call ShowAudit()

            ' The year is taken once at load, so a form left open past New Year keeps the old
            ' limit.
            YearBuiltNE.MaxValue = Today.Year
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim sTag As String = ""
        Try
            Working()

            oUser.ChangeAppStatus(Me, "Saving this Application")

            'save the application
            If _oApplication.IsSharedEnabled Then
                Call SaveApplication()
            End If

        Catch ex As RIAAInformationException
            If ex.Halt Then
                System.Windows.Forms.MessageBox.Show(ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)
                ' A save the server refused leaves its rules in place of the application's own, so
                ' the problems grid shows them (the warnings to acknowledge) from here on.
                BindField(Me.grdProblems, "DataSource", Me._oApplication, "BrokenRules")

            Else
                ' A RIAAInformationException without Halt is how SaveApplication reports a
                ' successful save. The audit save, the notification prompt and the success dialog
                ' all hang off this branch.
                Dim sMsg As String = ex.Message

                'save the audit
                If _showAudit Then
                    Call SaveAudit()
                    sMsg &= vbCrLf & "The audit answers were successfully saved to the central server."
                End If

                ' The notification offer only appears for applications saved as Incomplete, and
                ' only if the agency has notifications enabled.
                If _oApplication.EAPStatus = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.EAPAppStatusIncomplete) Then
                    If _Agency.EnableNotifications Then
                        If System.Windows.Forms.MessageBox.Show("Would you like to send a notification?", _
                            "Notify", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                            RIAAWServiceProxy.oSupp.IncompleteApplicationNotificationInsert(_oApplication.ApplicationKey)

                        End If
                    End If
                End If

                Dim sf As New SuccessfulSaveFrm(ex.Header, sMsg)
                ' Answering No on the success dialog closes the screen. Any other result keeps it
                ' open for more work.
                If sf.ShowDialog = Windows.Forms.DialogResult.No Then
                    Me.Close()
                Else
                    ' CheckedItem or its Tag may be Nothing; in that case sTag stays empty and no
                    ' claim row is activated.
                    Try
                        sTag = uebNavigation.CheckedItem().Tag.tolower
                    Catch
                        sTag = ""
                    End Try
                    ' With And rather than AndAlso, Claims.Count is read even when another tab is
                    ' selected.
                    If sTag = "tpceapclaims" And _oApplication.Claims.Count > 0 Then
                        Me.grdClaims.ActiveRow = Me.grdClaims.Rows(0)
                    End If
                End If


                ' Need to clear bindings on screen so they don't override the current field information
                _bForceClearBindings = True

                'Throwing an Error needs to not bind tab information since this can also thrown on spatila data
                BindTab(Me.utcApp.SelectedTab.TabPage)
                BindField(Me.grdProblems, "DataSource", Me._oApplication, "BrokenRules")

            End If

        Catch ex As ConcurrencyException
            ' A concurrency failure is either a newer edit or a deleted record. Only the first can
            ' be reloaded.
            If Not ex.IsDeleted Then
                Dim msgResult As System.Windows.Forms.DialogResult

                msgResult = System.Windows.Forms.MessageBox.Show("The application has been changed since you made your changes. Your changes cannot be saved." & vbCrLf & _
                                                       "Would you like to reload this application? (Clicking 'No' will result in the application screen closing)", "Concurrency Error", _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                If msgResult = Windows.Forms.DialogResult.No Then 'Close App Screen
                    Me.Close()
                Else ' Reload Application then force BindClear
                    ' Reloading replaces the user's unsaved changes with the stored version.
                    Call LoadApp(_oApplication.ApplicationKey)

                    ' Need to clear bindings on screen so they don't override the current field information
                    _bForceClearBindings = True

                    'Throwing an Error needs to not bind tab information since this can also thrown on spatila data
                    BindTab(Me.utcApp.SelectedTab.TabPage)

                    BindField(Me.grdProblems, "DataSource", Me._oApplication, "BrokenRules")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("The application has been deleted. Your changes cannot be saved." & vbCrLf & _
                                                "The application screen will now close.", "Concurrency Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()

            oUser.ChangeAppStatus(Me, "")

            ' Need to focus off of the SaveButton so the Tabs are triggered properly, only when a button is not focused is the Tab events triggered
            Me.cmdEdit.Focus()
            ' Print is turned back on whatever the save result. Edit mode turns it off.
            Me.uebNavigation.Groups.Item("Print").Enabled = True

        End Try
    End Sub

    Private Sub _oApplication_InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object) Handles _oApplication.InvalidPropertyValue
        Try
            System.Windows.Forms.MessageBox.Show(sMessage, "Invalid Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub txtEducation_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEducation.Validating
        ' More than 18 school years is rejected, and e.Cancel keeps focus in the field.
        If Me.txtEducation.Value > 18 Then
            System.Windows.Forms.MessageBox.Show("School Years Completed cannot be greater than 18.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True

        End If
    End Sub

    Private Sub txtMembEducation_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMembEducation.Validating
        If Me.txtMembEducation.Value > 18 Then
            System.Windows.Forms.MessageBox.Show("School Years Completed cannot be greater than 18.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True

        End If
    End Sub


    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Working()
            ' Edit mode is turned on before the tab change and claim enabling, which depend on it.
            _oApplication.SetEditMode = True
            _oApplication.ApplicationMarkDirty()
            Call ChangeTab()
            Call BindClaimsEnabled()

            ' Printing is disabled while editing, so unsaved data is not printed.
            Me.uebNavigation.Groups.Item("Print").Enabled = False

        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            'I don't believe we need this but leaving it here for now for reversability
            ActiveMaskValidate = _oApplication.SetEditMode

            Call NotWorking()
        End Try
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Working()
            ' While the audit is shown, only unsaved audit changes prompt. Application changes are
            ' dropped without asking.
            If (_oApplication.HasChanges Or _oApplication.IsNew) AndAlso Not _showAudit Then
                If System.Windows.Forms.MessageBox.Show("Are you sure you want you cancel these changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' HasChanges is cleared so that the Closing handler does not ask to save
                    ' again.
                    _oApplication.HasChanges = False
                Else
                    Exit Sub
                End If
            ElseIf _showAudit AndAlso _AuditDirty Then
                If System.Windows.Forms.MessageBox.Show("Are you sure you want you cancel these changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    _AuditDirty = False
                    ' Counts were updated live, so cancelling must reverse them along with
                    ' clearing the dirty flag.
                    Call BackOutFindingsCount()
                Else
                    Exit Sub
                End If
            End If
            ' The business object is closed before the form. The HasChanges reset above keeps
            ' Closing from prompting.
            _oApplication.Close()

            Me.Close()


        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub


    Private Sub cmdDelete_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim msg As String = ""
        Try

            ' Deleting is refused during validation, the same rule the Closing handler applies.
            If _oApplication.Validating Then
                System.Windows.Forms.MessageBox.Show("Unabled to delete this application.  The application is validating.  Please wait a few seconds and try again.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Working()

            'delete checks
            _oApplication.DeleteChecks()

            ' The transmittal warning is put in front of the confirmation text, not shown as a
            ' separate dialog.
            If _oApplication.Claims.HasClaimsOnTransmittal Then msg = "WARNING: This application has claims on transmittals" & vbCrLf & vbCrLf
            msg &= "Are you sure you want to delete this application?"

            If System.Windows.Forms.MessageBox.Show(msg, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                _oApplication.Delete()

                'send application deleted message
                oUser.SendMessage(Me, New MsgApplicationDeleted)

                Me.Close()
            End If

        Catch ex As RIAAInformationException
            ' Information errors here, including those from DeleteChecks, are shown as errors, and
            ' the delete does not happen.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub


    Private Sub txtEducation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEducation.GotFocus
        Me.txtEducation.SelectAll()
    End Sub

    Private Sub nedCongDist_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nedCongDist.GotFocus
        Me.nedCongDist.SelectAll()
    End Sub

    Private Sub txtMembEducation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMembEducation.GotFocus
        Me.txtMembEducation.SelectAll()
    End Sub


    Private Sub Applicationfrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' New applications start with the cursor on the house number.
        If _oApplication.IsNew Then
            Me.txtHouseNmbr.SelectAll()
            Me.txtHouseNmbr.Focus()
        End If

    End Sub

    Private Sub txtDteApplication_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDteApplication.GotFocus
        Me.txtDteApplication.SelectAll()
    End Sub


    Private Sub grdAuditQuestions_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdAuditQuestions.InitializeRow
        ' Rows are expanded so the answer rows under each question are visible without clicking.
        e.Row.ExpandAll()

        'Only set up the answer dropdowns while the audit tab is not yet bound, for each row within the answers band
        If _AuditBound = False AndAlso e.Row.Band.Index = 1 Then

            Dim dtb As New AuditDS.QuestionAnswersDataTable
            Dim drArray() As DataRow
            Dim dr As DataRow
            drArray = _dsAudit.QuestionAnswers.Select("QuestionKey = " & e.Row.Cells("QuestionKey").Value)
            If drArray.Length > 0 Then
                For Each dr In drArray
                    dtb.ImportRow(dr)
                Next
            End If
            'Add Blank Answer
            dtb.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing)
            ' AcceptChanges marks the copied and blank rows as unchanged, so this lookup table
            ' never looks edited.
            dtb.AcceptChanges()


            Dim cbo As New Infragistics.Win.UltraWinGrid.UltraCombo
            ' Every answer row adds two UltraCombos to the form's Controls, so the control count
            ' grows with the number of questions.
            Me.Controls.Add(cbo)
            cbo.DataSource = dtb
            cbo.DisplayMember = "Answer"
            cbo.ValueMember = "QuestionAnswerKey"
            cbo.DisplayLayout.Bands(0).ColHeadersVisible = False
            For Each col As UltraGridColumn In cbo.DisplayLayout.Bands(0).Columns
                If col.Key <> "Answer" Then
                    col.Hidden = True
                Else
                    col.Width = 120
                End If
            Next

            With e.Row.Cells("StateQuestionAnswerKey")
                .EditorControl = cbo
                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End With


            Dim cboAAnswers As New Infragistics.Win.UltraWinGrid.UltraCombo
            Me.Controls.Add(cboAAnswers)
            If e.Row.Cells("StateOnly").Value = False Then
                ' The agency combo shares the same answer table as the state combo.
                cboAAnswers.DataSource = dtb
                cboAAnswers.DisplayMember = "Answer"
                cboAAnswers.ValueMember = "QuestionAnswerKey"
                cboAAnswers.DisplayLayout.Bands(0).ColHeadersVisible = False
            Else
                ' State-only questions get one blank option (key 0) for the agency answer, and the
                ' agency cell is locked.
                Dim dtbEmpty As New DataTable
                Dim dcKey As New DataColumn("QuestionAnswerKey", GetType(Integer))
                Dim dcAns As New DataColumn("Answer", GetType(String))
                dtbEmpty.Columns.Add(dcKey)
                dtbEmpty.Columns.Add(dcAns)
                dtbEmpty.Rows.Add(0, "")

                cboAAnswers.DataSource = dtbEmpty
                cboAAnswers.DisplayMember = "Answer"
                cboAAnswers.ValueMember = "QuestionAnswerKey"
                cboAAnswers.DisplayLayout.Bands(0).ColHeadersVisible = False

                e.Row.Cells("AgencyQuestionAnswerKey").Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            End If

            For Each col As UltraGridColumn In cboAAnswers.DisplayLayout.Bands(0).Columns
                If col.Key <> "Answer" Then
                    col.Hidden = True
                Else
                    col.Width = 120
                End If
            Next

            With e.Row.Cells("AgencyQuestionAnswerKey")
                .EditorControl = cboAAnswers
                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End With
        End If
    End Sub


    Private Sub chkAuditStateComplete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuditStateComplete.CheckedChanged
        If Not _AuditDirty Then
            ' The stored flag is compared first so that the echo event from the next two lines
            ' does nothing. WinForms only raises CheckedChanged when the value actually changes.
            If _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) <> chkAuditStateComplete.Checked Then
                _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) = chkAuditStateComplete.Checked
                chkAuditStateComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
                SetAuditGridActivation()
                SetAuditQuestionCommentsActivation()

                _AuditInfo(_AuditInfo.iStateUserCol) = IIf(_AuditInfo(_AuditInfo.iStateCompletedCol), oUser.FullName, "")
                ' Unchecking clears the user and stores 1900-01-01 as the "no date" value rather
                ' than a null.
                _AuditInfo(_AuditInfo.iStateAuditDateCol) = IIf(_AuditInfo(_AuditInfo.iStateCompletedCol), Now, New Date(1900, 1, 1))

                SetAuditStatusTabInfo()
            End If
        Else
            ' Flipping the box back raises CheckedChanged again. The stored completion flag is
            ' left unchanged until the audit answers are saved.
            chkAuditStateComplete.Checked = Not chkAuditStateComplete.Checked
            MsgBox("There are unsaved changes, please save the changes first.", MsgBoxStyle.Exclamation, "EVDELIN")
        End If
    End Sub

    Private Sub chkAuditAgencyComplete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuditAgencyComplete.CheckedChanged
        If Not _AuditDirty Then
            If _AuditInfo(_AuditInfo.iAgencyCompletedCol) <> chkAuditAgencyComplete.Checked Then
                _AuditInfo(_AuditInfo.iAgencyCompletedCol) = chkAuditAgencyComplete.Checked
                chkAuditAgencyComplete.Checked = CBool(_AuditInfo(_AuditInfo.iAgencyCompletedCol))
                SetAuditGridActivation()
                SetAuditQuestionCommentsActivation()

                _AuditInfo(_AuditInfo.iAgencyUserCol) = IIf(_AuditInfo(_AuditInfo.iAgencyCompletedCol), oUser.FullName, "")
                ' Same as the state box: completing stamps the current user and time, and
                ' unchecking resets them to blank and 1900-01-01.
                _AuditInfo(_AuditInfo.iAgencyAuditDateCol) = IIf(_AuditInfo(_AuditInfo.iAgencyCompletedCol), Now, New Date(1900, 1, 1))

                SetAuditStatusTabInfo()
            End If
        Else
            chkAuditAgencyComplete.Checked = Not chkAuditAgencyComplete.Checked
            MsgBox("There are unsaved changes, please save the changes first.", MsgBoxStyle.Exclamation, "EVDELIN")
        End If
    End Sub

    Private Sub _dtAuditQuestions_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _dtAuditQuestions.ColumnChanging
        ' Until the audit is bound, value changes come from loading the data. These must not move
        ' the findings counts or mark the audit dirty.
        If _AuditBound Then
            Select Case e.Column.ColumnName
                Case "AgencyQuestionAnswerKey", "StateQuestionAnswerKey"
                    If e.Row(e.Column) <> e.ProposedValue Then
                        ' IIf evaluates both column indexes. Only the agency or state findings
                        ' column is chosen, based on which answer changed.
                        Dim iFindingsCol As Integer = IIf(e.Column.ColumnName = "AgencyQuestionAnswerKey", _AuditInfo.iAgencyFindingsCountCol, _AuditInfo.iStateFindingsCountCol)
                        ' Findings counts are kept as a running total: the delta for going from
                        ' the old answer to the proposed one is added at once. Discard paths
                        ' therefore have to call BackOutFindingsCount, because _AuditInfo already
                        ' holds the changed counts.
                        _AuditInfo.drInfo(iFindingsCol) += AuditAnswerFindingChange(e.Row.Item(e.Column), e.ProposedValue)

                        ' Updating Audit answers were getting out of ane when answers were deleted
                        _AuditDirty = True
                        ' This flag carries the answer change from ColumnChanging to
                        ' ColumnChanged. PopulateAnswers then runs after the new value is
                        ' committed to the row.
                        _AuditAnswersDirty = True
                    End If
                Case "AgencyComment", "StateComment"
                    _AuditDirty = True
                Case Else
                    'do nothing
            End Select
        End If

    End Sub

    Private Sub _dtAuditQuestions_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _dtAuditQuestions.ColumnChanged
        If _AuditAnswersDirty Then
            ' The flag is reset before PopulateAnswers so that row changes made inside it don't
            ' trigger it again.
            _AuditAnswersDirty = False
            PopulateAnswers(CType(e.Row, AuditDS.QuestionsRow))
        End If
    End Sub

    Private Sub grdAuditQuestions_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdAuditQuestions.AfterRowActivate
        SetAuditQuestionCommentsActivation()
    End Sub

    ''' <summary>
    ''' The dataview filter makes the grid raise data errors; cancelling them stops the grid from
    ''' showing an error dialog.
    ''' </summary>
    Private Sub grdAuditQuestions_Error(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ErrorEventArgs) Handles grdAuditQuestions.Error
        'Undo the Error, so the grid doesn't displlay a data error.
        'The data error is raised from the dataview filter.
        e.Cancel = True

    End Sub

    ''' <summary>
    ''' Binds the head of household, address, contact, income and program year fields, then picks
    ''' which editability flags the HOH fields follow.
    ''' </summary>
    Private Sub BindHOH()
        Dim bHohHasInfo As Boolean = False
        Dim bAppHasKey As Boolean = False
        For Each o As Object In _oApplication.Members
            'Loop through members to see if hoh has info
            If (o.AppMemberKey > 0) Then
                bHohHasInfo = True
                Exit For
            End If
        Next
        For Each o As Object In _oApplication.Members
            'Loop through members to see if hoh has info
            If (o.PersonKey > 0) Then
                bHohHasInfo = True
                Exit For
            End If
        Next

        ' This licensee only hides or relabels controls and changes no binding, so hidden fields
        ' keep their bindings and values.
        If oUser.UserLicense.Equals("EvvaRex") Then
            lblCongressionalDistrict.Visible = False
            nedCongDist.Visible = False
            lblDisabled.Text = "Handicapped"
            lblEthnicityHH.Text = "Tribal Member"
            lblEducation.Visible = False
            txtEducation.Visible = False
            lblHOHHasHealthIns.Visible = False
            chkHOHInsurance2.Visible = False
            lblInsuranceType.Visible = False
            cboInsuranceType.Visible = False
            lblLifelineLinkup.Visible = False
            chkLifeline.Visible = False
            chkFoodPantry.Text = "Do you receive commodities?"
            chkMedSelectReceive.Visible = False
            UltraLabel2.Visible = False
            chkMedSelectReceive.Visible = False
            chkDwellingSafeAndSecure.Text = "3.  Do you have a monthly water bill?"
            chkReceivedAssistance.Text = "5.  Have you ever received utility assistance?"
            chkDwellingPaymentPaidConsistently.Text = "6.  Do you pay rent?"
            chkIncomeMeetsBasicExpenses.Visible = False
            chkSeekAssistance.Text = "3.  Do you ever seek assistance with rent, utilities, medical travel or food pantries?"
            chkLackChildCareTrans.Visible = False
            chkSpecialSkills.Visible = False
            lblSkills.Visible = False
            txtSpecialSkills.Visible = False
            uebNavigation.Groups(1).Items(5).Visible = False
            uebNavigation.Groups(1).Items(6).Visible = False
            uebNavigation.Groups(1).Items(7).Visible = False
            uebNavigation.Groups(1).Items(8).Visible = False
            uebNavigation.Groups(1).Items(9).Visible = False
            uebNavigation.Groups(1).Items(10).Visible = False
        End If
        ' From here on only the HOH's own PersonKey decides bHohHasInfo.
        bHohHasInfo = IIf(_oApplication.HOH.PersonKey > 0, True, False)
        ' True when the application already has a key above zero; with bHohHasInfo this picks the
        ' HoHIsEditable branch below.
        bAppHasKey = IIf(_oApplication.ApplicationKey > 0, True, False)

        BindField(txtLastName, "text", _oApplication.HOH, "LastName")
        BindField(txtFirstName, "text", _oApplication.HOH, "FirstName")
        BindField(txtMI, "text", _oApplication.HOH, "MiddleInitial")
        BindField(txtSuffix, "text", _oApplication.HOH, "Suffix")
        BindField(txtHouseNmbr, "text", _oApplication, "HouseNumber")
        BindField(txtAddress1, "text", _oApplication, "Address1")
        BindField(txtAddress2, "text", _oApplication, "Address2")
        BindField(txtCity, "text", _oApplication, "City")
        BindField(chkMobileNotification, "Checked", _oApplication, "OptInSMS")
        BindField(chkEmailNotify, "Checked", _oApplication, "OptInEmail")
        BindField(mskMobileNumber, "text", _oApplication, "SMSPhoneNumber")
        BindField(AppNotificationEmailTxt, "text", _oApplication, "NotificationEmail")
        ' Uses the same licensee check as above, so this label matches the other relabelled
        ' fields.
        lblCounty.Text = IIf(oUser.UserLicense.Equals("EvvaRex"), "Community", "County")
        BindField(txtState, "text", _oApplication, "State")
        BindField(txtTownship, "text", _oApplication, "Township")
        BindField(chkIsHouseholdWithinCityLimits, "checked", _oApplication, "IsHouseholdWithinCityLimits")
        BindField(txtSSN, "value", _oApplication.HOH, "SSNMasked")
        ' The list and its members are set before the Value binding so a stored CountyKey can be
        ' matched to a row.
        BindField(cboCounty, "DataSource", _oApplication, "AgencyCounties")
        cboCounty.DisplayMember = "CountyName"
        cboCounty.ValueMember = "CountyKey"
        BindField(cboCounty, "Value", _oApplication, "County")
        BindField(nedZipCode, "text", _oApplication, "ZipCode")
        BindField(nedZip4, "text", _oApplication, "Zip4")
        BindField(lblCountyName, "text", _oApplication, "CountyName")
        BindField(mskPhone, "text", _oApplication, "PhoneNumber")
        BindField(txtPhoneType, "text", _oApplication, "PhoneDesc")
        BindField(nedCongDist, "text", _oApplication, "CongressionalDistrict")
        BindField(chkDisabled2, "checked", _oApplication.HOH, "Disabled")
        BindField(chkTANF, "checked", _oApplication, "TANF")
        BindField(cboGender, "DataSource", _oApplication, "PossibleGenderTypes")
        cboGender.DisplayMember = "GenderDescription"
        cboGender.ValueMember = "Gender"
        BindField(cboGender, "Value", _oApplication.HOH, "Gender")
        ' With no gender on the HOH, the selection is cleared so the combo shows no row.
        If _oApplication.HOH.Gender = Nothing Then
            cboGender.SelectedRow = Nothing
        End If
        BindField(cboRace, "DataSource", _oApplication, "PossibleRaceTypes")
        cboRace.DisplayMember = "CodeDescription"
        cboRace.ValueMember = "CodeKey"
        BindField(cboRace, "Value", _oApplication.HOH, "Race2")
        ' A Race2 of 0 means none chosen, so the combo is cleared instead of showing a row.
        If _oApplication.HOH.Race2 = 0 Then
            cboRace.SelectedRow = Nothing
        End If
        BindField(cboEthnicityHH, "DataSource", _oApplication, "PossibleEthnicityTypes")
        cboEthnicityHH.DisplayMember = "CodeDescription"
        cboEthnicityHH.ValueMember = "CodeKey"
        BindField(cboEthnicityHH, "Value", _oApplication.HOH, "Ethnicity")
        BindField(chkVeteran2, "checked", _oApplication.HOH, "veteran")
        BindField(chkSpecialReview, "checked", _oApplication, "SpecialReview")
        BindField(txtDOB, "text", _oApplication.HOH, "BirthdateString")
        BindField(lblAge, "text", _oApplication.HOH, "AgeString")
        BindField(txtEducation, "value", _oApplication.HOH, "SchoolYears")
        BindField(chkHOHInsurance2, "checked", _oApplication.HOH, "HealthInsurance")
        ' Set once here, not bound, so it does not follow later changes to HasEAPApp.
        chkSpecialReview.Visible = _oApplication.HasEAPApp
        BindField(cboInsuranceType, "DataSource", _oApplication, "PossibleInsuranceTypes")
        cboInsuranceType.DisplayMember = "CodeDescription"
        cboInsuranceType.ValueMember = "CodeKey"
        BindField(cboInsuranceType, "Value", _oApplication.HOH, "InsuranceType")
        BindField(txtAnnualIncome, "value", _oApplication.HOH, "AnnualIncome")
        ' This total is the application's income, not the HOH's, and the members tab shows the
        ' same value.
        BindField(txtTotalAnnualIncome, "text", _oApplication, "AnnualIncome")
        BindField(lblHOHIncomeCodes, "text", _oApplication.HOH, "IncomeTypesString")
        BindField(PreviousIncomeCodesLbl, "text", _oApplication, "PrevAppIncomeCodes")
        BindField(cboCurrentProgramYear, "DataSource", _ProgramYears, "YearsList")
        cboCurrentProgramYear.DisplayMember = "ProgramYear"
        cboCurrentProgramYear.ValueMember = "ProgramYear"
        BindField(cboCurrentProgramYear, "Value", _oApplication, "ProgramYear")
        ' Each call inserts another "No Carrier" row into the table MobileCarriers returns.
        Dim carrierTable As DataTable = _oApplication.MobileCarriers
        Dim NewRow As DataRow = carrierTable.NewRow()
        ' The key -1 gives a SMSCarrierKey of -1 a row to show; index 0 puts it first in the list.
        NewRow("SMSCarrierKey") = -1
        NewRow("CarrierName") = "No Carrier"
        NewRow("CarrierGateway") = "@NoService.org"
        carrierTable.Rows.InsertAt(NewRow, 0)
        ' The data source and members are set before the SelectedValue binding so the stored key
        ' can be matched to a row.
        cboMobileCarrier.DataSource = carrierTable
        cboMobileCarrier.DisplayMember = "CarrierName"
        cboMobileCarrier.ValueMember = "SMSCarrierKey"
        BindField(cboMobileCarrier, "SelectedValue", _oApplication, "SMSCarrierKey")
        ' Text boxes follow the read-only flag, while checks, combos and buttons follow the
        ' enabled flag.
        BindField(txtHouseNmbr, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtAddress1, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtAddress2, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtCity, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtState, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtTownship, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(chkIsHouseholdWithinCityLimits, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCounty, "enabled", _oApplication, "IsSharedEnabled")
        BindField(nedZipCode, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(nedZip4, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(mskPhone, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtPhoneType, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(nedCongDist, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(chkTANF, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSpecialReview, "enabled", _oApplication, "IsSharedEnabled")
        BindField(txtAnnualIncome, "enabled", _oApplication, "IsSharedEnabled")
        ' The program year follows its own flag, not the shared one, so it can be locked or open
        ' apart from the rest.
        BindField(cboCurrentProgramYear, "enabled", _oApplication, "CanChangeProgramYear")
        BindField(chkMobileNotification, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEmailNotify, "enabled", _oApplication, "IsSharedEnabled")
        BindField(txtMemberEmailAddress, "enabled", _oApplication, "IsSharedEnabled")
        BindField(mskMobileNumber, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboMobileCarrier, "enabled", _oApplication, "IsSharedEnabled")
        BindField(AppNotificationEmailTxt, "enabled", _oApplication, "IsSharedEnabled")
        'HoH is always editable on a old or new application
        If bAppHasKey Or bHohHasInfo Then
            ' The application has a key or the HOH has a person key, so the HOH fields follow
            ' HoHIsEditable.
            BindField(txtAnnualIncome, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtSSN, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtLastName, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtFirstName, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtMI, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtSuffix, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtDOB, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtEducation, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboGender, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboRace, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboEthnicityHH, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboInsuranceType, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkDisabled2, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkVeteran2, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkHOHInsurance2, "enabled", _oApplication, "HoHIsEditable")
            BindField(cmdSelectHOHIncomeCodes, "enabled", _oApplication, "HoHIsEditable")
        Else
            ' Neither holds, so the HOH fields follow the same shared flags as the address fields.
            BindField(txtSSN, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtLastName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtFirstName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMI, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtSuffix, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtDOB, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtEducation, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(cboGender, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboRace, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboEthnicityHH, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboInsuranceType, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkDisabled2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkVeteran2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkHOHInsurance2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cmdSelectHOHIncomeCodes, "enabled", _oApplication, "IsSharedEnabled")
        End If

    End Sub
    ''' <summary>
    ''' Binds the members grid and the member detail fields to the same Members list.
    ''' </summary>
    Private Sub BindMembers()
        ugdMembers.DataSource = _oApplication.Members
        BindField(txtMembFirstName, "text", _oApplication.Members, "FirstName")
        BindField(txtMembLastName, "text", _oApplication.Members, "LastName")
        BindField(txtMembMI, "text", _oApplication.Members, "MiddleInitial")
        BindField(txtMembSuffix, "text", _oApplication.Members, "Suffix")
        ' The masked or full SSN is chosen only at bind time, so a change to cbViewSSN shows only
        ' after this runs again.
        If cbViewSSN.Checked Then
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSN")
        Else
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSNMasked")
        End If
        BindField(cboMembGender, "DataSource", _oApplication, "PossibleGenderTypes")
        cboMembGender.DisplayMember = "GenderDescription"
        cboMembGender.ValueMember = "Gender"
        BindField(cboMembGender, "Value", _oApplication.Members, "Gender")

        BindField(cboMembRace, "DataSource", _oApplication, "PossibleRaceTypes")
        cboMembRace.DisplayMember = "CodeDescription"
        cboMembRace.ValueMember = "CodeKey"
        BindField(cboMembRace, "Value", _oApplication.Members, "Race2")
        BindField(cboMembEthnicity, "DataSource", _oApplication, "PossibleEthnicityTypes")
        cboMembEthnicity.DisplayMember = "CodeDescription"
        cboMembEthnicity.ValueMember = "CodeKey"
        BindField(cboMembEthnicity, "Value", _oApplication.Members, "Ethnicity")
        BindField(chkHealthInsurance, "checked", _oApplication.Members, "HealthInsurance")

        BindField(chkMembDisabled, "checked", _oApplication.Members, "Disabled")
        BindField(chkMembVeteran, "checked", _oApplication.Members, "Veteran")
        BindField(txtMembDOB, "value", _oApplication.Members, "BirthDateString")
        BindField(lblMembAge, "text", _oApplication.Members, "AgeString")
        BindField(txtMembEducation, "value", _oApplication.Members, "SchoolYears")
        BindField(txtMembAnnualIncome, "value", _oApplication.Members, "AnnualIncome")
        ' Bound to the application total, the same value as the HOH tab's total.
        BindField(txtMembTotalAnnualIncome, "text", _oApplication, "AnnualIncome")
        BindField(lblMemberIncomeCodes, "text", _oApplication.Members, "IncomeTypesString")
        BindField(PreviousIncomeCodesMemberLbl, "text", _oApplication, "PrevAppIncomeCodes")
        BindField(cboMembInsuranceType, "DataSource", _oApplication, "PossibleInsuranceTypes")
        cboMembInsuranceType.DisplayMember = "CodeDescription"
        cboMembInsuranceType.ValueMember = "CodeKey"
        BindField(cboMembInsuranceType, "Value", _oApplication.Members, "InsuranceType")
        BindField(cbHoH, "checked", _oApplication.Members, "IsHOH")
        ' Must run after the value bindings above, because it adds editability bindings to the
        ' same controls.
        BindMembersEnabled()
    End Sub
    ''' <summary>
    ''' Sets which member fields can be edited. The branch is chosen once per call, so after the
    ''' first member is added this must run again to switch to the shared flags.
    ''' </summary>
    Private Sub BindMembersEnabled()
        If _oApplication.HasNoMembers Then
            ' With no members, text boxes are read-only through HasNoMembers, and the other
            ' controls are disabled through HasNoMembersOpposite.
            BindField(txtMembFirstName, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembLastName, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembMI, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembSuffix, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembSSN, "readonly", _oApplication, "HasNoMembers")
            BindField(cboMembGender, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembRace, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembEthnicity, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(txtMembDOB, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembEducation, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembAnnualIncome, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembInsuranceType, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkHealthInsurance, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkMembDisabled, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkMembVeteran, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cmdSelectMemberIncomeCodes, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cbHoH, "enabled", _oApplication, "HasNoMembersOpposite")
        Else
            BindField(txtMembFirstName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembLastName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembMI, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembSuffix, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembSSN, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(cboMembGender, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembRace, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembEthnicity, "enabled", _oApplication, "IsSharedEnabled")
            BindField(txtMembDOB, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembEducation, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembAnnualIncome, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembInsuranceType, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkHealthInsurance, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkMembDisabled, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkMembVeteran, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cmdSelectMemberIncomeCodes, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cbHoH, "enabled", _oApplication, "IsSharedEnabled")
        End If

        ' Add and remove follow CanClickSharedButtons in both branches, so a first member can
        ' still be added while the detail fields are locked.
        BindField(btnAddMember, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(btnRemoveMember, "enabled", _oApplication, "CanClickSharedButtons")

        ' Set only after all member bindings are in place.
        _bMembersBound = True
    End Sub

#Region "Data Members"

#End Region

#Region "Controls"

#End Region

#Region "Methods"

#Region "Binding Methods"


    ''' <summary>
    ''' Binds dwelling, household and intake fields to the application record, then binds their
    ''' enabled or read-only state so the application's flags decide which fields can be edited.
    ''' </summary>
    Private Sub BindDwelling()

        With Me

            ' Combos

            .BindField(.cboDwellingtype, "DataSource", ._oApplication, "PossibleDwellingTypes")
            .cboDwellingtype.DisplayMember = "CodeDescription"
            .cboDwellingtype.ValueMember = "CodeKey"
            ' Value is bound only after DisplayMember and ValueMember are set, so the stored
            ' CodeKey is matched against the CodeKey column. The other code combos below follow
            ' the same order.
            .BindField(.cboDwellingtype, "Value", ._oApplication, "DwellingType")

            .BindField(.cboOwnership, "DataSource", ._oApplication, "PossibleOwnershipTypes")
            .cboOwnership.DisplayMember = "CodeDescription"
            .cboOwnership.ValueMember = "CodeKey"
            .BindField(Me.cboOwnership, "Value", Me._oApplication, "OwnershipType")

            ' Labels
            .BindField(.lblIncomeLevelNumber, "text", ._oApplication, "IncomeLevelDisplay")


            ' Checkboxes

            .BindField(.chkSubsidized, "checked", ._oApplication, "Subsidized")
            .BindField(.chkHeatIncluded, "checked", ._oApplication, "HeatIncludedInRent")
            .BindField(.chkElectricIncluded, "checked", ._oApplication, "ElectricIncludedInRent")

            .BindField(.cboHeatingFuel, "DataSource", ._oApplication, "PossibleHeatFuelTypes")
            .cboHeatingFuel.DisplayMember = "CodeDescription"
            .cboHeatingFuel.ValueMember = "CodeKey"
            .BindField(.cboHeatingFuel, "Value", ._oApplication, "HeatFuelType")

            ' The secondary fuel combo uses the same list as the primary one, so nothing here
            ' stops both from holding the same fuel.
            .BindField(.cboSecondaryFuel, "DataSource", ._oApplication, "PossibleHeatFuelTypes")
            .cboSecondaryFuel.DisplayMember = "CodeDescription"
            .cboSecondaryFuel.ValueMember = "CodeKey"
            .BindField(.cboSecondaryFuel, "Value", ._oApplication, "SecondaryHeatFuelType")

            .BindField(.cboCoolingSource, "DataSource", ._oApplication, "PossiblePrimaryCoolingTypes")
            .cboCoolingSource.DisplayMember = "CodeDescription"
            .cboCoolingSource.ValueMember = "CodeKey"
            .BindField(.cboCoolingSource, "Value", ._oApplication, "PrimaryCoolingType")

            .BindField(.cboFamilyType, "DataSource", ._oApplication, "PossibleFamilyTypes")
            .cboFamilyType.DisplayMember = "CodeDescription"
            .cboFamilyType.ValueMember = "CodeKey"
            .BindField(.cboFamilyType, "Value", ._oApplication, "FamilyType")

            ' Textboxes
            .BindField(.txtApplicationSignedBy, "text", ._oApplication, "SignedBy")

            ' Display and value are both Initials, so the application stores the initials string,
            ' and users who share initials cannot be told apart here.
            .BindField(.cboInterviewer, "DataSource", ._oApplication, "Users")
            .cboInterviewer.DisplayMember = "Initials"
            .cboInterviewer.ValueMember = "Initials"
            .BindField(.cboInterviewer, "Value", ._oApplication, "Interviewer")

            .BindField(.cboRelationshipToHOH, "DataSource", ._oApplication, "PossibleRelationshipTypes")
            .cboRelationshipToHOH.DisplayMember = "CodeDescription"
            .cboRelationshipToHOH.ValueMember = "CodeKey"
            .BindField(.cboRelationshipToHOH, "Value", ._oApplication, "HOHRelationShipToSigner")

            .BindField(.txtSite, "text", ._oApplication, "IntakeLocationDescription")

            .BindField(.cboWhereAppTaken, "DataSource", ._oApplication, "PossibleAppliedAt")
            .cboWhereAppTaken.DisplayMember = "AppliedAtDescription"
            .cboWhereAppTaken.ValueMember = "AppliedAt"
            .BindField(.cboWhereAppTaken, "Value", ._oApplication, "AppliedAt")

            .BindField(.chkDoNotMail, "checked", ._oApplication, "NoMail")

            ' The application date is bound through its text, so the value is converted to and
            ' from a string in both directions.
            .BindField(.txtDteApplication, "text", ._oApplication, "ApplicationDate")

            .BindField(.chkHoosierRX, "checked", ._oApplication, "HoosierRX")
            .BindField(.chkLifeline, "checked", ._oApplication, "LifeLineLinkup")
            .BindField(.YearBuiltNE, "Value", ._oApplication, "YearDwellingBuilt")
            .BindField(.HeatSourceOperableChk, "Checked", ._oApplication, "IsHeatSourceOperable")

        End With

        'enable/disable some fields retrieved from prior year data
        With Me

            ' These fields are locked through IsEAPEnabled. Text editors are instead bound on
            ' ReadOnly to IsEAPReadOnly, so their text can still be selected while editing is
            ' blocked.
            .BindField(.cboDwellingtype, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboOwnership, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkSubsidized, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkHeatIncluded, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkElectricIncluded, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboHeatingFuel, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSecondaryFuel, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboCoolingSource, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboWhereAppTaken, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkDoNotMail, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboInterviewer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtApplicationSignedBy, "readonly", ._oApplication, "IsEAPReadOnly")

            .BindField(.cboRelationshipToHOH, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtSite, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.txtDteApplication, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.cboFamilyType, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkHoosierRX, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkLifeline, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.WaterHeaterInstallationYearTxt, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.HeatSourceInstallationYearTxt, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.YearBuiltNE, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.HeatSourceOperableChk, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtAnnualUnitUsage, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtAverageUnitRate, "enabled", ._oApplication, "IsEAPEnabled")

        End With

    End Sub

    ''' <summary>
    ''' Binds the enabled state of the utility fields, sets the CFL box from the vendor program key,
    ''' then binds the utility providers.
    ''' </summary>
    Private Sub BindUtilities()
        With Me
            ' The CFL checkbox is enabled through its own CFLEnabled flag, unlike the other
            ' utility fields, which follow IsEAPEnabled.
            .BindField(.CFLChk, "enabled", ._oApplication, "CFLEnabled")
            .BindField(.txtTotalAnnualUtilityCost, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.BudgetBillingCbo, "enabled", ._oApplication, "IsEAPEnabled")

            .BindField(.uCboEVDenialReason, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.uCboHVDenialReason, "enabled", ._oApplication, "IsEAPEnabled")

        End With

        ' This is a one-time assignment, not a binding, so later changes to
        ' VendorSponsoredProgramKey do not update the box, and checking the box does not write
        ' back to the key.
        CFLChk.Checked = Convert.ToBoolean(_oApplication.VendorSponsoredProgramKey)
        BindUtilityProviders()
    End Sub


    ''' <summary>
    ''' Binds the benefit amounts, then builds a filtered copy of the points matrix for the grid
    ''' unless the user's license hides it.
    ''' </summary>
    Private Sub BindMatrix()

        With Me

            .BindField(.chkIncome, "checked", ._oApplication, "UseUnearnedIncome")

            .BindField(.txtTotalPoints, "text", ._oApplication, "MatrixPoints")

            .BindField(.txtDollarsPerPoint, "text", ._oApplication, "MatrixAmountPer")

            .BindField(.txtBasicBenefit, "text", ._oApplication, "BasicBenefit")

            .BindField(.txtRegionDifferential, "text", ._oApplication, "MatrixAdder")

            .BindField(.txtElectricAdder, "text", ._oApplication, "ElectricAdder")

            .BindField(.txtSummerFillPrev, "text", ._oApplication, "PreviousSummerFill")

            .BindField(.txtCrisisEAP, "text", ._oApplication, "BenefitCrisis")

            .BindField(.txtTotalEAP, "text", ._oApplication, "BenefitEAP")

            Dim oMatrixRow As DataRow, dTotalPoints As Decimal

            Dim aMatrixRows() As DataRow
            Dim dtScrubbedMatrix As DataTable

            Dim iSortOrder As Integer = 0
            Dim sLastMatrixCategoryRead As String = ""
            Dim sLastMatrixDescRead As String = ""

            dTotalPoints = 0

            ' String.Equals is case-sensitive, so only this exact license string hides the points
            ' grid and the points-times-dollars controls. In that case the grid is never filled,
            ' but the matrix totals bound above stay bound. oUser must be assigned before this
            ' runs, or the call throws.
            If oUser.UserLicense.Equals("EvvaRex") Then    'issue 2814
                .grdMatrix.Visible = False
                .lblTotalPoints.Visible = False
                .txtTotalPoints.Visible = False
                .lblDollarsPerPoint.Visible = False
                .txtDollarsPerPoint.Visible = False
                .lblTimes.Visible = False
                .lblEquals1.Visible = False
            Else

                ' Both branches set Visible explicitly, so each call shows or hides the controls
                ' for the current user rather than keeping an earlier state.
                .grdMatrix.Visible = True
                .lblTotalPoints.Visible = True
                .txtTotalPoints.Visible = True
                .lblDollarsPerPoint.Visible = True
                .txtDollarsPerPoint.Visible = True
                .lblTimes.Visible = True
                .lblEquals1.Visible = True

                ' From 2009 on, matrix rows are picked by year, so ProgramYear 2011 gives the
                ' filter "EAPProgramYear=2011". Earlier years use only rows whose year is null. If
                ' no rows match, the grid is bound to an empty table with the matrix columns.
                If _oApplication.ProgramYear >= 2009 Then
                    aMatrixRows = _oApplication.Matrix.ObjectData.Select("EAPProgramYear=" + _oApplication.ProgramYear.ToString)
                Else
                    aMatrixRows = _oApplication.Matrix.ObjectData.Select("EAPProgramYear Is Null")
                End If
                ' Clone copies only the schema, so the grid sees just the rows imported below and
                ' not the full matrix table.
                dtScrubbedMatrix = _oApplication.Matrix.ObjectData.Clone

                For Each oMatrixRow In aMatrixRows
                    ' "And" does not short-circuit, so the category column is read even for years
                    ' before 2012. From 2012 on, Income Status rows are left out of the grid
                    ' entirely and also do not update sLastMatrixCategoryRead.
                    If _oApplication.ProgramYear >= 2012 And oMatrixRow.Item("MatrixCategoryDesc").ToString = "Income Status" Then
                        ' Do nothing - Do not Show Income status Questions (Income status should only show when
                        ' income status question is asked on matrix sheet.  We always ask it in 2012).
                    Else
                        ' This writes "" into the row of Matrix.ObjectData itself, before the row
                        ' is imported into the copy, so the application's matrix data loses the
                        ' repeated category text as well. Only runs of consecutive rows are
                        ' collapsed. For example, categories A, A, B, A display as A, "", B, A,
                        ' because the last A does not follow another A.
                        If oMatrixRow.Item("MatrixCategoryDesc") = sLastMatrixCategoryRead Then
                            oMatrixRow.Item("MatrixCategoryDesc") = ""
                        Else
                            sLastMatrixCategoryRead = oMatrixRow.Item("MatrixCategoryDesc")
                        End If

                        dtScrubbedMatrix.ImportRow(oMatrixRow)
                    End If
                Next

                ' ImportRow keeps each row's RowState, and rows edited above arrive as Modified.
                ' AcceptChanges resets the copy so the grid starts with no pending changes.
                dtScrubbedMatrix.AcceptChanges()
                .grdMatrix.DataSource = dtScrubbedMatrix
                .grdMatrix.DataBind()

            End If


            ' The same IncomeLevelDisplay is also shown on the dwelling section's label, so both
            ' labels always agree.
            .BindField(.lblMatrixIncomeLevelNum, "text", ._oApplication, "IncomeLevelDisplay")

            .BindField(.txtCrisisEAP, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.chkIncome, "enabled", ._oApplication, "IsEAPEnabled")

        End With

    End Sub

    ''' <summary>
    ''' Binds the program status combos, household counts and program flags, each locked by
    ''' IsEAPEnabled.
    ''' </summary>
    Private Sub BindAppStatus()

        With Me

            .BindField(.cboEAPStatus, "DataSource", ._oApplication, "PossibleEAPApplicationStatusTypes")
            .cboEAPStatus.DisplayMember = "CodeDescription"
            .cboEAPStatus.ValueMember = "CodeKey"
            .BindField(.cboEAPStatus, "Value", ._oApplication, "EAPStatus")

            .BindField(.cboSummerFillStatus, "DataSource", ._oApplication, "PossibleSummerFillApplicationStatusTypes")
            .cboSummerFillStatus.DisplayMember = "CodeDescription"
            .cboSummerFillStatus.ValueMember = "CodeKey"
            .BindField(.cboSummerFillStatus, "Value", ._oApplication, "SummerFillStatus")

            .BindField(.cboSummerCoolStatus, "DataSource", ._oApplication, "PossibleSummerCoolApplicationStatusTypes")
            .cboSummerCoolStatus.DisplayMember = "CodeDescription"
            .cboSummerCoolStatus.ValueMember = "CodeKey"
            .BindField(.cboSummerCoolStatus, "Value", ._oApplication, "SummerCoolStatus")

            .BindField(.cboLocalFundingProgram, "DataSource", ._oApplication, "PossibleLocalFundApplicationStatusTypes")
            .cboLocalFundingProgram.DisplayMember = "CodeDescription"
            .cboLocalFundingProgram.ValueMember = "CodeKey"
            .BindField(.cboLocalFundingProgram, "Value", ._oApplication, "LocalFundingProgram")

            .BindField(.chkAppliedForWap, "checked", ._oApplication, "AppliedForWAP")

            .BindField(.lblApplicationKeyNumber, "text", ._oApplication, "ApplicationKeyDisplay")

            .BindField(.chkMigrant, "checked", ._oApplication, "migrant")
            .BindField(.chkSeasonalFarmer, "checked", ._oApplication, "SeasonalFarmer")
            .BindField(.chkFarmer, "checked", ._oApplication, "Farmer")
            .BindField(.chkEAPFoodStamps, "checked", ._oApplication, "FoodStamps")

            .BindField(.lblRemoteIntakeNum, "text", ._oApplication, "RemoteLocation")

            .BindField(.txtTotinHousehold, "text", ._oApplication, "CountInHouseHold")

            .BindField(.txtTotDisabled, "text", ._oApplication, "CountDisabled")

            .BindField(.txtTotVeterans, "text", ._oApplication, "CountVeterans")

            .BindField(.txtTotEderly, "text", ._oApplication, "CountElderly")

            .BindField(.txtTotChild0to2, "text", ._oApplication, "Count0_2")

            .BindField(.txtTotChild3to5, "text", ._oApplication, "Count3_5")

            .BindField(.txtTotChild0to5, "text", ._oApplication, "Count0_5")

            .BindField(.txtTotChild0to18, "text", ._oApplication, "Count0_18")

            .BindField(.cboEAPStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSummerFillStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSummerCoolStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboLocalFundingProgram, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkMigrant, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkSeasonalFarmer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkFarmer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkDoNotMail, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkEAPFoodStamps, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkAppliedForWap, "enabled", ._oApplication, "IsEAPEnabled")

        End With


    End Sub
    ''' <summary>
    ''' Binds the claims grid and the current claim's fields, then the benefit totals, then applies
    ''' claim enabling and vendor rebinding.
    ''' </summary>
    Private Sub BindClaims()

        With Me

            ' The claims grid is filled before the combos and field bindings that depend on the
            ' Claims list are set up.
            .grdClaims.DataSource = ._oApplication.Claims
            .grdClaims.DataBind()

            BindCombos()

            .BindField(.cboConnectStatus, "DataSource", ._oApplication, "PossibleClaimStatus")
            .cboConnectStatus.DisplayMember = "CodeDescription"
            .cboConnectStatus.ValueMember = "CodeKey"
            ' Claim fields are bound to the Claims list, not the application, while the benefit,
            ' remaining and total-claims editors below read from the application record.
            .BindField(.cboConnectStatus, "Value", ._oApplication.Claims, "ClaimStatusCK")

            .BindField(.chkIsLandlord, "checked", ._oApplication.Claims, "IsLandlord")
            ' This binds one control to another. While the claim is marked as a landlord claim,
            ' the household-member dropdown cannot be edited.
            .BindField(.ddClaimHHMember, "ReadOnly", .chkIsLandlord, "Checked")

            .BindField(.uceClaimAmount, "value", ._oApplication.Claims, "ClaimAmount")

            .BindField(.udeClaimDate, "value", ._oApplication.Claims, "dteClaim")

            .BindField(.txtClaimAccountNumber, "text", ._oApplication.Claims, "AccountNmbr")

            .BindField(.txtPremiseCode, "text", ._oApplication.Claims, "PremiseCode")

            .BindField(.uneUnitCount, "value", ._oApplication.Claims, "UnitCount")

            .BindField(.txtTransmittalNumber, "text", ._oApplication.Claims, "TransmittalNmbr")

            .BindField(.uceTotalEAPBenefit, "value", ._oApplication, "BenefitEAP")

            .BindField(.uceRemaining, "value", ._oApplication, "BenefitRemaining")

            .BindField(.uceTotalClaims, "value", ._oApplication, "TotalClaimsIncludingTax")

            .BindField(.uceCurrentClaimTax, "value", ._oApplication.Claims, "TaxAmount")

            .BindField(.IsThirdPartyChk, "checked", ._oApplication.Claims, "IsThirdParty")
            .BindField(.IsPOAChk, "checked", ._oApplication.Claims, "IsPOA")
        End With

        ' Enabled state and vendor list are applied after every claim binding exists.
        BindClaimsEnabled()
        ReBindCboVendor()
    End Sub

#End Region

#End Region

#Region "Claims"

    Private Sub BindClaimsEnabled()

        ' Each control may already carry an Enabled or readonly binding from an earlier call, and
        ' a control takes only one binding per property. Removing those bindings first lets this
        ' method run again whenever HasNoClaims changes, since the branch below is chosen only
        ' from its value at call time.
        If cboTypeOfClaim.DataBindings.Item("Enabled") IsNot Nothing Then cboTypeOfClaim.DataBindings.Remove(cboTypeOfClaim.DataBindings.Item("Enabled"))
        If cboFundingSource.DataBindings.Item("Enabled") IsNot Nothing Then cboFundingSource.DataBindings.Remove(cboFundingSource.DataBindings.Item("Enabled"))
        If cboVendorName.DataBindings.Item("Enabled") IsNot Nothing Then cboVendorName.DataBindings.Remove(cboVendorName.DataBindings.Item("Enabled"))
        If cboConnectStatus.DataBindings.Item("Enabled") IsNot Nothing Then cboConnectStatus.DataBindings.Remove(cboConnectStatus.DataBindings.Item("Enabled"))
        If txtBillingFirstName.DataBindings.Item("readonly") IsNot Nothing Then txtBillingFirstName.DataBindings.Remove(txtBillingFirstName.DataBindings.Item("readonly"))
        If txtBillingLastName.DataBindings.Item("readonly") IsNot Nothing Then txtBillingLastName.DataBindings.Remove(txtBillingLastName.DataBindings.Item("readonly"))
        If chkIsLandlord.DataBindings.Item("Enabled") IsNot Nothing Then chkIsLandlord.DataBindings.Remove(chkIsLandlord.DataBindings.Item("Enabled"))
        If uceClaimAmount.DataBindings.Item("readonly") IsNot Nothing Then uceClaimAmount.DataBindings.Remove(uceClaimAmount.DataBindings.Item("readonly"))
        If txtClaimAccountNumber.DataBindings.Item("readonly") IsNot Nothing Then txtClaimAccountNumber.DataBindings.Remove(txtClaimAccountNumber.DataBindings.Item("readonly"))
        If txtPremiseCode.DataBindings.Item("readonly") IsNot Nothing Then txtPremiseCode.DataBindings.Remove(txtPremiseCode.DataBindings.Item("readonly"))
        If uneUnitCount.DataBindings.Item("readonly") IsNot Nothing Then uneUnitCount.DataBindings.Remove(uneUnitCount.DataBindings.Item("readonly"))
        If cmdAddClaim.DataBindings.Item("Enabled") IsNot Nothing Then cmdAddClaim.DataBindings.Remove(cmdAddClaim.DataBindings.Item("Enabled"))
        If cmdRemoveClaim.DataBindings.Item("Enabled") IsNot Nothing Then cmdRemoveClaim.DataBindings.Remove(cmdRemoveClaim.DataBindings.Item("Enabled"))
        If ddClaimHHMember.DataBindings.Item("Enabled") IsNot Nothing Then ddClaimHHMember.DataBindings.Remove(ddClaimHHMember.DataBindings.Item("Enabled"))
        If IsPOAChk.DataBindings.Item("Enabled") IsNot Nothing Then IsPOAChk.DataBindings.Remove(IsPOAChk.DataBindings.Item("Enabled"))
        If IsThirdPartyChk.DataBindings.Item("Enabled") IsNot Nothing Then IsThirdPartyChk.DataBindings.Remove(IsThirdPartyChk.DataBindings.Item("Enabled"))

        ' With no claims there is no claim to bind against. These fields follow the application's
        ' HasNoClaims flag instead and stay disabled or read-only until a claim exists.
        If _oApplication.HasNoClaims Then

            BindField(cboTypeOfClaim, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboFundingSource, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboVendorName, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboConnectStatus, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(txtBillingFirstName, "readonly", _oApplication, "HasNoClaims")
            BindField(txtBillingLastName, "readonly", _oApplication, "HasNoClaims")
            BindField(chkIsLandlord, "enabled", _oApplication, "NotHasNoClaims")
            BindField(uceClaimAmount, "readonly", _oApplication, "HasNoClaims")
            BindField(txtClaimAccountNumber, "readonly", _oApplication, "HasNoClaims")
            BindField(txtPremiseCode, "readonly", _oApplication, "HasNoClaims")
            BindField(uneUnitCount, "readonly", _oApplication, "HasNoClaims")
            BindField(cmdRemoveClaim, "enabled", _oApplication, "NotHasNoClaims")
            BindField(ddClaimHHMember, "enabled", _oApplication, "NotHasNoClaims")
            BindField(IsPOAChk, "enabled", _oApplication, "NotHasNoClaims")
            BindField(IsThirdPartyChk, "enabled", _oApplication, "NotHasNoClaims")

        Else

            ' Here the flags come from the Claims source rather than the application. Type,
            ' funding source and vendor use EditClaimInfoEnabled, while the remaining fields use
            ' Enabled or ReadOnlyInfo, so they can lock at different points.
            BindField(cboTypeOfClaim, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboFundingSource, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboVendorName, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboConnectStatus, "Enabled", _oApplication.Claims, "Enabled")
            ' The connect status combo is bound twice, once to Enabled and once to ReadOnlyInfo,
            ' so either flag can stop edits to it.
            BindField(cboConnectStatus, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtBillingFirstName, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtBillingLastName, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(chkIsLandlord, "enabled", _oApplication.Claims, "Enabled")
            BindField(ddClaimHHMember, "enabled", _oApplication.Claims, "Enabled")
            BindField(IsPOAChk, "enabled", _oApplication.Claims, "Enabled")
            BindField(IsThirdPartyChk, "enabled", _oApplication.Claims, "Enabled")
            BindField(uceClaimAmount, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtClaimAccountNumber, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtPremiseCode, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(uneUnitCount, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(cmdRemoveClaim, "enabled", _oApplication.Claims, "Enabled")

        End If
        ' Add Claim is bound outside the branch and always to CanClickEAPButtons, so having no
        ' claims never disables adding the first one.
        BindField(cmdAddClaim, "enabled", _oApplication, "CanClickEAPButtons")

    End Sub

#End Region

#Region "Binding"

#Region "Bind Details Binding"

    Private Sub BindAppDetails()
        BindField(grdNotes, "DataSource", _oApplication, "Notes")
        ' DataBind builds the grid's bands from the new source. The Bands(0).Columns lookups below
        ' need those bands to exist, and a missing ReferralCK or ActionKey column fails at that
        ' lookup.
        grdNotes.DataBind()

        BindField(grdReferrals, "DataSource", _oApplication, "Referrals")
        grdReferrals.DataBind()

        cboReferralDropdown.DataSource = _oApplication.PossibleReferralTypes
        cboReferralDropdown.ValueMember = "CodeKey"
        cboReferralDropdown.DisplayMember = "CodeDescription"
        ' The grid stores the CodeKey and the value list shows its CodeDescription. A key with no
        ' matching entry in PossibleReferralTypes has no description to show.
        grdReferrals.DisplayLayout.Bands(0).Columns("ReferralCK").ValueList = cboReferralDropdown

        BindField(grdActions, "DataSource", _oApplication, "Actions")
        grdActions.DataBind()

        cboActionKey.DataSource = _oApplication.PossibleActions
        cboActionKey.ValueMember = "ActionKey"
        cboActionKey.DisplayMember = "ActionDescription"
        grdActions.DisplayLayout.Bands(0).Columns("ActionKey").ValueList = cboActionKey

        ' notes
        BindField(cmdAddNote, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdAddReferral, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveNote, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveReferral, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdAddAction, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveAction, "enabled", _oApplication, "CanClickSharedButtons")

        ' The grids themselves are disabled along with their add and remove buttons, so notes,
        ' referrals and actions cannot be edited inline either.
        BindField(grdActions, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(grdNotes, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(grdReferrals, "enabled", _oApplication, "CanClickSharedButtons")
    End Sub

#End Region

#Region "Bind Additional Info Binding"

    Private Sub BindAdditionalInfo()
        ' owner information

        ' data sources
        BindField(cboOwnerInfo, "DataSource", _oApplication, "PossibleOwnerInfo")
        cboOwnerInfo.DisplayMember = "CodeDescription"
        cboOwnerInfo.ValueMember = "CodeKey"

        BindField(cboOwnerInfo, "Value", _oApplication, "CentralAppOwnershipType")
        BindField(cboCIDwellingType, "DataSource", _oApplication, "PossibleCIDwellingType")
        cboCIDwellingType.DisplayMember = "CodeDescription"
        cboCIDwellingType.ValueMember = "CodeKey"

        BindField(cboCIDwellingType, "Value", _oApplication, "CentralAppDwellingType")
        BindField(cboCIHeating, "DataSource", _oApplication, "possibleHeatFuelTypes")
        cboCIHeating.DisplayMember = "CodeDescription"
        cboCIHeating.ValueMember = "CodeKey"
        BindField(cboCIHeating, "Value", _oApplication, "HeatFuelType")
        'utility company

        _oVendors.LoadExisting(True, 0, -1, False, False)

        BindField(cboUtilityCo, "DataSource", _oVendors, "Vendors")
        cboUtilityCo.DisplayMember = "VendorName"
        cboUtilityCo.ValueMember = "EAPVendorKey"
        BindField(cboUtilityCo, "Value", _oApplication, "UtilityCompanyKey")

        ' programs
        BindField(chkFoodStamps, "checked", _oApplication, "FoodStamps")
        BindField(chkFoodPantry, "checked", _oApplication, "FoodPantry")
        BindField(chkIDA, "checked", _oApplication, "IDA")
        BindField(chkFSS, "checked", _oApplication, "FSS")
        BindField(chkECWorkshop, "checked", _oApplication, "AttendedEnergyConservationWorkShop")

        BindField(chkMedSelectReceive, "checked", _oApplication, "ReceivedMedicaidSelectInformation")
        BindField(chkMedSelectReturned, "checked", _oApplication, "ReturnedMedicaidSelectInformation")
        ' PossibleReferralOptions also feeds cboAssistanceWhere on the income tab, so both combos
        ' offer the same choices and store CodeKey values.
        BindField(cboMedSelectInfoFrom, "DataSource", _oApplication, "PossibleReferralOptions")
        cboMedSelectInfoFrom.DisplayMember = "CodeDescription"
        cboMedSelectInfoFrom.ValueMember = "CodeKey"
        BindField(cboMedSelectInfoFrom, "Value", _oApplication, "ReceiveMedSelectInfoCK")

        BindField(chkCaseManagement, "checked", _oApplication, "CaseManagement")
        BindField(chkEmergencyShelter, "checked", _oApplication, "EmergencyShelter")
        BindField(chkChildScholarshipprogram, "checked", _oApplication, "ChildScholarshipprogram")
        BindField(chkSafetynet, "checked", _oApplication, "Safetynet")
        BindField(chkCCDF, "checked", _oApplication, "CCDF")


        BindField(chkSection8, "checked", _oApplication, "Section8")
        BindField(chkWIC, "checked", _oApplication, "WIC")
        BindField(chkAddInfoHeadStart, "checked", _oApplication, "ChildAttendsHeadStart")
        BindField(chkWAPApp, "checked", _oApplication, "DwellingPreviouselyWeatherized")
        BindField(chkSalvationArmy, "checked", _oApplication, "SalvationArmy")
        BindField(chkEF_SP, "checked", _oApplication, "EF_SP")

        ' shared
        BindField(cboOwnerInfo, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCIDwellingType, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCIHeating, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboUtilityCo, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFoodStamps, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFoodPantry, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkIDA, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFSS, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkECWorkshop, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkMedSelectReceive, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboMedSelectInfoFrom, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkMedSelectReturned, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkCaseManagement, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEmergencyShelter, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkChildScholarshipprogram, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSafetynet, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkCCDF, "Enabled", _oApplication, "IsSharedEnabled")

        BindField(chkSection8, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkWIC, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkAddInfoHeadStart, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkWAPApp, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSalvationArmy, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEF_SP, "Enabled", _oApplication, "IsSharedEnabled")
    End Sub

#End Region

#Region "Bind Energy Housing Binding"

    Private Sub BindEnergyHousing()
        ' utilities
        BindField(chkUtiltiesOn, "checked", _oApplication, "UtilitiesCurrentlyOn")
        ' DwellingPreviouselyWeatherized is also bound to chkWAPApp on the additional info tab.
        ' Both boxes edit the same property, but this one is gated by IsCIEnabled and the other by
        ' IsSharedEnabled.
        BindField(chkDwellingPreviouslyWeatherized, "checked", _oApplication, "DwellingPreviouselyWeatherized")

        'utility company
        txtUtilityCompany.Text = cboUtilityCo.Text

        ' dwelling safety
        BindField(chkDwellingSafeAndSecure, "checked", _oApplication, "DwellingIsSafeAndSecure")

        BindField(chkAttendedEnergyConservationWorkshop, "checked", _oApplication, "AttendedEnergyClass")
        BindField(txtWorkshopLocation, "text", _oApplication, "EnergyClassAttended")

        BindField(chkReceivedAssistance, "checked", _oApplication, "ReceivedUtilityAssistance")
        BindField(chkDwellingPaymentPaidConsistently, "checked", _oApplication, "PaymentForDwellingPaidConsistantly")

        BindField(uceDwellingMonthlyCost, "value", _oApplication, "DwellingMonthlyCost")

        ' Text and currency editors are locked through IsCIReadOnly, while check boxes use
        ' IsCIEnabled. Both flags have to agree for the tab to lock as a whole.
        BindField(txtWorkshopLocation, "readonly", _oApplication, "IsCIReadOnly")
        BindField(uceDwellingMonthlyCost, "readonly", _oApplication, "IsCIReadOnly")

        BindField(chkUtiltiesOn, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingPreviouslyWeatherized, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingSafeAndSecure, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkReceivedAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingPaymentPaidConsistently, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#Region "Bing Income Binding"

    Private Sub BindIncome()
        ' employment and income

        BindField(txtIncome, "text", _oApplication.HOH, "IncomeTypesString")
        ' The option set's value is written straight to EmploymentType, so its item values must
        ' match what that property accepts.
        BindField(opgWorking, "value", _oApplication, "EmploymentType")
        BindField(chkBenefits, "checked", _oApplication, "HaveBenefits")

        BindField(txtLengthJob, "text", _oApplication, "CurrentJobYears")
        BindField(chkIncomeMeetsBasicExpenses, "checked", _oApplication, "IncomeMeetsBasicExpenses")

        BindField(chkSeekAssistance, "checked", _oApplication, "HasSoughtAssistance")
        BindField(chkLackChildCareTrans, "checked", _oApplication, "LackOfTransportation")
        BindField(chkSpecialSkills, "checked", _oApplication, "HaveSpecialSkills")
        BindField(txtSpecialSkills, "text", _oApplication, "SpecialSkills")

        BindField(cboAssistanceWhere, "DataSource", _oApplication, "PossibleReferralOptions")
        cboAssistanceWhere.DisplayMember = "CodeDescription"
        cboAssistanceWhere.ValueMember = "CodeKey"

        BindField(cboAssistanceWhere, "Value", _oApplication, "SoughtAssistanceFromCK")

        ' set readonly
        BindField(txtLengthJob, "readonly", _oApplication, "IsCIReadOnly")
        BindField(cboAssistanceWhere, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtSpecialSkills, "readonly", _oApplication, "IsCIReadOnly")

        ' set enabled
        BindField(opgWorking, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkBenefits, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkIncomeMeetsBasicExpenses, "enabled", _oApplication, "IsCIEnabled")

        BindField(chkSeekAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkLackChildCareTrans, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#Region "Bing Education Binding"

    Private Sub BindEducation()
        ' highest grade
        BindField(cboDiplomaGED, "DataSource", _oApplication, "PossibleEdTypes")
        cboDiplomaGED.DisplayMember = "CodeDescription"
        cboDiplomaGED.ValueMember = "CodeKey"

        BindField(cboDiplomaGED, "Value", _oApplication, "HighSchoolDiplomaType")

        BindField(chkTechProTraining, "checked", _oApplication, "AttendedProfessionalTraining")

        ' where children schools
        BindField(chkAttendSchool, "checked", _oApplication, "ChildAttendsSchool")
        BindField(chkDayCare, "checked", _oApplication, "ChildAttendsDayCare")
        ' ChildAttendsHeadStart is also bound to chkAddInfoHeadStart. The two boxes share one
        ' value but are enabled by different flags, IsCIEnabled here and IsSharedEnabled there.
        BindField(chkHeadStart, "checked", _oApplication, "ChildAttendsHeadStart")
        BindField(txtSchoolName, "text", _oApplication, "SchoolName")

        BindField(chkReceiveDayCareBooksSchoolLunchAssistance, "checked", _oApplication, "ReceivesAssistanceForDayCareBooksOrSchoolLunch")
        BindField(txtChildSchoolPerformance, "text", _oApplication, "ChildrenSchoolPerformance")
        BindField(chkAttendRegularly, "checked", _oApplication, "ChildrenAttendSchoolRegularly")
        BindField(txtChildConcerns, "text", _oApplication, "ChildDevelopmentConcerns")
        BindField(chkHavePositiveInteractionWithChildren, "checked", _oApplication, "HavePositiveInteractionWithChildren")

        ' language
        BindField(cboPrimaryLanguage, "DataSource", _oApplication, "PossibleLanguages")
        cboPrimaryLanguage.DisplayMember = "CodeDescription"
        cboPrimaryLanguage.ValueMember = "CodeKey"
        ' Value is bound after the language list and its members are set, so the stored CodeKey
        ' resolves to a listed language.
        BindField(cboPrimaryLanguage, "value", _oApplication, "ChildrenPrimaryLanguage")

        ' set enabled
        BindField(cboDiplomaGED, "Enabled", _oApplication, "IsCIEnabled")

        ' set readonly
        BindField(txtSchoolName, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtChildSchoolPerformance, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtChildConcerns, "readonly", _oApplication, "IsCIReadOnly")
        BindField(cboPrimaryLanguage, "readonly", _oApplication, "IsCIReadOnly")

        ' set enabled
        BindField(chkTechProTraining, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAttendSchool, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDayCare, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHeadStart, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkReceiveDayCareBooksSchoolLunchAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAttendRegularly, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHavePositiveInteractionWithChildren, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#End Region

#Region " CI bind methods "
    Private Sub BindHealth()
        BindField(chkCurrentImmunizations, "checked", _oApplication, "ChildrenImmunizationsCurrent")
        BindField(chkChildPrimaryDoctor, "checked", _oApplication, "ChildrenHavePrimaryCareDoctor")
        BindField(chkUseFreeClinics, "checked", _oApplication, "UseFreeClinics")
        BindField(chkYouPrimaryDoctor, "checked", _oApplication, "HOHHasPrimaryCareDoctor")
        BindField(chkImmediateMedicalAttentionMet, "checked", _oApplication, "ImmediateMedicalAttentionMet")
        BindField(chkCoPaymentsPaid, "checked", _oApplication, "CoPaymentsPaid")
        BindField(chkCanObtainPrescriptions, "checked", _oApplication, "CanObtainPrescriptions")
        BindField(chkPublicTransportationAvailable, "checked", _oApplication, "PublicTransportationAvailable")
        BindField(chkDriversLicense, "checked", _oApplication, "HaveDriversLicence")
        BindField(chkCurrentLicense, "checked", _oApplication, "DriversLicenseCurrent")
        BindField(chkDoYouDrive, "checked", _oApplication, "DoesDrive")
        BindField(chkDoYouOwnCar, "checked", _oApplication, "OwnVehicle")
        BindField(chkVehiclesReliable, "checked", _oApplication, "VehiclesReliable")
        BindField(chkCarInsurance, "checked", _oApplication, "HaveVehicleInsurance")
        BindField(chkPlatesRegistered, "checked", _oApplication, "VehiclesCurrentlyRegistered")
        BindField(chkPlatesRegisteredInYourName, "checked", _oApplication, "VehicleRegisteredByHOH")
        BindField(chkMostTransportationNeedsMet, "checked", _oApplication, "MostTransportationNeedsMet")
        BindField(txtTransportationNeedsDescription, "text", _oApplication, "TransportationNeedsDescription")
        BindField(chkCanAccessServices, "checked", _oApplication, "CanAccessServices")
        BindField(chkRelyOnOthersToAccessServices, "checked", _oApplication, "RelyOnOthersToAccessServices")
        BindField(chkActiveInSocialGroups, "checked", _oApplication, "InvolvedInSocialGroups")
        BindField(txtSocialGroups, "text", _oApplication, "SocialGroups")

        ' The two text boxes follow IsCIReadOnly through ReadOnly rather than Enabled, so their
        ' text stays readable and selectable when locked. The checkboxes below use IsCIEnabled.
        BindField(txtTransportationNeedsDescription, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtSocialGroups, "readonly", _oApplication, "IsCIReadOnly")

        BindField(chkCurrentImmunizations, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkChildPrimaryDoctor, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkUseFreeClinics, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkYouPrimaryDoctor, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkImmediateMedicalAttentionMet, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCoPaymentsPaid, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCanObtainPrescriptions, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPublicTransportationAvailable, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDriversLicense, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCurrentLicense, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDoYouDrive, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDoYouOwnCar, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkVehiclesReliable, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCarInsurance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPlatesRegistered, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPlatesRegisteredInYourName, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkMostTransportationNeedsMet, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCanAccessServices, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkRelyOnOthersToAccessServices, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindSubstance()

        BindField(chkBeenInvolvedInSubstanceAbuse, "checked", _oApplication, "BeenInvolvedInSubstanceAbuse")
        BindField(chkHadRecourseFromSubstanceAbuse, "checked", _oApplication, "HadRecourseFromSubstanceAbuse")
        BindField(chkAnyoneUseIllegalDrugs, "checked", _oApplication, "AnyoneUseIllegalDrugs")
        BindField(chkBeenExposedToDomesticViolence, "checked", _oApplication, "BeenExposedToDomesticViolence")
        BindField(chkFamilyBeenExposedToDomesticViolence, "checked", _oApplication, "FamilyBeenExposedToDomesticViolence")
        BindField(chkHaveSoughtCounselingForAbuse, "checked", _oApplication, "HaveSoughtCounselingForAbuse")

        BindField(chkBeenInvolvedInSubstanceAbuse, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHadRecourseFromSubstanceAbuse, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAnyoneUseIllegalDrugs, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkBeenExposedToDomesticViolence, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkFamilyBeenExposedToDomesticViolence, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHaveSoughtCounselingForAbuse, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindTrashStickers()
        BindField(grdTrashStickers, "DataSource", _oApplication, "TrashStickers")
        ' DataBind runs right after the DataSource binding, so the grid builds its rows from the
        ' current TrashStickers list before the button and enabled bindings are applied.
        grdTrashStickers.DataBind()
        BindField(cmdAddTrashSticker, "enabled", _oApplication, "CanClickCIButtons")
        BindField(cmdRemoveTrashSticker, "enabled", _oApplication, "CanClickCIButtons")

        ' The add and remove buttons follow CanClickCIButtons, while the grid follows IsCIEnabled.
        ' The two flags can differ.
        BindField(grdTrashStickers, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindWater()

        BindField(txtAccountNumber, "text", _oApplication, "WaterAccountNmbr")
        BindField(txtNameonAccount, "text", _oApplication, "WaterNameOnAccount")
        BindField(uceBenefitAmount, "value", _oApplication, "WaterBenefitAmount")
        BindField(uceBenefitAmount2, "value", _oApplication, "WaterBenefitAmount2")
        BindField(uccDateofService, "value", _oApplication, "dteWaterService")
        BindField(uccDateOfService2, "value", _oApplication, "dteWaterService2")
        BindField(chkOverdueBill, "checked", _oApplication, "ThreeMonthsOverdue")
        BindField(chkAlreadyBeenAssisted, "checked", _oApplication, "BeenAssistedThisYear")

        BindField(txtAccountNumber, "enabled", _oApplication, "IsCIEnabled")
        BindField(txtNameonAccount, "enabled", _oApplication, "IsCIEnabled")
        BindField(uceBenefitAmount, "enabled", _oApplication, "IsCIEnabled")
        BindField(uceBenefitAmount2, "enabled", _oApplication, "IsCIEnabled")
        BindField(uccDateofService, "enabled", _oApplication, "IsCIEnabled")
        BindField(uccDateOfService2, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAlreadyBeenAssisted, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkOverdueBill, "enabled", _oApplication, "IsCIEnabled")

    End Sub
#End Region

    ''' <summary>
    ''' Builds the audit grid from three server result sets merged into a fresh AuditDS. Band 0
    ''' holds the categories and band 1 holds the questions. _AuditBound is set only after every
    ''' step succeeds, so an exception anywhere leaves it unchanged.
    ''' </summary>
    Private Sub BindAudit()
        ' Grid Layout:
        '   Question:
        '       AuditKey, QuestionNumber, QuestionText
        '   Answers:
        '       StateQuestionAnswerKey, StateAnswer, AgencyQuestionAnswerKey, AgencyAnswer, ListOrder

        ' Bind Grid   ***************************************************************************************************
        ' ***************************************************************************************************************
        ' 1 - Get Structure of Audit dataset and set what table has the questions
        _dsAudit = New AuditDS
        _dtAuditQuestions = _dsAudit.Questions

        'Quesiton Category data on the server is generated by the audit questions that appear in the where clause of the view vwQuestionCategory.
        '2 - Fill the question category table. This should only have rows for the first-time audit questions (since no application exists yet).
        Dim btResult() As Byte = RIAAWServiceProxy.oSupp.GetAuditQuestionCategories
        Dim dt As DataTable = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        ' Merge fills the typed table whose name matches and adds a new table for any other name,
        ' so each TableName must equal the AuditDS table it is meant to fill.
        dt.TableName = "QuestionCategories"
        _dsAudit.Merge(dt)

        '3 - Fill the question table WITH ANSWERS ATTACHED.
        'The answers will be only agency or state corresponding to the current user.
        btResult = RIAAWServiceProxy.oSupp.GetAuditQuestionsAnswered(_oApplication.ApplicationKey, _Agency.AgencyKey, True, oUser.IsState)
        dt = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        dt.TableName = "Questions"
        _dsAudit.Merge(dt)

        '4 - Fill the answers for those questions that have a predefined answer (like yes/no)
        btResult = RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(_Agency.AgencyKey, oUser.IsState, False)
        dt = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        dt.TableName = "QuestionAnswers"
        _dsAudit.Merge(dt)

        ' Builds the question number from the AgencyKey and the ListOrder. AgencyKey 0 with
        ' ListOrder 3 gives "s3", and AgencyKey 12 with ListOrder 3 gives "a3".
        For Each dr As AuditDS.QuestionsRow In _dsAudit.Questions.Rows
            dr.QuestionNumber = CStr(IIf(dr.AgencyKey = 0, "s", "a") & dr.ListOrder)
        Next

        'Insert the AuditKey,StateAnswerKey,AgencyAnswerKey data from the info table into the dataset at this point
        PopulateAnswers(Nothing)

        ' Accept the changes to the dataset so rows are not flagged as Added.
        _dsAudit.AcceptChanges()

        With grdAuditQuestions
            .DataSource = _dsAudit
            .DisplayLayout.Override.AllowColSizing = AllowColSizing.Free
            .DisplayLayout.Override.AllowAddNew = AllowAddNew.No
            'Hiding the unneeded columns for layer 0.
            For Each col As UltraGridColumn In .DisplayLayout.Bands(0).Columns
                ' Band 0 shows only the category description, and every other category column is
                ' hidden.
                Select Case col.Key
                    Case "CategoryDescription"
                        col.Width = 641
                    Case Else
                        col.Hidden = True
                End Select
            Next

            ' Band 1 is the question band under the categories. Its layout depends on the
            ' QuestionCategories and Questions tables being merged before DataSource is set.
            .DisplayLayout.Bands(1).ColHeadersVisible = oUser.IsState   'show columns if state, hide if agency

            .DisplayLayout.Bands(1).Indentation = 0
            .DisplayLayout.Bands(1).Override.RowSizing = RowSizing.AutoFree
            ' Runs before the width and caption loop below, which sets the remaining properties of
            ' the same band 1 columns.
            SetAuditGridColPos()
            For Each col As UltraGridColumn In .DisplayLayout.Bands(1).Columns
                Select Case col.Key
                    Case "QuestionNumber"
                        col.Header.Caption = ""
                        col.Width = 40
                        col.CellAppearance.BackColor = System.Drawing.SystemColors.InactiveBorder
                        col.CellAppearance.TextHAlign = HAlign.Center
                        col.CellActivation = Activation.NoEdit
                    Case "QuestionText"
                        col.Header.Caption = ""
                        ' The agency width of 487 is the state width of 373 plus 114, the width of
                        ' one answer column. Agency users get that space for the question text.
                        col.Width = CInt(IIf(oUser.IsState, 373, 487))
                        col.CellMultiLine = DefaultableBoolean.True
                        col.CellActivation = Activation.NoEdit
                    Case "StateQuestionAnswerKey"
                        col.Header.Caption = "State"
                        col.Width = 114
                    Case "StateAnswer"
                        col.Header.Caption = "State"
                        col.Width = 114
                        col.CellActivation = Activation.NoEdit
                    Case "AgencyQuestionAnswerKey"
                        col.Header.Caption = "Agency"
                        col.Width = 114
                    Case "AgencyAnswer"
                        col.Header.Caption = "Agency"
                        col.Width = 114
                        col.CellActivation = Activation.NoEdit
                    Case Else
                        col.Hidden = True
                End Select
            Next
            .DisplayLayout.Bands(1).Columns("AgencyKey").SortIndicator = SortIndicator.None
            .DisplayLayout.Bands(1).Columns("ListOrder").SortIndicator = SortIndicator.None
        End With

        'Also need to bind the Audit completed flags, so the correct header data shows.
        chkAuditAgencyComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
        ' Both completed columns must hold a value here, because CBool throws on DBNull.
        chkAuditStateComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
        'Agency users will only see the agency confirmation, so if the current user is agency
        'then remove the state completed checkbox.
        If oUser.IsState = False Then
            chkAuditStateComplete.Visible = False
            lblAuditStateComplete.Visible = False
        End If
        'If the user is state, then the agency confirm should not be enabled.
        chkAuditAgencyComplete.Enabled = Not (oUser.IsState AndAlso Not oUser.IsSuperUser)

        'If the user is state, then make sure the state comment is visible.
        lblAuditStateQuestionComment.Visible = oUser.IsState
        txtAuditStateQuestionComment.Visible = oUser.IsState

        'by this point, the audit questions that have just now been filled in are 
        'still "new" and so will not be detected by the method.
        DisplayNewAuditQuestionsLabel(True)
        ' These run after the grid, the checkboxes and the comment controls are set, so they see
        ' the final visibility and bound data.
        SetAuditStatusTabInfo()
        SetAuditGridActivation()
        _AuditBound = True
    End Sub

#Region " FUNDING SOURCES BINDING "

    Private Sub BindFundingSources()

        ' DataSource is bound first, then DisplayMember and ValueMember, and the Value binding is
        ' added last, so the bound key is read against the new list.
        BindField(cboFundingSource, "DataSource", _oApplication.Claims, "PossibleFundingPrograms")
        cboFundingSource.DisplayMember = "FundName"
        cboFundingSource.ValueMember = "EAPFPKey"
        ' Any existing "value" binding is removed before rebinding, because Windows Forms throws
        ' when two bindings in a control's collection target the same property.
        If Not cboFundingSource.DataBindings.Item("value") Is Nothing Then
            cboFundingSource.DataBindings.Remove(cboFundingSource.DataBindings.Item("value"))
        End If
        BindField(cboFundingSource, "Value", _oApplication.Claims, "EAPFPKey")
    End Sub

#End Region

#Region " CLAIMS SECTION "

    Private Sub cmdAddClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddClaim.Click
        Try
            Working()

            ' Adding is allowed only when at least one EAP status is approved or the EAP status is
            ' On Hold. And evaluates both conditions.
            If _oApplication.AnyEapStatusApproved = False And _
                _oApplication.EAPStatus <> _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.EAPStatusOnHold) Then
                MessageBox.Show("You cannot add claims at this time. One of the application's statuses must be APPROVED or On Hold.  Please set the appropriate status to APPROVED or On Hold to add claims.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Claim bindings are cleared before the list changes and rebuilt afterwards. This
            ' keeps the bound controls from writing into, or reading from, the wrong claim while
            ' rows shift.
            ClearClaimsBinding()
            _oApplication.Claims.ValidAddNew = True
            _oApplication.Claims.AddNew()
            _oApplication.ApplicationMarkDirty()

            ' This assumes AddNew appends the new claim as the last row of the grid.
            grdClaims.ActiveRow = grdClaims.Rows(grdClaims.Rows.Count - 1)

            BindClaims()

            ' set focus to type of claim
            cboTypeOfClaim.Focus()

            'In the case of incident claims, now that the funding source can change, the funding source needs to be rebound
            BindFundingSources()

            BindClaimMembersOver18()

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on every exit, including the early Return when no status allows claims.
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveClaim.Click
        Dim oClaim As Claim
        Try
            If grdClaims.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a claim to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The claim is looked up by grid row index, so grid row order must match the Claims
            ' collection order.
            oClaim = _oApplication.Claims(grdClaims.ActiveRow.Index)

            If MessageBox.Show("Do you really want to remove the claim for " & vbCrLf & oClaim.VendorName & vbCrLf & "Acct: " & oClaim.AccountNmbr & vbCrLf & "Amount: $" & oClaim.ClaimAmount.ToString, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                ClearClaimsBinding()
                _oApplication.Claims.Remove(oClaim)

                BindClaims()
                _oApplication.ApplicationMarkDirty()
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' This runs even when Working was never called, either because nothing was selected or
            ' because the user answered No. NotWorking must tolerate that.
            NotWorking()
            oClaim = Nothing

        End Try

    End Sub

#End Region

#Region " MEMBER'S SECTION "

    Private Sub btnAddMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMember.Click

        Try
            Working()
            ' ValidAddNew is set immediately before AddNew, as in every add handler here.
            _oApplication.Members.ValidAddNew = True
            _oApplication.Members.AddNew()
            BindMembersEnabled()

            ' This assumes the new member is appended as the last grid row.
            ugdMembers.ActiveRow = ugdMembers.Rows(ugdMembers.Rows.Count - 1)
            txtMembLastName.SelectAll()
            txtMembLastName.Focus()

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub btnRemoveMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveMember.Click
        Dim oMember As Member
        Try
            If ugdMembers.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a member to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            oMember = _oApplication.Members(ugdMembers.ActiveRow.Index)

            ' The head of household cannot be removed. The check comes before the confirmation
            ' prompt.
            If oMember.IsHOH Then
                MessageBox.Show("This person " & vbCrLf & "Name: " & oMember.FullName & vbCrLf & "SSN: " & oMember.SSNFormatted & vbCrLf & "is the current head of household member and cannot be removed.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If

            If MessageBox.Show("Do you really want to remove the member: " & vbCrLf & "Name: " & oMember.FullName & vbCrLf & "SSN: " & oMember.SSNFormatted, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                _oApplication.Members.Remove(oMember)

                ' Runs after the member is gone, so claims stop referencing the removed member.
                ClearInvalidClaimMembers()

                ' If members remain, the first row is activated so the member detail controls
                ' point at an existing row.
                If ugdMembers.Rows.Count > 0 Then
                    ugdMembers.Rows(0).Activate()
                End If
                BindMembersEnabled()
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
            oMember = Nothing

        End Try
    End Sub

#End Region

#Region " REFERRAL SECTION "

    Private Sub cmdAddReferral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddReferral.Click
        Try
            Working()
            _oApplication.Referrals.ValidAddNew = True
            _oApplication.Referrals.AddNew()

            ' This assumes the new referral is the last grid row.
            grdReferrals.ActiveRow = grdReferrals.Rows(grdReferrals.Rows.Count - 1)

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveReferral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveReferral.Click

        Try

            If grdReferrals.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a referral to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The referral is found by grid row index, so grid order must match the Referrals
            ' collection order.
            Dim oReferral As Referral = _oApplication.Referrals(grdReferrals.ActiveRow.Index)

            If MessageBox.Show("Do you really want to remove this referral: " & vbCrLf & _
                                "Date: " & oReferral.dteReferral.ToShortDateString, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                _oApplication.Referrals.Remove(oReferral)
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Because this sits in Finally, the matrix is recalculated on every exit: after a
            ' removal, after No, when nothing was selected, and after an error.
            _oApplication.Matrix.RecalcMatrix(True)
            NotWorking()

        End Try

    End Sub

#End Region

#Region " NOTES SECTION "

    Private Sub cmdAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNote.Click

        Dim frmNote As NoteForm = Nothing
        Dim oNote As Note

        Try
            _oApplication.Notes.ValidAddNew = True
            ' The note is added to the collection before the dialog opens. It stays there whatever
            ' the dialog returns.
            oNote = _oApplication.Notes.AddNew()

            frmNote = New NoteForm(oNote)
            frmNote.ShowDialog()

            ' This assumes the new note is the last grid row.
            grdNotes.ActiveRow = grdNotes.Rows(grdNotes.Rows.Count - 1)

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oNote = Nothing
            If Not frmNote Is Nothing Then
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                frmNote.Dispose()
                frmNote = Nothing
            End If
        End Try
    End Sub

#End Region

#Region "Actions Tab"

    Private Sub cmdRemoveNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveNote.Click
        Dim oNote As App.Note


        Try

            If grdNotes.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a note to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                ' ActiveRow.Index is used as the index into Notes, so grid rows must stay in the
                ' same order as the collection.
                oNote = _oApplication.Notes.Item(grdNotes.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this note: " + vbCrLf + "Date: " + oNote.dteNote.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.Notes.Remove(oNote)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Finally also runs after the early Return and after a declined prompt, so NotWorking
            ' is reached without a matching Working.
            oNote = Nothing
            NotWorking()
        End Try
    End Sub

    Private Sub cmdAddAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddAction.Click
        Try

            Working()

            _oApplication.Actions.ValidAddNew = True
            _oApplication.Actions.AddNew()

            ' The new action is expected to be the last grid row after AddNew.
            grdActions.ActiveRow = grdActions.Rows(grdActions.Rows.Count - 1)

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveAction.Click
        Dim oAction As App.Action

        Try
            If grdActions.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an action to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                oAction = _oApplication.Actions.Item(grdActions.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this action: " + vbCrLf + "Date: " + oAction.dteAction.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.Actions.Remove(oAction)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oAction = Nothing
            NotWorking()
        End Try
    End Sub

    Private Sub grdNotes_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdNotes.ClickCellButton
        Dim oNoteForm As NoteForm = Nothing
        Dim oNote As App.Note
        Try
            ' The row index doubles as the index into Notes, so grid order must match collection
            ' order.
            oNote = _oApplication.Notes.Item(e.Cell.Row.Index)

            oNoteForm = New NoteForm(oNote)

            oNoteForm.ShowDialog()
        Catch oException As Exception
            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oNote = Nothing
            If oNoteForm IsNot Nothing Then
                ' A form shown with ShowDialog is not disposed when it closes, so the dialog is
                ' disposed here.
                oNoteForm.Dispose()
                oNoteForm = Nothing
            End If

        End Try
    End Sub

    Private Sub cmdAddTrashSticker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddTrashSticker.Click
        Try

            Working()

            _oApplication.TrashStickers.ValidAddNew = True
            _oApplication.TrashStickers.AddNew()

            ' The new sticker is expected to be the last grid row after AddNew.
            grdTrashStickers.ActiveRow = grdTrashStickers.Rows(grdTrashStickers.Rows.Count - 1)

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveTrashSticker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveTrashSticker.Click
        Dim oTrashSticker As App.TrashSticker
        Try
            If grdTrashStickers.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a Trash Sticker to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                oTrashSticker = _oApplication.TrashStickers.Item(grdTrashStickers.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this action: " + vbCrLf + "Date: " + oTrashSticker.dteDisbursed.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.TrashStickers.Remove(oTrashSticker)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oTrashSticker = Nothing
            NotWorking()
        End Try

    End Sub

#End Region

#Region "Bind"
    ' The rules of the application run on their own thread once it is loaded or saved
    ' (StartValidation in App.Application) and write the rows the bindings read: the form binds
    ' once they are done.
    Private Sub WaitForValidation()
        Do While _oApplication.Validating
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Private Sub BindTab(ByRef oTab As UltraTabPageControl, Optional ByVal bNewHoH As Boolean = False)
        'Note: This sub DISPLAYS MULTIPLE TABS INFO ON A SINGLE CALL
        Static bBound As Boolean = False
        Static colCurrentBindings As ArrayList
        Dim sTabName As String
        'Filter unneeded tabs to avoid unnecesary calls to the server proxy
        sTabName = oTab.Name.ToLower
        MyBase.Working()
        WaitForValidation()
        ' Setting _bForceClearBindings empties the cache, so every tab binds again on its next
        ' visit.
        If colCurrentBindings Is Nothing OrElse _bForceClearBindings Then
            colCurrentBindings = New ArrayList
            _bForceClearBindings = False
            bBound = False
        End If
        'Execute Bind Fields only once or again when a new HoH is entered
        bBound = CBool(IIf(bNewHoH, False, bBound))
        If Not bBound Then

            MyBase.BindField(lblHOHName, "text", _oApplication.HOH, "FullName")
            MyBase.BindField(lblAddress, "text", _oApplication, "Address")
            MyBase.BindField(lblHohSsn, "text", _oApplication.HOH, "SSNMaskedFormatted")
            MyBase.BindField(lblAppDate, "text", _oApplication, "ApplicationDateFormatted")
            MyBase.BindField(cmdEdit, "Enabled", _oApplication, "IsEnabledEditButton")
            MyBase.BindField(cmdDelete, "Enabled", _oApplication, "IsEnabledDeleteButton")
            MyBase.BindField(ExceptionCodeTxt, "value", _oApplication, "ExceptionCode")
            MyBase.BindField(AddAssessmentbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(AddActionPlanbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveActionPlanbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveAssessmentbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(cmdEdit, "Visible", _oApplication, "NotSetEditMode")
            MyBase.BindField(cmdDelete, "Visible", _oApplication, "NotSetEditMode")
            MyBase.BindField(cmdSave, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(cmdCancel, "Visible", _oApplication, "SetEditMode")
            Dim oAgency As New Agency(True)
            ' The opt-out item shows only when all of these hold: the application is online, the
            ' user is not forced offline, the agency has notifications enabled, and the household
            ' opted in to email or SMS.
            uebNavigation.Groups("EnergyAssistance").Items("tpcOptOutNotification").Visible = (_oApplication.IsOnline AndAlso Not (oUser.ForceOffLine OrElse Not oAgency.EnableNotifications OrElse (Not _oApplication.OptInEmail AndAlso Not _oApplication.OptInSMS)))
            MyBase.BindField(AddAssessmentbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(AddActionPlanbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(RemoveActionPlanbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(RemoveAssessmentbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(uBtnPrintScoreSheet, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(AddAssessmentbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(AddActionPlanbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveActionPlanbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveAssessmentbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(grdProblems, "DataSource", _oApplication, "BrokenRules")
            bBound = True
        End If

        'Add oTab object to Bind Object Collection
        If Not colCurrentBindings.Contains(oTab) OrElse sTabName = "tpcmatrix" Then
            Select Case sTabName
                Case "tpchoh"
                    BindHOH()
                Case "tpcmembers"
                    BindMembers()

                Case "tpcincomecalculator"
                    BindIncomeCalculator()

                Case "tpcdwelling"
                    BindDwelling()

                Case "tpcutilities"
                    BindUtilities()

                Case "tpcmatrix", "tpcfuelmatrix"
                    BindMatrix()

                Case "tpcappstatus"
                    BindAppStatus()

                Case "tpceapclaims"
                    BindClaims()

                Case "tpcappinfo"
                    BindAppDetails()

                Case "tpcadditionalinfo"
                    BindAdditionalInfo()

                Case "tpcenergyhousing"
                    BindEnergyHousing()

                Case "tpcincome"
                    BindIncome()

                Case "tpceducation"
                    BindEducation()

                Case "tpchealth"
                    BindHealth()

                Case "tpcsubstance"
                    BindSubstance()

                Case "tpctrash"
                    BindTrashStickers()

                Case "tpcwater"
                    BindWater()

                ' This tab has nothing to bind but is still recorded as bound.
                Case "tpcwheels"

                Case "tpcappdet", "tpcappdet2"
                    BindAppDetails()

            End Select
            colCurrentBindings.Add(oTab)
        End If

        ' This runs on every call, not just when bindings are built.
        lblSubsHeatInclud.Visible = _oApplication.SubsidizedHeatIncluded
        MyBase.NotWorking()
    End Sub

    ''' <summary>
    ''' Searches only the controls placed directly on the form. A match needs the same binding
    ''' member and a reference to the same data source object.
    ''' </summary>
    Private Function FindBoundControl(ByVal sPropertyName As String, ByRef oBoundObject As Object) As Control
        Dim ctl As Control = Nothing
        Dim bind As System.Windows.Forms.Binding
        Dim bFound As Boolean = False
        Dim iCount As Integer
        For Each ctl In Me.Controls
            For iCount = ctl.DataBindings.Count - 1 To 0 Step -1
                bind = ctl.DataBindings.Item(iCount)
                If bind.BindingMemberInfo.BindingMember = sPropertyName AndAlso bind.DataSource Is oBoundObject Then
                    bFound = True : Exit For
                End If
            Next
            If bFound Then Exit For
        Next
        Return ctl
    End Function


    ''' <summary>
    ''' Navigation groups are addressed by position, so this depends on the group order in the
    ''' explorer bar. With fewer than three groups nothing changes.
    ''' </summary>
    Private Sub SetNavigationSecurity()
        If Not uebNavigation Is Nothing Then
            With uebNavigation
                If .Groups.Count >= 3 Then
                    .Groups(0).Visible = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ViewOnlyApplications)
                    .Groups(1).Visible = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ViewOnlyCIApplications)
                    ' Group 2 shows for users who are not state users and for super users.
                    .Groups(2).Visible = Not oUser.IsState Or oUser.IsSuperUser
                End If
            End With
        End If
    End Sub

    Private Sub ShowAudit()
        If _showAudit Then
            Try

                BindAudit()
                Me.Text = "Application Audit"
                cmdEdit.Visible = False
                cmdDelete.Visible = False
                cmdSave.Visible = True
                cmdCancel.Visible = True
                uebNavigation.Groups("Audit").Visible = True
                uebNavigation.Groups("Audit").Selected = True
                uebNavigation.Groups("Audit").Items("tpcAudit").Checked = True
                utcApp.SelectedTab = tpcAudit.Tab

            Catch oException As Exception
                Dim oEVDELINException As RIAAException = New RIAAException(oException)
                MessageBox.Show("Can not open application for auditing.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Any failure while entering audit mode closes the form rather than leave it
                ' partly set up.
                Me.Close()
            End Try

        End If
    End Sub

    Private Sub SaveAudit()

        ' The audit tab is brought forward on every save, whatever tab was showing.
        uebNavigation.Groups("Audit").Selected = True
        uebNavigation.Groups("Audit").Items("tpcAudit").Checked = True
        utcApp.SelectedTab = tpcAudit.Tab

        ' GetChanges returns Nothing when nothing was edited, and the check below covers that
        ' case.
        Dim oUpdatedAudit As AuditDS = _dsAudit.GetChanges

        If Not oUpdatedAudit Is Nothing AndAlso oUpdatedAudit.Questions.Rows.Count > 0 Then

            Dim oDetRow As AuditDS.QuestionsRow, iAgencyAnswerKey As Integer, iStateAnswerKey As Integer, iAgencyNewAnswerKey As Integer, iStateNewAnswerKey As Integer

            For Each oDetRow In oUpdatedAudit.Questions.Rows
                iAgencyAnswerKey = iAgencyNewAnswerKey = iStateAnswerKey = iStateNewAnswerKey = -1
                ' The Original version holds the answer key as loaded or as last accepted.
                ' Comparing it with the current value decides whether the answer is sent.
                iAgencyAnswerKey = oDetRow(oUpdatedAudit.Questions.AgencyQuestionAnswerKeyColumn, DataRowVersion.Original)
                iStateAnswerKey = oDetRow(oUpdatedAudit.Questions.StateQuestionAnswerKeyColumn, DataRowVersion.Original)
                iAgencyNewAnswerKey = oDetRow.AgencyQuestionAnswerKey
                iStateNewAnswerKey = oDetRow.StateQuestionAnswerKey

                ' An unchanged answer key is sent as -1, but both comments are always sent as they
                ' stand.
                RIAAWServiceProxy.oSupp.UpdQuestionsAnswered(_oApplication.ApplicationKey, _
                                                             oDetRow.QuestionKey, _
                                                             CInt(IIf(iAgencyAnswerKey = iAgencyNewAnswerKey, _
                                                                      -1, _
                                                                      oDetRow.AgencyQuestionAnswerKey)), _
                                                             CInt(IIf(iStateAnswerKey = iStateNewAnswerKey, _
                                                                      -1, _
                                                                      oDetRow.StateQuestionAnswerKey)), _
                                                             oDetRow.AgencyComment, oDetRow.StateComment)
            Next
            ' Only the Questions table is accepted, so these rows are marked saved and the next
            ' save does not resend them. Changes in other tables of _dsAudit stay pending.
            _dsAudit.Questions.AcceptChanges()

        End If
        ' The dirty flag is cleared even when no question rows had changed.
        _AuditDirty = False
    End Sub
    Private Sub BackOutFindingsCount()

        _AuditInfo.drInfo(_AuditInfo.iAgencyFindingsCountCol) = _AuditInfo.iAgencyFindingsCountOrig
        _AuditInfo.drInfo(_AuditInfo.iStateFindingsCountCol) = _AuditInfo.iStateFindingsCountOrig

    End Sub

    ''' <summary>
    ''' Returns the change to apply to a findings count when an answer moves from one answer key to
    ''' another: +1, -1 or 0.
    ''' </summary>
    Private Function AuditAnswerFindingChange(ByVal iFromQuestionAnswerKey As Integer, ByVal iToQuestionAnswerKey As Integer) As Integer
        Dim iFromFinding, iToFinding As Integer, iFindingChange As Integer
        iFromFinding = IIf(IsAuditAnswerAFinding(iFromQuestionAnswerKey), 1, -1)
        iToFinding = IIf(IsAuditAnswerAFinding(iToQuestionAnswerKey), 1, -1)
        ' Both inputs are 1 or -1, so Xor is nonzero only when they differ. Moving from a
        ' non-finding (-1) to a finding (1) gives 1 Xor -1 = -2, so the result is 1. The reverse
        ' gives -1, and no change in finding status gives 0.
        iFindingChange = IIf(iFromFinding Xor iToFinding, _
                             iToFinding, _
                             0)

        Return iFindingChange
    End Function
    Private Function IsAuditAnswerAFinding(ByVal iQuestionAnswerKey As Integer) As Boolean
        ' An answer key with no matching QuestionAnswers row, such as -1, counts as not a finding.
        Dim oRows() As AuditDS.QuestionAnswersRow = _dsAudit.QuestionAnswers.Select("IsPositive = " & False & " AND QuestionAnswerKey = " & iQuestionAnswerKey)
        Return oRows.Length > 0
    End Function
    ''' <summary>
    ''' Band 1 holds the question rows, and the state columns are placed ahead of the agency
    ''' columns.
    ''' </summary>
    Private Sub SetAuditGridColPos()
        grdAuditQuestions.BeginUpdate()
        With grdAuditQuestions.DisplayLayout.Bands(1)
            .Columns("QuestionNumber").Header.VisiblePosition = 0
            .Columns("QuestionText").Header.VisiblePosition = 1
            .Columns("StateQuestionAnswerKey").Header.VisiblePosition = 2
            .Columns("StateAnswer").Header.VisiblePosition = 3
            .Columns("AgencyQuestionAnswerKey").Header.VisiblePosition = 4
            .Columns("AgencyAnswer").Header.VisiblePosition = 5
        End With
        grdAuditQuestions.EndUpdate()
    End Sub

    Private Sub SetAuditGridActivation()
        grdAuditQuestions.BeginUpdate()
        With grdAuditQuestions.DisplayLayout.Bands(1)
            ' Editable key columns show only while that side's audit is not completed. After that,
            ' the read-only answer column takes their place. A state super user sees both the
            ' state and the agency key columns.
            .Columns("StateQuestionAnswerKey").Hidden = Not (oUser.IsState AndAlso Not _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
            ' Users who are not state users never see the state answer.
            .Columns("StateAnswer").Hidden = Not (oUser.IsState AndAlso _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
            .Columns("AgencyQuestionAnswerKey").Hidden = Not ((Not oUser.IsState OrElse oUser.IsSuperUser) AndAlso Not _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
            ' State users who are not super users always see the agency answer. Agency-side users
            ' see it only once the agency audit is completed.
            .Columns("AgencyAnswer").Hidden = Not (Not (Not oUser.IsState OrElse oUser.IsSuperUser) OrElse _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
        End With
        grdAuditQuestions.EndUpdate()
        ' The comment read-only flags follow the same rules as the key columns. They are applied
        ' when a question row becomes active.
        _AuditStateQuestionCommentReadOnly = Not (oUser.IsState AndAlso Not _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
        _AuditAgencyQuestionCommentReadOnly = Not ((Not oUser.IsState OrElse oUser.IsSuperUser) AndAlso Not _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))

    End Sub

    Private Sub SetAuditQuestionCommentsActivation()

        ' Only band 1 rows wrap an AuditDS.QuestionsRow. On any other band both comment boxes are
        ' emptied and locked.
        If grdAuditQuestions.ActiveRow.Band.Index = 1 Then
            Dim sQuestionNumber As String
            sQuestionNumber = (DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow)).QuestionNumber
            lblAuditStateQuestionComment.Text = String.Format("State Question {0} Comment", sQuestionNumber)
            ' Old bindings are cleared first so the box is not left bound to the previously active
            ' question as well.
            txtAuditStateQuestionComment.DataBindings.Clear()
            txtAuditStateQuestionComment.ReadOnly = _AuditStateQuestionCommentReadOnly
            MyBase.BindField(txtAuditStateQuestionComment, "Text", DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow), "StateComment")
            lblAuditAgencyQuestionComment.Text = String.Format("Agency Question {0} Comment", sQuestionNumber)
            txtAuditAgencyQuestionComment.DataBindings.Clear()
            txtAuditAgencyQuestionComment.ReadOnly = _AuditAgencyQuestionCommentReadOnly
            MyBase.BindField(txtAuditAgencyQuestionComment, "Text", DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow), "AgencyComment")
        Else
            lblAuditStateQuestionComment.Text = "State Question Comment"
            txtAuditStateQuestionComment.DataBindings.Clear()
            txtAuditStateQuestionComment.Text = ""
            txtAuditStateQuestionComment.ReadOnly = True
            lblAuditAgencyQuestionComment.Text = "Agency Question Comment"
            txtAuditAgencyQuestionComment.DataBindings.Clear()
            txtAuditAgencyQuestionComment.Text = ""
            txtAuditAgencyQuestionComment.ReadOnly = True

        End If

    End Sub

#End Region

#Region "Private Members"
#End Region

#Region "Audit Change Related..."
    ''' <summary>
    ''' Fills StateAnswer and AgencyAnswer from QuestionAnswers, either for the given row or, when
    ''' none is given, for every question.
    ''' </summary>
    Private Sub PopulateAnswers(Optional ByRef r As AuditDS.QuestionsRow = Nothing)
        Dim dr As AuditDS.QuestionsRow
        If r IsNot Nothing Then
            'populate answers for requested row
            PopulateAnswerForRow(r)
        Else
            'populate answers for all rows
            For Each dr In _dsAudit.Questions.Rows
                PopulateAnswerForRow(dr)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Looks up each side's answer by its answer key. If no answer row matches, the field keeps
    ''' whatever value it already had.
    ''' </summary>
    Private Sub PopulateAnswerForRow(ByRef r As AuditDS.QuestionsRow)
        'find state answer
        Dim ar() As AuditDS.QuestionAnswersRow
        ar = _dsAudit.QuestionAnswers.Select("QuestionAnswerKey = " & r.StateQuestionAnswerKey)
        If ar.Length > 0 Then
            r.StateAnswer = ar(0).Answer
        End If
        'find agency answer
        ar = _dsAudit.QuestionAnswers.Select("QuestionAnswerKey = " & r.AgencyQuestionAnswerKey)
        If ar.Length > 0 Then
            r.AgencyAnswer = ar(0).Answer
        End If
    End Sub

    ''' <summary>
    ''' Copies the audit users and completion dates into the audit status tab labels.
    ''' </summary>
    Private Sub SetAuditStatusTabInfo()
        Dim sAuditDate, sAgencyAuditDate As String

        'set date to blank if date time is same as at start, otherwise get value as string
        sAuditDate = ""
        ' A date on or before 1/1/1900 is treated as not set and shown as blank.
        If _AuditInfo(_AuditInfo.iStateAuditDateCol) > New DateTime(1900, 1, 1) Then
            sAuditDate = CDate(_AuditInfo(_AuditInfo.iStateAuditDateCol)).ToString
        End If

        'set date to blank if date time is same as at start, otherwise get value as string
        sAgencyAuditDate = ""
        If _AuditInfo(_AuditInfo.iAgencyAuditDateCol) > New DateTime(1900, 1, 1) Then
            sAgencyAuditDate = CDate(_AuditInfo(_AuditInfo.iAgencyAuditDateCol)).ToString
        End If

        'set values of audit status tab
        Me.lblAuditAgencyUser.Text = CType(_AuditInfo(_AuditInfo.iAgencyUserCol), String)
        Me.lblAuditStateUser.Text = CType(_AuditInfo(_AuditInfo.iStateUserCol), String)
        Me.lblAuditAgencyDate.Text = sAgencyAuditDate
        Me.lblAuditStateDate.Text = sAuditDate

    End Sub

    ''' <summary>
    ''' Shows the "questions added" label when a side of the audit that is already marked completed
    ''' still has questions with no answer key (key 0). Passing False always hides the label.
    ''' </summary>
    Private Sub DisplayNewAuditQuestionsLabel(Optional ByVal bDisplay As Boolean = True)
        Dim bNewQuestions As Boolean = False

        If bDisplay Then
            'Check to make sure there are no questions for agency only if user is state and agency completed agency part of audit
            If oUser.IsState AndAlso _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("AgencyQuestionAnswerKey = 0 AND StateOnly = False")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If

            'Check to ensure there are no questions for state.
            If (oUser.IsState) AndAlso _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("StateQuestionAnswerKey = 0")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If

            'Check to make sure there are no questions for agency only if user is agency and user completed agency part of audit
            If (Not oUser.IsState) AndAlso _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("AgencyQuestionAnswerKey = 0 AND StateOnly = False")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If
        End If

        'Display Label accordingly
        Me.lblAuditQuestAdded.Visible = bNewQuestions
    End Sub

#End Region 'Audit Change Related...

    ''' <summary>
    ''' Builds the application letter, with bCopy passed to the report and used to choose the status
    ''' text, then shows it in the viewer.
    ''' </summary>
    Private Sub PrintAppLetter(ByVal bCopy As Boolean)
        Dim rptAppLetter As New rptEAPApplicationLetterReport(_oApplication, bCopy)
        Try
            Working()
            If bCopy Then
                oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            Else
                oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            End If

            rptAppLetter.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            ' Cleanup runs whether or not the report succeeded. It clears the status text,
            ' disposes both the generated document and the report, and unchecks the navigation
            ' item that started the print.
            oUser.ChangeAppStatus(Me, "")
            If rptAppLetter IsNot Nothing Then
                rptAppLetter.Document.Dispose()
                rptAppLetter.Dispose()
                rptAppLetter = Nothing
            End If
            Try
                ' CheckedItem can be empty, so any error from unchecking is ignored to let
                ' NotWorking still run.
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAppLetterNoPreview(ByVal bCopy As Boolean)
        Dim rptAppLetter As New rptEAPApplicationLetterReport(_oApplication, bCopy)
        Dim tempPrintDoc As New Printing.PrintDocument

        Try
            Working()
            If bCopy Then
                oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            Else
                oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            End If

            ' Same as PrintAppLetter apart from calling Run with True.
            rptAppLetter.Run(True)
            ZennoLio.ReportViewer.ViewReport(rptAppLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppLetter IsNot Nothing Then
                rptAppLetter.Document.Dispose()
                rptAppLetter.Dispose()
                rptAppLetter = Nothing
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAppNotificationLetter()
        Dim rptAppNotificationLetter As New rptIndividualApplicantNotificationReport(_oApplication)
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing Application Notificaton Letter")

            rptAppNotificationLetter.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppNotificationLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppNotificationLetter IsNot Nothing Then
                rptAppNotificationLetter.Document.Dispose()
                rptAppNotificationLetter.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintClaimsAuditTrail()
        ' The claims audit trail is produced by ClientReports for this application key, with the
        ' parent form passed as owner.
        oClientReports.PrintClaimsAuditTrailReport(Me.ParentForm, _oApplication.HOH.ApplicationKey)
        Try
            uebNavigation.CheckedItem.Checked = False
            NotWorking()
        Catch
        End Try
    End Sub

    Private Sub PrintMatrixAuditTrail()
        ' The matrix audit trail is produced by ClientReports for this application key, with the
        ' parent form passed as owner.
        oClientReports.PrintMatrixAuditTrailReport(Me.ParentForm, _oApplication.HOH.ApplicationKey)
        Try
            uebNavigation.CheckedItem.Checked = False
            NotWorking()
        Catch
        End Try
    End Sub

    Private Sub PrintNotes()
        Dim rptAppNotes As New rptAppNotesReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Application Notes Report")
            rptAppNotes.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppNotes.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppNotes IsNot Nothing Then
                rptAppNotes.Document.Dispose()
                rptAppNotes.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub
    Private Sub PrintActions()
        ' Builds one report row per recorded action by joining the recorded actions with their
        ' matching entries in PossibleActions on ActionKey.
        Dim eventCode As Integer
        Dim row As Integer = 0
        Dim dtTemp As DataTable = _oApplication.Actions.ActionsData

        Dim dvPossibleActions As DataView = _oApplication.PossibleActions
        Dim CountRemaining As Integer = dtTemp.Rows.Count
        Dim Filter As String = " "

        ' Both tables are sorted by ActionKey so that the n-th filtered PossibleActions row lines
        ' up with the n-th recorded action when the dates are copied across below. The copy loop
        ' depends on this pairing holding row for row.
        dvPossibleActions.Sort = "ActionKey ASC"
        For Each rowtemp As DataRow In dtTemp.Rows
            eventCode = CInt(rowtemp.Item("ActionKey").ToString())
            ' The last key gets no trailing OR. For keys 3 and 7 the filter becomes " ActionKey =
            ' '3' OR ActionKey = '7'".
            If CountRemaining > 1 Then
                Filter = Filter + "ActionKey = '" + eventCode.ToString() + "' OR "
            Else
                Filter = Filter + "ActionKey = '" + eventCode.ToString() + "'"
            End If
            CountRemaining = CountRemaining - 1
        Next

        dvPossibleActions.RowFilter = Filter
        Dim dtPossibleActions As DataTable = dvPossibleActions.ToTable()

        dtPossibleActions.Columns.Add("dteAction")
        Dim dv1 As New DataView(dtTemp)
        dv1.Sort = "ActionKey ASC"
        dtTemp = dv1.ToTable()
        For Each row1 As DataRow In dtTemp.Rows
            Dim dateTemp As String = row1.Item("dteAction").ToString()
            ' Dates are reduced to the short date form of the current culture before being placed
            ' in the report table.
            dateTemp = DateTime.Parse(dateTemp).ToShortDateString()
            dtPossibleActions.Rows(row).Item("dteAction") = dateTemp

            row = row + 1
        Next
        Dim rptAppActions As New rptAppActionsReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Application Actions Report")
            rptAppActions.DataSource = dtPossibleActions
            rptAppActions.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppActions.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppActions IsNot Nothing Then
                rptAppActions.Document.Dispose()
                rptAppActions.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCI()
        Dim rptAppCI As New rptCentralIntakeReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Central Intake Report")
            rptAppCI.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppCI.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppCI IsNot Nothing Then
                rptAppCI.Document.Dispose()
                rptAppCI.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCC()
        Dim rptAppCC As New rptClientCharacteristics(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Client Characteristics In-Take Report")
            rptAppCC.Run()
            ZennoLio.ReportViewer.ViewReport(rptAppCC.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppCC IsNot Nothing Then
                rptAppCC.Document.Dispose()
                rptAppCC.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub


    ''' <summary>
    ''' Picks the matrix report class from the application date. From 2008 on, the program year must
    ''' also match. Branches are tested in order and the first match wins. For example, a date of
    ''' 7/15/2008 with ProgramYear 2009 skips the 2008 branch and gets rptEAPBenefitMatrix2009,
    ''' while the same date with ProgramYear 2008 gets rptEAPBenefitMatrix2008.
    ''' </summary>
    Private Sub PrintEAPBenefitMatrix()
        ' Declared as Object so any of the matrix report classes can be held here. Run, Document
        ' and Dispose are therefore resolved late, at run time.
        Dim rptEAPBenefitMatrix As Object = Nothing

        'Set the report based on the date of grant for the application.
        'The first word of the name of the report will also identify it as an ACT or EAP
        'report respectively. i.e. 'EAP Client Group Data', 'ACT HOH')
        If (_oApplication.ApplicationDate <= CDate("5/31/2005")) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix(_oApplication)
        ElseIf (_oApplication.ApplicationDate > CDate("5/31/2005") And _oApplication.ApplicationDate <= CDate("09/30/2005")) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2005(_oApplication)
        ElseIf (_oApplication.ApplicationDate >= CDate("10/01/2005") And _oApplication.ApplicationDate <= CDate("5/31/2006")) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2006(_oApplication)
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2006") And _oApplication.ApplicationDate <= CDate("5/31/2007")) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2007(_oApplication)
            'NEW ADDITION 
            '2008
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2007") And _oApplication.ProgramYear = 2008) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2008(_oApplication)
            'NEW ADDITION 
            '2009
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2008") And _oApplication.ProgramYear = 2009) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2009(_oApplication)
            'NEW ADDITION 
            '2010
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2009") And _oApplication.ProgramYear = 2010) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2010(_oApplication)
            'NEW ADDITION 
            '2011
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2010") And _oApplication.ProgramYear = 2011) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2011(_oApplication)
            '2012
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2011") And _oApplication.ProgramYear = 2012) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2012(_oApplication)
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2012") And _oApplication.ProgramYear = 2013) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2013(_oApplication)
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2013") And _oApplication.ProgramYear = 2014) Then
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2014(_oApplication)
        End If

        'Run Report
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing EAP Benefit Matrix")
            rptEAPBenefitMatrix.Run()
            ZennoLio.ReportViewer.ViewReport(rptEAPBenefitMatrix.Document)
        Catch nex As NullReferenceException
            MessageBox.Show("Report contains an error.  Please check application date and program year for correctness!", "Information", Windows.Forms.MessageBoxButtons.OK)

        Catch ex As Exception
            Throw
        Finally
            ' The report can be Nothing here when no date range matched, so disposal is guarded.
            If rptEAPBenefitMatrix IsNot Nothing Then
                rptEAPBenefitMatrix.Document.Dispose()
                rptEAPBenefitMatrix.Dispose()
                rptEAPBenefitMatrix = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAuditReport()
        'Audit Report
        _dsAudit.AuditReportHeader.AddAuditReportHeaderRow(_oApplication.HOH.FullName, vbNullString, vbNullString)
        ' State users and super users get the state view of the audit report.
        Dim rptAudit As New rptEAPApplicationAudit(_dsAudit, oUser.IsState Or oUser.IsSuperUser)
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing audit report")

            rptAudit.Run()
            ZennoLio.ReportViewer.ViewReport(rptAudit.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAudit IsNot Nothing Then
                rptAudit.Document.Dispose()
                rptAudit.Dispose()
                rptAudit = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCoolVouch()
        Dim rptCoolVoucher As New rptCoolVouch
        Dim sHomePhone As String
        With rptCoolVoucher
            .AppKey = _oApplication.ApplicationKey
            .SSN = _oApplication.HOH.SSNMasked
            .Name = _oApplication.HOH.FullNameReversed
            ' Produces "street, city, ST zip".
            .Address = _oApplication.Address & ", " & _oApplication.City & ", " & _oApplication.State & " " & _oApplication.ZipCode
            sHomePhone = ""
            Try
                ' The phone number must convert to a number. For example, 5551234567 becomes
                ' "(555) 123-4567". Any text that fails to convert leaves the phone blank rather
                ' than stopping the voucher.
                sHomePhone = CType(_oApplication.PhoneNumber, Double).ToString("(###) ###-####")
            Catch nfE As System.Exception
            End Try
            .Phone = sHomePhone
        End With
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing cooling voucher")

            rptCoolVoucher.Run()
            ZennoLio.ReportViewer.ViewReport(rptCoolVoucher.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptCoolVoucher IsNot Nothing Then
                rptCoolVoucher.Document.Dispose()
                rptCoolVoucher.Dispose()
                rptCoolVoucher = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintUtilityBill()
        Dim rptUtilBill As New rptUtilityBill
        With rptUtilBill
            .ApplicationDate = _oApplication.ApplicationDate
            .HOH = _oApplication.HOH.FullName
            Dim oClaim As Claim
            For Each oClaim In _oApplication.Claims
                ' Claim type 46 fills the heat bill-to name and 45 fills the electric one. If
                ' several claims share a type, the last one wins. If none match, that name is left
                ' unset.
                If oClaim.ClaimTypeCK = 46 Then
                    .BillToHeat = oClaim.BillToFirstName & " " & oClaim.BillToLastName
                ElseIf oClaim.ClaimTypeCK = 45 Then
                    .BillToElec = oClaim.BillToFirstName & " " & oClaim.BillToLastName
                End If
            Next
        End With

        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing utility bill")

            rptUtilBill.Run()
            ZennoLio.ReportViewer.ViewReport(rptUtilBill.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptUtilBill IsNot Nothing Then
                rptUtilBill.Document.Dispose()
                rptUtilBill.Dispose()
                rptUtilBill = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Prints the validation history for the given application key, wrapped in the working
    ''' indicator.
    ''' </summary>
    Private Sub PrintAppValAcknowledgements(ByVal AppKey As Integer)
        Working()
        Dim appReports As New ApplicantReports
        appReports.PrintApplicationValidationHistoryReport(AppKey)
        NotWorking()
    End Sub

#Region "Printing"

    Private Sub PrintIncomeCalc()
        Dim dtCalc As DataTable
        Dim rpt As rptIncCalc = Nothing

        Try
            Me.Working()
            oUser.ChangeAppStatus(Me, "Printing Income Calc")

            If dvIncomeDetails Is Nothing OrElse dvIncomeDetails.Table.Rows.Count = 0 Then
                'load up the income calculator
                BindIncomeCalculator()
            End If

            ' Filtering a copy leaves the row filter of the on-screen view unchanged.
            dtCalc = dvIncomeDetails.Table.Copy

            ' Only rows with a key above zero are printed. If none remain, the user is warned
            ' and no report is built.
            dtCalc.DefaultView.RowFilter = "ApplicationMemberIncomeDetailKey > 0"

            If dtCalc.DefaultView.Count > 0 Then
                rpt = New rptIncCalc(dtCalc.DefaultView)

                rpt.HOH = _oApplication.HOH.FullName
                ' Address2 and its comma are left out when empty, giving for example "12 Main
                ' St, Apt 4, Springfield, IL 62701".
                rpt.Address = _oApplication.Address & ", " & IIf(Me._oApplication.Address2 <> "", _oApplication.Address2 & ", ", "") & _oApplication.City & ", " & _oApplication.State & " " & _oApplication.ZipCode
                rpt.ApplicationDate = _oApplication.ApplicationDate
                rpt.Run()

                ZennoLio.ReportViewer.ViewReport(rpt.Document)
            Else
                MessageBox.Show("Please complete the Income Calculator first.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            Throw
        Finally
            ' Finally also runs when no report was built, so rpt may still be Nothing here.
            If Not rpt Is Nothing Then
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing
            End If

            ' The navigation item is unchecked in every outcome, including errors.
            uebNavigation.CheckedItem.Checked = False
            oUser.ChangeAppStatus(Me, "")
            Me.NotWorking()
        End Try
    End Sub

    Private Sub PrintLandlordAffidavit()
        Dim dsAffidavit As New DrateRex.BL.App.LandlordAffidavitData
        Dim nAdults As Integer = 0
        Dim nChildren As Integer = 0

        Dim bIsLL As Boolean = False

        ' Ownership type 81, or any landlord claim, shows the warning. The affidavit prints
        ' either way.
        If _oApplication.OwnershipType = 81 Then
            bIsLL = True
        Else
            For Each clm As Claim In _oApplication.Claims
                If clm.IsLandLord Then
                    bIsLL = True
                    Exit For
                End If
            Next
        End If

        If bIsLL Then
            MessageBox.Show("Landlord affidavit or lease required and received", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        For Each member As Member In _oApplication.Members
            ' Members under 18 count as children, and those 18 and over as adults.
            If member.Age < 18 Then
                nChildren += 1
            Else
                nAdults += 1
            End If
        Next

        Dim strAddress As String
        Dim strPhone As String

        strAddress = _oApplication.Address
        Try
            ' Each part is appended in its own Try, so a failure on one part keeps the parts
            ' already built. The line break and spaces put the city on an indented second
            ' line.
            strAddress = strAddress & Chr(13) & Chr(10) & "              " & _oApplication.City
        Catch ex As Exception

        End Try

        Try
            strAddress = strAddress & ", " & _oApplication.State
        Catch ex As Exception

        End Try


        Try
            strAddress = strAddress & " " & _oApplication.ZipCode
        Catch ex As Exception

        End Try

        Try
            ' Everything except digits and dots is stripped. "(555) 123-4567" becomes
            ' 5551234567 and prints as "(555) 123-4567". An empty value, or one with a dot,
            ' fails the conversion and the raw number is used.
            Dim iPhone As Int64 = Convert.ToInt64(Regex.Replace(_oApplication.PhoneNumber, "[^0-9.]", ""))
            strPhone = iPhone.ToString("(###) ###-####")

        Catch ex As Exception
            strPhone = _oApplication.PhoneNumber
        End Try

        dsAffidavit.ApplicationInformation.AddApplicationInformationRow(_oApplication.HOH.FullName, strAddress, strPhone, nAdults, nChildren, "", "", "")

        For Each drvCode As DataRowView In _oApplication.PossibleHeatFuelTypes
            ' Every possible fuel type becomes a row, and only the application's own type is
            ' flagged True.
            dsAffidavit.HeatingSources.AddHeatingSourcesRow(drvCode("CodeDescription").ToString, IIf(drvCode("CodeKey") = _oApplication.HeatFuelType, True, False))
        Next

        For Each drvCode As DataRowView In _oApplication.PossibleDwellingTypes
            dsAffidavit.DwellingTypes.AddDwellingTypesRow(drvCode("CodeDescription").ToString, IIf(drvCode("CodeKey") = _oApplication.DwellingType, True, False))
        Next

        Dim oAssembly As System.Reflection.Assembly
        oAssembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim oReader As StreamReader
        ' This name must match the embedded resource's namespace and file name. If it does
        ' not, GetManifestResourceStream returns Nothing and the StreamReader constructor
        ' throws.
        oReader = New StreamReader(oAssembly.GetManifestResourceStream("DrateRex.BL.QualeFen.LandlordAffidavit.rdlc"))
        Dim str As String
        str = oReader.ReadToEnd()


        DrateRex.BL.GardeRex.SSRS.ReportViewer.ShowReport("Landlord Affidavit", str, dsAffidavit, Nothing, True)
    End Sub

    Private Sub PrintAll()
        ' A new PrinterSettings carries the default printer's name.
        Dim oPrinterSettings As New PrinterSettings()
        Dim rpt As rptEAPApplicationLetterReport
        Dim rptIndApp As rptIndividualApplicantNotificationReport

        Working()

        Try
            rptIndApp = New rptIndividualApplicantNotificationReport(_oApplication)
            'make sure the report prints to the printer if it's not default
            rptIndApp.Document.Printer.PrinterName = oPrinterSettings.PrinterName
            oUser.ChangeAppStatus(Me, "Printing EAP Application Notification")
            rptIndApp.Run()
            ' The first argument False prints without showing a print dialog.
            rptIndApp.Document.Print(False, True)

            rpt = New rptEAPApplicationLetterReport(_oApplication, False)
            'make sure the report prints to the printer if it's not default
            rpt.Document.Printer.PrinterName = oPrinterSettings.PrinterName
            oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            rpt.Run()
            rpt.Document.Print(False, True)

            rpt.Dispose()
            ' The second pass with True is the copy announced in the status text. The first
            ' letter is disposed before the variable is reused.
            rpt = New rptEAPApplicationLetterReport(_oApplication, True)
            'make sure the report prints to the printer if it's not default
            rpt.Document.Printer.PrinterName = oPrinterSettings.PrinterName
            oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            rpt.Run()
            rpt.Document.Print(False, True)

            ' This is declared as Object because each year's matrix is a different class, so
            ' the calls further down are late-bound.
            Dim rptEAPBenefitMatrix As Object = Nothing

            'print the benefit matrix according to the year the application was created on
            Select Case True
                Case _oApplication.ApplicationDate <= CDate("5/31/2005")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix(_oApplication)
                Case _oApplication.ApplicationDate > CDate("5/31/2005") And _oApplication.ApplicationDate <= CDate("09/30/2005")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2005(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("10/01/2005") And _oApplication.ApplicationDate <= CDate("5/31/2006")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2006(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2006") And _oApplication.ApplicationDate <= CDate("5/31/2007")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2007(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2007") And _oApplication.ProgramYear = 2008
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2008(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2008") And _oApplication.ProgramYear = 2009
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2009(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2009") And _oApplication.ProgramYear = 2010
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2010(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2010") And _oApplication.ProgramYear = 2011
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2011(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2011") And _oApplication.ProgramYear = 2012
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2012(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2012") And _oApplication.ProgramYear = 2013
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2013(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2013") And _oApplication.ProgramYear = 2014
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2014(_oApplication)
            End Select

            oUser.ChangeAppStatus(Me, "Printing EAP Benefit Matrix")
            'make sure the report prints to the printer if it's not default
            rptEAPBenefitMatrix.Document.Printer.PrinterName = oPrinterSettings.PrinterName
            rptEAPBenefitMatrix.Run()
            rptEAPBenefitMatrix.Document.Print(False, True)

        Catch ex As Exception
            Throw ex
        Finally
            NotWorking()
        End Try
    End Sub

#End Region


#Region "Build Contact String"
    ''' <summary>
    ''' This returns an empty string unless exactly 10 characters remain after stripping. A
    ''' 10-character value containing a dot, such as 555.123456, fails TryParse and is returned
    ''' stripped but unformatted.
    ''' </summary>
    Private Function FormatPhone(ByVal PhoneNumber As String) As String
        Dim sFormattedPhone As String
        sFormattedPhone = ""
        PhoneNumber = Regex.Replace(PhoneNumber, "[^0-9.]", "")

        If PhoneNumber.Length = 10 Then
            Dim lPhone As Long
            If Long.TryParse(PhoneNumber, lPhone) Then
                sFormattedPhone = String.Format("{0:\(###\) ###\-####}", lPhone)
            Else
                sFormattedPhone = PhoneNumber
            End If
        End If

        Return sFormattedPhone
    End Function
#End Region

    ''' <summary>
    ''' All vendor bindings are cleared first because binding the same property twice throws.
    ''' This lets the method run repeatedly from value-changed events.
    ''' </summary>
    Private Sub ReBindCboVendor()
        cboVendorName.DataBindings.Clear()
        Me.BindField(cboVendorName, "DataSource", _oApplication.Claims, "PossibleVendors")
        cboVendorName.DisplayMember = "VendorName"
        cboVendorName.ValueMember = "EAPVendorKey"
        Me.BindField(cboVendorName, "Value", _oApplication.Claims, "EAPVendorKey")
        Me.BindField(cboVendorName, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
    End Sub

    Private Sub SaveApplication()
        Dim bSummerFill As Boolean = True
        Dim bElectric As Boolean = True
        Dim bHeat As Boolean = True

        ' The claim bindings are detached for the save and restored afterwards.
        cboTypeOfClaim.DataBindings.Clear()
        cboFundingSource.DataBindings.Clear()
        cboVendorName.DataBindings.Clear()
        ddClaimHHMember.DataBindings.Clear()

        'i don't really like how this works but if it were not done this way it would look a bit awkward either way
        If _oApplication.HOH.IsHOH = False Then
            MessageBox.Show("The HoH checkbox must be checked on the Members tab for applications HoH.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Try
            Dim strVendorKeys As String = ""

            For Each clm As Claim In _oApplication.Claims
                If strVendorKeys.IndexOf(clm.EAPVendorKey.ToString) < 0 Then
                    strVendorKeys &= clm.EAPVendorKey.ToString & "~" & clm.VendorName & "|"
                End If
            Next

            ' Fill statuses 191 and 192 need a heat vendor, and cool statuses 195 and 196 need
            ' an electric vendor. EAP statuses 160 and 310 need an electric vendor plus either
            ' a heat vendor or a heat fuel type equal to the code with internal ID 17. Every
            ' other status passes.
            Select Case _oApplication.SummerFillStatus
                Case 191, 192
                    bSummerFill = IIf(_oApplication.HeatEAPVendorKey > 0, True, False)
                Case Else
                    bSummerFill = True
            End Select

            Select Case _oApplication.SummerCoolStatus
                Case 195, 196
                    bElectric = IIf(_oApplication.ElectricEAPVendorKey > 0, True, False)
                Case Else
                    bElectric = True
            End Select


            Select Case _oApplication.EAPStatus
                Case 160, 310
                    ' IIf returns 1 or 0 here, which becomes True or False when assigned to
                    ' the Boolean.
                    bHeat = IIf(_oApplication.ElectricEAPVendorKey > 0 AndAlso
                                (_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeElectric) OrElse _oApplication.HeatEAPVendorKey > 0), 1, 0)
                Case Else
                    bHeat = True
            End Select


            If bHeat = False Or bSummerFill = False Or bElectric = False Then
                MessageBox.Show("There must be a Utility Provider selected for this application.", "Error", MessageBoxButtons.OK,
                                MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Exit Try skips the save but still reaches the rebinding after End Try.
                Exit Try
            End If

            _oApplication.SaveEAPApp()

        Catch exEVDELIN As RIAAInformationException
            ' Each catch rebinds the combos before rethrowing, so the bindings cleared above
            ' are restored.
            BindCombos()
            Throw exEVDELIN
        Catch exCurrency As ConcurrencyException
            BindCombos()
            Throw exCurrency
        Catch ex As Exception
            BindCombos()
            Throw ex
        End Try
        BindCombos()
        BindFundingSources()
        BindClaimMembersOver18()
    End Sub

    Private Sub ClearClaimsBinding()
        cboTypeOfClaim.DataBindings.Clear()
        cboFundingSource.DataBindings.Clear()
        cboVendorName.DataBindings.Clear()
        cboConnectStatus.DataBindings.Clear()
        chkIsLandlord.DataBindings.Clear()
        uceClaimAmount.DataBindings.Clear()
        txtClaimAccountNumber.DataBindings.Clear()
        txtPremiseCode.DataBindings.Clear()
        uneUnitCount.DataBindings.Clear()

        cmdAddClaim.DataBindings.Clear()
        cmdRemoveClaim.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' BindCombos does not clear bindings itself, so callers must clear them first, as
    ''' SaveApplication does. The vendor bindings made below are cleared and remade by
    ''' ReBindCboVendor at the end, so the ones that remain are those set in ReBindCboVendor.
    ''' </summary>
    Private Sub BindCombos()
        WaitForValidation()
        cboTypeOfClaim.DisplayMember = "ClaimTypeDesc"
        cboTypeOfClaim.ValueMember = "ClaimTypeCK"
        Me.BindField(cboTypeOfClaim, "Value", _oApplication.Claims, "ClaimTypeCK")
        Me.BindField(cboTypeOfClaim, "DataSource", _oApplication.Claims, "PossibleClaimTypes")

        BindFundingSources()

        Me.BindField(cboVendorName, "DataSource", _oApplication.Claims, "PossibleVendors")
        cboVendorName.DisplayMember = "VendorName"
        cboVendorName.ValueMember = "EAPVendorKey"
        Me.BindField(cboVendorName, "Value", _oApplication.Claims, "EAPVendorKey")
        Me.BindField(cboTypeOfClaim, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
        Me.BindField(cboFundingSource, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
        Me.BindField(cboVendorName, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")

        cboMobileCarrier.DataSource = _oApplication.MobileCarriers
        cboMobileCarrier.DisplayMember = "CarrierName"
        cboMobileCarrier.ValueMember = "SMSCarrierKey"
        Me.BindField(cboMobileCarrier, "SelectedValue", _oApplication, "SMSCarrierKey")

        BindClaimMembersOver18()

        ReBindCboVendor()
    End Sub

#Region "Control Events"

    Private Sub cboFundingSource_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFundingSource.ValueChanged
        ' The Value binding is removed and re-added so the claim type resyncs with the current
        ' claim.
        If Not cboTypeOfClaim.DataBindings("value") Is Nothing Then
            cboTypeOfClaim.DataBindings.Remove(cboTypeOfClaim.DataBindings("value"))
        End If

        Me.BindField(cboTypeOfClaim, "Value", _oApplication.Claims, "ClaimTypeCK")
        Dim VendorKey As Integer
        ' A vendor key of 0 means the fund has no fixed vendor, so the user picks one.
        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then

            If cboTypeOfClaim.Items.Count > 0 Then
                ' The claim type is only unlocked while Save is visible.
                If cmdSave.Visible Then
                    cboTypeOfClaim.Enabled = True
                End If

                ' A heat-only fund sets the claim type and locks it.
                If Not _oApplication.Claims.FundPrograms.IsElectric(cboFundingSource.Value, cboCurrentProgramYear.Value) And _oApplication.Claims.FundPrograms.IsHeat(cboFundingSource.Value, cboCurrentProgramYear.Value) Then
                    If _oApplication.Claims.FundPrograms.IsElectric(cboFundingSource.Value, cboCurrentProgramYear.Value) Then
                        cboTypeOfClaim.Value = 45
                    Else
                        cboTypeOfClaim.Value = 46
                    End If
                    cboTypeOfClaim.Enabled = False
                End If

            End If

            ' Vendors are loaded on demand before the combo value is set.
            If _oVendors.Vendors Is Nothing Then _oVendors.LoadExisting(True, -1, -1, False, False)

            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            ' When Edit is visible the screen is read-only, so both combos stay locked.
            If Not cmdEdit.Visible Then
                cboTypeOfClaim.Enabled = True
                cboVendorName.Enabled = True
            Else
                cboTypeOfClaim.Enabled = False
                cboVendorName.Enabled = False
            End If
        End If

        grdClaims.DataSource = _oApplication.Claims
        grdClaims.DataBind()
    End Sub

    Private Sub cboFundingSource_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboFundingSource.Validating

    End Sub


    ''' <summary>
    ''' For claim type 56 with funding source 4 and a zero amount, the amount defaults to 50
    ''' before program year 2014 and to 75 from then on.
    ''' </summary>
    Private Sub cboTypeofClaim_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypeOfClaim.ValueChanged
        If _oApplication.IsEAPEnabled = True And Not cboTypeOfClaim.Value Is Nothing Then
            If cboTypeOfClaim.Value = 56 And cboFundingSource.Value = 4 Then
                If uceClaimAmount.Value = 0 Then
                    If _oApplication.ProgramYear < "2014" Then
                        uceClaimAmount.Value = 50
                    Else
                        uceClaimAmount.Value = 75
                    End If
                End If
            End If
        End If
        Dim VendorKey As Integer

        'due to regional availability we need to give every user the ability to use all vendors in the dropdown
        'se we will rebind the cbovendor with all possible vendors are a workaround
        ReBindCboVendor()

        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then
            If _oVendors.Vendors Is Nothing Then _oVendors.LoadExisting(True, -1, -1, False, False)
            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            cboVendorName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' In edit mode with a vendor key above 0, the claim's account number and premise code are
    ''' joined, for example "12345" &amp; "A1" gives "12345A1". The result is stored with the
    ''' vendor on the heat or electric side of the application.
    ''' </summary>
    Protected Sub UpdateApplticationProvidersFromClaim() Handles cboVendorName.ValueChanged, txtClaimAccountNumber.ValueChanged, txtPremiseCode.ValueChanged
        If _oApplication Is Nothing Then
            Exit Sub
        End If

        If _oApplication.SetEditMode = True AndAlso Not cboTypeOfClaim.Value Is Nothing AndAlso Not cboVendorName.Value Is Nothing AndAlso cboVendorName.Value > 0 Then
            Try
                Select Case CType(cboTypeOfClaim.Value, Integer)
                    Case 46 'Heating
                        _oApplication.HeatAccountNumber = txtClaimAccountNumber.Text & txtPremiseCode.Text
                        _oApplication.HeatEAPVendorKey = cboVendorName.Value
                        ' When the heat fuel type is 17, the electric side is made to mirror
                        ' the heat side.
                        SyncElectricProvider()
                    Case 45 'Electric
                        _oApplication.ElectricAccountNumber = txtClaimAccountNumber.Text & txtPremiseCode.Text
                        _oApplication.ElectricEAPVendorKey = cboVendorName.Value
                        SyncHeatProvider()
                    Case Else

                End Select
            Catch ex As Exception

            End Try
        End If

        Dim VendorKey As Integer

        ' A fund with a fixed vendor always overrides the vendor and locks the combo.
        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then
            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            cboVendorName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both sync methods copy one side onto the other, and only in edit mode with heat fuel
    ''' type 17.
    ''' </summary>
    Private Sub SyncHeatProvider()
        If _oApplication.SetEditMode = True AndAlso _oApplication.HeatFuelType = 17 Then 'electric heat
            _oApplication.HeatAccountNumber = _oApplication.ElectricAccountNumber
            _oApplication.HeatEAPVendorKey = _oApplication.ElectricEAPVendorKey
        End If
    End Sub

    Private Sub SyncElectricProvider()
        If _oApplication.SetEditMode = True AndAlso _oApplication.HeatFuelType = 17 Then 'electric heat
            _oApplication.ElectricAccountNumber = _oApplication.HeatAccountNumber
            _oApplication.ElectricEAPVendorKey = _oApplication.HeatEAPVendorKey
        End If
    End Sub

    ''' <summary>
    ''' The combo is white when enabled and uses the system control color when disabled.
    ''' </summary>
    Private Sub cboCounty_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCounty.EnabledChanged
        If cboCounty.Enabled = True Then
            cboCounty.Appearance.BackColor = Color.White
        Else
            cboCounty.Appearance.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub
#End Region

#Region " Appearance Modifications "

    ''' <summary>
    ''' Each combo keeps its back color in step with Enabled, white when editable and the system
    ''' control color when not. A new combo needs its own handler to follow this rule.
    ''' </summary>
    Private Sub cboCIDwellingType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCIDwellingType.EnabledChanged
        If cboCIDwellingType.Enabled Then
            cboCIDwellingType.Appearance.BackColor = Color.White
        Else
            cboCIDwellingType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboCIHeating_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCIHeating.EnabledChanged
        If cboCIHeating.Enabled Then
            cboCIHeating.Appearance.BackColor = Color.White
        Else
            cboCIHeating.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboConnectStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConnectStatus.EnabledChanged
        If cboConnectStatus.Enabled Then
            cboConnectStatus.Appearance.BackColor = Color.White
        Else
            cboConnectStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboDiplomaGED_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDiplomaGED.EnabledChanged
        If cboDiplomaGED.Enabled Then
            cboDiplomaGED.Appearance.BackColor = Color.White
        Else
            cboDiplomaGED.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboDwellingtype_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDwellingtype.EnabledChanged
        If cboDwellingtype.Enabled Then
            cboDwellingtype.Appearance.BackColor = Color.White
        Else
            cboDwellingtype.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboEAPStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEAPStatus.EnabledChanged
        If cboEAPStatus.Enabled Then
            cboEAPStatus.Appearance.BackColor = Color.White
        Else
            cboEAPStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboFamilyType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFamilyType.EnabledChanged
        If cboFamilyType.Enabled Then
            cboFamilyType.Appearance.BackColor = Color.White
        Else
            cboFamilyType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboFundingSource_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFundingSource.EnabledChanged
        If cboFundingSource.Enabled Then
            cboFundingSource.Appearance.BackColor = Color.White
        Else
            cboFundingSource.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboGender_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGender.EnabledChanged
        If cboGender.Enabled Then
            cboGender.Appearance.BackColor = Color.White
        Else
            cboGender.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboHeatingFuel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHeatingFuel.EnabledChanged
        If cboHeatingFuel.Enabled Then
            cboHeatingFuel.Appearance.BackColor = Color.White
        Else
            cboHeatingFuel.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboInsuranceType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInsuranceType.EnabledChanged
        If cboInsuranceType.Enabled Then
            cboInsuranceType.Appearance.BackColor = Color.White
        Else
            cboInsuranceType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboInterviewer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInterviewer.EnabledChanged
        If cboInterviewer.Enabled Then
            cboInterviewer.Appearance.BackColor = Color.White
        Else
            cboInterviewer.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboLocalFundingProgram_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocalFundingProgram.EnabledChanged
        If cboLocalFundingProgram.Enabled Then
            cboLocalFundingProgram.Appearance.BackColor = Color.White
        Else
            cboLocalFundingProgram.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembGender_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembGender.EnabledChanged
        If cboMembGender.Enabled Then
            cboMembGender.Appearance.BackColor = Color.White
        Else
            cboMembGender.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembInsuranceType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembInsuranceType.EnabledChanged
        If cboMembInsuranceType.Enabled Then
            cboMembInsuranceType.Appearance.BackColor = Color.White
        Else
            cboMembInsuranceType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembRace_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembRace.EnabledChanged
        If cboMembRace.Enabled Then
            cboMembRace.Appearance.BackColor = Color.White
        Else
            cboMembRace.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboOwnerInfo_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOwnerInfo.EnabledChanged
        If cboOwnerInfo.Enabled Then
            cboOwnerInfo.Appearance.BackColor = Color.White
        Else
            cboOwnerInfo.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboOwnership_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOwnership.EnabledChanged
        If cboOwnership.Enabled Then
            cboOwnership.Appearance.BackColor = Color.White
        Else
            cboOwnership.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboRace_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRace.EnabledChanged
        If cboRace.Enabled Then
            cboRace.Appearance.BackColor = Color.White
        Else
            cboRace.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboRelationshipToHOH_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRelationshipToHOH.EnabledChanged
        If cboRelationshipToHOH.Enabled Then
            cboRelationshipToHOH.Appearance.BackColor = Color.White
        Else
            cboRelationshipToHOH.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSecondaryFuel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondaryFuel.EnabledChanged
        If cboSecondaryFuel.Enabled Then
            cboSecondaryFuel.Appearance.BackColor = Color.White
        Else
            cboSecondaryFuel.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSummerCoolStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSummerCoolStatus.EnabledChanged
        If cboSummerCoolStatus.Enabled Then
            cboSummerCoolStatus.Appearance.BackColor = Color.White
        Else
            cboSummerCoolStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSummerFillStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSummerFillStatus.EnabledChanged
        If cboSummerFillStatus.Enabled Then
            cboSummerFillStatus.Appearance.BackColor = Color.White
        Else
            cboSummerFillStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboTypeofClaim_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypeOfClaim.EnabledChanged
        If cboTypeOfClaim.Enabled Then
            ' Once a transmittal number exists, the claim type is forced back to disabled whenever
            ' anything enables it. Setting Enabled here raises EnabledChanged again, and that
            ' nested call goes straight to the gray branch.
            If txtTransmittalNumber.Value <> Nothing AndAlso txtTransmittalNumber.Value.ToString.Length > 0 Then
                cboTypeOfClaim.Enabled = False
            End If
        End If

        If cboTypeOfClaim.Enabled Then
            cboTypeOfClaim.Appearance.BackColor = Color.White
        Else
            cboTypeOfClaim.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboUtilityCo_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUtilityCo.EnabledChanged
        If cboUtilityCo.Enabled Then
            cboUtilityCo.Appearance.BackColor = Color.White
        Else
            cboUtilityCo.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboVendorName_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendorName.EnabledChanged
        If cboVendorName.Enabled Then
            ' Same lock as the claim type: with a transmittal number present, the vendor combo
            ' cannot stay enabled.
            If txtTransmittalNumber.Value <> Nothing AndAlso txtTransmittalNumber.Value.ToString.Length > 0 Then
                cboVendorName.Enabled = False
            End If
        End If
        If cboVendorName.Enabled Then
            cboVendorName.Appearance.BackColor = Color.White
        Else
            cboVendorName.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboWhereAppTaken_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWhereAppTaken.EnabledChanged
        If cboWhereAppTaken.Enabled Then
            cboWhereAppTaken.Appearance.BackColor = Color.White
        Else
            cboWhereAppTaken.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboEthnicityHH_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEthnicityHH.EnabledChanged
        If cboEthnicityHH.Enabled Then
            cboEthnicityHH.Appearance.BackColor = Color.White
        Else
            cboEthnicityHH.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembEthnicity_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembEthnicity.EnabledChanged
        If cboMembEthnicity.Enabled Then
            cboMembEthnicity.Appearance.BackColor = Color.White
        Else
            cboMembEthnicity.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    ''' <summary>
    ''' After the calculator closes, the whole value is selected so the next keystroke replaces it.
    ''' Only InvalidOperationException is ignored; other exceptions propagate.
    ''' </summary>
    Private Sub txtAnnualIncome_AfterEditorButtonCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtAnnualIncome.AfterEditorButtonCloseUp
        Try
            Dim oEditor As Infragistics.Win.EditorWithMask = CType(e.Button.Editor, Infragistics.Win.EditorWithMask)
            If oEditor IsNot Nothing Then oEditor.SelectAll()
        Catch ex As InvalidOperationException

        End Try
    End Sub
    ''' <summary>
    ''' Only the "=" key commits the calculator's value to the HOH income editor and closes
    ''' the drop-down; other keys just edit the calculator.
    ''' </summary>
    Private Sub oHOHCalculator_AfterButtonClicked(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButtonEventArgs) Handles oHOHCalculator.AfterButtonClicked
        Try
            If e.Button.Key = "=" Then
                ' FromControl returns Nothing when the calculator is not hosted in a drop-down
                ' editor button, and then nothing is committed.
                Dim button As DropDownEditorButton = DropDownEditorButton.FromControl(CType(sender, Control))
                If button IsNot Nothing Then
                    Dim calculator As UltraWinEditors.UltraWinCalc.UltraCalculator = CType(sender, UltraWinEditors.UltraWinCalc.UltraCalculator)

                    ' Set the editor button's value to the calculator's 
                    ' current DisplayValue property and then close the 
                    ' dropdown tool window of the editor button.
                    If calculator IsNot Nothing Then
                        button.Editor.Value = calculator.DisplayValue
                    End If

                    button.CloseUp()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The calculator is seeded with the field's current value each time it opens. Nothing or
    ''' DBNull becomes "0", so the calculator never starts from an empty string.
    ''' </summary>
    Private Sub txtAnnualIncome_BeforeEditorButtonDropDown(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.BeforeEditorButtonDropDownEventArgs) Handles txtAnnualIncome.BeforeEditorButtonDropDown

        Dim button As DropDownEditorButton = CType(e.Button, DropDownEditorButton)
        Dim calculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator = Nothing
        If button IsNot Nothing Then
            calculator = CType(button.Control, Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator)
        End If

        If calculator IsNot Nothing Then
            Dim editorobj As Object = button.Editor.Value

            If editorobj Is Nothing OrElse editorobj Is DBNull.Value Then
                calculator.Text = "0"
            Else
                calculator.Text = editorobj.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' A plain editor button on this field clears the income to 0 rather than to Nothing.
    ''' </summary>
    Private Sub txtAnnualIncome_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtAnnualIncome.EditorButtonClick
        e.Button.Editor.Value = 0
    End Sub
    Private Sub txtMembAnnualIncome_AfterEditorButtonCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtMembAnnualIncome.AfterEditorButtonCloseUp
        Try
            Dim oEditor As Infragistics.Win.EditorWithMask = CType(e.Button.Editor, Infragistics.Win.EditorWithMask)
            If oEditor IsNot Nothing Then oEditor.SelectAll()
        Catch ex As InvalidOperationException

        End Try
    End Sub
    ''' <summary>
    ''' This is the member-income twin of the HOH handler.
    ''' </summary>
    Private Sub oMembCalculator_AfterButtonClicked(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButtonEventArgs) Handles oMembCalculator.AfterButtonClicked
        Try
            If e.Button.Key = "=" Then
                Dim button As DropDownEditorButton = DropDownEditorButton.FromControl(CType(sender, Control))
                If button IsNot Nothing Then
                    Dim calculator As UltraWinEditors.UltraWinCalc.UltraCalculator = CType(sender, UltraWinEditors.UltraWinCalc.UltraCalculator)

                    ' Set the editor button's value to the calculator's 
                    ' current DisplayValue property and then close the 
                    ' dropdown tool window of the editor button.
                    If calculator IsNot Nothing Then
                        button.Editor.Value = calculator.DisplayValue
                    End If

                    button.CloseUp()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtMembAnnualIncome_BeforeEditorButtonDropDown(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.BeforeEditorButtonDropDownEventArgs) Handles txtMembAnnualIncome.BeforeEditorButtonDropDown
        Dim button As DropDownEditorButton = CType(e.Button, DropDownEditorButton)
        Dim calculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator = Nothing
        If button IsNot Nothing Then
            calculator = CType(button.Control, Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator)
        End If

        If calculator IsNot Nothing Then
            Dim editorobj As Object = button.Editor.Value

            If editorobj Is Nothing OrElse editorobj Is DBNull.Value Then
                calculator.Text = "0"
            Else
                calculator.Text = editorobj.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' This clears the member income to 0, matching the HOH income field.
    ''' </summary>
    Private Sub txtMembAnnualIncome_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtMembAnnualIncome.EditorButtonClick
        e.Button.Editor.Value = 0

    End Sub
#End Region

#Region " Constructors/Destructors "


    ''' <summary>
    ''' Owned business objects are disposed and released. oUser is only dropped, not disposed. Any
    ''' exception ends the sequence and is ignored.
    ''' </summary>
    Private Sub Applicationfrm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            oUser = Nothing
            If _oApplication IsNot Nothing Then
                _oApplication.Dispose()
                _oApplication = Nothing
            End If

            If _oVendors IsNot Nothing Then
                _oVendors.Dispose()
                _oVendors = Nothing
            End If


            If oClientReports IsNot Nothing Then
                oClientReports.Dispose()
                oClientReports = Nothing
            End If
            If oCodes IsNot Nothing Then
                oCodes.Dispose()
                oCodes = Nothing
            End If

        Catch ex As Exception
            ' Nothing to do
        End Try

    End Sub
    Private Sub _oApplication_CentralAppStatusChanged() Handles _oApplication.CentralAppStatusChanged
        SetCentralPropertiesVisibility()
    End Sub
    Private Sub SetCentralPropertiesVisibility()
        Try
            ' Township fields are shown for every central status except Inactive.
            If _oApplication.CentralAppStatus <> _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.CentralAppStatusNotApplyingFor) Then
                chkIsHouseholdWithinCityLimits.Visible = True
                lblTownship.Visible = True
                txtTownship.Visible = True
            Else
                chkIsHouseholdWithinCityLimits.Visible = False
                lblTownship.Visible = False
                txtTownship.Visible = False
            End If
        Catch ex As NullReferenceException

        End Try
    End Sub
#End Region

#Region " Private Methods "
    Private Sub cboRelationshipToHOH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRelationshipToHOH.ValueChanged
        'Default the ApplicationSignedBy to the Applicant's FullName when the Relationship column = Self
        If _oApplication.IsEAPEnabled And cboRelationshipToHOH IsNot Nothing Then
            ' The signer is filled in only while the signature box is empty, so a name the
            ' caseworker typed is never overwritten.
            If cboRelationshipToHOH.Value = 98 And txtApplicationSignedBy.Text = "" Then
                _oApplication.SignedBy = _oApplication.HOH.FullName
            End If
        End If

        ' This forces an immediate repaint so the defaulted signer appears without waiting for the
        ' next paint.
        Me.Update()
    End Sub
    ''' <summary>
    ''' Headers are hidden and only CodeDescription stays visible. The other columns remain in the
    ''' band, so the combo's value and data still come from them.
    ''' </summary>
    Private Sub cboRace_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboRace.InitializeLayout
        Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn

        e.Layout.Bands(0).GroupHeadersVisible = False
        e.Layout.Bands(0).ColHeadersVisible = False

        Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
        Do While oEnumerator.MoveNext
            oColumn = oEnumerator.Current()
            If oColumn.Key = "CodeDescription" Then
                oColumn.Hidden = False
            Else
                oColumn.Hidden = True
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This uses the same layout as the race combo: only CodeDescription is visible, and there are
    ''' no headers.
    ''' </summary>
    Private Sub cboConnectStatus_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboConnectStatus.InitializeLayout
        Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn

        e.Layout.Bands(0).GroupHeadersVisible = False
        e.Layout.Bands(0).ColHeadersVisible = False

        Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
        Do While oEnumerator.MoveNext
            oColumn = oEnumerator.Current()
            If oColumn.Key = "CodeDescription" Then
                oColumn.Hidden = False
            Else
                oColumn.Hidden = True
            End If
        Loop

    End Sub
    ''' <summary>
    ''' The sender is cast to a Claim with no Catch. If it is anything else, the cast exception
    ''' propagates and the totals below are not refreshed.
    ''' </summary>
    Private Sub _oApplication_TaxAmountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oApplication.TaxAmountChanged
        uceCurrentClaimTax.Update()
        Try
            Dim oClaim As App.Claim = CType(sender, App.Claim)
            uceCurrentClaimTax.Value = CDec(oClaim.TaxAmount)
        Finally

        End Try
        ' Totals are read after the claim's tax is shown, so both fields reflect the new tax
        ' amount.
        uceTotalClaims.Value = _oApplication.Claims.TotalClaimsIncludingTax
        uceRemaining.Value = _oApplication.BenefitRemaining

    End Sub
    Private Sub cmdReValidate_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReValidate.Click

        _oApplication.ReValidate()
    End Sub
    Private Sub cboCurrentProgramYear_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCurrentProgramYear.InitializeLayout
        ' Static locals in an instance method are kept per form instance, so the column layout is
        ' applied on the first InitializeLayout only and every later rebind of this combo keeps
        ' that first layout.
        Static bBusy As Boolean = False
        If bBusy Then Exit Sub

        Try
            Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn
            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False

            Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
            Do While oEnumerator.MoveNext
                oColumn = oEnumerator.Current()
                ' Every column except ProgramYear is hidden, and that column is sized to the
                ' combo's width so the drop-down shows one full-width column.
                oColumn.Hidden = Not (oColumn.Key = "ProgramYear")
                If Not oColumn.Hidden Then
                    oColumn.Width = cboCurrentProgramYear.Width
                End If
            Loop
            bBusy = True
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The flag is set even when formatting throws, so a failed first layout is not retried on
        ' later rebinds.
        bBusy = True
    End Sub
    Private Sub cboCurrentProgramYear_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrentProgramYear.EnabledChanged
        If cboCurrentProgramYear.Enabled Then
            cboCurrentProgramYear.Appearance.BackColor = Color.White
        Else
            cboCurrentProgramYear.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    ''' <summary>
    ''' Switching the check box rebinds all three SSN controls between the raw and the masked
    ''' properties. Every call made while the box is checked writes one viewing record for the user
    ''' with the HOH SSN and all member SSNs, so calling this again logs another view.
    ''' </summary>
    Private Sub ViewMaskedSSNFields()
        If cbViewSSN.Checked Then
            BindField(lblHohSsn, "text", _oApplication.HOH, "ssnformatted")
            BindField(txtSSN, "value", _oApplication.HOH, "SSN")
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSN")
            ' CDate throws if ApplicationDate cannot be converted, and then no viewing record is
            ' saved even though the raw SSN bindings are already in place.
            _oApplication.SaveSSNViewingInfo(oUser.UserKey, _oApplication.ApplicationKey, CDate(_oApplication.ApplicationDate), _oApplication.HOH.SSNFormatted, _oApplication.Members.MemberSSNs(True))
        Else
            BindField(lblHohSsn, "text", _oApplication.HOH, "SSNMaskedFormatted")
            BindField(txtSSN, "value", _oApplication.HOH, "SSNMasked")
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSNMasked")
        End If
    End Sub
    ''' <summary>
    ''' Only one member may carry the HoH flag. Checking the box while the current HOH is still
    ''' flagged reverts the check, so the caseworker must clear the old flag first.
    ''' </summary>
    Private Sub cbHoH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHoH.Click
        Try
            If cbHoH.Checked Then
                If _oApplication.HOH.IsHOH Then
                    cbHoH.Checked = False
                    MessageBox.Show("Must uncheck the current HoH flag first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    ' The HOH's income view is built from the table behind the active member's
                    ' first income type, filtered to that member. The member therefore needs an
                    ' active grid row and at least one income type entry. Otherwise the exception
                    ' is caught and its message shown.
                    Dim dv As DataView = New DataView(_oApplication.Members.Item(ugdMembers.ActiveRow.Index).IncomeTypes.Item(0).ObjectData)
                    dv.RowFilter = "AppMemberKey = " & CStr(_oApplication.Members.Item(ugdMembers.ActiveRow.Index).AppMemberKey)
                    ' The member is flagged before the new HOH object is built from its row, and
                    ' the form is rebound to that object afterwards.
                    _oApplication.Members.Item(ugdMembers.ActiveRow.Index).IsHOH = True
                    _oApplication.HOH = New HOH(_oApplication.Members.Item(ugdMembers.ActiveRow.Index).MyRow, dv, _oApplication)
                    BindHOH()
                    BindTab(utcApp.Tabs(0).TabPage, True)
                End If
            Else
                ' Unchecking only clears the flag on the current HOH object; it is not replaced
                ' until another member is checked.
                If _oApplication.HOH.IsHOH Then
                    _oApplication.HOH.IsHOH = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Every row in the referral list is scanned, not just the selected one. If any row has "57" in
    ''' its third column, broken rules for the application are cleared and the matrix is not
    ''' recalculated. Otherwise the matrix is recalculated.
    ''' </summary>
    Private Sub cboReferralDropdown_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboReferralDropdown.RowSelected

        Working()
        Dim boolAdded As Boolean = False
        Dim oRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        For Each oRow In cboReferralDropdown.Rows
            ' Cells(2) is compared as display text, so the value must match exactly as shown.
            If oRow.Cells(2).Text = "57" Then
                _oApplication.ClearBrokenRules(_oApplication.ApplicationKey)
                boolAdded = True
            End If
        Next

        If Not boolAdded Then
            _oApplication.Matrix.RecalcMatrix(True)
        End If
        cmdAddReferral.Focus()
        NotWorking()
    End Sub

#End Region

#Region "Form Specific Code"

#Region "Building the Income Calculator"
	Private Sub BindIncomeCalculator()
		Dim ctr As Int32 = 0


		If oIncomeDetails Is Nothing Then oIncomeDetails = _oApplication.IncomeDetails

		dvIncomeDetails = oIncomeDetails.IncomeDtlList
		dvIncomeMembers = oIncomeDetails.IncomeMemberList
		dvIncomePeriods = oIncomeDetails.IncomePeriodList
		dvIncomeCodes = oIncomeDetails.IncomeCodeList

		'create the grid to hold the itemized incomes
		With Me.grdIncomeDetails
			.DataSource = dvIncomeDetails
			With .DisplayLayout.Bands(0)
				' All grid cells are read-only. Lines change only through the entry fields and
				' the Add/Done and Remove buttons.
				For ctr = 0 To .Columns.Count - 1
					.Columns(ctr).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
				Next
			End With
		End With

		'build a combo that holds a list of members living in the home
		If Me.ugdMembers.Rows.Count = 0 Then
			With Me.cboMemberForIncome
				.DataSource = _oApplication.Members
				.DisplayMember = "FullName"
				.ValueMember = "AppMemberKey"
				.SelectedRow = Nothing
			End With
		Else
			With Me.cboMemberForIncome
				.DataSource = Me.ugdMembers.DataSource
				.DisplayMember = "FullName"
				.ValueMember = "AppMemberKey"
				.SelectedRow = Nothing
			End With
		End If

		'build a combo that holds the lookup values for the possible damage amounts
		With Me.cboTimeType
			.DataSource = dvIncomePeriods
			.DisplayMember = "FrequencyDesc"
			.ValueMember = "IncomeFrequencyTypeKey"
		End With

		With Me.cboIncomeType
			.DataSource = dvIncomeCodes
			.DisplayMember = "CodeDescription"
			.ValueMember = "CodeKey"
		End With

		Me.btnAddIncomeLine.Visible = True
		Me.btnRemoveIncomeLine.Visible = True

		MyBase.BindField(btnAddIncomeLine, "Enabled", _oApplication, "SetEditMode")
		MyBase.BindField(btnRemoveIncomeLine, "Enabled", _oApplication, "SetEditMode")


	End Sub

	Private Sub ActivateIncomeCalculatorPage()

		'bring the focus to the first line
		With grdIncomeDetails
			If .Rows.Count > 0 Then .Rows(0).Selected = True
		End With

		'set grand total values
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		Me.lblIncomePeriod.Text = "Income Period " & _oApplication.ApplicationDate.AddYears(-1).ToString("MM/dd/yyyy") & " to " & _oApplication.ApplicationDate.AddDays(-1).ToString("MM/dd/yyyy")

		'Set Starter Dates
		Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)

		'Set all other starter values
		SetStarterIncomeValues()

		If Me.cboTimeType.Rows.Count > 0 Then Me.cboTimeType.Rows(0).Selected = True


	End Sub

	Private Sub SetStarterIncomeValues()
		Me.iEditIncomeDetailKey = 0
		Me.ucePaymentAmount.Value = 0D
		Me.uceTotalThisLine.Value = 0D
		Me.uneHowOften.Value = 1.0
		Me.uneTimeFrame.Value = 1.0
		Me.txtIncomeDescription.Text = ""

		Me.btnAddIncomeLine.Text = "Add to list"
		Me.btnRemoveIncomeLine.Text = "Blank"

	End Sub

	Private Sub UpdateIncomeDetailCalculation()
		Dim nDays As Int32 = 0
		Dim nDailyPayment As Decimal = 0
		Dim nRoundedPayment As Decimal = 0
		Dim nActualAmount As Decimal = 0
		Dim nTotalPayments As Decimal = 0
		Dim dStartDate As Date
		Dim dEndDate As Date
		Dim nPaymentAmount As Decimal
		Dim nHowOften As Decimal
		Dim nTimeFrame As Decimal
		Dim sTimeType As String = ""
		Dim nTypeDivision As Decimal = 1D
		Dim nRoundedTotalPayment As Decimal = 0

		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then

				'This subroutine calculates the total amount of an income amount on the screen 
				'based on the lapsed time between the start/end dates and the type of time given
				'so it is important to make sure everything is filled before letting it fly!
				dStartDate = CDate(Me.dteStartIncomePeriod.Value)
				dEndDate = CDate(Me.dteEndIncomePeriod.Value)

				nPaymentAmount = Me.ucePaymentAmount.Value
				nHowOften = CDec(Me.uneHowOften.Value)
				nTimeFrame = CDec(Me.uneTimeFrame.Value)

				nActualAmount = 0

				'first, how many days does the income period span?
				nDays = CInt(DateDiff(DateInterval.Day, dStartDate, dEndDate) + 1)

				With Me.cboTimeType
					If .SelectedRow Is Nothing Then
						sTimeType = "Blank"
					Else
						sTimeType = CStr(.SelectedRow.Cells("FrequencyName").Value)
					End If
				End With

				Select Case sTimeType

					Case "Day"
						'divide out total days by 1
						nDailyPayment = nDays
						nTypeDivision = 0

					Case "Week"
						nDailyPayment = nDays / 7
						nTypeDivision = 1

					Case "Month"

						' Months are scaled by 12/365 so a full year of 365 days gives exactly
						' 12 payments. A 366-day span gives 12.03, which the half rounding
						' below brings back to 12.
						nDailyPayment = (nDays * 12) / 365
						nTypeDivision = 0.5D

					Case "Year"

						nDailyPayment = nDays / 365
						nTypeDivision = 0.25D

					' Covers no selected frequency ("Blank") or an unknown name. The count is
					' a single payment, scaled only by How Often and Time Frame.
					Case Else
						nDailyPayment = 1
						nTypeDivision = 0

				End Select

				nDailyPayment = nDailyPayment * nHowOften
				' uneTimeFrame must not be zero, because Decimal division by zero throws
				' DivideByZeroException. Example: 2 payments every 1 week over 365 days gives
				' 52.14 * 2 / 1 = 104.29, which rounds to 104.
				nDailyPayment = nDailyPayment / nTimeFrame

				' A negative count happens when the end date is before the start date or when
				' How Often is negative. Clamping it means the line total shows 0 instead of a
				' negative amount.
				If nDailyPayment <= 0 Then nDailyPayment = 0

				' Day and the fallback case keep a fractional count with no rounding. Example:
				' Day over 365 days, once every 7, gives 52.14 payments, not 52.
				If nTypeDivision <= 0 Then
					nTotalPayments = nDailyPayment
				Else
					' Rounds the count to the nearest multiple of nTypeDivision, then to a
					' whole number away from zero. Example for Month over 200 days: 200 * 12 /
					' 365 = 6.575, / 0.5 = 13.15, rounds to 13, * 0.5 = 6.5, then 7. Year over
					' 200 days: 0.548 / 0.25 = 2.19, rounds to 2, * 0.25 = 0.5, then 1.
					nRoundedPayment = nDailyPayment / nTypeDivision
					nRoundedPayment = Math.Round(nRoundedPayment, 0)
					nRoundedPayment = nRoundedPayment * nTypeDivision
					nTotalPayments = nRoundedPayment
					nTotalPayments = Math.Round(nTotalPayments, 0, MidpointRounding.AwayFromZero)

				End If

				' Math.Round defaults to banker's rounding, so a half cent goes to the even
				' cent. Example: 52 payments of 250.00 gives 13000.00.
				nRoundedTotalPayment = Math.Round(nTotalPayments * nPaymentAmount, 2)

				'this is the variable used to send to the database object for inserts
				Me.nNumPayments = nTotalPayments

				Me.lblNumPayments.Text = nTotalPayments.ToString("#,##0.00")

				'Round to the nearest 2 digits and return to display and the hidden value to keep track of updates
				Me.uceTotalThisLine.Value = nRoundedTotalPayment
				' The hidden copy keeps the computed total. If the visible total differs from
				' it when the line is added, the line is flagged as overridden by the user.
				Me.uceActualValueHidden.Value = nRoundedTotalPayment


			End If

		End If

	End Sub

	Private Sub ucePaymentAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucePaymentAmount.Enter
		Me.ucePaymentAmount.SelectAll()

	End Sub

	Private Sub ucePaymentAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucePaymentAmount.LostFocus
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub uneHowOften_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHowOften.Enter
		Me.uneHowOften.SelectAll()
	End Sub

	Private Sub uneHowOften_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHowOften.Leave
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub unetimeFrame_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneTimeFrame.Enter
		Me.uneTimeFrame.SelectAll()
	End Sub

	Private Sub uneTimeFrame_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneTimeFrame.Leave
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub dteStartIncomePeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteStartIncomePeriod.Enter
		Me.dteStartIncomePeriod.SelectAll()
	End Sub

	Private Sub dteStartIncomePeriod_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteStartIncomePeriod.Leave
		'look at date values first for errors
		'cannot be in the future
		'cannot be more than one year from the application date to make easier for data entry
		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			' Clamps the date into the window from ApplicationDate minus one year to
			' ApplicationDate minus one day. Start and end are clamped separately, so start <=
			' end is only enforced when the line is added.
			If Me.dteStartIncomePeriod.Value > _oApplication.ApplicationDate.AddDays(-1) Then Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)
		End If

		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			If Me.dteStartIncomePeriod.Value < _oApplication.ApplicationDate.AddYears(-1) Then Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		End If

		UpdateIncomeDetailCalculation()

	End Sub

	Private Sub dteEndIncomePeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEndIncomePeriod.Enter
		Me.dteEndIncomePeriod.SelectAll()
	End Sub

	Private Sub dteEndIncomePeriod_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEndIncomePeriod.Leave
		'look at date values first for errors
		'cannot be in the future
		'cannot be more than one year from the application date to make easier for data entry
		If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then
			If Me.dteEndIncomePeriod.Value > _oApplication.ApplicationDate.AddDays(-1) Then Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)
		End If

		If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then
			If Me.dteEndIncomePeriod.Value < _oApplication.ApplicationDate.AddYears(-1) Then Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		End If

		UpdateIncomeDetailCalculation()

	End Sub

	Private Sub cboTimeType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTimeType.ValueChanged
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub uceTotalThisLine_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceTotalThisLine.Enter
		Me.uceTotalThisLine.SelectAll()
	End Sub

	Private Sub SynchIncomeTopWithSelectedRow()
		Dim nEditIncomeKey As Int32 = 0
		Dim drIncomeLine As DataRow = Nothing

		With Me.grdIncomeDetails
			If .ActiveRow Is Nothing Then Exit Sub

			' A row with IncomeTypeCK 0 is treated as blank. It resets the entry fields
			' instead of loading them.
			If .ActiveRow.Cells("IncomeTypeCK").Value = 0 Then
				SetStarterIncomeValues()
				Exit Sub

			End If

		End With

		nEditIncomeKey = CInt(Me.grdIncomeDetails.ActiveRow.Cells("ApplicationMemberIncomeDetailKey").Value)
		drIncomeLine = Me.oIncomeDetails.DetailRow(nEditIncomeKey)

		With drIncomeLine

			Me.iEditIncomeDetailKey = CInt(.Item("ApplicationMemberIncomeDetailKey"))
			Me.cboMemberForIncome.Value = .Item("AppMemberKey")
			Me.ucePaymentAmount.Value = CDec(.Item("IncomeAmount"))
			Me.uneHowOften.Value = .Item("PayCount")
			Me.uneTimeFrame.Value = .Item("FrequencyCount")
			Me.cboTimeType.Value = .Item("IncomeFrequencyTypeKey")
			Me.dteStartIncomePeriod.Value = IIf(IsDBNull(.Item("StartDate")), FormatDateTime(Now(), DateFormat.ShortDate).ToString, .Item("StartDate"))
			Me.dteEndIncomePeriod.Value = IIf(IsDBNull(.Item("EndDate")), FormatDateTime(Now(), DateFormat.ShortDate).ToString, .Item("EndDate"))
			Me.cboIncomeType.Value = .Item("IncomeTypeCK")
			Me.txtIncomeDescription.Text = CStr(.Item("IncomeDesc"))

			'now calculate what the total means for this line
			UpdateIncomeDetailCalculation()

			'If the user has re-set the line total, populate it for them to adjust
			If CBool(.Item("LineTotalWasOverridden")) = True Then
				Me.uceTotalThisLine.Value = CDec(.Item("IncomeLineTotal"))
			End If


		End With

		' These captions show that the entry fields now edit an existing line.
		' SetStarterIncomeValues switches them back to add mode.
		Me.btnAddIncomeLine.Text = "Done"
		Me.btnRemoveIncomeLine.Text = "Remove"

	End Sub

	Private Sub grdIncomeDetails_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles grdIncomeDetails.AfterSelectChange
		SynchIncomeTopWithSelectedRow()
	End Sub

	Private Sub grdIncomeDetails_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdIncomeDetails.AfterRowActivate
		SynchIncomeTopWithSelectedRow()
	End Sub

	Private Sub btnAddIncomeLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddIncomeLine.Click
		Dim bIsNowOverridden As Boolean = False

		If Me.cboMemberForIncome.Value = Nothing Then
			MessageBox.Show("Please select a member first before adding an income.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If

		If Me.cboIncomeType.Value = Nothing Then
			MessageBox.Show("Please select an income type first before adding an income.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If


		'This is a must since we altered the UI earlier to gray-out a column so we know if we should consider the calculation to adopt the user's override or go with ours.
		If Me.uceTotalThisLine.Value <> Me.uceActualValueHidden.Value Then bIsNowOverridden = True

		'has to be date value both or cannot update
		'ended cannot be less than started
		If IsDBNull(Me.dteStartIncomePeriod.Value) Then
			MessageBox.Show("The Start and End Date must both be set.", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		If IsDBNull(Me.dteEndIncomePeriod.Value) Then
			MessageBox.Show("The Start and End Date must both be set.", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		If Me.dteEndIncomePeriod.Value < Me.dteStartIncomePeriod.Value Then
			MessageBox.Show("The End-Date is earlier than the Start-Date", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		' A key of 0 means no grid line is being edited, so a new row is saved. Any other key
		' updates that existing row.
		If Me.iEditIncomeDetailKey = Nothing Then
			Me.oIncomeDetails.SaveNewDetailRow(Me.cboMemberForIncome.Text, _
			CStr(Me.cboIncomeType.SelectedRow.Cells("CodeName").Value), Me.txtIncomeDescription.Text, _
			Me.ucePaymentAmount.Value, CDec(Me.uneHowOften.Value), _
			CDec(Me.uneTimeFrame.Value), Me.cboTimeType.Text, CDate(Me.dteStartIncomePeriod.Value), CDate(Me.dteEndIncomePeriod.Value), _
			Me.nNumPayments, Me.uceTotalThisLine.Value, CInt(Me.cboMemberForIncome.Value), CInt(Me.cboIncomeType.Value), CInt(Me.cboTimeType.Value), bIsNowOverridden)

		Else
			Dim dr As DataRow = Me.oIncomeDetails.DetailRow(Me.iEditIncomeDetailKey)
			Dim iWasMemberAppMemberKey As Int32 = -1

			'Adjust the member IncomeTotal for the new member
			If dr("AppMemberKey") <> Me.cboMemberForIncome.Value Then iWasMemberAppMemberKey = CInt(dr("AppMemberKey"))

			Me.oIncomeDetails.UpdateDetailRow(Me.iEditIncomeDetailKey, Me.cboMemberForIncome.Text, _
			CStr(Me.cboIncomeType.SelectedRow.Cells("CodeName").Value), Me.txtIncomeDescription.Text, _
			Me.ucePaymentAmount.Value, CDec(Me.uneHowOften.Value), _
			CDec(Me.uneTimeFrame.Value), Me.cboTimeType.Text, CDate(Me.dteStartIncomePeriod.Value), CDate(Me.dteEndIncomePeriod.Value), _
			Me.nNumPayments, Me.uceTotalThisLine.Value, CInt(Me.cboMemberForIncome.Value), CInt(Me.cboIncomeType.Value), CInt(Me.cboTimeType.Value), bIsNowOverridden)

			'One more to also fix the previous member before applying this update 
			If iWasMemberAppMemberKey > 0 Then Me.oIncomeDetails.UpdateMemberTotalIncome(iWasMemberAppMemberKey)

		End If

		'clear the grid selection
		Me.grdIncomeDetails.Selected.Rows.Clear()

		'now that the database is updated, update the main members table totals
		Me.oIncomeDetails.UpdateMemberTotalIncome(CInt(Me.cboMemberForIncome.Value))

		'reset the screen 
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		SetStarterIncomeValues()
		Me.cboMemberForIncome.Focus()

		Me.BindMembers()

	End Sub

	Private Sub btnRemoveIncomeLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveIncomeLine.Click
		Dim rc As New DialogResult

		' With no line being edited, Remove only clears the entry fields.
		If Me.iEditIncomeDetailKey = Nothing Then
			SetStarterIncomeValues()
		Else
			'give the user a chance to abort, because once the line is gone, it is gone!
			rc = MessageBox.Show("Are you sure you want to remove the highlighted Income-Detail entry?", "Confirm Removal", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
			If rc = Windows.Forms.DialogResult.Yes Then
				'remove the record from the dataset
				Me.oIncomeDetails.RemoveDetailRow(Me.iEditIncomeDetailKey)
			End If
		End If

		'clear the grid selection
		Me.grdIncomeDetails.Selected.Rows.Clear()

		'now that the database is updated, update the main members table totals
		Me.oIncomeDetails.UpdateMemberTotalIncome(CInt(Me.cboMemberForIncome.Value))

		'reset the screen 
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		SetStarterIncomeValues()
		Me.cboMemberForIncome.Focus()

		Me.BindMembers()

	End Sub


#End Region


#Region "Claims Control"
	Protected Sub BindClaimMembersOver18()
		Me.ddClaimHHMember.DataSource = Me._oApplication.Members.MembersOver18
		Me.ddClaimHHMember.DisplayMember = "FullName"
		Me.ddClaimHHMember.ValueMember = "AppMemberKey"
		Me.ddClaimHHMember.DataBind()

		' Any existing "value" binding is removed first, because adding a second binding for
		' the same property throws. This lets the method be called again, as
		' ClearInvalidClaimMembers does.
		If Not Me.ddClaimHHMember.DataBindings.Item("value") Is Nothing Then Me.ddClaimHHMember.DataBindings.Remove(Me.ddClaimHHMember.DataBindings.Item("value"))
		MyBase.BindField(Me.ddClaimHHMember, "value", Me._oApplication.Claims, "BillToAppMemberKey")

	End Sub

	Protected Sub ClearInvalidClaimMembers()
		'This routine is to make sure that if a user has configured a billing member out of the household
		'they must rectify that before allowing save.
		Dim membersOver18 As List(Of BL.App.Members.MemberOver18)
		Dim nNewBillingAppMemberKey As Int32
		membersOver18 = Me._oApplication.Members.MembersOver18
		'loop thru the claims list
		For Each clm As BL.App.Claim In Me._oApplication.Claims
			' 0 means no billing member. Any claim whose bill-to member is not in the over-18
			' list is reset to it.
			nNewBillingAppMemberKey = 0
			'loop thru the members over 18 to see if the 18 member that is living in the house is still over 18. 
			'Test to see if 18+ list  has this appmemberKey in it before restoring it
			For Each MemberOver18 As BL.App.Members.MemberOver18 In membersOver18
				If MemberOver18.AppMemberKey = clm.BillToAppMemberKey Then
					nNewBillingAppMemberKey = MemberOver18.AppMemberKey
					Exit For
				End If
			Next 'member
			clm.BillToAppMemberKey = nNewBillingAppMemberKey
		Next 'claim
		' Rebinds so the combo lists the current over-18 members and shows the reset keys.
		Me.BindClaimMembersOver18()
	End Sub

	Private Sub ddClaimHHMember_PropertyChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.PropertyChangedEventArgs) Handles ddClaimHHMember.PropertyChanged

		' Only for landlord claims: this copies the billing names from the active claim row.
		' It runs on every property change of the combo.
		If ((Me.chkIsLandlord.Checked = True) AndAlso (Not Me.grdClaims.ActiveRow Is Nothing)) Then
			Me.txtBillingLastName.Text = CStr(Me.grdClaims.ActiveRow.Cells.Item("BillToLastName").Value)
			Me.txtBillingFirstName.Text = CStr(Me.grdClaims.ActiveRow.Cells.Item("BillToFirstName").Value)
		End If

	End Sub

#End Region

#Region "Utility Information"
	Private Sub BindUtilityProviders()
		'only make active the vendors that are currently active!
		'load all vendors that are active and are managed by EVDELIN
		_oVendors.LoadExisting(True, -1, -1, False, False)

		Dim dtVendors As DataTable = Me._oVendors.ObjectData

		With dtVendors

			' A blank row with key -1 goes at the top so either utility can be left
			' unselected. Both filters below keep this row.
			Dim newRow As DataRow = .NewRow()
			newRow("EAPVendorKey") = "-1"
			newRow("VendorName") = " "
			.Rows.InsertAt(newRow, 0)

			Dim dvElectricHeat As New DataView
			Dim dvElectricOnly As New DataView

			dvElectricHeat.Table = dtVendors
			dvElectricHeat.RowFilter = "EAPVendorKey = -1 OR IsActive = True"

			dvElectricOnly.Table = dtVendors
			' In a RowFilter, AND binds tighter than OR. This reads as -1 OR (active AND
			' electric), while the heating list shows every active vendor.
			dvElectricOnly.RowFilter = "EAPVendorKey = -1 OR IsActive = True AND IsElectric = True"

			Me.BindField(Me.cboHeatingUtility, "enabled", _oApplication, "IsEAPEnabled")
			Me.BindField(Me.txtHeatingAccountNumber, "readonly", _oApplication, "IsEAPReadOnly")

			Me.BindField(Me.cboElectricUtility, "enabled", _oApplication, "IsEAPEnabled")
			Me.BindField(Me.txtElectricAccountNumber, "readonly", _oApplication, "IsEAPReadOnly")

			Me.cboHeatingUtility.DataSource = dvElectricHeat
			Me.cboHeatingUtility.ValueMember = "EAPVendorKey"
			Me.cboHeatingUtility.DisplayMember = "VendorName"
			Me.cboHeatingUtility.DataBind()

			Me.cboElectricUtility.DataSource = dvElectricOnly
			Me.cboElectricUtility.ValueMember = "EAPVendorKey"
			Me.cboElectricUtility.DisplayMember = "VendorName"
			Me.cboElectricUtility.DataBind()


			' The Value bindings come after DataBind so the bound vendor key has a list row to
			' match.
			Me.BindField(Me.cboElectricUtility, "Value", _oApplication, "ElectricEAPVendorKey")
			Me.BindField(Me.txtElectricAccountNumber, "Text", _oApplication, "ElectricAccountNumber")

			Me.BindField(Me.cboHeatingUtility, "Value", _oApplication, "HeatEAPVendorKey")
			Me.BindField(Me.txtHeatingAccountNumber, "Text", _oApplication, "HeatAccountNumber")

			Me.BindField(HeatSourceInstallationYearTxt, "Text", _oApplication, "HeatSourceInstallationyear")
			Me.BindField(WaterHeaterInstallationYearTxt, "Text", _oApplication, "WaterHeaterInstallationYear")

			Me.BindField(Me.txtTotalAnnualUtilityCost, "Value", _oApplication, "TotalAnnualUtilityCost")
			Me.BindField(Me.txtAverageUnitRate, "Value", _oApplication, "AverageUnitRate")
			Me.BindField(Me.txtAnnualUnitUsage, "Value", _oApplication, "AnnualUnitUsage")
			Me.BindField(Me.BudgetBillingCbo, "Value", _oApplication, "BudgetBilling")

			Me.uCboEVDenialReason.DataSource = _oApplication.PossibleDenialReasons
			Me.uCboEVDenialReason.ValueMember = "CodeKey"
			Me.uCboEVDenialReason.DisplayMember = "CodeDescription"
			Me.uCboEVDenialReason.DataBind()
			Me.uCboHVDenialReason.DataSource = _oApplication.PossibleDenialReasons
			Me.uCboHVDenialReason.ValueMember = "CodeKey"
			Me.uCboHVDenialReason.DisplayMember = "CodeDescription"
			Me.uCboHVDenialReason.DataBind()

			Me.BindField(Me.uCboEVDenialReason, "Value", _oApplication, "EVClaimDenialKey")
			Me.BindField(Me.uCboHVDenialReason, "Value", _oApplication, "HVClaimDenialKey")

		End With
	End Sub

#End Region

#End Region

#Region "Claim Functions"
    ''' <summary>
    ''' The selected member's name is used only when both the text box and the claim's stored
    ''' bill-to name are empty. In every other case the claim's stored name replaces what is in the
    ''' box.
    ''' </summary>
    Private Sub SetBillingName()
        Dim oHHM As Members.MemberOver18 = CType(ddClaimHHMember.SelectedItem.ListObject, Members.MemberOver18)

        If (Me.txtBillingFirstName.Text = "" And CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToFirstName = "") Then
            Me.txtBillingFirstName.Text = oHHM.FirstName
        Else
            Me.txtBillingFirstName.Text = CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToFirstName
        End If

        If (Me.txtBillingLastName.Text = "" And CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToLastName = "") Then
            Me.txtBillingLastName.Text = oHHM.LastName
        Else
            Me.txtBillingLastName.Text = CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToLastName
        End If
    End Sub

    Private Sub ddClaimHHMember_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddClaimHHMember.ValueChanged
        ' SetBillingName dereferences both the selected member and the active claim row, so it
        ' runs only when both exist.
        If Not ddClaimHHMember.SelectedItem Is Nothing AndAlso (Not Me.grdClaims.ActiveRow Is Nothing) Then
            SetBillingName()
            ' This must come after SetBillingName so that the freshly filled names, not the old
            ' text, are written to the claim row.
            UpdateBillingName()
        End If
        ' This runs even with no selection, so the landlord, power of attorney and third party
        ' boxes stay consistent with the member value.
        UpdateClaimType()

        'set up the claims so they are deleted if two heatng fuel claims to same member
        _oApplication.Claims.ValidateClaimMembers()

    End Sub

    Private Sub grdClaims_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdClaims.AfterRowActivate
        Try
            ' The funding source combo follows the claim just activated. A failure reading the
            ' cell leaves the combo as it was.
            Me.cboFundingSource.Value = Me.grdClaims.ActiveRow.Cells("EAPFPKey").Value
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Either box losing validation writes both names to the active claim row.
    ''' </summary>
    Private Sub txtBillingName_FocusChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillingLastName.Validated, txtBillingFirstName.Validated
        UpdateBillingName()
    End Sub

    Private Sub UpdateBillingName()

        If Not Me.grdClaims.ActiveRow Is Nothing Then
            Me.grdClaims.ActiveRow.Cells("BillToLastName").Value = Me.txtBillingLastName.Text
            Me.grdClaims.ActiveRow.Cells("BillToFirstName").Value = Me.txtBillingFirstName.Text
        End If


    End Sub

    Private Sub cboElectricUtility_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CFLChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CFLChk.CheckedChanged
        _oApplication.SetVendorSponsoredProgram(Me.CFLChk.Checked)
    End Sub

    Private Sub chkIsLandlord_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsLandlord.CheckedChanged
        If Me.chkIsLandlord.Checked Then
            ' The member is reset to 0 before UpdateClaimType runs. Otherwise its first block
            ' would see a member still selected and uncheck the box that was just checked.
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub

    ''' <summary>
    ''' This keeps a claim either tied to a household member, meaning the member value is not 0, or
    ''' marked as landlord, power of attorney or third party, never both. Clearing the boxes here
    ''' fires their CheckedChanged handlers, which call back into this method. On that second pass
    ''' nothing changes.
    ''' </summary>
    Private Sub UpdateClaimType()
        If (Me.ddClaimHHMember.Value <> 0) Then
            Me.chkIsLandlord.Checked = False
            Me.IsPOAChk.Checked = False
            Me.IsThirdPartyChk.Checked = False
        End If

        If Not Me.chkIsLandlord.Checked AndAlso Not Me.IsPOAChk.Checked AndAlso _
                Not Me.IsThirdPartyChk.Checked Then
            Me.ddClaimHHMember.Enabled = True
        Else
            ' If any of the three boxes is checked, the member list is locked on its first item.
            Me.ddClaimHHMember.Enabled = False
            Me.ddClaimHHMember.SelectedIndex = 0
        End If

    End Sub


    Private Sub IsThirdPartyChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsThirdPartyChk.CheckedChanged

        If Me.IsThirdPartyChk.Checked Then
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub

    Private Sub IsPOAChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsPOAChk.CheckedChanged
        If Me.IsPOAChk.Checked Then
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub
#End Region


    Private Sub mskMobileNumber_LostFocus() Handles mskMobileNumber.Leave

        'ver 1.05 validate the carrier service is selected if a phone number is entered
        If cboMobileCarrier.SelectedValue < 0 AndAlso Not String.IsNullOrEmpty(mskMobileNumber.Text.ToString) Then
            MessageBox.Show("A Carrier service must be selected if there is a mobile phone number entered.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus returns to the number, so the number and carrier are sorted out together.
            mskMobileNumber.Focus()
        End If
    End Sub

    Private Sub VendorMaskCheck_ValueChange() Handles cboVendorName.ValueChanged
        ' The vendor list is loaded only on first use. The lookup is limited to vendors of the
        ' agency the user is acting as.
        If _oVendors.Vendors Is Nothing Then
            _oVendors.LoadExisting()
        End If
        EditVendor.VendorKey = cboVendorName.Value
        Dim oVend As Vendor = _oVendors.AllVendors(oUser.ActAsAgencyKey).Find(AddressOf EditVendor.ChkEsco)

        If Not oVend Is Nothing AndAlso Not oVend.PremiseCodeMask Is Nothing AndAlso _
         Not oVend.PremiseCodeMask = "" Then
            ' A missing or blank mask clears the input mask, so the previous vendor's format is
            ' not kept.
            Me.txtPremiseCode.InputMask = oVend.PremiseCodeMask
        Else
            Me.txtPremiseCode.InputMask = ""
        End If

        If Not oVend Is Nothing AndAlso Not oVend.AccountNumberMask Is Nothing AndAlso _
                Not oVend.AccountNumberMask = "" Then
            Me.txtClaimAccountNumber.InputMask = oVend.AccountNumberMask
        Else
            Me.txtClaimAccountNumber.InputMask = ""
        End If

        BindField(Me.txtClaimAccountNumber, "text", _oApplication.Claims, "AccountNmbr") ' added at start of screen to bind to claims
        BindField(Me.txtPremiseCode, "text", _oApplication.Claims, "PremiseCode") ' added at start of screen to bind to claims

    End Sub

    Private Sub txtElectricAccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtElectricAccountNumber.LostFocus
        ' The sponsored program is recalculated only when an electric account number is present. A
        ' blank or whitespace entry skips it.
        If Not Me.txtElectricAccountNumber.Text.Trim = "" Then
            _oApplication.SetVendorSponsoredProgram(Me.CFLChk.Checked)

        End If

    End Sub

#Region "Family Development Matrix Assessment and Action Plans"
    Private Sub btnRemoveAssessment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveAssessmentbtn.Click
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then
            MessageBox.Show("You cannot remove an assessment! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            If Me.FDAssessmentgrd.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an assessment to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If MessageBox.Show("Do you really want to remove this assessment?", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Working()

                ' The key comes from the last activated row. A key of 0, meaning no row was ever
                ' activated, or -1, meaning an unsaved placeholder row, skips the delete even
                ' after the user confirms.
                If _FDMatrixAssessmentKey > 0 Then
                    Dim row As DataRow = MatrixAssessmentDataTable.Rows.Find(_FDMatrixAssessmentKey)
                    ' The row is taken out of the local table first, because the reload below
                    ' reuses the cached table and would otherwise keep showing it. If the service
                    ' delete throws, the row is already gone locally, the reload is skipped and
                    ' the error is shown.
                    MatrixAssessmentDataTable.Rows.Remove(row)

                    RIAAWServiceProxy.DeleteFDMatrixAssessment(_FDMatrixAssessmentKey)
                    Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
                End If

            End If
        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally runs on every exit from the Try. This includes the no-selection return and a
            ' No answer, where Working was never called.
            Me.NotWorking()

        End Try
    End Sub

    Private Sub btnRemoveActionPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveActionPlanbtn.Click
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then
            MessageBox.Show("You cannot remove an action plan! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            If Me.FDActionPlangrd.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an action plan to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If MessageBox.Show("Do you really want to remove this action plan?", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Working()

                If _FDActionPlanKey > 0 Then
                    Dim row As DataRow = ActionPlanDataTable.Rows.Find(_FDActionPlanKey)
                    ActionPlanDataTable.Rows.Remove(row)

                    RIAAWServiceProxy.DeleteFDActionPlan(_FDActionPlanKey)
                    Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)


                End If
            End If
        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()

        End Try
    End Sub


    Private Sub grdFDAssessment_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles FDAssessmentgrd.AfterRowActivate
        ' Keeps the key of the last activated assessment row for the remove button. It is not
        ' cleared when the grid reloads.
        _FDMatrixAssessmentKey = Me.FDAssessmentgrd.ActiveRow.Cells("FDMatrixAssessmentKey").Value
    End Sub

    Private Sub grdFDActionPlans_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles FDActionPlangrd.AfterRowActivate
        _FDActionPlanKey = Me.FDActionPlangrd.ActiveRow.Cells("FDActionPlanKey").Value
    End Sub

    Private Sub grdFDAssessment_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles FDAssessmentgrd.ClickCellButton
        Dim FDMatrixAssessmentKey As Integer
        Dim frm As MatrixAssessmentFrm = Nothing

        ' Both editors require edit mode and an online connection, because the dialogs work
        ' through the web service.
        If _oApplication.SetEditMode = False Then
            MessageBox.Show("Application not in edit mode.  Please click 'Edit' button", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        If _oApplication.IsOnline = False Then
            MessageBox.Show("RIAA is offline.  Please connect to internet to view Matrix Assessment", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        FDMatrixAssessmentKey = CInt(Me.FDAssessmentgrd.ActiveRow.Cells("FDMatrixAssessmentKey").Value)

        Try
            frm = New MatrixAssessmentFrm(FDMatrixAssessmentKey, _oApplication, _Agency)

            frm.ShowDialog()
            If frm.DialogResult.Equals(Windows.Forms.DialogResult.OK) Then
                Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Forms shown with ShowDialog are not disposed when they close, so the dialog is
            ' disposed here on every path.
            If Not frm Is Nothing Then
                frm.Dispose()
                frm = Nothing
            End If
        End Try
    End Sub

    Private Sub grdFDActionPlans_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles FDActionPlangrd.ClickCellButton
        'Called when the User clicks the button on the Action Plan row in the Datagrid.
        Dim FDActionPlanKey As Integer
        Dim AssessmentGoalNumber As Integer
        Dim AssessmentRevisionNumber As Integer
        Dim FDLifeAreaKey As Integer
        Dim GoalThresholdNumber As Integer
        Dim InitialThresholdNumber As Integer
        Dim ActionPlanFrm As ActionPlanFrm = Nothing

        If _oApplication.SetEditMode = False Then
            MessageBox.Show("Application not in edit mode.  Please click 'Edit' button", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        If _oApplication.IsOnline = False Then
            MessageBox.Show("RIAA is offline.  Please connect to internet to view Matrix Assessment Action Plan", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        FDActionPlanKey = CInt(Me.FDActionPlangrd.ActiveRow.Cells("FDActionPlanKey").Value)
        AssessmentGoalNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("GoalNumber").Value)
        AssessmentRevisionNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("RevisionNumber").Value)
        FDLifeAreaKey = CInt(Me.FDActionPlangrd.ActiveRow.Cells("FDMatrixLifeAreaKey").Value)
        GoalThresholdNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("GoalThresholdNumber").Value)
        InitialThresholdNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("InitialThresholdNumber").Value)

        Try
            ' The plan date is read from the grid cell and must convert to a date, or the error
            ' handler shows the message.
            ActionPlanFrm = New ActionPlanFrm(FDActionPlanKey, _oApplication.ApplicationKey, CDate(Me.FDActionPlangrd.ActiveRow.Cells("ActionPlanDate").Value), _oApplication, _Agency, AssessmentGoalNumber, AssessmentRevisionNumber)

            ActionPlanFrm.ShowDialog()
            If ActionPlanFrm.DialogResult.Equals(Windows.Forms.DialogResult.OK) Then
                ' The revision goes up by one only when the editor returns OK, so a plan at
                ' revision 2 shows 3 after a save. On any other result the grid's current value is
                ' passed back unchanged. A value of 0 skips the update in
                ' LoadFamilyDevelopmentData.
                AssessmentRevisionNumber += 1
            End If

            'Pass the updated revision number to the Datagrid.

            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey, FDActionPlanKey, AssessmentRevisionNumber)

        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not ActionPlanFrm Is Nothing Then
                ActionPlanFrm.Dispose()
                ActionPlanFrm = Nothing
            End If
        End Try

    End Sub


    Private Sub btnAddActionPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddActionPlanbtn.Click
        Dim drow As DataRow
        Dim DTable As DataTable
        Dim ActionPlanFrm As ActionPlanFrm = Nothing
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then
            MessageBox.Show("You cannot add an action plan! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If _oApplication.ApplicationKey < 1 Then
            MessageBox.Show("An Action Plan cannot be created until the application and an assessment is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' An action plan needs a saved application and at least one assessment row in the grid.
        If Me.FDAssessmentgrd.Rows.Count = 0 Then
            MessageBox.Show("An Action Plan cannot be created until an assessment is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        DTable = Me.FDActionPlangrd.DataSource

        drow = DTable.NewRow

        Try
            ' A placeholder row with key -1 shows in the grid while the dialog is open. The same
            ' -1 tells the editor this is a new plan.
            drow("FDActionPlanKey") = -1
            drow("ActionPlanDate") = System.DateTime.Now.ToShortDateString

            DTable.Rows.Add(drow)
            Me.FDActionPlangrd.DataSource = DTable

            ' The date goes through ToShortDateString and back through CDate, so the time of day
            ' is dropped. A new plan always starts at goal 1 and revision 1.
            ActionPlanFrm = New ActionPlanFrm(-1, _oApplication.ApplicationKey, CDate(drow("ActionPlanDate")), _oApplication, _Agency, 1, 1)

            ActionPlanFrm.ShowDialog()
            ' to refresh the datagrids, and get keys if def new
            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            ' After the reload, the last row is taken to be the one just added and is made active.
            If Me.FDActionPlangrd.Rows.Count > 0 Then
                Me.FDActionPlangrd.ActiveRow = Me.FDActionPlangrd.Rows(Me.FDActionPlangrd.Rows.Count - 1)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not ActionPlanFrm Is Nothing Then
                ActionPlanFrm.Dispose()
                ActionPlanFrm = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Unlike an action plan, an assessment only needs the application to be saved. An
    ''' ApplicationKey below 1 means it has not been saved yet.
    ''' </summary>
    Private Sub btnAddAssessment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAssessmentbtn.Click
        Dim drow As DataRow
        Dim DTable As DataTable
        Dim MatrixAssessmentFrm As MatrixAssessmentFrm = Nothing
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then
            MessageBox.Show("You cannot add an assessment! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If _oApplication.ApplicationKey < 1 Then
            MessageBox.Show("A Matrix Assessment cannot be created until the application is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        DTable = Me.FDAssessmentgrd.DataSource

        drow = DTable.NewRow

        Try
            drow("FDMatrixAssessmentKey") = -1
            drow("ASsessmentDate") = System.DateTime.Now.ToShortDateString
            drow("Description") = "No Description"
            drow("AssessmentType") = "New Type"

            DTable.Rows.Add(drow)
            Me.FDAssessmentgrd.DataSource = DTable

            MatrixAssessmentFrm = New MatrixAssessmentFrm(-1, _oApplication, _Agency)

            MatrixAssessmentFrm.ShowDialog()
            ' to refresh the datagrids, and get keys if def new
            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            If Me.FDAssessmentgrd.Rows.Count > 0 Then
                Me.FDAssessmentgrd.ActiveRow = Me.FDAssessmentgrd.Rows(Me.FDAssessmentgrd.Rows.Count - 1)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not MatrixAssessmentFrm Is Nothing Then
                MatrixAssessmentFrm.Dispose()
                MatrixAssessmentFrm = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Loads the assessment and action plan tables for the grids. Only the first call after the
    ''' application's tables are cleared reads the assessments from the web service. Once the tables
    ''' are stored on the application at the end of this method, later calls reuse the assessment
    ''' table. Assessment rows added or removed locally therefore stay visible without a refetch.
    ''' </summary>
    Private Sub LoadFamilyDevelopmentData(ByVal nApplicationKey As Integer, Optional ByVal ActionPlanKey As Integer = -1, Optional ByVal RevisionNumber As Integer = 0)
        Dim myDataSet As DataSet
        Dim compressedBytes As Byte()
        Dim AssessmentDataTable As DataTable = New DataTable
        Dim ActionPlanDataTable As DataTable = New DataTable

        'Added 10/15/2008  This section of edits is to allowing expanding the assessment rows to show the action plan rows
        'without having both rows in the design time datasource.
        Me.FDAssessmentgrd.Refresh()
        'As long as this sentence is True, the data is loaded from the backend rather than
        'from the applications.  i.e. data has not been saved to the backend and user has not exited application screen
        If IsNothing(_oApplication.FamilyDevelopmentMatrix) Then
            'Retrieves the information in Compressed Format.
            compressedBytes = RIAAWServiceProxy.oSupp.GetMatrixAssessmentList(nApplicationKey)

            'Once the information is loaded into the CompressedBytes variables,
            'it is decompressed and returns a completed dataset corresponding to the
            'RIAAWServiceProxy.GetMatrixAssessmentList.
            myDataSet = Normetra.Utils.Compression.DecompressDataSet(compressedBytes)
            ' The service returns the list as the first table of the decompressed data set.
            AssessmentDataTable = myDataSet.Tables(0)
        Else
            AssessmentDataTable = _oApplication.FamilyDevelopmentMatrix
        End If

        Me.FDAssessmentgrd.DataSource = AssessmentDataTable
        Me.FDActionPlangrd.Refresh()

        ' The action plans are read again while online: their dialog stores a plan as it closes, and
        ' a new one gets its key, goal and revision there (the row added for it has none of them).
        If IsNothing(_oApplication.FamilyDevelopmentMatrix) OrElse _oApplication.IsOnline Then
            compressedBytes = RIAAWServiceProxy.oSupp.GetActionPlanList(nApplicationKey)

            myDataSet = Normetra.Utils.Compression.DecompressDataSet(compressedBytes)
            ActionPlanDataTable = myDataSet.Tables(0)
        Else
            ActionPlanDataTable = _oApplication.FamilyDevelopmentActionPlan
        End If

        ' The defaults of -1 and 0 skip this step. Only the action plan editor passes both values,
        ' to write a new revision number onto its row.
        If ActionPlanKey <> -1 And RevisionNumber <> 0 Then
            'Then we need to update the revision number
            Dim pk(0) As DataColumn
            pk(0) = ActionPlanDataTable.Columns("FDActionPlanKey")
            ' Rows.Find needs a primary key on the table, so the key is set on every call. The
            ' table may have come from the service without one. The action plan key must exist in
            ' the table, because the returned row is used directly.
            ActionPlanDataTable.PrimaryKey = pk
            Dim row As DataRow = ActionPlanDataTable.Rows.Find(ActionPlanKey)
            row("RevisionNumber") = RevisionNumber
        End If

        Me.FDActionPlangrd.DataSource = ActionPlanDataTable

        'set datasets to application
        _oApplication.FamilyDevelopmentMatrix = AssessmentDataTable
        ' From here on, the grids and the application hold the same table objects, so edits
        ' through either one are seen by both.
        _oApplication.FamilyDevelopmentActionPlan = ActionPlanDataTable

    End Sub

#End Region

    ''' <summary>
    ''' A change to either notification box is reported to the application.
    ''' </summary>
    Private Sub Notification_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMobileNotification.CheckedChanged, chkEmailNotify.CheckedChanged
        _oApplication.NotificationsOptInChange()
    End Sub

#Region " Reporting "

    Private Sub uBtnPrintScoreSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uBtnPrintScoreSheet.Click

        Dim t3, dtHeadings, dtScores As DataTable
        Dim dvScores As New DataView
        Dim oFD As New FamilyDevelopmentMatrix
        Dim ds As DataSet
        Dim rep As New rptFDScoreSheet
        Dim i, c, j, iAssessments(3), k, l, INC As Integer
        Dim iVals(3) As Integer
        Dim accumulator As Integer
        Dim bFiller As Boolean = False
        Dim dr As DataRow

        'get the number of selected rows
        j = Me.FDAssessmentgrd.Selected.Rows.Count

        'if no rows are selected then select the first 4 - that's all that will fit anyway
        If j < 1 AndAlso Me.FDAssessmentgrd.Rows.Count < 5 Then
            ' With nothing selected and fewer than five rows, every row is selected for the
            ' report. bFiller records this so the selection is cleared afterwards.
            j = Me.FDAssessmentgrd.Rows.Count

            For l = 0 To j - 1
                Me.FDAssessmentgrd.Rows(l).Selected = True
            Next


            bFiller = True

        ElseIf j < 1 Then
            MessageBox.Show("An assessment must be selected to run this report", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

            'if more than 4 are selected, then only select the first 4, that's all that will fit
        ElseIf j > 4 Then
            MessageBox.Show("Only the first 4 assessments selected will be on this report", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            j = 4
        End If


        If j > 0 Then
            'get all the selected ids into an array
            For c = 0 To j - 1
                ' Unused slots stay 0, so the report gets 0 for each missing assessment.
                iAssessments.SetValue(Me.FDAssessmentgrd.Selected.Rows(c).Cells("FDMatrixAssessmentKey").Value, c)
            Next
        Else
            ' Reached only when the grid has no rows.
            MessageBox.Show("An assessment must be created to run this report", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If

        'set the ds so we can work with it
        ds = oFD.rptMatrixAScoreSheet(iAssessments.ElementAtOrDefault(0), iAssessments.ElementAtOrDefault(1), iAssessments.ElementAtOrDefault(2), iAssessments.ElementAtOrDefault(3))

        'load the tables up
        t3 = ds.Tables(0)
        dtHeadings = ds.Tables(1)
        dtScores = ds.Tables(2)

        'create columns to capture the essence
        dtScores.Columns.Add("Points2")
        dtScores.Columns.Add("Points3")
        dtScores.Columns.Add("Points4")
        dtScores.Columns.Add("ThresholdDescription3")
        dtScores.Columns.Add("ThresholdDescription4")
        dtScores.Columns.Add("ThresholdDescription5")
        dtScores.Columns.Add("Totals2")
        dtScores.Columns.Add("Totals3")
        dtScores.Columns.Add("Totals4")
        dtScores.Columns.Add("Totals5")

        k = 2
        l = 4

        'get the Points info into the populated columns
        While k <= 4
            dvScores.Table = dtScores
            dvScores.RowFilter = "ColumnDetailNumber = " & k.ToString
            For i = 0 To dvScores.Count - 1

                'This just works! '
                dtScores.Rows(i)(l + 3) = dvScores(i)("ThresholdDescription")
                dtScores.Rows(i)(l) = dvScores(i)("Points")


            Next
            k = k + 1
            l = l + 1
        End While

        ' Only ColumnDetailNumber 1 rows are kept, so they must be the first rows of dtScores for the
        ' copied values to line up.
        dvScores.RowFilter = "ColumnDetailNumber = " & 1
        dtScores = dvScores.ToTable

        ' Sums columns 3 to 6 and puts each total in the first row, 7 columns to the right.
        c = 3
        Do
            For Each dr In dtScores.Rows
                accumulator = accumulator + IIf(IsDBNull(dr(c)), 0, dr(c))

            Next
            ' Needs at least three rows. When row 2 of a column is empty, nothing is written and
            ' that sum carries into the next column.
            If Not IsDBNull(dtScores.Rows(2)(c)) Then
                dtScores.Rows(0)(c + 7) = accumulator
                accumulator = 0
            End If

            c = c + 1
        Loop While c <= 6


        rep.txtAgencyName.Text = _Agency.AgencyName
        rep.txtName.Text = _oApplication.HOH.FullNameReversed
        rep.txtReportDate.Text = Date.Today.ToShortDateString
        ' dtHeadings must have at least one row holding the column headings.
        rep.txtColumn2.Text = dtHeadings.Rows(0)("Column2").ToString
        rep.txtColumn3.Text = dtHeadings.Rows(0)("Column3").ToString
        rep.txtColumn4.Text = dtHeadings.Rows(0)("Column4").ToString
        rep.txtColumn5.Text = dtHeadings.Rows(0)("Column5").ToString


        rep.DataSource = dtScores

        rep.Run()

        ZennoLio.ReportViewer.ViewReport(rep.Document)

        'if no rows were selected and you just selected them for the report then
        'unselect them now
        If bFiller Then
            For INC = 0 To j - 1
                Me.FDAssessmentgrd.Rows(INC).Selected = False
            Next

        End If

    End Sub


#End Region


    Public Structure AuditInfo
        Public drInfo As DataRow
        Public iStateCompletedCol, iAgencyCompletedCol, iAgencyUserCol, iStateUserCol, _
            iAgencyAuditDateCol, iStateAuditDateCol, iAgencyFindingsCountCol, iStateFindingsCountCol, _
            iAgencyFindingsCountOrig, iStateFindingsCountOrig As Integer
        ''' <summary>
        ''' drInfo must be set before indexing.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As Object
            Get
                Return drInfo.Item(index)
            End Get
            Set(ByVal value As Object)
                drInfo.Item(index) = value
            End Set
        End Property

    End Structure

End Class
