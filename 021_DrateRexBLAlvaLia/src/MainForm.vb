' Hosts the program's main MDI window: a menu tree opens data screens and reports as MDI children,
' a status bar shows the connection state and status text, and a docked pane lists applications
' saved offline and waiting for upload. Almost every menu handler passes Me to a shared Show/Print
' helper, so the helpers receive this form as their parent. The logged-on RIAAIdentity held in
' oUser is shared state for the whole form: it supplies the menu rights, the acting agency, the
' offline flag and the status messages that come back through its events. MainForm_Load must
' finish before agency switches trigger a data download; bIsLoading holds that back during
' startup.
Option Strict Off
Option Explicit On

Imports DrateRex.BL.App
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.Pay
Imports DrateRex.BL.WebSvcs
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.Security
Imports DrateRex.BL.SuppData
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.CymeNia
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.Tran
Imports Infragistics.Win
Imports System.ComponentModel
Imports System.Management
Imports System.Math
Imports System.Threading
Imports EVDELINSplash
Imports Infragistics.Win.UltraWinDock
Imports DrateRex.BL.LorraVio.EVDELINApp
Imports DrateRex.BL.WelleFen
Imports RIAAAgency
Imports RIAAReportLogic
Imports DrateRex.BL.LorraVio
Imports DrateRex.BL.LorraVio.Helpers
Imports DrateRex.BL.AlvaLia.MiscFunctions
Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.RIAAPayment
Imports DrateRex.BL.RIAATransmittal
Imports DrateRex.BL.RIAASecurity
Imports DrateRex.BL.SecurityBase
Imports DrateRex.BL.LorraVio.Screens
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.RIAASupportingData
Imports DrateRex.BL.RIAAInitData
Imports DrateRex.BL.RIAAsystemUtility
Imports DrateRex.BL.RIAAUser
Imports DrateRex.BL.RIAAPayment.LegacyConverted.RIAAPayment
Imports DrateRex.BL.Util
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports DrateRex.BL.WelleFen.RIAAFormBase.StatusMenuMSG
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.RIAAInitData.Data.vendorData
Imports DrateRex.BL.DorvaTor.Vendors
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.LordaRio
Imports DrateRex.BL.LordaRio.TransmittalActivator.TransmittalsTable
Imports DrateRex.BL.LordaRio.TransmittalActivator
Imports DrateRex.BL.TorsaLio.PaymentActivator
Imports DrateRex.BL.GardeRex.ReportFrms
Imports DrateRex.BL.RIAAReportLogic.ReportLogic
Imports DrateRex.BL.RIAAReportLogic.VendorReports
Imports DrateRex.BL.AlleRix.Agency
Imports DrateRex.BL.LorraVio.ClientApp
Imports DrateRex.BL.QualeFen
Imports DrateRex.BL.RIAARemoteSites.LocationActivator
Imports DrateRex.BL.ClientWS.WebServiceProxy
Imports DrateRex.BL.Security.RIAAIdentity
Imports DrateRex.BL.CaltaTro.SysUtils
Imports DrateRex.BL.MileRio.SuppData
Imports DrateRex.BL
Imports DrateRex.BL.CaltaTro
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.MileRio

''' ************************************************************************
''' Namespace   : DrateRex.BL
''' Class          : MainForm
''' Inherits     : System.Windows.Forms.Form
''' 
''' Purpose     : This form is the starting point for the applicaiton. It contains all of the menus for
'''                       various modules/screens that allow access to the data forms.
''' ************************************************************************

Public Class MainForm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents ties every Handles oUser clause to whatever object this field holds. Assigning a
    ''' new identity detaches those handlers from the old object and attaches them to the new one.
    ''' While the field is Nothing, none of those handlers run.
    ''' This cast runs as a field initializer when the form is built, so the thread's principal
    ''' must already carry a RIAAIdentity. Any other identity type makes CType throw
    ''' InvalidCastException before the constructor's Try block is reached.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(Thread.CurrentPrincipal.Identity, RIAAIdentity)

    ''' <summary>
    ''' The three icons are chosen in MainForm_Load from the standard system icons and are read only
    ''' by ShowConnectionStatus. icoConnected marks a successful ping, icoOff a user-forced offline
    ''' state, and icoNotconnected a failed ping. They are Nothing until Load assigns them, so Load
    ''' sets them before its first ShowConnectionStatus call.
    ''' </summary>
    Private icoConnected As Icon
    Private icoOff As Icon
    Private icoNotconnected As Icon
    ''' <summary>
    ''' Captions for the connection panel. Both offline cases use sNotConnected and differ only by
    ''' icon, so forced offline and an unreachable server read the same and are told apart by the
    ''' icon.
    ''' </summary>
    Private sConnected As String
    Private sNotConnected As String
    ''' <summary>
    ''' Created once in MainForm_Load and bound to grdApplicationQueue. WithEvents hooks
    ''' IsDirtyChanged and ListChanged when it is assigned. The refresh, upload and edit paths reuse
    ''' this same instance through Clear and reload rather than assigning a new one, so the grid
    ''' binding and the event hookup stay valid.
    ''' </summary>
    Private WithEvents _oQueuedApplications As QueuedApplications

    ''' <summary>
    ''' Run Moratorium needs the same RunTransmittals right as Run Transmittals; SetupMenus gives
    ''' the two items the same Enabled value.
    ''' </summary>
    Friend WithEvents RunMoratoriumMI As System.Windows.Forms.MenuItem
    Friend WithEvents ReprintMoratorium As System.Windows.Forms.MenuItem
    Friend WithEvents ProgramStatisticsMI As System.Windows.Forms.MenuItem
    Friend WithEvents CFLReportMI As System.Windows.Forms.MenuItem
    Friend WithEvents ApplicationExceptionsMI As System.Windows.Forms.MenuItem
    Friend WithEvents ExceptionReportMI As System.Windows.Forms.MenuItem
    Friend WithEvents IneligibleClientsMI As System.Windows.Forms.MenuItem
    Friend WithEvents HomeownersMI As System.Windows.Forms.MenuItem
    Friend WithEvents FinancialMI As System.Windows.Forms.MenuItem
    Friend WithEvents AwardBalancesMI As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDMSLineItems As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWeekPerform As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCBU As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransmittalsAging As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MenuItem14 and MenuItem15 are the Financial menu's Payment Process and Claims Aging items.
    ''' Their handlers are named mnuPaymentProcess_Click and mnuClaimsAging_Click, so find them by
    ''' their Handles clause and not by the field name.
    ''' </summary>
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSecondaryBenefitReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBenefitsByPovertyReport As System.Windows.Forms.MenuItem
    Friend WithEvents StHouseReport As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Hidden in InitializeComponent. Its handler opens DocumentTypesFrm as an MDI child.
    ''' </summary>
    Friend WithEvents mnuDocumentTypes As System.Windows.Forms.MenuItem

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFind As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHistorical As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEAPSetup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVendors As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFunding As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMatrix As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPoverty As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAppBalRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAppLstVendRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotifyLtrsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnPdClaimsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAppDateRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBulkFuelCustRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClaimsAuditRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientCountyRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientsACRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientStatusRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientsDupeSSNRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientsDupeNameRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientsDupeAddRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuApplications As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReports As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAppTypeRpts As System.Windows.Forms.MenuItem

    Friend WithEvents mnuClientTypeRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDupeRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDRRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDElecCustRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDHomeownerRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemotePaySummRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSpecRvwRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStatisticsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransBDRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnpdTransRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnobBalRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVendorListsRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStateRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBudgetRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCSBGRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCountyClaimsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCountyStatsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFundBDRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuQuarterStatsRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTANFRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTANFSummerRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTANFWinterRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransBatchClaimRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWeekCallRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLabelsRpts As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAllClientLbl As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBulkFuelLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientAppTypeLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAtOfficeLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMailInLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHomeLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDLabels As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDHomeownerLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEDRLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuElecClientLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVendorLbls As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransmittals As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSuppData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteSites As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCountyBudgets As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVariousCodes As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSysUtils As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddMainUsers As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRestrictApps As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetNotfyFlag As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRIAAHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRunTrans As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReprint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVendElecResp As System.Windows.Forms.MenuItem

    Friend WithEvents mnuVendorConfirm As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRPBatch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRPIndTrans As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRPBatchSumm As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMarkTransPd As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransSumm As System.Windows.Forms.MenuItem

    Friend WithEvents mnuClaimTypeSetup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuActions As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The bar has three panels. oAppStatus is owner-drawn and covered by cboAgency. oMessages
    ''' carries the connection state or a status text. oMessageButton is owner-drawn and covered by
    ''' imgMessageButton. The overlaid controls are not children of the bar, so MainForm_SizeChanged
    ''' moves them by hand.
    ''' </summary>
    Friend WithEvents oStatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents oAppStatus As System.Windows.Forms.StatusBarPanel
    Friend WithEvents oMessages As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mnuAddEAP As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddCI As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' SetupMenus never touches the Test menu, so it stays enabled for every user whatever their
    ''' rights.
    ''' </summary>
    Friend WithEvents mnuTest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As MenuItem
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseAutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl
    Friend WithEvents grdApplicationQueue As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnlQueue As System.Windows.Forms.Panel
    Friend WithEvents WindowDockingArea1 As Infragistics.Win.UltraWinDock.WindowDockingArea
    Friend WithEvents DockableWindow1 As Infragistics.Win.UltraWinDock.DockableWindow
    ''' <summary>
    ''' The Test menu's OnLine item. ShowConnectionStatus sets its tick to Not oUser.ForceOffLine,
    ''' and MenuItem3_Click sets the flag from the tick.
    ''' </summary>
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Hosts pnlQueue docked at the bottom of the form. It starts hidden, and LabelTheQueue shows
    ''' it only while the queue holds at least one entry. The close button is turned off, so the
    ''' user cannot dismiss the pane while it has entries.
    ''' </summary>
    Friend WithEvents udmQueuedApplications As Infragistics.Win.UltraWinDock.UltraDockManager
    ''' <summary>
    ''' Not part of the status bar, but laid over its first panel. AgencyKey is a hidden column and
    ''' AgencyName the shown one, and the combo's Value is the acting agency key copied into oUser.
    ''' </summary>
    Friend WithEvents cboAgency As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmdUpload As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdRefreshQueue As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAppActionsRpt As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewMessages As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSendMessage As System.Windows.Forms.MenuItem
    Friend WithEvents oMessageButton As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Picture laid over the third status panel and acting as a button. It is visible only while
    ''' the user has active messages, and it is hidden again after one click.
    ''' </summary>
    Friend WithEvents imgMessageButton As System.Windows.Forms.PictureBox
    Friend WithEvents mnuNotifyLtrs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotifyLtrsByBatch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClaimBreakdown As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The Claims By Date item; its handler is MenuItem10_Click in the ReportMenuEvents region.
    ''' </summary>
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSystemUtilitiesMonitor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTestMonitorRpt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTestMonitorLetterRpt As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As MenuItem
    Friend WithEvents MenuItem13 As MenuItem
    Friend WithEvents mnuWaterReports As MenuItem
    Friend WithEvents mnuWaterReport As MenuItem
    Friend WithEvents MnuWaterSummary As MenuItem
    Friend WithEvents MnuWaterTotals As MenuItem
    Friend WithEvents mnuClientProgramsReport As MenuItem
    Friend WithEvents mnuMatrixAuditRpt As MenuItem
    Friend WithEvents mnuClaimsManagement As MenuItem
    Friend WithEvents mnuAppListProviderRpt As MenuItem
    Friend WithEvents mnuBatchClaims As MenuItem
    Friend WithEvents mnuBatchClaimReport As MenuItem
    Friend WithEvents mnuAppLstRefRpt As MenuItem
    Friend WithEvents mnuNotifyLtrsByFS As MenuItem
    Friend WithEvents mnuSystemUtilitiesAudit As MenuItem
    Friend WithEvents mnuSystemUtilitiesAuditPerform As MenuItem
    Friend WithEvents mnuSystemUtilitiesAuditSetup As MenuItem
    Friend WithEvents mnuFiscSumm As MenuItem

#End Region


    Private _oBase As New VendorSource
    ''' <summary>
    ''' One instance of each report object serves every handler that uses it, so anything it keeps
    ''' between calls is shared by those menu items.
    ''' </summary>
    Private oClientReports As New ClientReports
    Private oApplicantReports As New ApplicantReports
    ''' <summary>
    ''' MainForm_Load fills this through LoadExisting. SetupAgencyCombo and ChangeUserAgency then
    ''' read its ObjectData through separate DataViews, and its CurrentProgramYear feeds the budget
    ''' utilisation screen and the acting agency's fiscal start date.
    ''' </summary>
    Private _oAgency As New Agency
    Private oEDReports As New EDReports
    ''' <summary>
    ''' Stays True from construction until the last line of MainForm_Load. While it is True,
    ''' ChangeUserAgency does nothing and IsDirtyChanged raised on the form's own thread does not
    ''' relabel the queue. This lets the combo and the queue be set up without starting a data
    ''' download.
    ''' </summary>
    Private bIsLoading As Boolean = True
    Private oStateReports As New StateReports
    ''' <summary>
    ''' Evaluated once, when the form object is built, and never refreshed. Only MainForm_Load reads
    ''' it, to decide whether to report system versions. ShowConnectionStatus and the agency combo
    ''' ping again each time instead of using it.
    ''' </summary>
    Private _bIsOnline As Boolean = Ping.IsOnline()
    ''' <summary>
    ''' Set only by the Close menu item so that MainForm_Closing skips its confirmation question.
    ''' </summary>
    Dim bMenuExit As Boolean = False
    ''' <summary>
    ''' Used only by GetLocalInfo to send the operating system and framework versions for this user.
    ''' </summary>
    Dim SvcPrxy As New RIAAWServiceProxy

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' VB runs the field initializers right after MyBase.New and before InitializeComponent. The
    ''' identity cast, the creation of the agency and report objects, and the ping in _bIsOnline
    ''' therefore all finish before any control exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Try
            InitializeComponent()

        Catch
        End Try

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. On the finalizer path other managed
        ' objects may already be finalized, so components is released only in the first case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call releases the window handle and the child controls; it must run on both
        ' paths.
        MyBase.Dispose(disposing)
    End Sub

