Imports System.Windows.Forms
Imports DrateRex.BL.CaltaTro
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.LordaRio
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.TorsaLio
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' Transmittals, payments, batch claims, audit setup and monitoring, and their reports, through the client's
''' classes against the running server (and the ADMS stand-in), signed in as the worker of Monroe Community
''' Action on the sample data: Eve Evans (application 1401) with two approved regular-fund electric claims of
''' Wabash Valley Electric (vendor 1401, 210 and 90 dollars) and two gas claims of Owen County Gas
''' (vendor 1402, 75 dollars and none) not yet on a transmittal.
''' </summary>
<Collection("Desktop")>
Public Class TransmittalsTests

    ' The batch of the one transmittal run of the vendor's claims, shared by the tests that need it.
    Private Shared _nBatch As Integer
    Private Shared _oRun As DataTable

    ' Runs the transmittals of the regular fund for vendor 1401 as VendFundTrans.RunTransmittals does
    ' (not a reprint, the batch argument is the form's checkbox), once.
    Private Shared Function RunBatch() As DataTable
        If _oRun Is Nothing Then
            _oRun = Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(2, False, "1", 0, False, -1, 1401, "")).Tables(0)
            _nBatch = CInt(_oRun.Rows(0)("BatchNmbr"))
        End If
        Return _oRun
    End Function

    <Fact>
    Public Sub ATransmittalRunSendsTheApprovedClaimsOnceAndTheReprintReadsTheBatchBack()
        SignIn(2, "worker", "riaa")
        Dim oRun As DataTable = RunBatch()

        Assert.Equal(New Integer() {1401, 1402}, oRun.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("ClaimKey"))).OrderBy(Function(n) n).ToArray())
        Assert.Single(oRun.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TransmittalNmbr"))).Distinct())
        Assert.Equal("Evans", oRun.Rows(0)("BillToLastName"))
        ' The claims are on a transmittal now: a second run finds nothing to send.
        Assert.Null(RIAAReportProxy.getRunTransmittals(2, False, "1", 0, False, -1, 1401, ""))

        Dim oReprint As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(2, False, "", 0, True, _nBatch, 0, "")).Tables(0)
        Assert.Equal(300D, oReprint.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("ClaimAmount"))))
        Assert.All(oReprint.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(_nBatch, CInt(r("BatchNmbr"))))
        Dim oSummary As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getTransmittalSummary(_nBatch)).Tables(0)
        Assert.Equal(2, CInt(oSummary.Rows(0)("ClaimCount")))
    End Sub

    <Fact>
    Public Sub ATransmittalReturnedSentToFiscalBecomesAnADMSDrawAndOnceMarkedPaidLeavesTheList()
        SignIn(2, "worker", "riaa")
        Dim nKey As Integer = CInt(RunBatch().Rows(0)("TransmittalKey"))
        Dim oPay As New Payments(Nothing)
        ' The screen sends a transmittal once the vendor has returned it.
        oPay.SetDateReturnedFromVendor(nKey, #12/18/2026#)
        Dim oNotSent As DataRow = Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(False)).Select("TransmittalKey = " & nKey).Single()
        Assert.Equal(#12/18/2026#, CDate(oNotSent("DateReturnedFromVendor")))

        ' As the Send to Fiscal button does: the transmittal's claims go to ADMS as one draw.
        Assert.Equal("", oPay.SendToFiscal(nKey, CStr(oNotSent("BatchNmbr")), CDbl(oNotSent("TotalClaimAmount"))))
        Assert.True(oPay.DrawKey > 0)
        Dim oSent As DataRow = Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(True)).Select("TransmittalKey = " & nKey).Single()
        Assert.Equal(oPay.DrawKey, CInt(oSent("ADMS_DrawKey")))
        Assert.Empty(Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(False)).Select("TransmittalKey = " & nKey))

        oPay.AddToList(nKey)
        oPay.MarkDatePaid(#12/20/2026#)

        Assert.Empty(Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(True)).Select("TransmittalKey = " & nKey))
        Dim oPaid As DataSet = Compression.DecompressDataSet(RIAAReportProxy.getTransPaySummary(#12/20/2026#, "1401", True))
        Assert.Equal(300D, CDec(oPaid.Tables("TransPaySummary").Select("TransmittalKey = " & nKey).Single()("TotalClaimAmount")))
        Assert.Equal(2, oPaid.Tables("TransPaySummaryAttach").Rows.Count)
    End Sub

    <Fact>
    Public Sub ARetractedTransmittalGoesBackToTheTransmittalsNotSentToFiscal()
        SignIn(2, "worker", "riaa")
        ' Eve Evans's 75-dollar gas claim of Owen County Gas (vendor 1402), run and sent to fiscal.
        Dim oRun As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(2, False, "1", 0, False, -1, 1402, "")).Tables(0)
        Dim nKey As Integer = CInt(oRun.Rows.Cast(Of DataRow)().Single()("TransmittalKey"))
        Assert.Equal(1, ClaimsOfNumber(oRun))
        Dim oPay As New Payments(Nothing)
        Assert.Equal("", oPay.SendToFiscal(nKey, "", 75))

        ' As the Retract button does: the ADMS draw is retracted, then the transmittal.
        oPay.Retract(nKey, oPay.DrawKey)

        Dim oNotSent As DataRow = Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(False)).Select("TransmittalKey = " & nKey).Single()
        Assert.True(IsDBNull(oNotSent("ADMS_DrawKey")))
        Assert.Empty(Compression.DecompressDataTable(RIAAReportProxy.getSendToFiscalList(True)).Select("TransmittalKey = " & nKey))
    End Sub

    ' The claims Reprint > Individual Transmittal finds under the number of the run's transmittal.
    Private Shared Function ClaimsOfNumber(ByVal oRun As DataTable) As Integer
        Return Compression.DecompressDataSet(RIAAReportProxy.getTransmittalReportByTransNumber(0, CStr(oRun.Rows(0)("TransmittalNmbr")))).Tables(0).Rows.Count
    End Function

    <Fact>
    Public Sub TheStateAgencysOwnTransmittalIsSentToFiscal()
        SignIn(1, "admin", "riaa")
        ' Dee Dunn's 300-dollar regular fund claim of Hoosier Power & Light (vendor 1).
        Dim oRun As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(1, False, "1", 0, False, -1, 1, "")).Tables(0)
        Dim oPay As New Payments(Nothing)

        ' As the Send to Fiscal button does: a draw on the fund program's ADMS line item.
        Assert.Equal("", oPay.SendToFiscal(CInt(oRun.Rows(0)("TransmittalKey")), "", 300))
        Assert.True(oPay.DrawKey > 0)
    End Sub

    <Fact>
    Public Sub AMoratoriumRunTakesOnlyTheClaimsOfNoAmountAndItsVendorsGetMailingLabels()
        SignIn(2, "worker", "riaa")
        ' Owen County Gas has a 75-dollar claim and one of no amount for Eve Evans.
        Dim oRun As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getRunMoratoriums(2, False, "1", 0, False, -1, 1402, "")).Tables(0)

        Assert.Equal(1404, CInt(oRun.Rows.Cast(Of DataRow)().Single()("ClaimKey")))
        Assert.Null(RIAAReportProxy.getRunMoratoriums(2, False, "1", 0, False, -1, 1402, ""))
        ' Its number is its own, though the vendor's 75-dollar claim goes on a transmittal that day too.
        Assert.Equal(1, ClaimsOfNumber(oRun))
        ' Reprint > Moratorium Batch offers the agency's last batch: this one.
        Dim sOffered As String = ""
        ReportLogicTests.ReportsShown(
            Sub(oMain)
                TransmittalActivator.ShowTransmittalSelectFrm(oMain, TransmittalSelectType.MoratoriumBatch)
                sOffered = oMain.MdiChildren.Single(Function(f) f.Name = "TransmittalSelect").Controls.Find("txtSelect", True)(0).Text
            End Sub)
        Assert.Equal(CStr(oRun.Rows(0)("BatchNmbr")), sOffered)
        ' The labels of the batch as the moratorium screen prints them.
        Dim oLabels As New VendorReports(VendorReports.VendorFrmType.VendorLabel)
        Assert.Contains("Spencer, IN 47460", ReportLogicTests.ReportShown(Sub(oMain) oLabels.PrintReport(oMain, CInt(oRun.Rows(0)("BatchNmbr")), True)))
    End Sub

    <Fact>
    Public Sub TheMoratoriumFilesOfATransmittalHoldOnlyItsOwnClaims()
        SignIn(2, "worker", "riaa")
        ' A moratorium run of two electronic transmittals, one claim of no amount each: the run's
        ' two claims, the second on a transmittal of its own.
        Dim oRun As DataTable = RunBatch().Copy()
        For Each oRow As DataRow In oRun.Rows
            oRow("ClaimAmount") = 0
            oRow("DoesElectronicTransmittals") = True
        Next
        oRun.Rows(1)("TransmittalKey") = CInt(oRun.Rows(0)("TransmittalKey")) + 1
        oRun.Rows(1)("TransmittalNmbr") = CStr(oRun.Rows(0)("TransmittalNmbr")).Trim & "B"
        Dim aNmbrs As String() = oRun.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TransmittalNmbr")).Trim).ToArray()
        Dim sFolder As String = FileSystem.ApplicationPath() & "vendoredi" & IO.Path.DirectorySeparatorChar
        If IO.Directory.Exists(sFolder) Then IO.Directory.Delete(sFolder, True)

        Dim oEDI As New EDIGeneration(oRun)
        oEDI.GenerateMorattoriumEDIFiles()

        ' One text file and one signature sheet a transmittal, the batch header of each under its number.
        Assert.Equal(aNmbrs.Select(Function(s) s & ".txt"), IO.Directory.GetFiles(sFolder, "*.txt").Select(Function(s) IO.Path.GetFileName(s)).OrderBy(Function(s) s, StringComparer.Ordinal))
        Dim sVendor As String = CStr(oRun.Rows(0)("VendorName")).Trim
        Assert.All(aNmbrs, Sub(s) Assert.True(IO.File.Exists(sFolder & s & " for " & sVendor & "  Signature Sheet.pdf"), s))
        Assert.All(aNmbrs, Sub(s) Assert.Equal(s, IO.File.ReadAllLines(sFolder & s & ".txt")(1).Substring(17, s.Length)))
    End Sub

    <Fact>
    Public Sub ABatchOfClaimsCreatedForTheQualifiedApplicationsIsPrintedByItsName()
        SignIn(2, "worker", "riaa")
        Dim sBatch As String = "Crisis top-up " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The criteria row as BatchClaimsFrm builds it: regular-fund electric claims of 2026 in
        ' electrically heated homes, the other filters ignored.
        Dim oCriteria As New DataTable
        For Each sColumn As String In New String() {"ProgramYear", "ClaimTypeCK", "EAPFPKey", "HeatFuelCK", "OwnershipCK"}
            oCriteria.Columns.Add(sColumn, GetType(UInt32))
        Next
        For Each sColumn As String In New String() {"ElectricIncluded", "Subsidized", "TtlElderlyGT0", "TtlDisabledGT0", "TtlAtRiskGT0", "HoHIsOld"}
            oCriteria.Columns.Add(sColumn, GetType(Boolean))
        Next
        Dim oCriteriaDS As New DataSet
        oCriteriaDS.Tables.Add(oCriteria)
        oCriteria.Rows.Add(2026UI, 45UI, 1UI, 17UI)

        Dim oQualified As DataTable = RIAAWServiceProxy.GetQualifiedClaimsList(oCriteriaDS)
        Assert.Equal(New Integer() {1401}, oQualified.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("ApplicationKey"))).ToArray())
        Assert.Empty(RIAAWServiceProxy.ChkBatchClaimID(sBatch).Rows)

        ' The claims as the form sends them: crisis fund, 50 dollars each, one unit, today.
        Dim oClaims As DataTable = oQualified.Copy()
        oClaims.Columns.Add("dteClaim", GetType(DateTime))
        oClaims.Columns.Add("ClaimAmount", GetType(Decimal))
        oClaims.Columns.Add("UnitCount", GetType(Int32))
        oClaims.Columns.Add("EAPFPKey", GetType(Int32))
        oClaims.Columns.Add("ClaimTypeCK", GetType(Int32))
        oClaims.Columns.Add("BatchClaimID", GetType(String))
        For Each oRow As DataRow In oClaims.Rows
            oRow("EAPFPKey") = 2
            oRow("ClaimTypeCK") = 45
            oRow("BatchClaimID") = sBatch
            oRow("ClaimAmount") = 50D
            oRow("UnitCount") = 1
            oRow("dteClaim") = Date.Today
        Next
        Dim oClaimsDS As New DataSet
        oClaimsDS.Tables.Add(oClaims)

        Assert.Equal(New Double() {1, 50}, RIAAWServiceProxy.CreateBatchClaims(oClaimsDS, 1, 50D))

        ' As the batch claims screen's Print does: the batch report screen opens on the batch by its
        ' name and prints its claims.
        Dim sText As String = ReportLogicTests.ReportShown(
            Sub(oMain)
                SysUtils.ShowBatchClaimsReportFrm(oMain, "BatchClaimsFrm", sBatch)
                CType(oMain.MdiChildren.Single().Controls.Find("cmdPrint", True)(0), Button).PerformClick()
            End Sub)
        Assert.Contains(sBatch, sText)
        Assert.Equal(1, (sText.Length - sText.Replace("Evans, Eve", "").Length) \ "Evans, Eve".Length)
        Assert.Contains("Crisis", sText)
    End Sub

    <Fact>
    Public Sub ABatchClaimsPrintThatFailsTellsTheUserWhy()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            ' Claims management opens on no batch; Print with labels ticked finds no claims to label.
            SysUtils.ShowClaimsManagementFrm(oMain)
            Dim oForm As Form = oMain.MdiChildren.Single()
            CType(oForm.Controls.Find("cbPrintLabels", True)(0), CheckBox).Checked = True
            CType(oForm.Controls.Find("cmdPrint", True)(0), Button).PerformClick()
        End Using

        Assert.Equal(New String() {"RIAA: There are no labels for selected criteria"}, oShown)
    End Sub

    <Fact>
    Public Sub AnAuditQuestionSetUpWithItsAnswerIsAskedUntilItIsDeletedWithIt()
        SignIn(2, "worker", "riaa")
        ' As the audit setup screen saves a new question of the agency and then its answer.
        Dim nQuestion As Integer = RIAAWServiceProxy.AddAuditQuestions(2, "Is the lease on file?", 2, False, True, 9)
        Dim nAnswer As Integer = RIAAWServiceProxy.oSupp.AddAuditQuestionAnswers(nQuestion, "Yes", True, 1)
        RIAAWServiceProxy.UpdAuditQuestions(nQuestion, "Is the signed lease on file?", False, True, 9)

        Dim oQuestions As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestions(2, False, True)).Tables(0)
        Assert.Equal("Is the signed lease on file?", oQuestions.Select("QuestionKey = " & nQuestion).Single()("QuestionText"))
        Dim oAnswers As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(2, False, True)).Tables(0)
        Assert.Equal(nQuestion, CInt(oAnswers.Select("QuestionAnswerKey = " & nAnswer).Single()("QuestionKey")))

        RIAAWServiceProxy.DelAuditQuestions(nQuestion)

        Assert.Empty(Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestions(2, False, False)).Tables(0).Select("QuestionKey = " & nQuestion))
        Assert.Empty(Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(2, False, False)).Tables(0).Select("QuestionAnswerKey = " & nAnswer))
    End Sub

    <Fact>
    Public Sub AnAnswerTypedOnTheAuditQuestionSetupScreenIsSavedAfterTheQuestionsOthers()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            SysUtils.ShowAuditAdminFrm(oMain)
            Dim oForm As Form = oMain.MdiChildren.Single()
            ' The grid shows Eligibility's questions, each with its list order before its text, and
            ' the answers of the first (Yes, No); the user types Maybe in the answers' add row, goes
            ' back to Yes and clicks Save.
            Dim aViews As List(Of DataGridView) = oForm.Controls.Find("grdQuestions", True)(0).Controls.OfType(Of DataGridView)().ToList()
            Assert.Equal({"StateOrAgency", "ListOrder", "QuestionText"}, aViews(1).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Take(3).Select(Function(c) c.Name))
            Dim oAnswers As DataGridView = aViews(2)
            oAnswers.CurrentCell = oAnswers.Rows(oAnswers.NewRowIndex).Cells("Answer")
            oAnswers.BeginEdit(True)
            oAnswers.EditingControl.Text = "Maybe"
            oAnswers.EndEdit()
            oAnswers.CurrentCell = oAnswers.Rows(0).Cells("Answer")
            CType(oForm.Controls.Find("cmdSave", True)(0), Button).PerformClick()
            ' Then only the Positive box of the add row is ticked, and Save clicked: the answer
            ' without text is dropped, and the screen stays open without an error.
            oAnswers.CurrentCell = oAnswers.Rows(oAnswers.NewRowIndex).Cells("IsPositive")
            oAnswers.BeginEdit(True)
            CType(oAnswers.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = True
            oAnswers.NotifyCurrentCellDirty(True)
            oAnswers.EndEdit()
            oAnswers.CurrentCell = oAnswers.Rows(0).Cells("Answer")
            CType(oForm.Controls.Find("cmdSave", True)(0), Button).PerformClick()
            Assert.True(oForm.Visible)
            oForm.Close()
        End Using

        Assert.Empty(oShown)
        Assert.Empty(Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(2, False, False)).Tables(0).Select("QuestionKey = 1 AND Answer IS NULL"))
        Dim oAnswer As DataRow = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(2, False, False)).Tables(0).Select("QuestionKey = 1 AND Answer = 'Maybe'").Single()
        Assert.Equal(3, CInt(oAnswer("ListOrder")))
        RIAAWServiceProxy.DelAuditQuestionAnswers(CInt(oAnswer("QuestionAnswerKey")))
    End Sub

    ' A new session on the sessions grid, pulled as MonitorFrm pulls it: the row takes the new key
    ' and the session is opened. Gives the new key.
    Private Shared Function PullNewSession(ByVal oMonitor As Monitor, ByVal sTitle As String, ByVal nAppCount As Integer,
                                           ByVal dStart As Date, ByVal dEnd As Date) As Integer
        Dim oHeader As DataRow = oMonitor.AgencySessions.SessionsList.NewRow()
        oHeader("SessionTitle") = sTitle
        oHeader("AppCount") = nAppCount
        oHeader("AppStartDate") = dStart
        oHeader("AppEndDate") = dEnd
        oMonitor.AgencySessions.SessionsList.Rows.Add(oHeader)
        oMonitor.SessionKey = CInt(oHeader("SessionKey"))
        Dim nKey As Integer = oMonitor.AgencySessions.PullCurrentSession()
        oHeader("SessionKey") = nKey
        oHeader.Table.AcceptChanges()
        oMonitor.SessionKey = nKey
        Return nKey
    End Function

    <Fact>
    Public Sub AMonitoringSessionPulledByItsCriteriaIsSavedWithItsComment()
        SignIn(2, "worker", "riaa")
        Dim sTitle As String = "Visit " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim oMonitor As New Monitor(2)
        ' A new session on the sessions grid: two applications taken in program year 2026.
        Dim nKey As Integer = PullNewSession(oMonitor, sTitle, 2, #10/1/2025#, #9/30/2026#)

        Assert.True(nKey > 0)
        Assert.Equal(2, oMonitor.CurrentSession.Applications.Rows.Count)
        Dim oComment As DataRow = oMonitor.CurrentSession.Comments.NewRow()
        oComment("Comment") = "Files complete"
        oComment("SeverityKey") = 1
        oMonitor.CurrentSession.Comments.Rows.Add(oComment)
        oMonitor.AgencySessions.SaveCurrentSession()

        Dim oReread As New Monitor(2)
        Assert.Equal(sTitle, oReread.AgencySessions.GetSession(nKey)("SessionTitle"))
        oReread.SessionKey = nKey
        Assert.Equal("Files complete", oReread.CurrentSession.Comments.Rows.Cast(Of DataRow)().Single()("Comment"))
        Assert.Equal(2, oReread.CurrentSession.Applications.Rows.Count)
    End Sub

    <Fact>
    Public Sub AMonitoringSessionsListsAndSummaryLetterShowItsApplicationsTransmittalsAndFinding()
        SignIn(2, "worker", "riaa")
        Dim sTitle As String = "Letter " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A session of the applications taken on 02/10/2026: Bob Baker's (1502), with his transmittals
        ' T-1502 and T-1601.
        Dim oMonitor As New Monitor(2)
        Dim nKey As Integer = PullNewSession(oMonitor, sTitle, 5, #2/10/2026#, #2/10/2026#)
        ' A finding on vendor payments with the action it requires.
        Dim oFinding As DataRow = oMonitor.CurrentSession.Findings.NewRow()
        oFinding("CategoryKey") = 3
        oFinding("SeverityKey") = 3
        oMonitor.CurrentSession.Findings.Rows.Add(oFinding)
        Dim oAction As DataRow = oMonitor.CurrentSession.RequiredActions.NewRow()
        oAction("CategoryKey") = 3
        oAction("ActionText") = "Pay vendors within 30 days"
        oMonitor.CurrentSession.RequiredActions.Rows.Add(oAction)
        oMonitor.AgencySessions.SaveCurrentSession()

        ' As the monitoring screen's Print List and Print Letter do.
        Dim oReports As New DrateRex.BL.CaltaTro.Reports
        Dim aList As List(Of String) = ReportLogicTests.ReportsShown(Sub(oMain) oReports.PrintMonitorSessionApplicationListReport(oMain, nKey))
        Dim sLetter As String = ReportLogicTests.ReportShown(Sub(oMain) oReports.PrintMonitorSessionSummaryLetterReport(oMain, nKey))

        Assert.Equal(2, aList.Count)
        Assert.Contains("Baker, Bob", aList(0))
        Assert.DoesNotContain("Able", aList(0))
        Assert.Contains("T-1502", aList(1))
        Assert.Contains("T-1601", aList(1))
        Assert.DoesNotContain("T-1501", aList(1))
        Assert.Contains(sTitle, sLetter)
        Assert.Contains("Vendor Payments", sLetter)
        Assert.Contains("Pay vendors within 30 days", sLetter)
    End Sub

    ' Prints from the transmittal select screen of the type as its menu item opens it, for the number
    ' typed in.
    Private Shared Sub PrintSelected(ByVal oMain As Form, ByVal eType As TransmittalSelectType, ByVal sNumber As String)
        TransmittalActivator.ShowTransmittalSelectFrm(oMain, eType)
        Dim oFrm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "TransmittalSelect")
        oFrm.Controls.Find("txtSelect", True)(0).Text = sNumber
        CType(oFrm.Controls.Find("bthPrint", True)(0), Button).PerformClick()
        oFrm.Close()
    End Sub

    <Fact>
    Public Sub TheTransmittalOfARunIsReprintedWithItsBreakdownByLocationAndItsBatchByCounty()
        SignIn(2, "worker", "riaa")
        Dim sNmbr As String = CStr(RunBatch().Rows(0)("TransmittalNmbr")).Trim

        ' Reprint Individual Transmittal, the breakdown by remote location asked for too.
        Dim aTrans As List(Of String) = ReportLogicTests.ReportsShown(Sub(oMain) PrintSelected(oMain, TransmittalSelectType.IndividualTransmittal, sNmbr), "Breakdown by Remote Location")
        Dim sCounty As String = ReportLogicTests.ReportShown(Sub(oMain) PrintSelected(oMain, TransmittalSelectType.TransmittalsByCounty, CStr(_nBatch)))

        Assert.Equal(2, aTrans.Count)
        Assert.Contains("Evans", aTrans(0))
        Assert.Contains((210D).ToString("c"), aTrans(0))
        Assert.Contains((90D).ToString("c"), aTrans(0))
        ' Both claims were taken at Eve Evans's location, from the regular fund.
        Assert.Contains(sNmbr, aTrans(1))
        Assert.Contains("Ellettsville Outreach  Regular EAP  2  " & (300D).ToString("c"), aTrans(1))
        Assert.Contains("Claims:  2" & vbLf, aTrans(1))
        Assert.Contains("Monroe", sCounty)
        Assert.Contains(sNmbr, sCounty)
        Assert.Contains((300D).ToString("c"), sCounty)
        Assert.DoesNotContain("Able", sCounty)
    End Sub

    <Fact>
    Public Sub TheReprintOfABatchWithoutTransmittalsTellsTheUserNoneWereFound()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)

        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            PrintSelected(oMain, TransmittalSelectType.TransmittalBatch, "999")
        End Using

        Assert.Equal(New String() {"Reprint Transmittals: No records were found for the batch number entered."}, oShown)
    End Sub

    <Fact>
    Public Sub TheUnpaidTransmittalsReportLeavesOutThePaidOnes()
        SignIn(2, "worker", "riaa")

        ' As the Unpaid Transmittals menu item runs it.
        Dim sText As String = ReportLogicTests.ReportShown(Sub(oMain) TransmittalActivator.ShowUnpaidTransmittalsRpt(oMain))

        ' T-1502 (600 dollars of Monroe Propane) is unpaid; T-1501 was paid 12/15/2025.
        Assert.Contains("T-1502", sText)
        Assert.Contains((600D).ToString("c"), sText)
        Assert.DoesNotContain("T-1501", sText)
    End Sub

End Class
