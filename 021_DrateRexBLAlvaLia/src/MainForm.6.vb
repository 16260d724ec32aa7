Imports DrateRex.BL.WelleFen.RIAAFormBase.StatusMenuMSG
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.DrateRexData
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

Partial Public Class MainForm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase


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
    ''' The fuel matrix setup depends on the current user's license value, checked below before
    ''' the form opens.
    ''' </summary>
    Private Sub mnuMatrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatrix.Click

        'Change Cursor to Wait
        Cursor = Cursors.WaitCursor

        ' Only an exact, case-sensitive match on this license value blocks the fuel matrix
        ' setup. Any other value, including one that differs only in case, opens the setup
        ' form.
        If (oUser.UserLicense.Equals("EvvaRex")) Then

            ' The wait cursor set above is still showing while this message is up. It is reset
            ' below once either branch finishes.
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

    Private Sub mnuAppDateRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppDateRpt.Click

        ' The string names the report the date selection form runs after the user picks a
        ' begin and end date. It must match a name that form recognizes, so keep it exact when
        ' renaming reports.
        ShowBegEndDtSelFrm(Me, "rptApplicationDateReport")

    End Sub

    Private Sub mnuClaimsAuditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimsAuditRpt.Click

        ShowBegEndDtSelFrm(Me, "rptClaimsAuditTrail")

    End Sub

    Private Sub mnuMatrixAuditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatrixAuditRpt.Click

        ShowBegEndDtSelFrm(Me, "rptMatrixAuditTrail")

    End Sub

    ''' <summary>
    ''' This handler is bound to MenuItem14 through Handles, not by its own name. Renaming that
    ''' menu control means updating the Handles clause too.
    ''' </summary>
    Private Sub mnuPaymentProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        ShowBegEndDtSelFrm(Me, "rptPaymentProcess")

    End Sub

    Private Sub mnuTransmittalsAging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransmittalsAging.Click

        ' Catch takes every Exception and does not rethrow, so the NotWorking call after End
        ' Try runs on success and on failure alike. Keep the catch this broad or move
        ' NotWorking into a Finally.
        Try

            'process occuring in this routine
            Working()

            ' If oClientReports is Nothing, the call raises NullReferenceException, which the
            ' Catch below shows as an ordinary error message.
            oClientReports.PrintTransmittalsAgingReport(Me)

        Catch ex As Exception

            ' DefaultDesktopOnly shows the box on the active desktop rather than owned by this
            ' form, so it may not sit on top of the main window.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()
    End Sub

    ''' <summary>
    ''' This handler is bound to MenuItem15 through Handles. The method name does not follow the
    ''' control name.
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

        ' Like the other date-range reports, this passes only a report name. The date form
        ' does the rest.
        ShowBegEndDtSelFrm(Me, "rptClientsReceivingAC")

    End Sub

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

    Private Sub mnuTANFSummerRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTANFSummerRpt.Click

        ShowBegEndDtSelFrm(Me, "rptTANFSummer")

    End Sub

    Private Sub mnuTANFWinterRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTANFWinterRpt.Click

        ShowBegEndDtSelFrm(Me, "rptTANFWinter")

    End Sub

    Private Sub mnuWeekCallRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeekCallRpt.Click

        ShowBegEndDtSelFrm(Me, "rptWeeklyCallIn")

    End Sub

    ''' <summary>
    ''' The Handles clause names mnuWeekPerform, not mnuWeekPerformRpt as the method name
    ''' suggests.
    ''' </summary>
    Private Sub mnuWeekPerformRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeekPerform.Click

        ShowBegEndDtSelFrm(Me, "rptWeeklyPerformance")

    End Sub

    '**************
    'APPLICANT LIST REPORTS
    Private Sub mnuAppLstVendRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppLstVendRpt.Click

        ' The same applicant form serves this report and the provider list below. Only the
        ' report name passed in tells them apart.
        ShowApplicantByVendorRptFrm(Me, "rptApplicantListByVendor")

    End Sub

    Private Sub mnuAppLstRefRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppLstRefRpt.Click

        ShowApplicantByReferralRptFrm(Me, "rptApplicantListByReferral")

    End Sub

    Private Sub mnuAppListProviderRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppListProviderRpt.Click

        ' Same form as the vendor applicant list. The report name selects the provider list
        ' layout instead.
        ShowApplicantByVendorRptFrm(Me, "rptApplicantProviderList")

    End Sub

    'RIAA County Report
    Private Sub mnuClientCountyRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientCountyRpt.Click

        ' The date form receives this exact literal as the report name. Whatever it keys on
        ' must match this text.
        ShowAgencyCountyDateFrm(Me, "RptName")
    End Sub

    Private Sub mnuTransBDRpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransBDRpts.Click

        ShowTransBreakFrm(Me)

    End Sub

    Private Sub mnuClientStatusRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientStatusRpt.Click

        ShowBegEndDtSelFrm(Me, "rptApplicantStatusReport")

    End Sub

    Private Sub mnuEDRRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDRRpt.Click

        ' ShowMultiOptRptFrm serves the risk report, the risk labels and the budget report.
        ' The key string picks which one it produces.
        ShowMultiOptRptFrm(Me, "EDRiskReport")

    End Sub

    Private Sub mnuEDRLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEDRLbls.Click

        ' "EDRiskLabel" makes the shared form print labels rather than the risk report.
        ShowMultiOptRptFrm(Me, "EDRiskLabel")

    End Sub

    Private Sub mnuStatisticsRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatisticsRpt.Click

        ' The quarterly options form is shared with the Quarterly menu item. This key makes it
        ' produce the statistics report instead.
        ShowQuarterStatOptFrm(Me, "StatisticsReport")

    End Sub

    Private Sub mnuQuarterStatsRpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuQuarterStatsRpts.Click

        ' "Quarterly" selects the quarterly statistics output of the shared options form.
        ShowQuarterStatOptFrm(Me, "Quarterly")

    End Sub

    Private Sub mnuBudgetRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBudgetRpt.Click


        ' "Budget" selects the budget report in the shared multi-option form.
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

        ' The current program year is read from _oAgency each time the menu is clicked, so the
        ' form opens on whatever year the agency object holds then.
        ShowCurrentBudgetUtilizationFrm(Me, _oAgency.CurrentProgramYear)

    End Sub


