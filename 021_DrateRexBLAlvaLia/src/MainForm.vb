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

''' ************************************************************************
''' Namespace   : DrateRex.BL
''' Class          : MainForm
''' Inherits     : System.Windows.Forms.Form
''' 
''' Purpose     : This form is the starting point for the applicaiton. It contains all of the menus for
'''                       various modules/screens that allow access to the data forms.
''' ************************************************************************

Partial Public Class MainForm
Inherits BL.WelleFen.RIAAFormBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents ties every Handles oUser clause to whatever object this field holds. Assigning a
    ''' new identity detaches those handlers from the old object and attaches them to the new one.
    ''' While the field is Nothing, none of those handlers run.
    ''' </summary>
    Private WithEvents oUser As BL.Security.RIAAIdentity

    Private icoConnected As Icon
    Private icoOff As Icon
    Private icoNotconnected As Icon
    Private sConnected As String
    Private sNotConnected As String
    ''' <summary>
    ''' As with oUser, Handles clauses on this field follow reassignment. Replacing the queue object
    ''' moves its event handlers to the new instance, and while it is Nothing no queue events are
    ''' handled.
    ''' </summary>
    Private WithEvents _oQueuedApplications As QueuedApplications

    ''' <summary>
    ''' These menu items are Friend, so any code in the same assembly can reach them by name.
    ''' Renaming or removing one can break callers outside this file. Handles clauses also bind to
    ''' the field name, so a rename has to be carried into every handler that lists it.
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
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSecondaryBenefitReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBenefitsByPovertyReport As System.Windows.Forms.MenuItem
    Friend WithEvents StHouseReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDocumentTypes As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Components added to this container are disposed together with it. Anything created here
    ''' without being added to it has to be released separately.
    ''' </summary>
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
    Friend WithEvents mnuEVDELINHelp As System.Windows.Forms.MenuItem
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
    Friend WithEvents oStatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents oAppStatus As System.Windows.Forms.StatusBarPanel
    Friend WithEvents oMessages As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mnuAddEAP As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddCI As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As MenuItem
    ''' <summary>
    ''' The dock manager uses these four tab areas, one per form edge, and the auto-hide control to
    ''' show panes that are unpinned. They belong to the dock manager's layout rather than being
    ''' placed by hand, so removing one affects how unpinned panes appear on that edge.
    ''' </summary>
    Friend WithEvents _EVDELINFormBaseUnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _EVDELINFormBaseUnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _EVDELINFormBaseUnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _EVDELINFormBaseUnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _EVDELINFormBaseAutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl
    ''' <summary>
    ''' Like the menu items, the queue grid and its buttons are Friend WithEvents. Their event
    ''' handlers are bound through Handles clauses by field name, so renaming any of them means
    ''' updating those clauses as well.
    ''' </summary>
    Friend WithEvents grdApplicationQueue As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnlQueue As System.Windows.Forms.Panel
    Friend WithEvents WindowDockingArea1 As Infragistics.Win.UltraWinDock.WindowDockingArea
    Friend WithEvents DockableWindow1 As Infragistics.Win.UltraWinDock.DockableWindow
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The dock manager owns the layout of the dockable panes. The docking area and dockable window
    ''' declared above are the containers it places docked content into.
    ''' </summary>
    Friend WithEvents udmQueuedApplications As Infragistics.Win.UltraWinDock.UltraDockManager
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
    Friend WithEvents imgMessageButton As System.Windows.Forms.PictureBox
    Friend WithEvents mnuNotifyLtrs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotifyLtrsByBatch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClaimBreakdown As System.Windows.Forms.MenuItem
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

End Class
