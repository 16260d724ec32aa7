Imports System.IO
Imports System.Security.Principal
Imports System.Threading
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security
Imports Normetra.Utils
Imports Xunit

' The report web methods of the running server (Reports.asmx), through the client's report proxy,
' on the sample data of 009_ObreBex/db/data.sql: Monroe Community Action (agency 2) with Ann Able
' (application 1501, taken 11/05/2025 at the office, gas and electric vendors, letter printed in
' batch 1) and Bob Baker (1502, taken 02/10/2026 by mail, propane dealer 3, crisis fund claim, letter
' not printed).
<Collection("Desktop")>
Public Class ReportsTests

    ' The worker of agency 2 the proxy sends in its credentials header (the identity reads the user's
    ' local settings file, which the start leaves in place).
    Private Shared Sub UseWorker()
        Dim sSettings As String = FileSystem.ApplicationPath() & "riaa.settings.config"
        If Not File.Exists(sSettings) Then File.WriteAllText(sSettings, "<?xml version=""1.0""?><configuration><appSettings /></configuration>")
        ' An identity writes its settings file when finalized: none is written while one is read.
        GC.Collect() : GC.WaitForPendingFinalizers()
        Dim oUser As New RIAAIdentity()
        oUser.UserKey = 2
        oUser.AgencyKey = 2
        oUser.DefaultLocationKey = 2
        Thread.CurrentPrincipal = New GenericPrincipal(oUser, Nothing)
    End Sub

    Private Shared Function Names(ByVal bData As Byte(), ByVal sColumn As String) As List(Of String)
        Dim oNames As New List(Of String)
        For Each oRow As DataRow In Compression.DecompressDataTable(bData).Rows
            oNames.Add(CStr(oRow(sColumn)))
        Next
        Return oNames
    End Function

    <Fact>
    Public Sub ApplicationDateReportKeepsTheApplicationsOfTheDateRange()
        UseWorker()
        Dim oNames As List(Of String) = Names(RIAAReportProxy.getApplicationDateReport(2, "10/01/2025", "12/31/2025", 2026), "HOHName")
        Assert.Contains("Able, Ann", oNames)
        Assert.DoesNotContain("Baker, Bob", oNames)
    End Sub

    <Fact>
    Public Sub ApplicantProviderListListsTheProvidersCustomersOnly()
        UseWorker()
        Dim oNames As List(Of String) = Names(RIAAReportProxy.getApplicantProviderList(2, "3", "", 2026), "HOHName")
        Assert.Equal(New String() {"Baker, Bob"}, oNames.ToArray())
    End Sub

    <Fact>
    Public Sub ClientLabelsAreForTheClientsWhoAppliedAsAsked()
        UseWorker()
        Dim oLabels As DataTable = Compression.DecompressDataTable(RIAAReportProxy.getClientLabels(2, "MAIL", ""))
        ' Other tests add MAIL applications of their own: the sample client who applied by mail is
        ' among the labels, the one who applied otherwise is not.
        Assert.Equal("Ellettsville, IN 47429", oLabels.Select("HOHName = 'Baker, Bob'").Single()("CityStateZip"))
        Assert.Empty(oLabels.Select("HOHName = 'Able, Ann'"))
    End Sub

    <Fact>
    Public Sub StatisticsCountTheHouseholdsServedByOneFundProgram()
        UseWorker()
        Dim oStats As DataTable = Compression.DecompressDataTable(RIAAReportProxy.getStatisticsReport(2, New Date(2025, 10, 1), New Date(2026, 9, 30), 2026, 4, 0, 0, 0, 0, 0, 0, 0, 2))
        Dim Total = Function(sCategory As String, sItem As String) CDbl(oStats.Select("Category = '" & sCategory & "' AND Item = '" & sItem & "'")(0)("Total"))
        Assert.Equal(1, Total("Households", "Served"))
        Assert.Equal(600, Total("Benefits", "Amount"))
        Assert.Equal(4, Total("Air conditioners", "Distributed"))
    End Sub

    <Fact>
    Public Sub NotificationLettersPrintedGoIntoTheNextBatch()
        UseWorker()
        Assert.Equal(New String() {"Baker, Bob"}, Names(RIAAReportProxy.getApplicantNotificationReport(2, 0, 1502), "HOHName").ToArray())
        Assert.Empty(Names(RIAAReportProxy.getApplicantNotificationReport(2, 0, 1501), "HOHName"))

        Assert.True(RIAAReportProxy.UpdateApplicantNotificationReport(2, 0, 1502))

        Assert.Empty(Names(RIAAReportProxy.getApplicantNotificationReport(2, 0, 1502), "HOHName"))
        Assert.Equal(New String() {"Baker, Bob"}, Names(RIAAReportProxy.getApplicantNotificationReportByBatch(2, 2, 0), "HOHName").ToArray())
        Assert.Equal(New String() {"Able, Ann"}, Names(RIAAReportProxy.getApplicantNotificationReportByBatch(2, 1, 0), "HOHName").ToArray())
    End Sub

End Class
