Imports System.Windows.Forms
Imports Timer = System.Windows.Forms.Timer
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.RIAAReportLogic
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' The report logic (032) as the menus and option screens call it: each Print method fetches its
''' report's data from the running server, sorts it, binds it to its report and shows the report in
''' the viewer (027) as an MDI child of the main form, whose page text the tests read. Signed in as
''' the worker of Monroe Community Action on the sample data of 009_ObreBex/db/data.sql.
''' </summary>
<Collection("Desktop")>
Public Class ReportLogicTests

    ' Runs a Print method with an MDI main form as its parent and returns the text of the report it
    ' showed (the last, when it showed several); the viewers and the main form are closed. Message
    ' boxes fail the test instead of waiting for a user, but for a question containing sYesTo, which
    ' is answered Yes.
    Friend Shared Function ReportShown(ByVal oPrint As Action(Of Form)) As String
        Return ReportsShown(oPrint).Last()
    End Function

    Friend Shared Function ReportsShown(ByVal oPrint As Action(Of Form), Optional ByVal sYesTo As String = Nothing) As List(Of String)
        Dim oShown As New List(Of String)
        Dim oTexts As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = CloseMessageBoxes(oShown, sYesTo)
            oMain.Show()
            oPrint(oMain)
            Application.DoEvents()
            Assert.True(oShown.Count = 0, String.Join(vbLf, oShown))
            For Each oViewerFrm As Form In oMain.MdiChildren.Where(Function(f) f.GetType().Name = "ReportViewerFrm").ToList()
                oTexts.Add(CType(oViewerFrm.Controls.Find("oViewer", True)(0), DataDynamics.ActiveReports.Viewer.Viewer).Document.ToString())
                oViewerFrm.Close()
            Next
        End Using
        Return oTexts
    End Function

    Friend Shared Function CloseMessageBoxes(ByVal oShown As List(Of String), Optional ByVal sYesTo As String = Nothing) As Timer
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick,
            Sub()
                For Each oForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If oForm.GetType().Name = "MessageBoxForm" Then
                        Dim oText As Reflection.FieldInfo = oForm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        Dim sText As String = If(oText Is Nothing, "", CStr(oText.GetValue(oForm)))
                        If sYesTo IsNot Nothing AndAlso sText.Contains(sYesTo) Then
                            oForm.DialogResult = DialogResult.Yes
                            Continue For
                        End If
                        oShown.Add(oForm.Text & ": " & sText)
                        oForm.Close()
                    End If
                Next
            End Sub
        oTimer.Start()
        Return oTimer
    End Function

    ' Asserts that the names stand in the text in this order.
    Private Shared Sub InOrder(ByVal sText As String, ParamArray aNames As String())
        For i As Integer = 1 To aNames.Length - 1
            Assert.True(sText.IndexOf(aNames(i - 1)) >= 0 AndAlso sText.IndexOf(aNames(i - 1)) < sText.IndexOf(aNames(i)), aNames(i - 1) & " before " & aNames(i) & vbLf & sText)
        Next
    End Sub

    <Fact>
    Public Sub TheApplicationDateReportListsTheApplicantsOfTheDateRangeByLocation()
        ClientStart.SignIn(2, "worker", "riaa")
        ' As the date range screen sets it with "order by location" ticked; the service sends the
        ' applications by date (Able, Evans, Cole, Baker).
        Dim oReports As New ApplicantReports With {.FromDate = #10/1/2025#, .ToDate = #9/30/2026#, .ProgramYear = 0, .SortOrder = "location"}

        Dim sText As String = ReportShown(Sub(oMain) oReports.PrintApplicationDateReport(oMain))

        Assert.Contains("From 10/01/2025 To 09/30/2026", sText)
        ' Bloomington Main Office (Able, Cole) before Ellettsville Outreach (Evans, Baker); Ann
        ' Able's application of 2024 is outside the range.
        InOrder(sText, "Able, Ann", "Cole, Carl", "Evans, Eve")
        Assert.Contains("Baker, Bob", sText)
        Assert.Equal(1, (sText.Length - sText.Replace("Able, Ann", "").Length) \ "Able, Ann".Length)
    End Sub

    <Fact>
    Public Sub TheClientLabelsFollowTheOrderChosenOnTheLabelOrderScreen()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim Labels = Function(sOrder As String) ReportShown(
            Sub(oMain)
                Using oFrm As New LabelSortOrderFrm(oMain, "ALL")
                    oFrm.Show()
                    CType(oFrm.Controls.Find(sOrder, True)(0), RadioButton).Checked = True
                    CType(oFrm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
                End Using
            End Sub)

        ' Baker (47429) and Cole (47404): by name Baker first, by zip code Cole first.
        InOrder(Labels("rbName"), "Baker, Bob", "Cole, Carl")
        InOrder(Labels("rbZipCode"), "Cole, Carl", "Baker, Bob")
    End Sub

    <Fact>
    Public Sub TheCountyClaimsReportTotalsTheAgencysClaimsOfTheRangeByCounty()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oReports As New StateReports With {.FromDate = #10/1/2025#, .ToDate = #9/30/2026#, .ProgramYear = 2026}

        Dim sText As String = ReportShown(Sub(oMain) oReports.PrintEAPCountyClaimsReport(oMain))

        Assert.Contains("From 10/01/2025 To 09/30/2026  Program Year 2026", sText)
        Assert.Contains("Monroe", sText.Substring(sText.IndexOf("CountyName")))
        Assert.DoesNotContain("Marion", sText)
    End Sub

    <Fact>
    Public Sub TheElderlyLabelsAreAddressedToTheCurrentResidentToo()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oReports As New EDReports

        ' Elderly households only: Ann Able (born 1950) and Eve Evans (born 1955), not the Bakers.
        Dim sText As String = ReportShown(Sub(oMain) oReports.PrintElderlyDisbledRiskReport(oMain, "EDRiskLabel", #10/1/2025#, #9/30/2026#, 2026, True, False, False, False, "", True, True))

        Assert.DoesNotContain("Baker", sText)
        ' Each label ends with the line.
        InOrder(sText, "Able, Ann", "Or Current Resident", "Evans, Eve")
        Assert.EndsWith("Or Current Resident", sText.TrimEnd())
        Assert.Equal(2, (sText.Length - sText.Replace("Or Current Resident", "").Length) \ "Or Current Resident".Length)
        ' "All Selected" of Elderly and Disabled: Ann Able's household has both, Eve Evans' no disabled member.
        Dim sBoth As String = ReportShown(Sub(oMain) oReports.PrintElderlyDisbledRiskReport(oMain, "EDRiskLabel", #10/1/2025#, #9/30/2026#, 2026, True, True, False, True, "", True, False))
        Assert.Contains("Able, Ann", sBoth)
        Assert.DoesNotContain("Evans", sBoth)
    End Sub

    <Fact>
    Public Sub TheVendorListIsOrderedByNameOrByVendorCodeAndOfABatchListsItsVendorsOnly()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oReports As New VendorReports(VendorReports.VendorFrmType.VendorList)

        ' Central Gas Utility is G200, Wabash Valley Electric E140.
        InOrder(ReportShown(Sub(oMain) oReports.PrintReport(oMain)), "Central Gas Utility", "Wabash Valley Electric")
        oReports.SortOrder = 1
        InOrder(ReportShown(Sub(oMain) oReports.PrintReport(oMain)), "Wabash Valley Electric", "Central Gas Utility")

        ' Bob Baker's local fund claim of Hoosier Power & Light (vendor 1) run as a batch of its own.
        Dim nBatch As Integer = CInt(Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(2, False, "5", 0, False, -1, 1, "")).Tables(0).Rows(0)("BatchNmbr"))
        Dim sBatch As String = ReportShown(Sub(oMain) oReports.PrintReport(oMain, nBatch))
        Assert.Contains("Hoosier Power & Light", sBatch)
        Assert.DoesNotContain("Central Gas Utility", sBatch)
    End Sub

    ' Opens a report screen as its menu item does, lets oChoose set its options, presses sRun and
    ' returns the text of the report shown.
    Private Shared Function RunScreen(ByVal oOpen As Action(Of Form), ByVal oChoose As Action(Of Form), Optional ByVal sRun As String = "cmdPreviewPrint") As String
        Return ReportShown(
            Sub(oMain)
                oOpen(oMain)
                Dim oFrm As Form = oMain.MdiChildren(0)
                oChoose(oFrm)
                CType(oFrm.Controls.Find(sRun, True)(0), Button).PerformClick()
            End Sub)
    End Function

    <Fact>
    Public Sub TheApplicantListByReferralListsTheApplicantsOfTheReferralTypeChosen()
        ClientStart.SignIn(2, "worker", "riaa")

        ' The types the application form offers: Bob Baker's application was referred to Reach.
        Dim sText As String = RunScreen(Sub(f) ReportFrms.ShowApplicantByReferralRptFrm(f, "rptApplicantListByReferral"),
            Sub(oFrm)
                Dim cbo As ComboBox = CType(oFrm.Controls.Find("cboReferralDropDown", True)(0), ComboBox)
                cbo.SelectedIndex = cbo.FindStringExact("Reach")
            End Sub)

        Assert.Contains("Baker, Bob", sText)
        Assert.DoesNotContain("Able, Ann", sText)
    End Sub

    <Fact>
    Public Sub TheApplicantListByVendorIsHeadedByTheVendorsName()
        ClientStart.SignIn(2, "worker", "riaa")

        Dim sText As String = RunScreen(Sub(f) ReportFrms.ShowApplicantByVendorRptFrm(f, "rptApplicantListByVendor"),
            Sub(oFrm)
                Dim lb As ListBox = CType(oFrm.Controls.Find("lbVendors", True)(0), ListBox)
                lb.SelectedIndex = lb.FindStringExact("Central Gas Utility")
            End Sub)

        Assert.Contains("Central Gas Utility  From", sText)
    End Sub

    <Fact>
    Public Sub AStateUserActingForAnAgencyGetsItsLocationsOnTheReportScreens()
        Dim oUser As DrateRex.BL.Security.RIAAIdentity = ClientStart.SignIn(1, "admin", "riaa")
        ' As the main window's agency box sets it.
        oUser.ActAsAgencyKey = 2

        Dim sText As String = RunScreen(Sub(f) ReportFrms.ShowBegEndDtSelFrm(f, "rptApplicationDateReport"),
            Sub(oFrm)
                CType(oFrm.Controls.Find("cboStartDt", True)(0), Infragistics.Win.UltraWinSchedule.UltraCalendarCombo).Value = #10/1/2025#
                CType(oFrm.Controls.Find("cboEndDt", True)(0), Infragistics.Win.UltraWinSchedule.UltraCalendarCombo).Value = #9/30/2026#
                ' All Locations.
                CType(oFrm.Controls.Find("cbo1", True)(0), CheckedListBox).SetItemChecked(0, True)
            End Sub, "cmdRunRpt")

        Assert.Contains("Able, Ann", sText)
    End Sub

    <Fact>
    Public Sub TheExceptionReportListsTheClaimsOfOneFundProgramMissingFromAnother()
        ClientStart.SignIn(1, "admin", "riaa")
        Dim oTexts As New List(Of String)
        Using oForm As New ExceptionReportFrm, oReader As Timer = IntakeFormTests.ReadReports(oTexts)
            oForm.Show()
            ' Regular EAP (1) against Crisis (2), both lists of the same fund programs.
            CType(oForm.Controls.Find("ddlFundingProgram", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = 1
            CType(oForm.Controls.Find("ddlMissingFundProgram", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = 2
            CType(oForm.Controls.Find("ddlProgramYear", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = 2026

            CType(oForm.Controls.Find("GenerateRptBtn", True)(0), Button).PerformClick()
        End Using

        InOrder(oTexts.Single(), "Funding Program:  Regular EAP", "Missing Program:  Crisis", "Dunn, Dee")
        ' Her claim's amount, the last column, with two decimals.
        Assert.EndsWith("  300.00", oTexts.Single().TrimEnd())
    End Sub

    <Fact>
    Public Sub EveryReportOptionScreenOpensFromItsMenuItemWithItsOptions()
        ClientStart.SignIn(2, "worker", "riaa")
        ' The report menu items of MainForm (021), each as its handler calls the launchers of 026.
        Dim aMenu As New List(Of KeyValuePair(Of String, Action(Of Form)))
        For Each sReport As String In New String() {"rptAppActionsReport", "rptApplicantBalanceReport", "rptApplicantStatusReport", "rptApplicationDateReport",
                "rptClaimsAuditTrail", "rptClaimsByDateRange", "rptClientProgramsReport", "rptClientUnpaidClaimsReport", "rptClientsReceivingAC",
                "rptEAPCSBGAnnualReport", "rptEAPCountyClaims", "rptEAPDuplicateAddress", "rptEAPDuplicateNames", "rptEAPDuplicateSSN",
                "rptMatrixAuditTrail", "rptPaymentProcess", "rptSpecialReviewReport", "rptTANFSummer", "rptTANFWinter", "rptTrashBagsReport",
                "rptUnobligatedBalanceReport", "rptWaterProgramReport", "rptWaterProgramSummaryReport", "rptWaterProgramTotalsReport",
                "rptWeeklyCallIn", "rptWeeklyPerformance"}
            Dim sName As String = sReport
            aMenu.Add(New KeyValuePair(Of String, Action(Of Form))(sName, Sub(f) ReportFrms.ShowBegEndDtSelFrm(f, sName)))
        Next
        For Each sReport As String In New String() {"rptBenefitsbyPovertyReport", "rptSecondaryBenefitReport"}
            Dim sName As String = sReport
            aMenu.Add(New KeyValuePair(Of String, Action(Of Form))(sName, Sub(f) ReportFrms.ShowBenefitsFrm(f, sName)))
        Next
        For Each sReport As String In New String() {"Budget", "EDRiskLabel", "EDRiskReport"}
            Dim sName As String = sReport
            aMenu.Add(New KeyValuePair(Of String, Action(Of Form))(sName, Sub(f) ReportFrms.ShowMultiOptRptFrm(f, sName)))
        Next
        For Each sReport As String In New String() {"Quarterly", "StatisticsReport"}
            Dim sName As String = sReport
            aMenu.Add(New KeyValuePair(Of String, Action(Of Form))(sName, Sub(f) ReportFrms.ShowQuarterStatOptFrm(f, sName)))
        Next
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("rptApplicantListByReferral", Sub(f) ReportFrms.ShowApplicantByReferralRptFrm(f, "rptApplicantListByReferral")))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("rptApplicantListByVendor", Sub(f) ReportFrms.ShowApplicantByVendorRptFrm(f, "rptApplicantListByVendor")))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("rptApplicantProviderList", Sub(f) ReportFrms.ShowApplicantByVendorRptFrm(f, "rptApplicantProviderList")))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("RptName", Sub(f) ReportFrms.ShowAgencyCountyDateFrm(f, "RptName")))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("AwardBalances", Sub(f) ReportFrms.ShowAwardBalancesFrm(f)))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("HomeownersByFundingSource", Sub(f) ReportFrms.ShowHomeownersByFundingSourceForm(f)))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("NotifLetters", Sub(f) ReportFrms.ShowNotifLettersFrm(f)))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("VendorLabel", Sub(f) ReportFrms.ShowVendorLstAndLbl(f, VendorReports.VendorFrmType.VendorLabel)))
        aMenu.Add(New KeyValuePair(Of String, Action(Of Form))("VendorList", Sub(f) ReportFrms.ShowVendorLstAndLbl(f, VendorReports.VendorFrmType.VendorList)))

        Dim oFailed As New List(Of String)
        For Each oItem As KeyValuePair(Of String, Action(Of Form)) In aMenu
            Dim oShown As New List(Of String)
            ' What the screen's load throws (an option list it could not fill) is told as well.
            Dim oThrown As Threading.ThreadExceptionEventHandler = Sub(sender, e) oShown.Add(e.Exception.GetType().Name & ": " & e.Exception.Message)
            AddHandler Application.ThreadException, oThrown
            Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = CloseMessageBoxes(oShown)
                oMain.Show()
                oItem.Value.Invoke(oMain)
                Application.DoEvents()
                RemoveHandler Application.ThreadException, oThrown
                Dim oOpened As Form() = oMain.MdiChildren
                If oOpened.Length <> 1 OrElse Not oOpened(0).Visible OrElse oShown.Count > 0 Then oFailed.Add(oItem.Key & ": " & String.Join(" | ", oShown))
                For Each oFrm As Form In oOpened
                    oFrm.Close()
                Next
            End Using
        Next

        Assert.True(oFailed.Count = 0, String.Join(vbLf, oFailed))
    End Sub

    <Fact>
    Public Sub TheAwardBalancesScreenShowsTheAwardChosenAndBearsAClearedChoice()
        ClientStart.SignIn(2, "worker", "riaa")
        Using oMain As New Form With {.IsMdiContainer = True}
            oMain.Show()
            ReportFrms.ShowAwardBalancesFrm(oMain)
            Dim oForm As Form = oMain.MdiChildren.Single()
            Dim cbo As ComboBox = CType(oForm.Controls.Find("AwardCbo", True)(0), ComboBox)
            cbo.SelectedIndex = 0
            Assert.Equal(cbo.Text, CType(CType(oForm.Controls.Find("AwardPG", True)(0), PropertyGrid).SelectedObject, AwardBalancesFrm.AwardInfo).DMSAwardNumber)
            cbo.SelectedIndex = -1
        End Using
    End Sub

    <Fact>
    Public Sub TheCFLReportOfAPriorPullOffersThePullDatesAsCutoffDates()
        ClientStart.SignIn(2, "worker", "riaa")
        Using oForm As New MasterVendorDatePullFrm
            oForm.Show()
            CType(oForm.Controls.Find("RePullRB", True)(0), RadioButton).Checked = True
            ' Ann Able's application of 11/05/2025 is in a vendor-sponsored program.
            Dim cbo As ComboBox = CType(oForm.Controls.Find("MasterVendorCutoffDatePullCBO", True)(0), ComboBox)
            cbo.SelectedIndex = cbo.FindStringExact("2025-11-05")
            Assert.Equal(#11/5/2025#, CDate(cbo.SelectedValue))
        End Using
    End Sub

    <Fact>
    Public Sub TheBenefitsByPovertyReportAsksForAWholePovertyPercentage()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String), oTexts As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = CloseMessageBoxes(oShown), oReader As Timer = IntakeFormTests.ReadReports(oTexts)
            oMain.Show()
            ReportFrms.ShowBenefitsFrm(oMain, "rptBenefitsbyPovertyReport")
            Dim oForm As Form = oMain.MdiChildren.Single()
            CType(oForm.Controls.Find("ddlFundingProgram", True)(0), ComboBox).SelectedIndex = 0
            For Each sPercent As String In {"abc", "150.5"}
                oForm.Controls.Find("txtVariable", True)(0).Text = sPercent
                CType(oForm.Controls.Find("cmdRunRpt", True)(0), Button).PerformClick()
            Next
        End Using
        Assert.Equal(Enumerable.Repeat("Invalid Poverty Percentage: Please input a whole number for the Poverty Percentage", 2), oShown)
        Assert.Empty(oTexts)
    End Sub

End Class
