Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports DrateRex.BL.CaltaTro
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.LordaRio
Imports DrateRex.BL.MileRio
Imports DrateRex.BL.TorsaLio
Imports Infragistics.Win.UltraWinGrid
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' What the payment, transmittal, setup and audit parts (024, 028, 029, 030) do without a person,
''' through their own classes against the running server, signed in as the worker of Monroe Community
''' Action on the sample data: the EDI file of a transmittal run, the vendor's response file read back
''' into its corrected and rejected claims reports, the fiscal summary's totals, the report of the
''' transmittals sent to fiscal, the budget utilization, the audit screen and the notify letter flags.
''' </summary>
<Collection("Desktop")>
Public Class PaymentsTests

    <Fact>
    Public Sub TheEDIFileOfATransmittalRunHoldsEachClaimAndTheBatchTotals()
        ClientStart.SignIn(2, "worker", "riaa")
        ' The approved regular fund claims of Hoosier Power & Light (vendor 1, electronic
        ' transmittals): Ann Able's 250 and 120 dollars; as VendFundTrans.RunTransmittals hands
        ' the run to the EDI generation.
        Dim oRun As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getRunTransmittals(2, False, "1", 0, False, -1, 1, "")).Tables(0)
        Dim sNmbr As String = CStr(oRun.Rows(0)("TransmittalNmbr")).Trim
        Dim sFolder As String = FileSystem.ApplicationPath() & "vendoredi" & Path.DirectorySeparatorChar
        If Directory.Exists(sFolder) Then Directory.Delete(sFolder, True)

        Dim oEDI As New EDIGeneration(oRun)
        oEDI.GenerateTransmittalEDIFiles()

        Dim aLines As String() = File.ReadAllLines(sFolder & sNmbr & ".txt")
        Assert.All(aLines, Sub(s) Assert.Equal(75, s.Length))
        ' File and batch headers, per claim its address, bill-to, claim and tax records, then the
        ' batch and file footers.
        Assert.Equal("126738673845", String.Concat(aLines.Select(Function(s) s.Substring(0, 1))))
        Dim aClaims As String() = aLines.Where(Function(s) s.StartsWith("3")).ToArray()
        Assert.Equal(New String() {"0000012000", "0000025000"}, aClaims.Select(Function(s) s.Substring(33, 10)).OrderBy(Function(s) s).ToArray())
        Assert.StartsWith("6Ann            Able", aLines(2))
        ' Batch footer: 370 dollars in cents at 12-23 and two claims at 24-29; file footer: two
        ' claims, one batch, 370 dollars.
        Assert.Equal("000000037000000002", aLines(aLines.Length - 2).Substring(11, 18))
        Assert.Equal("5000002001000000037000", aLines(aLines.Length - 1).Substring(0, 22))
        Assert.True(File.Exists(sFolder & sNmbr & " for Hoosier Power & Light.pdf"))
        Assert.True(File.Exists(sFolder & sNmbr & " for Hoosier Power & Light  Signature Sheet.pdf"))
    End Sub

    ' A record of a response file: the text put at its (1-based) positions, blanks elsewhere.
    Private Shared Function Record(ByVal sType As String, ParamArray aFields As Object()) As String
        Dim oLine As New System.Text.StringBuilder(sType.PadRight(75))
        For i As Integer = 0 To aFields.Length - 1 Step 2
            Dim sText As String = CStr(aFields(i + 1))
            oLine.Remove(CInt(aFields(i)) - 1, sText.Length).Insert(CInt(aFields(i)) - 1, sText)
        Next
        Return oLine.ToString()
    End Function

    <Fact>
    Public Sub AVendorResponseFileShowsItsCorrectedAndItsRejectedClaims()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "riaa-response-" & Guid.NewGuid().ToString("N") & ".txt")
        ' Batch 7 of transmittal T-77 answered on 03/02/26 (day 02, month 03); Ann Able's claim of
        ' 250 dollars corrected, Bob Baker's of 600 rejected for an invalid account (code 86).
        File.WriteAllLines(sFile, New String() {
            Record("1"),
            Record("2", 7, "00007", 12, "020326", 18, "T-77"),
            Record("6", 2, "Ann", 17, "Able", 32, "10", 42, "Elm St", 67, "Bloomingt"),
            Record("3", 18, "E-1001", 34, "0000025000", 45, "111223333", 65, "1", 66, "OK"),
            Record("6", 2, "Bob", 17, "Baker", 32, "20", 42, "Oak Ave", 67, "Ellettsvi"),
            Record("3", 18, "E-2002", 34, "0000060000", 45, "444556666", 65, "2", 66, "86"),
            Record("4"), Record("5")})
        Dim oShown As New List(Of String)
        Dim aReports As List(Of String)
        Try
            ' As the vendor response menu item does once the file is chosen (VendorResponse).
            aReports = ReportLogicTests.ReportsShown(
                Sub(oMain)
                    Dim tTrans As Type = GetType(TransmittalActivator).Assembly.GetType("DrateRex.BL.LordaRio.VendFundTrans")
                    Dim oTrans As Object = Activator.CreateInstance(tTrans, oMain, [Enum].ToObject(tTrans.GetNestedType("VendFundTransType"), 1))
                    tTrans.GetMethod("TransmittalResponse").Invoke(oTrans, New Object() {sFile})
                End Sub)
        Finally
            File.Delete(sFile)
        End Try

        Assert.Equal(2, aReports.Count)
        Dim sCorrected As String = aReports.Single(Function(s) Not s.Contains("Baker"))
        Dim sRejected As String = aReports.Single(Function(s) s.Contains("Baker"))
        Assert.Contains("Able", sCorrected)
        Assert.Contains((250D).ToString("c"), sCorrected)
        Assert.DoesNotContain("Able", sRejected)
        Assert.Contains("Invalid Account-number", sRejected)
        Assert.Contains((600D).ToString("c"), sRejected)
        Assert.Contains(#3/2/2026#.ToShortDateString(), sRejected)
    End Sub

    <Fact>
    Public Sub TheFiscalSummaryTotalsTheTransmittalsSentToFiscalThatDayByFund()
        ClientStart.SignIn(2, "worker", "riaa")
        ' T-1501 (Central Gas Utility, 150 dollars of Regular EAP) and T-1502 (600 dollars of
        ' Crisis) sent to fiscal today as the payments screen marks them.
        Dim oPay As New Payments(Nothing)
        oPay.AddToList(1501)
        oPay.AddToList(1502)
        Assert.Equal("", oPay.SendToFiscal())
        Dim oSent As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getFiscalSummary(2, Today.ToShortDateString)).Tables(0)
        Dim nRegular As Decimal = oSent.Select("FundName = 'Regular EAP'").Sum(Function(r) CDec(r("TransmittalAmount")))

        Dim sText As String = ReportLogicTests.ReportShown(
            Sub(oMain)
                PaymentActivator.ShowFiscalSummaryFrm(oMain)
                Dim oFrm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "FiscalSummary")
                CType(oFrm.Controls.Find("cboDate", True)(0), Infragistics.Win.UltraWinSchedule.UltraCalendarCombo).Value = Today
                CType(oFrm.Controls.Find("btnOk", True)(0), Button).PerformClick()
                oFrm.Close()
            End Sub)

        Assert.Contains("T-1501", sText)
        Assert.Contains("Count: " & oSent.Rows.Count, sText)
        Dim sTotals As String = sText.Substring(sText.IndexOf("Totals by Funding Program"))
        Assert.Contains("Crisis: ", sTotals)
        Assert.Contains((600D).ToString("c"), sTotals)
        Assert.Contains(nRegular.ToString("c"), sTotals)
        Assert.Contains((600D + nRegular).ToString("c"), sTotals.Substring(sTotals.IndexOf("Grand Total:")))
    End Sub

    <Fact>
    Public Sub AnApplicationPulledForAuditStaysOnTheAuditingScreensList()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            ' As the System Utilities menu opens the auditing screen; the user pulls Bob Baker's
            ' application of 2026 by its key.
            Dim oThrown As Threading.ThreadExceptionEventHandler = Sub(sender, e) oShown.Add(e.Exception.GetType().Name & ": " & e.Exception.Message)
            AddHandler Application.ThreadException, oThrown
            SysUtils.ShowAuditingFrm(oMain)
            RemoveHandler Application.ThreadException, oThrown
            Assert.True(oShown.Count = 0, String.Join(vbLf, oShown))
            Dim oFrm As Form = oMain.MdiChildren.Single()
            CType(oFrm.Controls.Find("cboYear", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = 2026
            oFrm.Controls.Find("txtApplicationKey", True)(0).Text = "1502"
            CType(oFrm.Controls.Find("cmdPull", True)(0), Button).PerformClick()
            oFrm.Close()

            ' Opened again, the screen reads the pulled application back from the server.
            SysUtils.ShowAuditingFrm(oMain)
            oFrm = oMain.MdiChildren.Single()
            CType(oFrm.Controls.Find("cboYear", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = 2026
            CType(oFrm.Controls.Find("cmdRefresh", True)(0), Button).PerformClick()
            Dim oGrid As Infragistics.Win.UltraWinGrid.UltraGrid = CType(oFrm.Controls.Find("grdApps", True)(0), Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim oRow As Infragistics.Win.UltraWinGrid.UltraGridRow = oGrid.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)().Single(Function(r) CInt(r.Cells("ApplicationKey").Value) = 1502)
            Assert.Equal("Baker, Bob", CStr(oRow.Cells("HOHName").Value))
            Assert.True(CBool(oRow.Cells("AgencyPulled").Value))
            ' Its Statistics tab counts it among the agency's pulls.
            CType(oFrm.Controls.Find("ultraTabControl1", True)(0), TabControl).SelectedIndex = 1
            Dim oStats As UltraGrid = CType(oFrm.Controls.Find("grdStatistics", True)(0), UltraGrid)
            Assert.True(CInt(oStats.Rows.Cast(Of UltraGridRow)().Single(Function(r) CStr(r.Cells("Descr").Value) = "Agency pulled").Cells("AppCount").Value) >= 1)
            oFrm.Close()
        End Using
        Assert.True(oShown.Count = 0, String.Join(vbLf, oShown))
    End Sub

    <Fact>
    Public Sub TheReportOfTheTransmittalsSentToFiscalPrintsTheSelfPayVendorsApartToo()
        ClientStart.SignIn(2, "worker", "riaa")
        ' T-1601 of Bob Baker's self-pay vendor (40 dollars) and T-1502 of Monroe Propane marked and
        ' sent to fiscal today, then printed, as the Send to Fiscal screen's Print does.
        Dim aReports As List(Of String) = ReportLogicTests.ReportsShown(
            Sub(oMain)
                Dim oPay As New Payments(oMain)
                oPay.AddToList(1601)
                oPay.AddToList(1502)
                Assert.Equal("", oPay.SendToFiscal())
                oPay.SentToFiscalReport(Today)
            End Sub)

        Assert.Equal(2, aReports.Count)
        Assert.Contains("T-1502", aReports(0))
        Assert.Contains("T-1601", aReports(0))
        ' The self-pay summary: the self-pay vendor's transmittals only.
        Assert.Contains("Baker Self Pay", aReports(1))
        Assert.Contains("T-1601", aReports(1))
        Assert.Contains((40D).ToString("c"), aReports(1))
        Assert.DoesNotContain("T-1502", aReports(1))
    End Sub

    <Fact>
    Public Sub TheBudgetUtilizationScreenShowsEachFundsBudgetWhatIsObligatedAndWhatRemains()
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            ' As the Current Budget Utilization menu item opens it on the agency's program year.
            SuppData.ShowCurrentBudgetUtilizationFrm(oMain, 2026)
            Dim oFrm As Form = oMain.MdiChildren.Single()
            Dim oRows As Dictionary(Of String, UltraGridRow) = CType(oFrm.Controls.Find("ugdBudgets", True)(0), UltraGrid).Rows.Cast(Of UltraGridRow)().ToDictionary(Function(r) CStr(r.Cells("FundName").Value))
            oFrm.Close()

            Assert.True(oShown.Count = 0, String.Join(vbLf, oShown))
            Assert.Equal(New String() {"Crisis", "Monroe Local Fund", "Regular EAP"}, oRows.Keys.OrderBy(Function(s) s).ToArray())
            Assert.Equal(200000D, CDec(oRows("Regular EAP").Cells("BudgetAmount").Value))
            ' The local fund's one claim: Bob Baker's 200 dollars.
            Assert.Equal(New Decimal() {5000D, 200D, 4800D}, New String() {"BudgetAmount", "ObligatedAmount", "RemainingAmount"}.Select(Function(c) CDec(oRows("Monroe Local Fund").Cells(c).Value)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TheNotifyLetterFlagUtilityFlagsTheApplicationsWhoseLetterWasPrinted()
        ClientStart.SignIn(1, "admin", "riaa")
        ' Dee Dunn's letter (application 1504) was printed but her application never flagged; Carl
        ' Cole (1505) has had no letter.
        Assert.False(New DrateRex.BL.App.Application(1504).NotifyLetterPrinted)
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            ' As the System Utilities menu's Set Notify Letter Flag does.
            SysUtils.RunSetNotifyFlagUtil(oMain)
        End Using

        Assert.Equal(New String() {"EVDELIN: The notification letter flags have been set."}, oShown.ToArray())
        Assert.True(New DrateRex.BL.App.Application(1504).NotifyLetterPrinted)
        Assert.False(New DrateRex.BL.App.Application(1505).NotifyLetterPrinted)
    End Sub

End Class