#End Region



#Region " Form Generated "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FileName", 0, Nothing, 2418819, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHName", 1, Nothing, 2418819, 3, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SSN", 2, Nothing, 2418819, 4, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DOB", 3, Nothing, 2418819, 5, 0)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationDate", 4, Nothing, 2418819, 6, 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status", 5, Nothing, 2418819, 7, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Upload", 6, Nothing, 2418819, 1, 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 7, Nothing, 2418819, 8, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UploadStatus", 8, Nothing, 2418819, 2, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 2418819)
        Dim DockAreaPane1 As Infragistics.Win.UltraWinDock.DockAreaPane = New Infragistics.Win.UltraWinDock.DockAreaPane(Infragistics.Win.UltraWinDock.DockedLocation.DockedBottom, New System.Guid("8a9dd067-4a11-45e0-b846-ff806ec16142"))
        Dim DockableControlPane1 As Infragistics.Win.UltraWinDock.DockableControlPane = New Infragistics.Win.UltraWinDock.DockableControlPane(New System.Guid("c6887d57-8290-4b9e-a6cf-5eba99a03984"), New System.Guid("00000000-0000-0000-0000-000000000000"), -1, New System.Guid("8a9dd067-4a11-45e0-b846-ff806ec16142"), -1)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyKey", 0, Nothing, 2418809, 0, 0)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyName", 1, Nothing, 2418809, 1, 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(2418809)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.pnlQueue = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdRefreshQueue = New Infragistics.Win.Misc.UltraButton
        Me.cmdUpload = New Infragistics.Win.Misc.UltraButton
        Me.grdApplicationQueue = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuApplications = New System.Windows.Forms.MenuItem
        Me.mnuAddEAP = New System.Windows.Forms.MenuItem
        Me.mnuAddCI = New System.Windows.Forms.MenuItem
        Me.mnuFind = New System.Windows.Forms.MenuItem
        Me.mnuHistorical = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuReports = New System.Windows.Forms.MenuItem
        Me.mnuClientRpts = New System.Windows.Forms.MenuItem
        Me.mnuAppTypeRpts = New System.Windows.Forms.MenuItem
        Me.mnuAppBalRpt = New System.Windows.Forms.MenuItem
        Me.mnuAppLstVendRpt = New System.Windows.Forms.MenuItem
        Me.mnuAppListProviderRpt = New System.Windows.Forms.MenuItem
        Me.mnuNotifyLtrsRpt = New System.Windows.Forms.MenuItem
        Me.mnuNotifyLtrs = New System.Windows.Forms.MenuItem
        Me.mnuNotifyLtrsByBatch = New System.Windows.Forms.MenuItem
        Me.mnuNotifyLtrsByFS = New System.Windows.Forms.MenuItem
        Me.mnuUnPdClaimsRpt = New System.Windows.Forms.MenuItem
        Me.mnuAppDateRpt = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnuAppLstRefRpt = New System.Windows.Forms.MenuItem
        Me.mnuBulkFuelCustRpt = New System.Windows.Forms.MenuItem
        Me.mnuClaimsAuditRpt = New System.Windows.Forms.MenuItem
        Me.mnuClaimBreakdown = New System.Windows.Forms.MenuItem
        Me.mnuClientTypeRpts = New System.Windows.Forms.MenuItem
        Me.mnuClientCountyRpt = New System.Windows.Forms.MenuItem
        Me.mnuClientsACRpt = New System.Windows.Forms.MenuItem
        Me.mnuClientStatusRpt = New System.Windows.Forms.MenuItem
        Me.mnuDupeRpts = New System.Windows.Forms.MenuItem
        Me.mnuClientsDupeSSNRpt = New System.Windows.Forms.MenuItem
        Me.mnuClientsDupeNameRpt = New System.Windows.Forms.MenuItem
        Me.mnuClientsDupeAddRpt = New System.Windows.Forms.MenuItem
        Me.mnuEDRpts = New System.Windows.Forms.MenuItem
        Me.mnuEDRRpt = New System.Windows.Forms.MenuItem
        Me.mnuEDElecCustRpt = New System.Windows.Forms.MenuItem
        Me.mnuEDHomeownerRpt = New System.Windows.Forms.MenuItem
        Me.mnuRemotePaySummRpt = New System.Windows.Forms.MenuItem
        Me.mnuSpecRvwRpt = New System.Windows.Forms.MenuItem
        Me.mnuTransRpts = New System.Windows.Forms.MenuItem
        Me.mnuTransBDRpts = New System.Windows.Forms.MenuItem
        Me.mnuTransmittalsAging = New System.Windows.Forms.MenuItem
        Me.mnuUnpdTransRpt = New System.Windows.Forms.MenuItem
        Me.mnuUnobBalRpt = New System.Windows.Forms.MenuItem
        Me.mnuVendorListsRpts = New System.Windows.Forms.MenuItem
        Me.mnuAppActionsRpt = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuWaterReports = New System.Windows.Forms.MenuItem
        Me.mnuWaterReport = New System.Windows.Forms.MenuItem
        Me.MnuWaterSummary = New System.Windows.Forms.MenuItem
        Me.MnuWaterTotals = New System.Windows.Forms.MenuItem
        Me.mnuClientProgramsReport = New System.Windows.Forms.MenuItem
        Me.mnuMatrixAuditRpt = New System.Windows.Forms.MenuItem
        Me.mnuBatchClaimReport = New System.Windows.Forms.MenuItem
        Me.CFLReportMI = New System.Windows.Forms.MenuItem
        Me.HomeownersMI = New System.Windows.Forms.MenuItem
        Me.mnuSecondaryBenefitReport = New System.Windows.Forms.MenuItem
        Me.mnuBenefitsByPovertyReport = New System.Windows.Forms.MenuItem
        Me.mnuStateRpts = New System.Windows.Forms.MenuItem
        Me.mnuBudgetRpt = New System.Windows.Forms.MenuItem
        Me.mnuCSBGRpt = New System.Windows.Forms.MenuItem
        Me.mnuCountyClaimsRpt = New System.Windows.Forms.MenuItem
        Me.mnuCountyStatsRpt = New System.Windows.Forms.MenuItem
        Me.mnuFundBDRpt = New System.Windows.Forms.MenuItem
        Me.mnuQuarterStatsRpts = New System.Windows.Forms.MenuItem
        Me.mnuStatisticsRpt = New System.Windows.Forms.MenuItem
        Me.mnuTANFRpts = New System.Windows.Forms.MenuItem
        Me.mnuTANFSummerRpt = New System.Windows.Forms.MenuItem
        Me.mnuTANFWinterRpt = New System.Windows.Forms.MenuItem
        Me.mnuTransBatchClaimRpt = New System.Windows.Forms.MenuItem
        Me.mnuWeekCallRpt = New System.Windows.Forms.MenuItem
        Me.mnuWeekPerform = New System.Windows.Forms.MenuItem
        Me.ProgramStatisticsMI = New System.Windows.Forms.MenuItem
        Me.ExceptionReportMI = New System.Windows.Forms.MenuItem
        Me.StHouseReport = New System.Windows.Forms.MenuItem
        Me.mnuLabelsRpts = New System.Windows.Forms.MenuItem
        Me.mnuAllClientLbl = New System.Windows.Forms.MenuItem
        Me.mnuBulkFuelLbls = New System.Windows.Forms.MenuItem
        Me.mnuClientAppTypeLbls = New System.Windows.Forms.MenuItem
        Me.mnuAtOfficeLbls = New System.Windows.Forms.MenuItem
        Me.mnuMailInLbls = New System.Windows.Forms.MenuItem
        Me.mnuHomeLbls = New System.Windows.Forms.MenuItem
        Me.mnuEDLabels = New System.Windows.Forms.MenuItem
        Me.mnuEDHomeownerLbls = New System.Windows.Forms.MenuItem
        Me.mnuEDRLbls = New System.Windows.Forms.MenuItem
        Me.mnuElecClientLbls = New System.Windows.Forms.MenuItem
        Me.mnuVendorLbls = New System.Windows.Forms.MenuItem
        Me.FinancialMI = New System.Windows.Forms.MenuItem
        Me.AwardBalancesMI = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.mnuTransmittals = New System.Windows.Forms.MenuItem
        Me.mnuRunTrans = New System.Windows.Forms.MenuItem
        Me.RunMoratoriumMI = New System.Windows.Forms.MenuItem
        Me.mnuReprint = New System.Windows.Forms.MenuItem
        Me.mnuRPBatch = New System.Windows.Forms.MenuItem
        Me.mnuRPIndTrans = New System.Windows.Forms.MenuItem
        Me.mnuRPBatchSumm = New System.Windows.Forms.MenuItem
        Me.ReprintMoratorium = New System.Windows.Forms.MenuItem
        Me.mnuVendElecResp = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuVendorConfirm = New System.Windows.Forms.MenuItem
        Me.mnuMarkTransPd = New System.Windows.Forms.MenuItem
        Me.mnuTransSumm = New System.Windows.Forms.MenuItem
        Me.mnuFiscSumm = New System.Windows.Forms.MenuItem
        Me.mnuSuppData = New System.Windows.Forms.MenuItem
        Me.mnuEAPSetup = New System.Windows.Forms.MenuItem
        Me.mnuRemoteSites = New System.Windows.Forms.MenuItem
        Me.mnuVendors = New System.Windows.Forms.MenuItem
        Me.mnuFunding = New System.Windows.Forms.MenuItem
        Me.mnuCountyBudgets = New System.Windows.Forms.MenuItem
        Me.mnuMatrix = New System.Windows.Forms.MenuItem
        Me.mnuPoverty = New System.Windows.Forms.MenuItem
        Me.mnuVariousCodes = New System.Windows.Forms.MenuItem
        Me.mnuClaimTypeSetup = New System.Windows.Forms.MenuItem
        Me.mnuActions = New System.Windows.Forms.MenuItem
        Me.mnuDMSLineItems = New System.Windows.Forms.MenuItem
        Me.mnuDocumentTypes = New System.Windows.Forms.MenuItem
        Me.mnuSysUtils = New System.Windows.Forms.MenuItem
        Me.mnuAddMainUsers = New System.Windows.Forms.MenuItem
        Me.mnuRestrictApps = New System.Windows.Forms.MenuItem
        Me.mnuSetNotfyFlag = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuViewMessages = New System.Windows.Forms.MenuItem
        Me.mnuSendMessage = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnuSystemUtilitiesMonitor = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuSystemUtilitiesAudit = New System.Windows.Forms.MenuItem
        Me.mnuSystemUtilitiesAuditPerform = New System.Windows.Forms.MenuItem
        Me.mnuSystemUtilitiesAuditSetup = New System.Windows.Forms.MenuItem
        Me.mnuClaimsManagement = New System.Windows.Forms.MenuItem
        Me.mnuBatchClaims = New System.Windows.Forms.MenuItem
        Me.ApplicationExceptionsMI = New System.Windows.Forms.MenuItem
        Me.IneligibleClientsMI = New System.Windows.Forms.MenuItem
        Me.mnuCBU = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
        Me.mnuRIAAHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuTest = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuTestMonitorRpt = New System.Windows.Forms.MenuItem
        Me.mnuTestMonitorLetterRpt = New System.Windows.Forms.MenuItem
        Me.oStatusBar = New System.Windows.Forms.StatusBar
        Me.oAppStatus = New System.Windows.Forms.StatusBarPanel
        Me.oMessages = New System.Windows.Forms.StatusBarPanel
        Me.oMessageButton = New System.Windows.Forms.StatusBarPanel
        Me.udmQueuedApplications = New Infragistics.Win.UltraWinDock.UltraDockManager(Me.components)
        Me._RIAAFormBaseUnpinnedTabAreaLeft = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._RIAAFormBaseUnpinnedTabAreaRight = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._RIAAFormBaseUnpinnedTabAreaTop = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._RIAAFormBaseUnpinnedTabAreaBottom = New Infragistics.Win.UltraWinDock.UnpinnedTabArea
        Me._RIAAFormBaseAutoHideControl = New Infragistics.Win.UltraWinDock.AutoHideControl
        Me.WindowDockingArea1 = New Infragistics.Win.UltraWinDock.WindowDockingArea
        Me.DockableWindow1 = New Infragistics.Win.UltraWinDock.DockableWindow
        Me.cboAgency = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.imgMessageButton = New System.Windows.Forms.PictureBox
        Me.pnlQueue.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdApplicationQueue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oAppStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oMessageButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udmQueuedApplications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowDockingArea1.SuspendLayout()
        Me.DockableWindow1.SuspendLayout()
        CType(Me.cboAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMessageButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.pnlQueue.Controls.Add(Me.Panel1)
        Me.pnlQueue.Controls.Add(Me.grdApplicationQueue)
        Me.pnlQueue.Location = New System.Drawing.Point(0, 18)
        Me.pnlQueue.Name = "pnlQueue"
        Me.pnlQueue.Size = New System.Drawing.Size(728, 117)
        Me.pnlQueue.TabIndex = 35
        Me.Panel1.Controls.Add(Me.cmdRefreshQueue)
        Me.Panel1.Controls.Add(Me.cmdUpload)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(728, 24)
        Me.Panel1.TabIndex = 35
        Me.cmdRefreshQueue.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdRefreshQueue.Location = New System.Drawing.Point(616, 0)
        Me.cmdRefreshQueue.Name = "cmdRefreshQueue"
        Me.cmdRefreshQueue.Size = New System.Drawing.Size(112, 24)
        Me.cmdRefreshQueue.TabIndex = 35
        Me.cmdRefreshQueue.Text = "Refresh Queue"
        Me.cmdUpload.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdUpload.Location = New System.Drawing.Point(0, 0)
        Me.cmdUpload.Name = "cmdUpload"
        Me.cmdUpload.Size = New System.Drawing.Size(192, 24)
        Me.cmdUpload.TabIndex = 34
        Me.cmdUpload.Text = "Upload Selected Applications"
        Me.grdApplicationQueue.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grdApplicationQueue.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdApplicationQueue.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "HOH Name"
        UltraGridColumn2.Width = 123
        UltraGridColumn3.Width = 106
        UltraGridColumn4.Width = 89
        UltraGridColumn5.Header.Caption = "App Date"
        UltraGridColumn5.Width = 93
        UltraGridColumn6.Header.Caption = "App Status"
        UltraGridColumn6.Width = 94
        UltraGridColumn7.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn7.DataType = GetType(Boolean)
        UltraGridColumn7.Width = 57
        UltraGridColumn8.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn8.Width = 39
        UltraGridColumn9.Header.Caption = "Upload Status"
        UltraGridColumn9.Width = 106
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridGroup1.Key = "NewGroup0"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Header.Caption = "Queued Applications"
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdApplicationQueue.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdApplicationQueue.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdApplicationQueue.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdApplicationQueue.Location = New System.Drawing.Point(0, 0)
        Me.grdApplicationQueue.Name = "grdApplicationQueue"
        Me.grdApplicationQueue.Size = New System.Drawing.Size(728, 92)
        Me.grdApplicationQueue.TabIndex = 32
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuApplications, Me.mnuReports, Me.mnuTransmittals, Me.mnuSuppData, Me.mnuSysUtils, Me.mnuHelp, Me.mnuTest})
        Me.mnuApplications.Index = 0
        Me.mnuApplications.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddEAP, Me.mnuAddCI, Me.mnuFind, Me.mnuHistorical, Me.MenuItem4, Me.mnuClose})
        Me.mnuApplications.Text = "Applications"
        Me.mnuAddEAP.Index = 0
        Me.mnuAddEAP.Text = "Add EAP App"
        Me.mnuAddCI.Index = 1
        Me.mnuAddCI.Text = "Add Central Intake"
        Me.mnuFind.Index = 2
        Me.mnuFind.Text = "Find"
        Me.mnuHistorical.Index = 3
        Me.mnuHistorical.Text = "Historical"
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Text = "-"
        Me.mnuClose.Index = 5
        Me.mnuClose.Text = "Close"
        Me.mnuReports.Index = 1
        Me.mnuReports.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClientRpts, Me.mnuStateRpts, Me.mnuLabelsRpts, Me.FinancialMI})
        Me.mnuReports.Text = "Reports"
        Me.mnuClientRpts.Index = 0
        Me.mnuClientRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAppTypeRpts, Me.mnuBulkFuelCustRpt, Me.mnuClaimsAuditRpt, Me.mnuClaimBreakdown, Me.mnuClientTypeRpts, Me.mnuEDRpts, Me.mnuRemotePaySummRpt, Me.mnuSpecRvwRpt, Me.mnuTransRpts, Me.mnuVendorListsRpts, Me.mnuAppActionsRpt, Me.MenuItem6, Me.mnuWaterReports, Me.mnuClientProgramsReport, Me.mnuMatrixAuditRpt, Me.mnuBatchClaimReport, Me.CFLReportMI, Me.HomeownersMI, Me.mnuSecondaryBenefitReport, Me.mnuBenefitsByPovertyReport})
        Me.mnuClientRpts.Text = "Client"
        Me.mnuAppTypeRpts.Index = 0
        Me.mnuAppTypeRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAppBalRpt, Me.mnuAppLstVendRpt, Me.mnuAppListProviderRpt, Me.mnuNotifyLtrsRpt, Me.mnuUnPdClaimsRpt, Me.mnuAppDateRpt, Me.MenuItem10, Me.mnuAppLstRefRpt})
        Me.mnuAppTypeRpts.Text = "Applicant Type Reports"
        Me.mnuAppBalRpt.Index = 0
        Me.mnuAppBalRpt.Text = "Applicant Balance Report"
        Me.mnuAppLstVendRpt.Index = 1
        Me.mnuAppLstVendRpt.Text = "Applicant List By Vendor"
        Me.mnuAppListProviderRpt.Index = 2
        Me.mnuAppListProviderRpt.Text = "Applicant Utility Provider List"
        Me.mnuNotifyLtrsRpt.Index = 3
        Me.mnuNotifyLtrsRpt.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNotifyLtrs, Me.mnuNotifyLtrsByBatch, Me.mnuNotifyLtrsByFS})
        Me.mnuNotifyLtrsRpt.Text = "Notification Letters"
        Me.mnuNotifyLtrs.Index = 0
        Me.mnuNotifyLtrs.Text = "All Not Notified"
        Me.mnuNotifyLtrsByBatch.Index = 1
        Me.mnuNotifyLtrsByBatch.Text = "By Transmittal Batch Number"
        Me.mnuNotifyLtrsByFS.Index = 2
        Me.mnuNotifyLtrsByFS.Text = "By Funding Source"
        Me.mnuUnPdClaimsRpt.Index = 4
        Me.mnuUnPdClaimsRpt.Text = "Unpaid Claims"
        Me.mnuAppDateRpt.Index = 5
        Me.mnuAppDateRpt.Text = "Application Date Report"
        Me.MenuItem10.Index = 6
        Me.MenuItem10.Text = "Claims By Date"
        Me.mnuAppLstRefRpt.Index = 7
        Me.mnuAppLstRefRpt.Text = "Applicant List by Referral"
        Me.mnuBulkFuelCustRpt.Index = 1
        Me.mnuBulkFuelCustRpt.Text = "Bulk Fuel Customers"
        Me.mnuClaimsAuditRpt.Index = 2
        Me.mnuClaimsAuditRpt.Text = "Claims Audit Trail"
        Me.mnuClaimBreakdown.Index = 3
        Me.mnuClaimBreakdown.Text = "Claims Breakdown Report"
        Me.mnuClientTypeRpts.Index = 4
        Me.mnuClientTypeRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClientCountyRpt, Me.mnuClientsACRpt, Me.mnuClientStatusRpt, Me.mnuDupeRpts})
        Me.mnuClientTypeRpts.Text = "Client Type Reports"
        Me.mnuClientCountyRpt.Index = 0
        Me.mnuClientCountyRpt.Text = "By County"
        Me.mnuClientsACRpt.Index = 1
        Me.mnuClientsACRpt.Text = "Receiving A/C"
        Me.mnuClientStatusRpt.Index = 2
        Me.mnuClientStatusRpt.Text = "Status"
        Me.mnuDupeRpts.Index = 3
        Me.mnuDupeRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClientsDupeSSNRpt, Me.mnuClientsDupeNameRpt, Me.mnuClientsDupeAddRpt})
        Me.mnuDupeRpts.Text = "Possible Duplicates"
        Me.mnuClientsDupeSSNRpt.Index = 0
        Me.mnuClientsDupeSSNRpt.Text = "By SSN"
        Me.mnuClientsDupeNameRpt.Index = 1
        Me.mnuClientsDupeNameRpt.Text = "By Name"
        Me.mnuClientsDupeAddRpt.Index = 2
        Me.mnuClientsDupeAddRpt.Text = "By Address"
        Me.mnuEDRpts.Index = 5
        Me.mnuEDRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEDRRpt, Me.mnuEDElecCustRpt, Me.mnuEDHomeownerRpt})
        Me.mnuEDRpts.Text = "Elderly/Disabled Reports"
        Me.mnuEDRRpt.Index = 0
        Me.mnuEDRRpt.Text = "Eld/Dis/At Risk"
        Me.mnuEDElecCustRpt.Index = 1
        Me.mnuEDElecCustRpt.Text = "Electric Customers"
        Me.mnuEDHomeownerRpt.Index = 2
        Me.mnuEDHomeownerRpt.Text = "Homeowner Report"
        Me.mnuRemotePaySummRpt.Index = 6
        Me.mnuRemotePaySummRpt.Text = "Remote Payment Summary"
        Me.mnuSpecRvwRpt.Index = 7
        Me.mnuSpecRvwRpt.Text = "Special Review"
        Me.mnuTransRpts.Index = 8
        Me.mnuTransRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTransBDRpts, Me.mnuTransmittalsAging, Me.mnuUnpdTransRpt, Me.mnuUnobBalRpt})
        Me.mnuTransRpts.Text = "Transmittal Reports"
        Me.mnuTransBDRpts.Index = 0
        Me.mnuTransBDRpts.Text = "Transmittal Breakdown by Remote Site"
        Me.mnuTransmittalsAging.Index = 1
        Me.mnuTransmittalsAging.Text = "Transmittals Aging Report"
        Me.mnuUnpdTransRpt.Index = 2
        Me.mnuUnpdTransRpt.Text = "Unpaid Transmittals"
        Me.mnuUnobBalRpt.Index = 3
        Me.mnuUnobBalRpt.Text = "Unobligated Balance Report"
        Me.mnuVendorListsRpts.Index = 9
        Me.mnuVendorListsRpts.Text = "Vendor Lists"
        Me.mnuAppActionsRpt.Index = 10
        Me.mnuAppActionsRpt.Text = "Application Actions Report"
        Me.MenuItem6.Index = 11
        Me.MenuItem6.Text = "Trash Bag Report"
        Me.mnuWaterReports.Index = 12
        Me.mnuWaterReports.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuWaterReport, Me.MnuWaterSummary, Me.MnuWaterTotals})
        Me.mnuWaterReports.Text = "Water Program Reports"
        Me.mnuWaterReports.Visible = False
        Me.mnuWaterReport.Index = 0
        Me.mnuWaterReport.Text = "Water Program Report"
        Me.MnuWaterSummary.Index = 1
        Me.MnuWaterSummary.Text = "Water Program Summary"
        Me.MnuWaterTotals.Index = 2
        Me.MnuWaterTotals.Text = "Water Program Totals"
        Me.mnuClientProgramsReport.Index = 13
        Me.mnuClientProgramsReport.Text = "Client Programs Report"
        Me.mnuMatrixAuditRpt.Index = 14
        Me.mnuMatrixAuditRpt.Text = "Matrix Audit Trail"
        Me.mnuBatchClaimReport.Index = 15
        Me.mnuBatchClaimReport.Text = "Batch Claim Report"
        Me.CFLReportMI.Index = 16
        Me.CFLReportMI.Text = "CFL Report"
        Me.HomeownersMI.Index = 17
        Me.HomeownersMI.Text = "Homeowners"
        Me.mnuSecondaryBenefitReport.Index = 18
        Me.mnuSecondaryBenefitReport.Text = "Secondary Benefit Report"
        Me.mnuBenefitsByPovertyReport.Index = 19
        Me.mnuBenefitsByPovertyReport.Text = "Benefits by Poverty Report"
        Me.mnuStateRpts.Index = 1
        Me.mnuStateRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBudgetRpt, Me.mnuCSBGRpt, Me.mnuCountyClaimsRpt, Me.mnuCountyStatsRpt, Me.mnuFundBDRpt, Me.mnuQuarterStatsRpts, Me.mnuStatisticsRpt, Me.mnuTANFRpts, Me.mnuTransBatchClaimRpt, Me.mnuWeekCallRpt, Me.mnuWeekPerform, Me.ProgramStatisticsMI, Me.ExceptionReportMI, Me.StHouseReport})
        Me.mnuStateRpts.Text = "State"
        Me.mnuBudgetRpt.Index = 0
        Me.mnuBudgetRpt.Text = "Budget"
        Me.mnuCSBGRpt.Index = 1
        Me.mnuCSBGRpt.Text = "CSBG Annual Report"
        Me.mnuCountyClaimsRpt.Index = 2
        Me.mnuCountyClaimsRpt.Text = "County Claims"
        Me.mnuCountyStatsRpt.Index = 3
        Me.mnuCountyStatsRpt.Text = "County Statistics"
        Me.mnuFundBDRpt.Index = 4
        Me.mnuFundBDRpt.Text = "Funding Breakdown"
        Me.mnuQuarterStatsRpts.Index = 5
        Me.mnuQuarterStatsRpts.Text = "Quarterly Statistics"
        Me.mnuStatisticsRpt.Index = 6
        Me.mnuStatisticsRpt.Text = "Statistics"
        Me.mnuTANFRpts.Index = 7
        Me.mnuTANFRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTANFSummerRpt, Me.mnuTANFWinterRpt})
        Me.mnuTANFRpts.Text = "TANF"
        Me.mnuTANFSummerRpt.Index = 0
        Me.mnuTANFSummerRpt.Text = "Summer"
        Me.mnuTANFWinterRpt.Index = 1
        Me.mnuTANFWinterRpt.Text = "Winter"
        Me.mnuTransBatchClaimRpt.Index = 8
        Me.mnuTransBatchClaimRpt.Text = "Transmittal Batch Claims"
        Me.mnuWeekCallRpt.Index = 9
        Me.mnuWeekCallRpt.Text = "Weekly Call-In"
        Me.mnuWeekPerform.Index = 10
        Me.mnuWeekPerform.Text = "Weekly Performance"
        Me.ProgramStatisticsMI.Index = 11
        Me.ProgramStatisticsMI.Text = "Program Statistics"
        Me.ProgramStatisticsMI.Visible = False
        Me.ExceptionReportMI.Index = 12
        Me.ExceptionReportMI.Text = "Exception Report"
        Me.StHouseReport.Index = 13
        Me.StHouseReport.Text = "Statewide Household Report"
        Me.mnuLabelsRpts.Index = 2
        Me.mnuLabelsRpts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAllClientLbl, Me.mnuBulkFuelLbls, Me.mnuClientAppTypeLbls, Me.mnuEDLabels, Me.mnuVendorLbls})
        Me.mnuLabelsRpts.Text = "Labels"
        Me.mnuAllClientLbl.Index = 0
        Me.mnuAllClientLbl.Text = "All Clients"
        Me.mnuBulkFuelLbls.Index = 1
        Me.mnuBulkFuelLbls.Text = "Bulk Fuel Clients"
        Me.mnuClientAppTypeLbls.Index = 2
        Me.mnuClientAppTypeLbls.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAtOfficeLbls, Me.mnuMailInLbls, Me.mnuHomeLbls})
        Me.mnuClientAppTypeLbls.Text = "Client Labels by App Type"
        Me.mnuAtOfficeLbls.Index = 0
        Me.mnuAtOfficeLbls.Text = "Applied At Office"
        Me.mnuMailInLbls.Index = 1
        Me.mnuMailInLbls.Text = "Mail In"
        Me.mnuHomeLbls.Index = 2
        Me.mnuHomeLbls.Text = "Homebound"
        Me.mnuEDLabels.Index = 3
        Me.mnuEDLabels.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEDHomeownerLbls, Me.mnuEDRLbls, Me.mnuElecClientLbls})
        Me.mnuEDLabels.Text = "Elderly/Disabled"
        Me.mnuEDHomeownerLbls.Index = 0
        Me.mnuEDHomeownerLbls.Text = "Homeowner Labels"
        Me.mnuEDRLbls.Index = 1
        Me.mnuEDRLbls.Text = "Eld/Dis/At Risk Labels"
        Me.mnuElecClientLbls.Index = 2
        Me.mnuElecClientLbls.Text = "Electric Client Labels"
        Me.mnuVendorLbls.Index = 4
        Me.mnuVendorLbls.Text = "Vendor Labels"
        Me.FinancialMI.Index = 3
        Me.FinancialMI.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.AwardBalancesMI, Me.MenuItem14, Me.MenuItem15})
        Me.FinancialMI.Text = "Financial"
        Me.AwardBalancesMI.Index = 0
        Me.AwardBalancesMI.Text = "Award Balances"
        Me.MenuItem14.Index = 1
        Me.MenuItem14.Text = "Payment Process Report"
        Me.MenuItem15.Index = 2
        Me.MenuItem15.Text = "Claims Aging Report"
        Me.mnuTransmittals.Index = 2
        Me.mnuTransmittals.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRunTrans, Me.RunMoratoriumMI, Me.mnuReprint, Me.mnuVendElecResp, Me.MenuItem5, Me.mnuVendorConfirm, Me.mnuMarkTransPd, Me.mnuTransSumm, Me.mnuFiscSumm})
        Me.mnuTransmittals.Text = "Transmittals"
        Me.mnuRunTrans.Index = 0
        Me.mnuRunTrans.Text = "Run Transmittals"
        Me.RunMoratoriumMI.Index = 1
        Me.RunMoratoriumMI.Text = "Run Moratorium"
        Me.mnuReprint.Index = 2
        Me.mnuReprint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRPBatch, Me.mnuRPIndTrans, Me.mnuRPBatchSumm, Me.ReprintMoratorium})
        Me.mnuReprint.Text = "Reprint"
        Me.mnuRPBatch.Index = 0
        Me.mnuRPBatch.Text = "Batch"
        Me.mnuRPIndTrans.Index = 1
        Me.mnuRPIndTrans.Text = "Individual Transmittal"
        Me.mnuRPBatchSumm.Index = 2
        Me.mnuRPBatchSumm.Text = "Batch Summary"
        Me.ReprintMoratorium.Index = 3
        Me.ReprintMoratorium.Text = "Moratorium Batch"
        Me.mnuVendElecResp.Index = 3
        Me.mnuVendElecResp.Text = "Vendor Electronic Response"
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "-"
        Me.mnuVendorConfirm.Index = 5
        Me.mnuVendorConfirm.Text = "Vendor Confirmation && Payment Summary"
        Me.mnuMarkTransPd.Index = 6
        Me.mnuMarkTransPd.Text = "Mark Transmittal Paid"
        Me.mnuTransSumm.Index = 7
        Me.mnuTransSumm.Text = "Transmittal Summary"
        Me.mnuFiscSumm.Index = 8
        Me.mnuFiscSumm.Text = "Fiscal Summary"
        Me.mnuSuppData.Index = 3
        Me.mnuSuppData.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEAPSetup, Me.mnuRemoteSites, Me.mnuVendors, Me.mnuFunding, Me.mnuCountyBudgets, Me.mnuMatrix, Me.mnuPoverty, Me.mnuVariousCodes, Me.mnuClaimTypeSetup, Me.mnuActions, Me.mnuDMSLineItems, Me.mnuDocumentTypes})
        Me.mnuSuppData.Text = "Supporting Data"
        Me.mnuEAPSetup.Index = 0
        Me.mnuEAPSetup.Text = "EAP Setup"
        Me.mnuRemoteSites.Index = 1
        Me.mnuRemoteSites.Text = "Locations"
        Me.mnuVendors.Index = 2
        Me.mnuVendors.Text = "Vendors"
        Me.mnuFunding.Index = 3
        Me.mnuFunding.Text = "Funding Sources"
        Me.mnuCountyBudgets.Index = 4
        Me.mnuCountyBudgets.Text = "County Budgets"
        Me.mnuMatrix.Index = 5
        Me.mnuMatrix.Text = "Matrix"
        Me.mnuPoverty.Index = 6
        Me.mnuPoverty.Text = "Poverty Guidelines"
        Me.mnuVariousCodes.Index = 7
        Me.mnuVariousCodes.Text = "Various Codes"
        Me.mnuClaimTypeSetup.Index = 8
        Me.mnuClaimTypeSetup.Text = "Claim Type Setup"
        Me.mnuActions.Index = 9
        Me.mnuActions.Text = "Actions Setup"
        Me.mnuDMSLineItems.Index = 10
        Me.mnuDMSLineItems.Text = "DMS Line Items"
        Me.mnuDocumentTypes.Index = 11
        Me.mnuDocumentTypes.Text = "Document Types"
        Me.mnuDocumentTypes.Visible = False
        Me.mnuSysUtils.Index = 4
        Me.mnuSysUtils.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddMainUsers, Me.mnuRestrictApps, Me.mnuSetNotfyFlag, Me.MenuItem9, Me.MenuItem8, Me.MenuItem11, Me.mnuSystemUtilitiesMonitor, Me.mnuSystemUtilitiesAudit, Me.mnuClaimsManagement, Me.mnuBatchClaims, Me.ApplicationExceptionsMI, Me.IneligibleClientsMI, Me.mnuCBU})
        Me.mnuSysUtils.Text = "System Utilities"
        Me.mnuAddMainUsers.Index = 0
        Me.mnuAddMainUsers.Text = "Add/Maintain Users"
        Me.mnuRestrictApps.Index = 1
        Me.mnuRestrictApps.Text = "Restricted Applicants"
        Me.mnuSetNotfyFlag.Index = 2
        Me.mnuSetNotfyFlag.Text = "Set Notify Letter Flag"
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Text = "-"
        Me.MenuItem8.Index = 4
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewMessages, Me.mnuSendMessage})
        Me.MenuItem8.Text = "Messages"
        Me.mnuViewMessages.Index = 0
        Me.mnuViewMessages.Text = "View Messages"
        Me.mnuSendMessage.Index = 1
        Me.mnuSendMessage.Text = "Send Message"
        Me.MenuItem11.Index = 5
        Me.MenuItem11.Text = "-"
        Me.mnuSystemUtilitiesMonitor.Index = 6
        Me.mnuSystemUtilitiesMonitor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12, Me.MenuItem13})
        Me.mnuSystemUtilitiesMonitor.Text = "Monitor"
        Me.MenuItem12.Index = 0
        Me.MenuItem12.Text = "Sessions..."
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "Interview Questions..."
        Me.mnuSystemUtilitiesAudit.Index = 7
        Me.mnuSystemUtilitiesAudit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSystemUtilitiesAuditPerform, Me.mnuSystemUtilitiesAuditSetup})
        Me.mnuSystemUtilitiesAudit.Text = "Audit"
        Me.mnuSystemUtilitiesAuditPerform.Index = 0
        Me.mnuSystemUtilitiesAuditPerform.Text = "Perform Audit"
        Me.mnuSystemUtilitiesAuditSetup.Index = 1
        Me.mnuSystemUtilitiesAuditSetup.Text = "Question Setup"
        Me.mnuClaimsManagement.Index = 8
        Me.mnuClaimsManagement.Text = "Claims Management"
        Me.mnuBatchClaims.Index = 9
        Me.mnuBatchClaims.Text = "Batch Claims Creation"
        Me.ApplicationExceptionsMI.Index = 10
        Me.ApplicationExceptionsMI.Text = "Application Exceptions"
        Me.IneligibleClientsMI.Index = 11
        Me.IneligibleClientsMI.Text = "Ineligible Clients"
        Me.mnuCBU.Enabled = False
        Me.mnuCBU.Index = 12
        Me.mnuCBU.Text = "Current Budget Utilization"
        Me.mnuHelp.Index = 5
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpAbout, Me.mnuRIAAHelp, Me.MenuItem7})
        Me.mnuHelp.Text = "Help"
        Me.mnuHelpAbout.Index = 0
        Me.mnuHelpAbout.Text = "About"
        Me.mnuRIAAHelp.Index = 1
        Me.mnuRIAAHelp.Text = "RIAA Help"
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "Transaction Time"
        Me.mnuTest.Index = 6
        Me.mnuTest.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem1, Me.MenuItem3, Me.mnuTestMonitorRpt, Me.mnuTestMonitorLetterRpt})
        Me.mnuTest.Text = "Test"
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Test Application By AppKey"
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "Open App Form"
        Me.MenuItem3.Checked = True
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "OnLine"
        Me.mnuTestMonitorRpt.Index = 3
        Me.mnuTestMonitorRpt.Text = "Monitor List Report"
        Me.mnuTestMonitorLetterRpt.Index = 4
        Me.mnuTestMonitorLetterRpt.Text = "Monitor Letter"
        Me.oStatusBar.Location = New System.Drawing.Point(0, 406)
        Me.oStatusBar.Name = "oStatusBar"
        Me.oStatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.oAppStatus, Me.oMessages, Me.oMessageButton})
        Me.oStatusBar.ShowPanels = True
        Me.oStatusBar.Size = New System.Drawing.Size(728, 24)
        Me.oStatusBar.TabIndex = 1
        Me.oAppStatus.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.oAppStatus.Name = "oAppStatus"
        Me.oAppStatus.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.oAppStatus.Width = 295
        Me.oMessages.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.oMessages.Name = "oMessages"
        Me.oMessages.Width = 295
        Me.oMessageButton.MinWidth = 120
        Me.oMessageButton.Name = "oMessageButton"
        Me.oMessageButton.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.oMessageButton.Width = 120
        DockableControlPane1.Control = Me.pnlQueue
        DockableControlPane1.OriginalControlBounds = New System.Drawing.Rectangle(32, 128, 584, 208)
        DockableControlPane1.Size = New System.Drawing.Size(100, 100)
        DockableControlPane1.Text = "Queued Applications"
        DockAreaPane1.Panes.AddRange(New Infragistics.Win.UltraWinDock.DockablePaneBase() {DockableControlPane1})
        DockAreaPane1.Size = New System.Drawing.Size(728, 135)
        Me.udmQueuedApplications.DockAreas.AddRange(New Infragistics.Win.UltraWinDock.DockAreaPane() {DockAreaPane1})
        Me.udmQueuedApplications.HostControl = Me
        Me.udmQueuedApplications.ShowCloseButton = False
        Me.udmQueuedApplications.Visible = False
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Location = New System.Drawing.Point(0, 0)
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Name = "_RIAAFormBaseUnpinnedTabAreaLeft"
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Owner = Me.udmQueuedApplications
        Me._RIAAFormBaseUnpinnedTabAreaLeft.Size = New System.Drawing.Size(0, 406)
        Me._RIAAFormBaseUnpinnedTabAreaLeft.TabIndex = 27
        Me._RIAAFormBaseUnpinnedTabAreaRight.Dock = System.Windows.Forms.DockStyle.Right
        Me._RIAAFormBaseUnpinnedTabAreaRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RIAAFormBaseUnpinnedTabAreaRight.Location = New System.Drawing.Point(728, 0)
        Me._RIAAFormBaseUnpinnedTabAreaRight.Name = "_RIAAFormBaseUnpinnedTabAreaRight"
        Me._RIAAFormBaseUnpinnedTabAreaRight.Owner = Me.udmQueuedApplications
        Me._RIAAFormBaseUnpinnedTabAreaRight.Size = New System.Drawing.Size(0, 406)
        Me._RIAAFormBaseUnpinnedTabAreaRight.TabIndex = 28
        Me._RIAAFormBaseUnpinnedTabAreaTop.Dock = System.Windows.Forms.DockStyle.Top
        Me._RIAAFormBaseUnpinnedTabAreaTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RIAAFormBaseUnpinnedTabAreaTop.Location = New System.Drawing.Point(0, 0)
        Me._RIAAFormBaseUnpinnedTabAreaTop.Name = "_RIAAFormBaseUnpinnedTabAreaTop"
        Me._RIAAFormBaseUnpinnedTabAreaTop.Owner = Me.udmQueuedApplications
        Me._RIAAFormBaseUnpinnedTabAreaTop.Size = New System.Drawing.Size(728, 0)
        Me._RIAAFormBaseUnpinnedTabAreaTop.TabIndex = 29
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Location = New System.Drawing.Point(0, 406)
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Name = "_RIAAFormBaseUnpinnedTabAreaBottom"
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Owner = Me.udmQueuedApplications
        Me._RIAAFormBaseUnpinnedTabAreaBottom.Size = New System.Drawing.Size(728, 0)
        Me._RIAAFormBaseUnpinnedTabAreaBottom.TabIndex = 30
        Me._RIAAFormBaseAutoHideControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RIAAFormBaseAutoHideControl.Location = New System.Drawing.Point(0, 0)
        Me._RIAAFormBaseAutoHideControl.Name = "_RIAAFormBaseAutoHideControl"
        Me._RIAAFormBaseAutoHideControl.Owner = Me.udmQueuedApplications
        Me._RIAAFormBaseAutoHideControl.Size = New System.Drawing.Size(0, 0)
        Me._RIAAFormBaseAutoHideControl.TabIndex = 31
        Me.WindowDockingArea1.Controls.Add(Me.DockableWindow1)
        Me.WindowDockingArea1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WindowDockingArea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowDockingArea1.Location = New System.Drawing.Point(0, 266)
        Me.WindowDockingArea1.Name = "WindowDockingArea1"
        Me.WindowDockingArea1.Owner = Me.udmQueuedApplications
        Me.WindowDockingArea1.Size = New System.Drawing.Size(728, 140)
        Me.WindowDockingArea1.TabIndex = 37
        Me.DockableWindow1.Controls.Add(Me.pnlQueue)
        Me.DockableWindow1.Location = New System.Drawing.Point(0, 5)
        Me.DockableWindow1.Name = "DockableWindow1"
        Me.DockableWindow1.Owner = Me.udmQueuedApplications
        Me.DockableWindow1.Size = New System.Drawing.Size(728, 135)
        Me.DockableWindow1.TabIndex = 44
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboAgency.Appearance = Appearance1
        Me.cboAgency.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboAgency.DisplayLayout.Appearance = Appearance2
        Me.cboAgency.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.ColHeadersVisible = False
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        UltraGridColumn10.CellAppearance = Appearance3
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Width = 194
        Appearance4.BorderColor = System.Drawing.SystemColors.Control
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        UltraGridColumn11.CellAppearance = Appearance4
        UltraGridColumn11.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditorDisplay
        UltraGridColumn11.ProportionalResize = True
        UltraGridColumn11.Width = 277
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11})
        UltraGridBand2.GroupHeadersVisible = False
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        UltraGridGroup2.CellAppearance = Appearance5
        UltraGridBand2.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboAgency.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboAgency.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboAgency.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboAgency.Location = New System.Drawing.Point(8, 408)
        Me.cboAgency.Name = "cboAgency"
        Me.cboAgency.Size = New System.Drawing.Size(296, 22)
        Me.cboAgency.TabIndex = 42
        Me.cboAgency.ValueMember = "AgencyKey"
        Me.imgMessageButton.Image = CType(resources.GetObject("imgMessageButton.Image"), System.Drawing.Image)
        Me.imgMessageButton.Location = New System.Drawing.Point(600, 408)
        Me.imgMessageButton.Name = "imgMessageButton"
        Me.imgMessageButton.Size = New System.Drawing.Size(116, 18)
        Me.imgMessageButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgMessageButton.TabIndex = 36
        Me.imgMessageButton.TabStop = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 430)
        Me.Controls.Add(Me._RIAAFormBaseAutoHideControl)
        Me.Controls.Add(Me.cboAgency)
        Me.Controls.Add(Me.imgMessageButton)
        Me.Controls.Add(Me.WindowDockingArea1)
        Me.Controls.Add(Me._RIAAFormBaseUnpinnedTabAreaTop)
        Me.Controls.Add(Me._RIAAFormBaseUnpinnedTabAreaBottom)
        Me.Controls.Add(Me._RIAAFormBaseUnpinnedTabAreaLeft)
        Me.Controls.Add(Me._RIAAFormBaseUnpinnedTabAreaRight)
        Me.Controls.Add(Me.oStatusBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
        Me.Text = "RIAA"
        Me.Controls.SetChildIndex(Me.oStatusBar, 0)
        Me.Controls.SetChildIndex(Me._RIAAFormBaseUnpinnedTabAreaRight, 0)
        Me.Controls.SetChildIndex(Me._RIAAFormBaseUnpinnedTabAreaLeft, 0)
        Me.Controls.SetChildIndex(Me._RIAAFormBaseUnpinnedTabAreaBottom, 0)
        Me.Controls.SetChildIndex(Me._RIAAFormBaseUnpinnedTabAreaTop, 0)
        Me.Controls.SetChildIndex(Me.WindowDockingArea1, 0)
        Me.Controls.SetChildIndex(Me.imgMessageButton, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cboAgency, 0)
        Me.Controls.SetChildIndex(Me._RIAAFormBaseAutoHideControl, 0)
        Me.pnlQueue.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.grdApplicationQueue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oAppStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oMessages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oMessageButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udmQueuedApplications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowDockingArea1.ResumeLayout(False)
        Me.DockableWindow1.ResumeLayout(False)
        CType(Me.cboAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMessageButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region


#Region " Windows Controls declarations e.g. MainMenu1 Menu items e.g.  mnuFile"


#End Region

    '**************************************************************************
    '* ************ EVENT PROCEDURES FOR THE MENU ITEMS *********************
    '**************************************************************************

#Region " Events for Parent MenuItem Options, Add EAP.. "

    '***********************************************************************
    'For Selecting Current Program, Add Enrolling Agency Program
    'Added 1 item to the parent menu item's popup

    Private Sub mnuAddEAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddEAP.Click

        'Load ApplicationFrm.vb Form to Open
        LoadAppForm.ShowAddNewAppFrm(Me, oUser.ProgramCK)

    End Sub

    '***********************************************************************
    'For Selecting Current Program, Add Crisis Intervention
    'Added 1 item to the parent menu item's popup

    Private Sub mnuAddCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddCI.Click

        'Load ApplicationFrm.vb Form to Open
        LoadAppForm.ShowAddNewAppFrm(Me, oUser.CentralAppCK)

    End Sub

    '***********************************************************************
    'For SuppData, EAP Setup
    'Added 1 item to the parent menu item's popup

    Public Sub mnuEAPSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEAPSetup.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show EAPSetupFrm.vb Form to Open
        ShowEAPSetupFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    '***********************************************************************
    'For SuppData, Funding Source Setup
    'Added 1 item to the parent menu item's popup

    Private Sub mnuFunding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFunding.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Load data for FundingSourceSetupFrm.vb
        ShowFundingSourceFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    '***********************************************************************
    'For SuppData, County Budgets
    'Added 1 item to the parent menu item's popup

    Private Sub mnuBudgets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    '***********************************************************************
    ' County Budgets Frm

    Private Sub mnuCountyBudgets_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCountyBudgets.Click


        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show CountyBudgetsFrm.vb Form to Open
        ShowCountyBudgetsFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Supporting Data &gt; Matrix. The wait cursor is set before the branch and reset after it, so
    ''' it is restored whichever way the branch goes.
    ''' </summary>
    Private Sub mnuMatrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatrix.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        ' String.Equals is an exact, case-sensitive comparison. Only a licence equal to that one
        ' value gets the message instead of the form; any other value, including a differently
        ' cased one, opens FuelMatrixSetupFrm.
        If (oUser.UserLicense.Equals("EvvaRex")) Then

            MsgBox("Feature Not Yet Available.")

        Else

            'Show FuelMatrixSetupFrm.vb Form to Open
            ShowFuelMatrixSetupFrm(Me)

        End If

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    '***********************************************************************
    'Added 1 item to the parent menu item's popup

    Private Sub mnuPoverty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPoverty.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show PovertyGuidelinesFrm.vb Form to Open
        ShowPovertyGuidelinesFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    '***********************************************************************
    'Added 1 item to the parent menu item's popup

    Private Sub mnuVariousCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVariousCodes.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show VariousCodesFrm.vb Form to Open
        ShowVariousCodesFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Reports "

    ''' <summary>
    ''' Date-range reports all go through ShowBegEndDtSelFrm. The string names the report that the
    ''' selection form runs once the user has chosen the dates. It is not checked at compile time,
    ''' so a mistyped name shows up only when the menu item is used.
    ''' </summary>
    Private Sub mnuAppDateRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppDateRpt.Click

        ShowBegEndDtSelFrm(Me, "rptApplicationDateReport")

    End Sub

    Private Sub mnuClaimsAuditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimsAuditRpt.Click

        ShowBegEndDtSelFrm(Me, "rptClaimsAuditTrail")

    End Sub

    Private Sub mnuMatrixAuditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatrixAuditRpt.Click

        ShowBegEndDtSelFrm(Me, "rptMatrixAuditTrail")

    End Sub

    ''' <summary>
    ''' Wired to MenuItem14, the Financial menu's Payment Process Report.
    ''' </summary>
    Private Sub mnuPaymentProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        ShowBegEndDtSelFrm(Me, "rptPaymentProcess")

    End Sub

    ''' <summary>
    ''' Working runs first inside the Try and NotWorking after End Try. The Catch takes every
    ''' exception and only shows its message, so NotWorking runs on both the success and the failure
    ''' path.
    ''' </summary>
    Private Sub mnuTransmittalsAging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransmittalsAging.Click

        Try

            'process occuring in this routine
            Working()

            oClientReports.PrintTransmittalsAgingReport(Me)

        Catch ex As Exception

            ' DefaultDesktopOnly shows the box on the default desktop without an owner window. It
            ' is therefore not modal to this form in the usual owned way.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()
    End Sub

    ''' <summary>
    ''' Wired to MenuItem15, the Financial menu's Claims Aging Report. It follows the same Working,
    ''' try and NotWorking pattern as the aging report above.
    ''' </summary>
    Private Sub mnuClaimsAging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click

        Try

            'process occuring in this routine
            Working()

            oClientReports.PrintClaimsAgingReport(Me)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuClientsACRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientsACRpt.Click

        ShowBegEndDtSelFrm(Me, "rptClientsReceivingAC")

    End Sub

    ''' <summary>
    ''' The three possible-duplicate reports (SSN, name, address) share the date-range form and
    ''' differ only in the report name they pass.
    ''' </summary>
    Private Sub mnuClientsDupeSSNRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientsDupeSSNRpt.Click

        ShowBegEndDtSelFrm(Me, "rptEAPDuplicateSSN")

    End Sub

    Private Sub mnuClientsDupeNameRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientsDupeNameRpt.Click

        ShowBegEndDtSelFrm(Me, "rptEAPDuplicateNames")

    End Sub

    Private Sub mnuClientsDupeAddRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientsDupeAddRpt.Click

        ShowBegEndDtSelFrm(Me, "rptEAPDuplicateAddress")

    End Sub

    Private Sub mnuSpecRvwRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSpecRvwRpt.Click

        ShowBegEndDtSelFrm(Me, "rptSpecialReviewReport")

    End Sub

    Private Sub mnuUnobBalRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnobBalRpt.Click

        ShowBegEndDtSelFrm(Me, "rptUnobligatedBalanceReport")

    End Sub

    Private Sub mnuCSBGRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCSBGRpt.Click

        ShowBegEndDtSelFrm(Me, "rptEAPCSBGAnnualReport")

    End Sub

    Private Sub mnuCountyClaimsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCountyClaimsRpt.Click

        ShowBegEndDtSelFrm(Me, "rptEAPCountyClaims")

    End Sub

    ''' <summary>
    ''' Summer and Winter TANF are separate report names on the same date-range form; nothing else
    ''' tells them apart here.
    ''' </summary>
    Private Sub mnuTANFSummerRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTANFSummerRpt.Click

        ShowBegEndDtSelFrm(Me, "rptTANFSummer")

    End Sub

    Private Sub mnuTANFWinterRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTANFWinterRpt.Click

        ShowBegEndDtSelFrm(Me, "rptTANFWinter")

    End Sub

    Private Sub mnuWeekCallRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeekCallRpt.Click

        ShowBegEndDtSelFrm(Me, "rptWeeklyCallIn")

    End Sub

    Private Sub mnuWeekPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeekPerform.Click

        ShowBegEndDtSelFrm(Me, "rptWeeklyPerformance")

    End Sub

    '**************
    'APPLICANT LIST REPORTS
    Private Sub mnuAppLstVendRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppLstVendRpt.Click

        ' The vendor-selection form serves both the applicant-by-vendor list and the utility
        ' provider list (mnuAppListProviderRpt below). The name string alone decides which report
        ' it produces.
        ShowApplicantByVendorRptFrm(Me, "rptApplicantListByVendor")

    End Sub

    Private Sub mnuAppLstRefRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppLstRefRpt.Click

        ' The referral list has its own selection form, not the vendor one, although the two calls
        ' look alike.
        ShowApplicantByReferralRptFrm(Me, "rptApplicantListByReferral")

    End Sub

    Private Sub mnuAppListProviderRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppListProviderRpt.Click

        ShowApplicantByVendorRptFrm(Me, "rptApplicantProviderList")

    End Sub

    'RIAA County Report
    Private Sub mnuClientCountyRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientCountyRpt.Click

        ShowAgencyCountyDateFrm(Me, "RptName")
    End Sub

    Private Sub mnuTransBDRpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransBDRpts.Click

        ' The transmittal breakdown takes no report name; its form chooses what to run by itself.
        ShowTransBreakFrm(Me)

    End Sub

    Private Sub mnuClientStatusRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientStatusRpt.Click

        ShowBegEndDtSelFrm(Me, "rptApplicantStatusReport")

    End Sub

    Private Sub mnuEDRRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDRRpt.Click

        ' The Eld/Dis/At Risk report and its labels (mnuEDRLbls) open the same multi-option form.
        ' The string passed selects which of the two it produces.
        ShowMultiOptRptFrm(Me, "EDRiskReport")

    End Sub

    Private Sub mnuEDRLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDRLbls.Click

        ShowMultiOptRptFrm(Me, "EDRiskLabel")

    End Sub

    Private Sub mnuStatisticsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatisticsRpt.Click

        ' Statistics and Quarterly Statistics share one option form, selected by the string
        ' passed.
        ShowQuarterStatOptFrm(Me, "StatisticsReport")

    End Sub

    Private Sub mnuQuarterStatsRpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuQuarterStatsRpts.Click

        ShowQuarterStatOptFrm(Me, "Quarterly")

    End Sub

    Private Sub mnuBudgetRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBudgetRpt.Click


        ' The Budget report also uses the multi-option form, with its own selection string.
        ShowMultiOptRptFrm(Me, "Budget")

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, SysUtils "

    '***********************************************************************
    'For SysUtils, Add Main Users
    'Added 1 item to the parent menu item's popup

    Private Sub mnuAddMainUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddMainUsers.Click

        'Load MaintainUsersFrm.vb Form to Open
        ShowMaintainUsersFrm(Me)

    End Sub

    Private Sub mnuRestrictApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestrictApps.Click

        ShowRestrictedApplicantsFrm(Me)

    End Sub

    Private Sub mnuSetNotfyFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetNotfyFlag.Click

        RunSetNotifyFlagUtil(Me)

    End Sub

    Private Sub mnuCBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCBU.Click

        ' Passes the program year that _oAgency loaded at startup, so the screen reflects the year
        ' current when the form loaded. The menu item is disabled in InitializeComponent, and
        ' SetupMenus does not enable it.
        ShowCurrentBudgetUtilizationFrm(Me, _oAgency.CurrentProgramYear)

    End Sub


#End Region

#Region " Events for Parent MenuItem Options, Transmittals "

    Private Sub mnuRunTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunTrans.Click

        ' Transmittals are run from the vendor/funding selection form. Whether this item can be
        ' reached depends on both mnuTransmittals and mnuRunTrans being enabled by SetupMenus.
        ShowVendFundTransFrm(Me)

    End Sub

    Private Sub mnuRPBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPBatch.Click

        ' One selection form serves every reprint. TransmittalSelectType tells it whether to pick
        ' a whole batch, one transmittal or a batch summary. The county batch-claims report and
        ' the moratorium reprint use the same form with their own modes.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.TransmittalBatch)

    End Sub

    Private Sub mnuRPIndTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPIndTrans.Click

        ShowTransmittalSelectFrm(Me, TransmittalSelectType.IndividualTransmittal)

    End Sub

    Private Sub mnuRPBatchSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPBatchSumm.Click

        ShowTransmittalSelectFrm(Me, TransmittalSelectType.BatchSummary)

    End Sub

    Private Sub mnuVendElecResp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendElecResp.Click

        ' Working and NotWorking bracket the call here with no Try, so NotWorking runs only when
        ' ShowTransmittalResponseReport returns normally.
        Working()

        ShowTransmittalResponseReport(Me)

        NotWorking()

    End Sub

    Private Sub mnuVendorConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorConfirm.Click

        ' Vendor Confirmation and Mark Transmittal Paid (mnuMarkTransPd) both require the
        ' TransmittalPayments right, set in SetupMenus.
        ShowSendToFiscalFrm(Me)

    End Sub

    Private Sub mnuTransSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransSumm.Click

        ShowTransSummaryFrm(Me)

    End Sub


    Private Sub mnuFiscSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFiscSumm.Click

        ShowFiscalSummaryFrm(Me)

    End Sub


    Private Sub mnuMarkTransPd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMarkTransPd.Click

        ShowPayTransFrm(Me)

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Maintenance Utilities "

    '***********************************************************************
    'For Maintenance Utilities, Claim Type Setup
    'Added 1 item to the parent menu item's popup

    Private Sub mnuClaimTypeSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimTypeSetup.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show ClaimTypeSetupFrm.vb Form to Open
        ShowClaimTypeSetupFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Actions Setup is gated by its own SuppDataActionsSetup right. It also needs the parent
    ''' Supporting Data menu to be enabled, or the item cannot be reached.
    ''' </summary>
    Private Sub mnuActions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuActions.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show ActionsSetupFrm.vb Form to Open
        ShowActionsSetupFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

    '***********************************************************************
    'For Maintenance Utilities, Remote Sites Setup
    'Added 1 item to the parent menu item's popup

    Private Sub mnuRemoteSites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteSites.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show RemoteLocSetupFrm.vb Form to Open
        ShowRemoteLocSetupFrm(Me)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Vendors "

    '***********************************************************************

    Private Sub mnuVendorListsRpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorListsRpts.Click

        ' Vendor lists and vendor labels share one form; VendorFrmType chooses list or label
        ' output.
        ShowVendorLstAndLbl(Me, VendorFrmType.VendorList)

    End Sub

    Private Sub mnuVendorLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorLbls.Click

        ShowVendorLstAndLbl(Me, VendorFrmType.VendorLabel)

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Utilities "

    Private Sub mnuUnpdTransRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnpdTransRpt.Click

        ' Like the electronic response item, it uses Working and NotWorking without a Try.
        Working()

        ShowUnpaidTransmittalsRpt(Me)

        NotWorking()

    End Sub

    Private Sub mnuTransBatchClaimRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransBatchClaimRpt.Click

        ' The State menu's Transmittal Batch Claims report reuses the reprint selection form in
        ' its TransmittalsByCounty mode.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.TransmittalsByCounty)

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Vendors "
    '***********************************************************************
    'For Vendors, Vendors, Search Window
    'Added 1 item to the parent menu item's popup

    Private Sub mnuVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendors.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        'Show VendorSearchFrm.vb Form to Open
        ShowVendorFrm(Me, False)

        'Change Cursor back to Default
        Cursor = Cursors.Default

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Applications "
    '***********************************************************************
    'For Applications, Current, Find

    Private Sub mnuFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFind.Click

        'Load SearchFrm.vb Form to Open for Current
        LoadAppForm.ShowSearchFrm(Me, False)

    End Sub

    '***********************************************************************
    'For Applications, Historical, Find

    Private Sub mnuHistorical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHistorical.Click

        'Load SearchFrm.vb Form to Open for Historical
        LoadAppForm.ShowSearchFrm(Me, True)

    End Sub

#End Region

#Region " Events for Menu Items "
    '***********************************************************************
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' Shown modeless and without MdiParent, so it becomes a separate top-level window. It is
        ' not counted in MdiChildren, which the agency combo checks before allowing a switch.
        Dim oCase As New DrateRex.BL.App.GetApplicationKey

        oCase.Show()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' Under the Test menu; opens the application form with fixed arguments for checking that
        ' form.
        LoadAppForm.ShowApplicationFrm(Me, 0, 131481)

    End Sub

    '***********************************************************************
    Private Sub mnuAppBalRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppBalRpt.Click

        ShowBegEndDtSelFrm(Me, "rptApplicantBalanceReport")

    End Sub

    Private Sub mnuFundBDRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFundBDRpt.Click

        ' The Finally runs NotWorking on every path. This has the same effect as the
        ' catch-everything-then-NotWorking pattern of the neighbouring handlers.
        Try

            'process occuring in this routine
            Working()

            oStateReports.PrintEAPFundingBreakdownReport(Me)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        Finally

            'process completed or no longer occuring in this routine
            NotWorking()

        End Try

    End Sub

    Private Sub mnuBulkFuelCustRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBulkFuelCustRpt.Click

        Try

            'process occuring in this routine
            Working()

            ' The same PrintBulkFuelCustomersReport call produces the bulk fuel list or labels.
            ' "List" here and "Label" in mnuBulkFuelLbls_Click choose the output.
            oClientReports.PrintBulkFuelCustomersReport(Me, "List")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuBulkFuelLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBulkFuelLbls.Click

        Try

            'process occuring in this routine
            Working()

            oClientReports.PrintBulkFuelCustomersReport(Me, "Label")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuEDElecCustRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDElecCustRpt.Click

        Try

            'process occuring in this routine
            Working()

            ' Elderly/disabled electric customers: "List" here and "Label" in
            ' mnuElecClientLbls_Click select the output of one print method.
            oEDReports.PrintElderlyDisbledElectricCustomersReport(Me, "List")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuElecClientLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuElecClientLbls.Click

        Try

            'process occuring in this routine
            Working()

            oEDReports.PrintElderlyDisbledElectricCustomersReport(Me, "Label")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuEDHomeownerRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDHomeownerRpt.Click

        Try

            'process occuring in this routine
            Working()

            ' The homeowner report and the homeowner labels (mnuEDHomeownerLbls_Click) follow the
            ' same List/Label split.
            oEDReports.PrintElderlyDisbledHomeownersReport(Me, "List")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuEDHomeownerLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDHomeownerLbls.Click

        Try

            'process occuring in this routine
            Working()

            oEDReports.PrintElderlyDisbledHomeownersReport(Me, "Label")

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuAllClientLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllClientLbl.Click

        Try

            'process occuring in this routine
            Working()
            ' PrintAllClientsLabels serves four menu items that differ only in the code string.
            ' The pairs are ALL for All Clients, OFFC for Applied At Office, MAIL for Mail In and
            ' HOME for Homebound, and each handler passes Nothing as the third argument.
            oClientReports.PrintAllClientsLabels(Me, "ALL", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuAtOfficeLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAtOfficeLbls.Click

        'Name: mnuAtOfficeLbls_Click
        'Inputs: sender, e
        'Returns: na
        Try

            'process occuring in this routine
            Working()
            oClientReports.PrintAllClientsLabels(Me, "OFFC", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    Private Sub mnuMailInLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMailInLbls.Click

        Try

            'process occuring in this routine
            Working()

            oClientReports.PrintAllClientsLabels(Me, "MAIL", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    'only prints Home Address
    Private Sub mnuHomeLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHomeLbls.Click

        Try

            'process occuring in this routine
            Working()

            oClientReports.PrintAllClientsLabels(Me, "HOME", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

#End Region




    ''' <summary>
    ''' Keeps the agency combo and the message picture aligned with the status bar panels they
    ''' cover, because neither control is a child of the bar.
    ''' </summary>
    Private Sub MainForm_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.cboAgency.Top = oStatusBar.Top + 2
        Me.cboAgency.Left = oStatusBar.Left + 1
        ' Width follows oAppStatus, which springs with the window, so the combo always covers that
        ' panel less a 3-pixel margin.
        Me.cboAgency.Width = oAppStatus.Width - 3
        Me.cboAgency.DropDownWidth = Me.cboAgency.Width

        ' ActiveRow is Nothing before a value is chosen, for example on a resize early in loading.
        ' Only when a row exists is the visible column stretched to the combo's width.
        If Me.cboAgency.ActiveRow IsNot Nothing Then
            Me.cboAgency.ActiveRow.Band.Columns("AgencyName").Width = Me.cboAgency.Width
        End If

        ' BringToFront is needed because the status bar is docked and would otherwise paint over
        ' the combo.
        Me.cboAgency.BringToFront()

        Me.imgMessageButton.Top = oStatusBar.Top + 3
        ' Right-aligns the picture with an 18-pixel gap. For example, with the bar 728 wide and
        ' the picture 116 wide, Left = 728 - 116 - 18 = 594.
        Me.imgMessageButton.Left = oStatusBar.Width - Me.imgMessageButton.Width - 18
        Me.imgMessageButton.BringToFront()
    End Sub

    Private Sub cmdRefreshQueue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshQueue.Click
        ' Empties the bound list and reads the queue again from its store. The grid follows
        ' because it is bound to this same object. The upload and edit paths call this handler
        ' when no folder watcher keeps the list current.
        _oQueuedApplications.Clear()
        _oQueuedApplications.LoadExsingQueue()
    End Sub

    Private Sub SetupAgencyCombo()
        ' The DataView sorts by name for display only; the agency data itself keeps its order.
        Dim oView As New DataView(_oAgency.ObjectData)
        oView.Sort = "AgencyName"
        Me.cboAgency.DataSource = oView
        Me.cboAgency.DisplayMember = "AgencyName"
        Me.cboAgency.ValueMember = "AgencyKey"

        ' Setting Value raises cboAgency_ValueChanged, which writes the key back into oUser.
        ' bIsLoading is still True at this point, so ChangeUserAgency does no download.
        Me.cboAgency.Value = oUser.ActAsAgencyKey


        ' Only state-level users may switch agency; for everyone else the combo shows their own
        ' agency and stays read-only.
        Me.cboAgency.Enabled = oUser.IsState

    End Sub

    ''' <summary>
    ''' Runs when the user object reports MsgUserChangedAgency. It copies the new agency's name, AAA
    ''' number and matrix adder into oUser, resets the fiscal start date, and then downloads all
    ''' data for that agency.
    ''' </summary>
    Private Sub ChangeUserAgency()
        If Not bIsLoading Then
            Dim oView As New DataView(_oAgency.ObjectData)
            ' Filters on the key now held by oUser. If no row matches, the name, number and adder
            ' fields keep their old values, and the download still runs.
            oView.RowFilter = "AgencyKey = " & oUser.ActAsAgencyKey
            If oView.Count > 0 Then
                ' IIf evaluates both arms, so the raw column is read even when it is DBNull; only
                ' the chosen value is converted. A DBNull name or AAA number becomes an empty
                ' string, and a DBNull adder becomes 0.
                oUser.ActAsAgencyName = CStr(IIf(IsDBNull(oView(0).Row("AgencyName")), "", oView(0).Row("AgencyName")))
                oUser.AAANumber = CStr(IIf(IsDBNull(oView(0).Row("AAANmbr")), "", oView(0).Row("AAANmbr")))
                oUser.MatrixAdder = CDbl(IIf(IsDBNull(oView(0).Row("MatrixAdder")), 0, oView(0).Row("MatrixAdder")))
                Me.SetUserActAsAgencyDteFiscalStart()
            End If

            Try

                ' The status text goes through oUser, which raises AppStatusRequest back to this
                ' form. The Finally sends an empty text, and that puts the connection state back
                ' in the panel.
                oUser.ChangeAppStatus(Me, "Downloading new agency data.")

                DrateRexData.DataDownload.DownloadAll(False)


            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                oUser.ChangeAppStatus(Me, "")

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Pushes every combo change into oUser.ActAsAgencyKey. The download follows only if the user
    ''' object answers with MsgUserChangedAgency and bIsLoading is False.
    ''' </summary>
    Private Sub cboAgency_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAgency.ValueChanged
        oUser.ActAsAgencyKey = CInt(Me.cboAgency.Value)
    End Sub

    ''' <summary>
    ''' Both checks run, so a user with open windows who is also offline sees two messages. Either
    ''' check cancels the drop-down, which blocks the switch before a new agency can be picked.
    ''' </summary>
    Private Sub cboAgency_BeforeDropDown(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboAgency.BeforeDropDown
        ' Open MDI children would otherwise hold data of the old agency while the new agency's
        ' data is downloaded.
        If Me.MdiChildren.Length > 0 Then
            MessageBox.Show("You must close all open windows before changing agencies.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
        ' The switch downloads data for the new agency, so it needs a live connection. The ping is
        ' repeated here instead of reading _bIsOnline from startup.
        If CymeNia.Ping.IsOnline = False Then
            MessageBox.Show("You must be online to switch agencies.  Please connect to the internet and try again.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
    End Sub

    Private Sub SetupMessagesButton()
        Dim oMessages As New RIAAUser.Messages
        ' A Messages object is built just for this check. The picture is shown when
        ' HasActiveMessages is True and hidden otherwise.
        Me.imgMessageButton.Visible = oMessages.HasActiveMessages
    End Sub

    Private Sub imgMessageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMessageButton.Click
        Me.Working()
        SysUtils.ShowViewMessagesFrm(Me)
        ' Hidden after the message viewer returns, whether or not unread messages remain; it is
        ' shown again only when SetupMessagesButton runs.
        Me.imgMessageButton.Visible = False
        Me.NotWorking()
    End Sub

    ''' <summary>
    ''' Copies the barcode font from the application folder into the Windows fonts folder when it is
    ''' missing there. It returns quietly when the fonts folder is absent, when the font is already
    ''' installed, or when the source file is missing.
    ''' </summary>
    Private Sub CheckBarcodeFontInstalled()
        Dim sSystemFontFolder As String = ""
        Dim sSourceFontFolder As String
        sSourceFontFolder = Normetra.Utils.FileSystem.ApplicationPath
        Dim sFontFilename As String


        Dim sWinFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)

        ' Falls back to the built-in file name when the application settings have no
        ' barcodefilename entry.
        If oUser.ApplicationSettings("barcodefilename") Is Nothing Then
            sFontFilename = "FRE3OF9X.TTF"
        Else
            sFontFilename = oUser.ApplicationSettings("barcodefilename")
        End If

        ' Derives the Windows folder from the system folder by cutting at "system". For example,
        ' C:\Windows\system32 has "system" at index 11, Remove(11, 8) leaves C:\Windows\, and
        ' adding Fonts\ gives C:\Windows\Fonts\. The search is case-sensitive; when "system" is
        ' not found, the prefix stays empty and the path becomes the relative Fonts\.
        If sWinFolder.IndexOf("system") >= 0 Then
            sSystemFontFolder = sWinFolder.Remove(sWinFolder.IndexOf("system"), sWinFolder.Length - sWinFolder.IndexOf("system"))
        End If

        sSystemFontFolder &= "Fonts\"
        If IO.Directory.Exists(sSystemFontFolder) = False Then Exit Sub
        If IO.File.Exists(sSystemFontFolder & sFontFilename) = True Then Exit Sub
        If IO.File.Exists(sSourceFontFolder & sFontFilename) = False Then Exit Sub
        Try
            ' Copy does not overwrite; that case is already ruled out by the existence check
            ' above. Any failure, such as missing write rights to the fonts folder, is caught and
            ' the font is simply not installed.
            IO.File.Copy(sSourceFontFolder & sFontFilename, sSystemFontFolder & sFontFilename)
        Catch ex As Exception
        End Try
    End Sub


#Region "ReportMenuEvents"
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ReportFrms.ShowBegEndDtSelFrm(Me, "rptClaimsByDateRange")
    End Sub

#End Region

#Region "ClosingEvents"
    Private Sub MainForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' bMenuExit is set only by the Close menu item, which has already expressed the intent to
        ' quit, so no question is asked. Every other close, such as the title-bar button or
        ' Alt+F4, must be confirmed with Yes.
        If bMenuExit = True Then
            e.Cancel = False
        Else
            If MessageBox.Show("This will shut down the RIAA program - are you sure this is what you want to do?", _
                    "Closing Program", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                e.Cancel = False
            Else
                ' Cancelling here keeps the whole program running, since this form is the MDI
                ' parent of every open screen.
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

#Region "System Utilities Menu"
    Private Sub mnuSystemUtilitiesMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesMonitor.Click

    End Sub

    Private Sub mnuTestMonitorRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTestMonitorRpt.Click
        Dim oReport As New CaltaTro.Reports
        oReport.PrintMonitorSessionApplicationListReport(Me, 217)

    End Sub

    Private Sub mnuTestMonitorLetterRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTestMonitorLetterRpt.Click
        Dim oReport As New CaltaTro.Reports
        oReport.PrintMonitorSessionSummaryLetterReport(Me, 217)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        SysUtils.ShowMonitorFrm(Me)
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        SysUtils.ShowMonitorQuestionsFrm(Me)
    End Sub

    Private Sub mnuSystemUtilitiesAuditSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesAuditSetup.Click
        SysUtils.ShowAuditAdminFrm(Me)
    End Sub

    Private Sub mnuSystemUtilitiesAuditPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesAuditPerform.Click
        SysUtils.ShowAuditingFrm(Me)
    End Sub
#End Region


#Region "Program Reports"
    Private Sub mnuWaterReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWaterReport.Click
        ReportFrms.ShowBegEndDtSelFrm(Me, "rptWaterProgramReport")
    End Sub

    Private Sub MnuWaterSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuWaterSummary.Click
        ReportFrms.ShowBegEndDtSelFrm(Me, "rptWaterProgramSummaryReport")
    End Sub

    Private Sub MnuWaterTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuWaterTotals.Click
        ReportFrms.ShowBegEndDtSelFrm(Me, "rptWaterProgramTotalsReport")
    End Sub

    Private Sub mnuClientProgramsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientProgramsReport.Click
        ReportFrms.ShowBegEndDtSelFrm(Me, "rptClientProgramsReport")
    End Sub

    ''' <summary>
    ''' Sets the acting agency's fiscal start to the start date of the program year that _oAgency
    ''' loaded at startup. IIf evaluates both arms, so StartDateofProgramYear is called twice. When
    ''' the date is DBNull, 0 is what reaches CDate.
    ''' </summary>
    Private Sub SetUserActAsAgencyDteFiscalStart()
        Dim oProgYears As New AlleRix.ProgramYears
        oUser.ActAsAgencyDteFiscalStart = CDate(IIf(IsDBNull(oProgYears.StartDateofProgramYear(_oAgency.CurrentProgramYear)), 0, oProgYears.StartDateofProgramYear(_oAgency.CurrentProgramYear)))
    End Sub
#End Region


#Region "Claims"
    Private Sub mnuClaimsManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimsManagement.Click
        SysUtils.ShowClaimsManagementFrm(Me)
    End Sub

    Private Sub mnuBatchClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchClaims.Click
        SysUtils.ShowBatchClaimsFrm(Me)
    End Sub

    Private Sub mnuBatchClaimReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchClaimReport.Click

        SysUtils.ShowBatchClaimsReportFrm(Me, "", "")

    End Sub
#End Region

#Region "Version"
    ''' <summary>
    ''' Reads the OS caption and version and every installed product whose caption starts with
    ''' "Microsoft .NET Framework" through WMI, then sends both strings for this user via SvcPrxy.
    ''' Load calls it only when the startup ping succeeded.
    ''' </summary>
    Private Sub GetLocalInfo()
        Dim query As System.Management.ManagementObjectSearcher
        Dim sb As New Text.StringBuilder
        Dim net As String
        Dim os As String = ""
        net = ""
        Dim info, info2 As Management.ManagementObject
        Try
            query = New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")
            For Each info In query.Get()
                ' With Option Strict Off, + joins the WMI property objects as strings. When
                ' several operating-system rows come back, the last one wins.
                os = info("Caption") + " - " + info("Version")
            Next
            query = New Management.ManagementObjectSearcher("root\CIMV2", "SELECT  * FROM Win32_Product Where Caption LIKE 'Microsoft .NET Framework %'")
            For Each info2 In query.Get()
                ' Each product is appended with a trailing comma, and TrimEnd then drops the final
                ' one. For example, "A - 1,B - 2," becomes "A - 1,B - 2". With no matching
                ' product, net stays empty.
                net = net + info2("Name") + " - " + info2("Version") + ","
            Next
            net = net.TrimEnd(","c)
            SvcPrxy.UpdateUserSystemVersions(oUser.UserKey, os, net)
        Catch e As Management.ManagementException
            ' Only ManagementException is handled here. Other exceptions go up to MainForm_Load,
            ' whose Try catches only NotImplementedException.
            MessageBox.Show("An error occurred while querying for WMI data: " & e.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Signature that BeginInvoke needs to run LabelTheQueue on the form's thread when queue events
    ''' arrive from another thread.
    ''' </summary>
    Public Delegate Sub LabelTheQueueCallback()

#End Region


#Region "Claims"
    Private Sub ProgramStatisticsMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramStatisticsMI.Click

    End Sub

    Private Sub CFLReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFLReportMI.Click
        Try
            ' Shown without MdiParent, like GetApplicationKey, so it is a top-level window that
            ' the agency-switch check does not count.
            Dim oFrm As New GardeRex.MasterVendorDatePullFrm
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub

    Private Sub StHouseholdReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StHouseReport.Click
        Try
            ' Set as an MDI child before Show, so it stays inside this window and blocks an agency
            ' switch while open.
            Dim oFrm As New GardeRex.StatewideHousholdServed
            oFrm.MdiParent = Me
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub

    Private Sub ExceptionReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExceptionReportMI.Click
        Try
            Dim oFrm As New GardeRex.ExceptionReportFrm

            oFrm.MdiParent = Me
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Private Sub IneligibleClientsMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IneligibleClientsMI.Click
        SuppData.ShowIneligibleClientsFrm(Me)
    End Sub

    Private Sub HomeownersMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeownersMI.Click
        ' Homeowners by funding source, Award Balances and the two benefit reports go through the
        ' shared ReportFrms helpers. The benefit reports differ only in the report name passed.
        ReportFrms.ShowHomeownersByFundingSourceForm(Me)
    End Sub

    Private Sub AwardBalancesMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AwardBalancesMI.Click
        ReportFrms.ShowAwardBalancesFrm(Me)
    End Sub

    Private Sub mnuDMSLineItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDMSLineItems.Click
        SuppData.ShowLineItemMgmtFrm(Me)
    End Sub

    Private Sub mnuSecondaryBenefitReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSecondaryBenefitReport.Click
        ReportFrms.ShowBenefitsFrm(Me, "rptSecondaryBenefitReport")
    End Sub

    Private Sub mnuBenefitsbyPovertyReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBenefitsByPovertyReport.Click
        ReportFrms.ShowBenefitsFrm(Me, "rptBenefitsbyPovertyReport")
    End Sub

#End Region

#Region "Start"
    ''' <summary>
    ''' Sets the form going once the user is logged in and the data is downloaded: the agency
    ''' combo, the menus the user's roles allow, the messages button, the connection state and the
    ''' queue of applications saved offline.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The title is built from oUser before any data loads, so it shows the acting agency,
        ' location and user as they were at login. A later agency switch does not rewrite it.
        Me.Text = "RIAA - " & oUser.ActAsAgencyName & " - " & oUser.CurrentLocationName & " - " & oUser.FullName
        ' Must run before SetupAgencyCombo, which binds the combo to the ObjectData filled here.
        _oAgency.LoadExisting()
        SetupAgencyCombo()
        SetupMenus()
        SetupMessagesButton()
        ' The captions and icons are set before ShowConnectionStatus, the first code that reads
        ' them.
        sConnected = "Online"
        sNotConnected = "Offline"
        icoConnected = SystemIcons.Information
        icoOff = SystemIcons.Warning
        icoNotconnected = SystemIcons.Error
        ShowConnectionStatus()
        ' The queue is created and bound before LabelTheQueue reads its Count. Queue events raised
        ' on the form's thread before bIsLoading is cleared do not relabel; this explicit call
        ' covers the startup state.
        _oQueuedApplications = New QueuedApplications
        Me.grdApplicationQueue.DataSource = _oQueuedApplications
        LabelTheQueue()
        CheckBarcodeFontInstalled()
        Try
            ' Uses the ping taken when the form was built, not a fresh one.
            If _bIsOnline Then GetLocalInfo()
        Catch ex As NotImplementedException
            ' No WMI on this platform (Mono): the system versions are not reported.
        End Try
        ' Cleared last, so every combo change and queue event made during Load was held back from
        ' downloads and relabelling.
        bIsLoading = False
    End Sub

    ''' <summary>
    ''' Each menu area is open only to the roles of its RIAAFunctions entry.
    ''' </summary>
    Private Sub SetupMenus()
        ' Each Enabled flag comes from one CanDoThis check and is set once, at load; rights
        ' changes during the session are not picked up. A parent item that is disabled cannot be
        ' opened. For example, a user with RunTransmittals but without Transmittals cannot reach
        ' Run Transmittals at all. Items not listed keep the state InitializeComponent gave them.
        mnuAddEAP.Enabled = oUser.CanDoThis(RIAAFunctions.EditApplications)
        mnuAddCI.Enabled = oUser.CanDoThis(RIAAFunctions.EditCIApplications)
        mnuStateRpts.Enabled = oUser.CanDoThis(RIAAFunctions.ViewReportsStateLevel)
        mnuNotifyLtrsRpt.Enabled = oUser.CanDoThis(RIAAFunctions.RunNotificationLetters)
        mnuTransmittals.Enabled = oUser.CanDoThis(RIAAFunctions.Transmittals)
        mnuRunTrans.Enabled = oUser.CanDoThis(RIAAFunctions.RunTransmittals)
        RunMoratoriumMI.Enabled = oUser.CanDoThis(RIAAFunctions.RunTransmittals)
        mnuReprint.Enabled = oUser.CanDoThis(RIAAFunctions.ReprintTransmittals)
        mnuVendorConfirm.Enabled = oUser.CanDoThis(RIAAFunctions.TransmittalPayments)
        mnuMarkTransPd.Enabled = oUser.CanDoThis(RIAAFunctions.TransmittalPayments)
        mnuSuppData.Enabled = oUser.CanDoThis(RIAAFunctions.SupportingData)
        mnuEAPSetup.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataEAPSetup)
        mnuRemoteSites.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataRemoteLocationSetup)
        mnuVendors.Enabled = oUser.CanDoThis(RIAAFunctions.VendorMaintenance)
        mnuFunding.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataFundingSourceSetup)
        mnuCountyBudgets.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataCountyBudgetsSetup)
        mnuMatrix.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataMatrixSetup)
        mnuPoverty.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataPovertyGuidelinesSetup)
        mnuVariousCodes.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataVariousCodesSetup)
        mnuClaimTypeSetup.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataClaimTypeSetup)
        mnuActions.Enabled = oUser.CanDoThis(RIAAFunctions.SuppDataActionsSetup)
        mnuSysUtils.Enabled = oUser.CanDoThis(RIAAFunctions.SystemUtilities)
        mnuAddMainUsers.Enabled = oUser.CanDoThis(RIAAFunctions.SysUtilsMaintainUsers)
        mnuRestrictApps.Enabled = oUser.CanDoThis(RIAAFunctions.SysUtilsRestrictedAppSetup)
        mnuSetNotfyFlag.Enabled = oUser.CanDoThis(RIAAFunctions.SysUtilsRunNotifyFlagLtrUtil)
        mnuSystemUtilitiesMonitor.Enabled = oUser.CanDoThis(RIAAFunctions.Monitor)
        mnuSystemUtilitiesAudit.Enabled = oUser.CanDoThis(RIAAFunctions.AuditApplications)
    End Sub

    ''' <summary>
    ''' The second status panel shows the connection: online, forced off line, or no server.
    ''' </summary>
    Private Sub ShowConnectionStatus()
        ' A user-forced offline state takes precedence and skips the ping. Otherwise Ping.IsOnline
        ' is called fresh each time, so the panel reflects the moment of the call.
        If oUser.ForceOffLine Then
            oMessages.Icon = icoOff
            oMessages.Text = sNotConnected
        ElseIf Ping.IsOnline() Then
            oMessages.Icon = icoConnected
            oMessages.Text = sConnected
        Else
            oMessages.Icon = icoNotconnected
            oMessages.Text = sNotConnected
        End If
        ' Keeps the OnLine tick in step with the flag after every status refresh, including the
        ' one triggered by MsgForceOfflineStatusChanged.
        MenuItem3.Checked = Not oUser.ForceOffLine
    End Sub

    Private Sub oUser_MsgReceived(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
        ' Select Case True runs the first branch whose TypeOf test holds. Any other message type
        ' is ignored.
        Select Case True
            Case TypeOf oMsg Is MsgUserChangedAgency
                ChangeUserAgency()
            Case TypeOf oMsg Is MsgForceOfflineStatusChanged
                ShowConnectionStatus()
        End Select
    End Sub

    ''' <summary>
    ''' Status text sent by the business objects; an empty text gives the connection state back.
    ''' </summary>
    Private Sub oUser_AppStatusRequest(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.AppStatusRequest
        ' An empty text means a long-running step has ended. The panel then shows the connection
        ' state again instead of staying blank.
        If CStr(oMsg) = "" Then
            ShowConnectionStatus()
        Else
            oMessages.Text = CStr(oMsg)
        End If
        ' The status bar is refreshed at once, because the caller usually keeps the form's thread
        ' busy right after and a normal repaint would not happen until it finishes.
        oStatusBar.Refresh()
    End Sub
#End Region

#Region "Queued Applications"
    ''' <summary>
    ''' The queue pane is shown while applications saved offline wait to be uploaded.
    ''' </summary>
    Private Sub LabelTheQueue()
        ' The pane is shown exactly while Count > 0. The grid is refreshed so that rows changed in
        ' place are repainted.
        Me.udmQueuedApplications.Visible = _oQueuedApplications.Count > 0
        Me.grdApplicationQueue.Refresh()
    End Sub

    ''' <summary>
    ''' The folder watcher raises these on its own thread: the pane is updated on the form's.
    ''' </summary>
    Private Sub _oQueuedApplications_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oQueuedApplications.IsDirtyChanged
        ' When the event comes from another thread, BeginInvoke queues LabelTheQueue on the form's
        ' thread without waiting, and bIsLoading is not checked on that path. On the form's own
        ' thread the pane is relabelled only after loading has finished.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New LabelTheQueueCallback(AddressOf LabelTheQueue))
        ElseIf Not bIsLoading Then
            LabelTheQueue()
        End If
    End Sub

    Private Sub _oQueuedApplications_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _oQueuedApplications.ListChanged
        ' List changes are handled exactly like dirty-state changes, so adding, removing or
        ' editing queue rows also shows or hides the pane.
        _oQueuedApplications_IsDirtyChanged(sender, e)
    End Sub

    Private Sub cmdUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpload.Click
        Try
            Working()
            ' The three counts in the message are read from the queue object after the upload
            ' returns. Only a normal return shows them; an exception shows its own message
            ' instead.
            _oQueuedApplications.UploadQueuedApplications()
            MessageBox.Show("Saved: " & _oQueuedApplications.NumberSaved & vbCrLf & "Not saved: " & _oQueuedApplications.NumberIncorrect & vbCrLf & "Skipped: " & _oQueuedApplications.NumberSkipped, "Upload Queued Applications", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' Without a folder watcher the list does not learn which files the upload removed, so
            ' it is reloaded in full. It runs before NotWorking, on success and on failure alike.
            If Not _oQueuedApplications.IsFileSystemWatcherAvailable Then cmdRefreshQueue_Click(sender, EventArgs.Empty)
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' The Edit column opens the queued application from its file, as Find opens one: closed by
    ''' its own save, it is disposed only once that click is done. A saved application's file is
    ''' gone, so without a folder watcher the queue is read again, as after an upload.
    ''' </summary>
    Private Sub grdApplicationQueue_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdApplicationQueue.ClickCellButton
        ' Only the Edit cell button acts here; the Upload column's button is not handled in this
        ' event.
        If e.Cell.Column.Key = "Edit" Then
            ' The hidden FileName column gives the path of the queued application. ShowDialog
            ' makes the form modal, so the Using disposes it only after the user has closed it.
            Using oFrm As New Applicationfrm(CStr(e.Cell.Row.Cells("FileName").Value))
                oFrm.ShowDialog()
            End Using
            If Not _oQueuedApplications.IsFileSystemWatcherAvailable Then cmdRefreshQueue_Click(sender, EventArgs.Empty)
        End If
    End Sub
#End Region

#Region "Menu items"
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Set before Close so that MainForm_Closing lets the form close without asking.
        bMenuExit = True
        Me.Close()
    End Sub

    Private Sub mnuUnPdClaimsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnPdClaimsRpt.Click
        ShowBegEndDtSelFrm(Me, "rptClientUnpaidClaimsReport")
    End Sub

    Private Sub mnuAppActionsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppActionsRpt.Click
        ShowBegEndDtSelFrm(Me, "rptAppActionsReport")
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ShowBegEndDtSelFrm(Me, "rptTrashBagsReport")
    End Sub

    Private Sub mnuNotifyLtrsByFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotifyLtrsByFS.Click
        ShowNotifLettersFrm(Me)
    End Sub

    ''' <summary>
    ''' Letters for every applicant not yet notified; once shown they are marked as notified.
    ''' </summary>
    Private Sub mnuNotifyLtrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotifyLtrs.Click
        ' The fetch is passed as a lambda, so the service call runs inside ShowServiceReport's
        ' Try. The applicants are marked as notified only when the report was shown, which is when
        ' ShowServiceReport returns True; a failed fetch leaves them unmarked for the next run.
        If ShowServiceReport("Notification Letters", Function() RIAAReportProxy.getApplicantNotificationReport(oUser.ActAsAgencyKey, 0)) Then
            RIAAReportProxy.UpdateApplicantNotificationReport(oUser.ActAsAgencyKey, 0)
        End If
    End Sub

    Private Sub mnuNotifyLtrsByBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotifyLtrsByBatch.Click
        ' Cancel or non-numeric input shows nothing. IsNumeric also accepts decimals, and CInt
        ' then rounds to even; for example, "12.5" becomes batch 12.
        Dim sBatch As String = InputBox("Transmittal batch number:", "Notification Letters")
        If IsNumeric(sBatch) Then
            ShowServiceReport("Notification Letters - Batch " & sBatch, Function() RIAAReportProxy.getApplicantNotificationReportByBatch(oUser.ActAsAgencyKey, CInt(sBatch), 0))
        End If
    End Sub

    Private Sub mnuClaimBreakdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimBreakdown.Click
        ' Like the County Statistics and Remote Payment Summary items below, the report is scoped
        ' to the acting agency key read when the lambda runs.
        ShowServiceReport("Claims Breakdown Report", Function() RIAAReportProxy.getClaimBreakdownReport(oUser.ActAsAgencyKey))
    End Sub

    Private Sub mnuRemotePaySummRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemotePaySummRpt.Click
        ShowServiceReport("Remote Payment Summary", Function() RIAAReportProxy.getRemotePaymentSummaryReport(oUser.ActAsAgencyKey))
    End Sub

    Private Sub mnuCountyStatsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCountyStatsRpt.Click
        ShowServiceReport("County Statistics", Function() RIAAReportProxy.getEAPStatsByCountyReport(oUser.ActAsAgencyKey))
    End Sub

    ''' <summary>
    ''' Fetches a report's data from the report service and shows it on the plain report layout.
    ''' Returns False when the report could not be made.
    ''' </summary>
    Private Function ShowServiceReport(ByVal sTitle As String, ByVal oFetch As Func(Of Byte())) As Boolean
        ' Shared by the report-service menu items. It shows the status text, fetches compressed
        ' bytes from the service, reads the first table of the decompressed DataSet, runs the
        ' plain report layout and opens it in the viewer.
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Generating " & sTitle)
            Dim oReport As New ZennoLio.PlainReport(sTitle)
            oReport.AgencyName = oUser.ActAsAgencyName
            ' oFetch runs only here, inside the Try. A service failure, bad bytes or a DataSet
            ' without tables therefore all end in the Catch and return False.
            oReport.DataSource = Normetra.Utils.Compression.DecompressDataSet(oFetch()).Tables(0)
            oReport.Run()
            ZennoLio.ReportViewer.ViewReport(Me, oReport.Document)
            ' True means the report was generated and handed to the viewer. The notification
            ' letters rely on this to decide whether to mark applicants as notified.
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        Finally
            ' Clearing the status text through oUser restores the connection state in the panel.
            ' NotWorking follows on every path.
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try
    End Function

    Private Sub RunMoratoriumMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunMoratoriumMI.Click
        ' Running a moratorium opens its report helper. Reprinting one goes through the
        ' transmittal selection form in MoratoriumBatch mode.
        ShowMoratoriumRpt(Me)
    End Sub

    Private Sub ReprintMoratorium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReprintMoratorium.Click
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.MoratoriumBatch)
    End Sub

    Private Sub ApplicationExceptionsMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationExceptionsMI.Click
        SuppData.ShowApplicationExceptionsFrm(Me)
    End Sub

    Private Sub mnuDocumentTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDocumentTypes.Click
        Try
            ' Opened as an MDI child inside this window; any error while building or showing it is
            ' reported without closing the main form.
            Dim oFrm As New DocumentTypesFrm
            oFrm.MdiParent = Me
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub mnuViewMessages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewMessages.Click
        SysUtils.ShowViewMessagesFrm(Me)
    End Sub

    Private Sub mnuSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSendMessage.Click
        SysUtils.ShowSendMessageFrm(Me)
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Dim sLastUpdate As String
        Try
            ' If the last update date cannot be read, the exception message is shown in its place,
            ' so the About box still opens.
            sLastUpdate = Version.LastUpdate().ToShortDateString()
        Catch ex As Exception
            sLastUpdate = ex.Message
        End Try
        MessageBox.Show("RIAA " & System.Windows.Forms.Application.ProductVersion & vbCrLf & "Last update: " & sLastUpdate & vbCrLf & vbCrLf & _
                        "User: " & oUser.FullName & vbCrLf & "Agency: " & oUser.ActAsAgencyName & vbCrLf & "Location: " & oUser.CurrentLocationName, _
                        "About RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuRIAAHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRIAAHelp.Click
        ' The help path is the application folder followed by the helpfilename setting, joined
        ' with no separator added between them.
        Help.ShowHelp(Me, Normetra.Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("helpfilename"))
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' TransactionTrace is called on the proxy type itself, not on SvcPrxy, and its text is
        ' shown as returned.
        MessageBox.Show(RIAAWServiceProxy.TransactionTrace(), "Transaction Time", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' OnLine: unticking it makes the program work off line (local files) until it is ticked again.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' A MenuItem does not tick itself when clicked, so Checked still holds the state before
        ' the click. Clicking while ticked (online) turns forced offline on, and clicking while
        ' unticked turns it off. ShowConnectionStatus then sets the tick from the flag.
        oUser.ForceOffLine = MenuItem3.Checked
    End Sub
#End Region

End Class
