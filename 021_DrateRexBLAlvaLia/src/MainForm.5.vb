#Region " Imports "
Imports DrateRex.BL.LorraVio
Imports DrateRex.BL.LorraVio.Helpers
Imports DrateRex.BL.AlvaLia.MiscFunctions
Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAPayment
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.RIAATransmittal
Imports DrateRex.BL.RIAASecurity
Imports DrateRex.BL.SecurityBase
Imports DrateRex.BL.LorraVio.Screens
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.RIAASupportingData
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAAInitData
Imports DrateRex.BL.RIAAsystemUtility
Imports DrateRex.BL.RIAAUser
Imports DrateRex.BL.RIAAPayment.LegacyConverted.RIAAPayment

Imports DrateRex.BL.Util
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinDock
#End Region

#Region " MainForm "
Partial Public Class MainForm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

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
End Class
#End Region