#End Region

#Region " Events for Parent MenuItem Options, Transmittals "

    Private Sub mnuRunTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunTrans.Click

        ShowVendFundTransFrm(Me)

    End Sub

    Private Sub mnuRPBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPBatch.Click

        ' One transmittal selection form handles batch range, single, summary and claim
        ' printing. TransmittalSelectType chooses the mode.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.Range)

    End Sub

    Private Sub mnuRPIndTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPIndTrans.Click

        ' Single mode selects one transmittal rather than a range.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.Single)

    End Sub

    Private Sub mnuRPBatchSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRPBatchSumm.Click

        ' Summary mode prints the batch summary from the same selection form.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.Summary)

    End Sub

    Private Sub mnuVendElecResp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendElecResp.Click

        ' Working and NotWorking bracket the report call, the same way the Try blocks do
        ' elsewhere.
        Working()

        ShowTransmittalResponseReport(Me)

        NotWorking()

    End Sub

    Private Sub mnuVendorConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorConfirm.Click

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

        ' The vendor list and vendor label items share one form. VendorFrmType decides whether
        ' it prints a list or labels.
        ShowVendorLstAndLbl(Me, VendorFrmType.VendorList)

    End Sub

    Private Sub mnuVendorLbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVendorLbls.Click

        ShowVendorLstAndLbl(Me, VendorFrmType.VendorLabel)

    End Sub

#End Region

#Region " Events for Parent MenuItem Options, Utilities "

    Private Sub mnuUnpdTransRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnpdTransRpt.Click

        ' NotWorking follows directly after the report call and runs once it returns.
        Working()

        ShowUnpaidTransmittalsRpt(Me)

        NotWorking()

    End Sub

    Private Sub mnuTransBatchClaimRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransBatchClaimRpt.Click

        ' Claim mode reuses the transmittal selection form for the batch claim report.
        ShowTransmittalSelectFrm(Me, TransmittalSelectType.Claim)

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

        ' A new instance is created on every click and shown modeless, so repeated clicks open
        ' separate windows.
        Dim oCase As New DrateRex.BL.App.GetApplicationKey

        oCase.Show()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        LoadAppForm.ShowApplicationFrm(Me, 0, 131481)

    End Sub

    '***********************************************************************
    Private Sub mnuAppBalRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppBalRpt.Click

        ShowBegEndDtSelFrm(Me, "rptApplicantBalanceReport")

    End Sub

    Private Sub mnuFundBDRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFundBDRpt.Click

        ' Unlike the sibling report handlers, NotWorking sits in Finally here. It still runs
        ' if MessageBox.Show itself throws, not only when the report call fails.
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

            ' The bulk fuel list and labels come from the same method. "List" here selects the
            ' report layout, and the label item passes "Label".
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

            ' "Label" makes the bulk fuel method print mailing labels instead of the list.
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

            ' "List" and "Label" select the output of the same electric customers method. The
            ' label menu item calls it with "Label".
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

            ' Same electric customers query as the list report, printed as labels.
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

            ' The homeowner list and labels share this method. The second argument selects the
            ' layout.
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

            ' "Label" prints the homeowner report as labels.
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
            ' The code string chooses which clients get labels. "ALL" here, while the other
            ' label items pass "OFFC", "MAIL" and "HOME". The third argument is passed as
            ' Nothing by every label item.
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
            ' "OFFC" selects the at-office client set for the shared label method.
            oClientReports.PrintAllClientsLabels(Me, "OFFC", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

    ''' <summary>
    ''' The method name ends in _Client, not _Click. It is wired only by the Handles clause on
    ''' mnuMailInLbls.
    ''' </summary>
    Private Sub mnuMailInLbls_Client(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMailInLbls.Click

        Try

            'process occuring in this routine
            Working()

            ' "MAIL" selects the mail-in client set for the shared label method.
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

            ' "HOME" selects the home address label set for the shared label method.
            oClientReports.PrintAllClientsLabels(Me, "HOME", Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End Try

        'process completed or no longer occuring in this routine
        NotWorking()

    End Sub

#End Region

End Class
