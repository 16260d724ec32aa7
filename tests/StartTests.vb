Imports System.IO
Imports DrateRex.BL
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.QualeDor
Imports DrateRex.BL.RIAAInitData
Imports DrateRex.BL.Security
Imports DrateRex.BL.SolteTo
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' The client's start against the running server (ping, the agencies, users and locations
''' RIAAInit downloads, the checksum of the cached downloads), then the start and the supporting
''' data classes on their cached files alone, as the program runs when the server can't be reached.
''' </summary>
<Collection("Desktop")>
Public Class StartTests
    Implements IDisposable

    ' The program's settings file (rappset.riaa) as the first start finds it, with the agency the
    ' user chose, and the identity and principal the program starts on it.
    Private Shared Function NewIdentity(ByVal sAgencyKey As String) As RIAAIdentity
        Dim sAppPath As String = FileSystem.ApplicationPath()
        Dim sSettings As String = sAppPath & "riaa.settings.config"
        ' The settings of an earlier start are written when finalized: that is over before the file is reset.
        GC.Collect() : GC.WaitForPendingFinalizers()
        ' A read-only settings file would make File.WriteAllText throw
        ' UnauthorizedAccessException, so its attributes are cleared first.
        If File.Exists(sSettings) Then File.SetAttributes(sSettings, FileAttributes.Normal)
        ' The template's "agencykey" entry with value "-1" is replaced by the key given, e.g. "2"
        ' gives key="agencykey" value="2". Passing "-1" leaves the template's value, and the
        ' replacement only matches that exact attribute text.
        File.WriteAllText(sSettings, File.ReadAllText(sAppPath & "rappset.riaa").Replace("key=""agencykey"" value=""-1""", "key=""agencykey"" value=""" & sAgencyKey & """"))
        ' The identity is loaded only after the settings file is written, so it starts on the
        ' chosen agency.
        Dim oIdentity As RIAAIdentity = RIAAIdentity.LoadIdentity()
        RIAAPrincipal.Start(oIdentity)
        ' The download and the web-service wrapper keep the identity of the program's start in
        ' shared fields: a new start gets them on its own identity (the ones before are put back
        ' after the test, for the other tests of this process).
        If _aBeforeStart Is Nothing Then _aBeforeStart = {DownloadUser.GetValue(Nothing), ProxyUser.GetValue(Nothing)}
        ' The earlier values are saved only on the first call, so a second NewIdentity in the same
        ' test doesn't save the test's own identity as the one to put back.
        DownloadUser.SetValue(Nothing, oIdentity)
        ProxyUser.SetValue(Nothing, oIdentity)
        Return oIdentity
    End Function

    ''' <summary>
    ''' Both members are found by name through reflection. If either is renamed, these are Nothing
    ''' and the first NewIdentity fails on SetValue.
    ''' </summary>
    Private Shared ReadOnly DownloadUser As Reflection.FieldInfo = GetType(DataDownload).GetField("oUser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
    Private Shared ReadOnly ProxyUser As Reflection.PropertyInfo = GetType(RIAAWServiceProxy).GetProperty("oUser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
    ''' <summary>
    ''' Holds the download's user (index 0) and the proxy's user (index 1) from before the first
    ''' NewIdentity. Nothing means there is nothing to put back.
    ''' </summary>
    Private Shared _aBeforeStart As Object()

    ''' <summary>
    ''' Restores both shared users and clears the saved pair, so a second call does nothing until
    ''' NewIdentity saves again.
    ''' </summary>
    Friend Shared Sub PutBackTheEarlierStart()
        If _aBeforeStart Is Nothing Then Exit Sub
        DownloadUser.SetValue(Nothing, _aBeforeStart(0))
        ProxyUser.SetValue(Nothing, _aBeforeStart(1))
        _aBeforeStart = Nothing
    End Sub

    ''' <summary>
    ''' xUnit disposes the class instance after each test, so every test's identity is undone before
    ''' the next one in the collection.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        PutBackTheEarlierStart()
    End Sub

    ' The start as the program makes it (ClientStart), on a new identity: the user signs in at the
    ' agency and takes the default location where the login asks for one.
    Friend Shared Function SignIn(ByVal sAgencyKey As String, ByVal sLogin As String, ByVal sPassword As String) As RIAAIdentity
        Ping.IsOnline()
        ' The order is kept: the identity and its settings first, then the initial data pull, then
        ' the login answers, which are given before RIAAPrincipal.Login is called.
        Dim oIdentity As RIAAIdentity = NewIdentity(sAgencyKey)
        RIAAInit.InitDataPull()
        ClientStart.AnswerLoginForm(sLogin, sPassword)
        ' A Windows Forms timer ticks on the UI thread, so it still runs while Login shows its
        ' forms and pumps messages. It checks the open forms every 50 ms.
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick,
            Sub()
                For Each oForm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
                    If oForm.GetType().Name = "SelectLocation" AndAlso oForm.Visible Then
                        oTimer.Stop()
                        ' The protected Control.OnClick is invoked through reflection on the first
                        ' control named cmdOK in the form's control tree, as a click would. If no
                        ' such control exists, indexing the empty Find result throws.
                        GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oForm.Controls.Find("cmdOK", True)(0), New Object() {EventArgs.Empty})
                        Exit For
                    End If
                Next
            End Sub
        oTimer.Start()
        RIAAPrincipal.Login()
        ' Stopped here as well for the login that never asks for a location, so the timer doesn't
        ' keep ticking into later tests.
        oTimer.Stop()
        DataDownload.DownloadAll()
        Return oIdentity
    End Function

    ' The local copy of a download, as DataDownload leaves it in the file its setting names.
    Private Shared Function CachedFile(ByVal oIdentity As RIAAIdentity, ByVal sSetting As String) As String
        ' The setting holds a file name relative to the application path, e.g. the "usersdata"
        ' setting.
        Return FileSystem.ApplicationPath() & oIdentity.ApplicationSettings(sSetting)
    End Function

    ''' <summary>
    ''' A DataTable can belong to only one DataSet, so a table already in one would make Tables.Add
    ''' throw.
    ''' </summary>
    Private Shared Sub Cache(ByVal oIdentity As RIAAIdentity, ByVal sSetting As String, ByVal oTable As DataTable)
        Dim oDS As New DataSet
        oDS.Tables.Add(oTable)
        Compression.CompressDataSetToFile(oDS, CachedFile(oIdentity, sSetting))
    End Sub

    ''' <summary>
    ''' sColumns lists "Name Type" pairs separated by commas, with the type named without its
    ''' namespace. For example, "AgencyKey Int32, AgencyName String" gives an Int32 column and a
    ''' String column. Each row's values fill the columns in order.
    ''' </summary>
    Private Shared Function Table(ByVal sColumns As String, ByVal ParamArray aRows()() As Object) As DataTable
        Dim oDT As New DataTable("Table")
        For Each sColumn As String In sColumns.Split(","c)
            Dim a() As String = sColumn.Trim().Split(" "c)
            ' Only System types can be named, since "System." is put before the type's name.
            oDT.Columns.Add(a(0), Type.GetType("System." & a(1)))
        Next
        For Each aRow As Object() In aRows
            oDT.Rows.Add(aRow)
        Next
        Return oDT
    End Function

    ' The client's calls fail as they do when the server can't be reached.
    Private Shared Sub Offline(ByVal oAction As Action)
        ' Only the support-data proxy's Url is moved to port 9 on the loopback address. The
        ' Finally block puts it back even when the action throws, as the assertions inside it do.
        Dim sUrl As String = RIAAWServiceProxy.oSupp.Url
        RIAAWServiceProxy.oSupp.Url = "http://127.0.0.1:9/RIAAWService/SupportData.asmx"
        Try
            oAction()
        Finally
            RIAAWServiceProxy.oSupp.Url = sUrl
        End Try
    End Sub

    ' ---- against the running server ----

    <Fact>
    Public Sub PingAnswersWhileTheServerRuns()
        ' Needs the server to be running. The offline tests further down do not.
        Assert.True(Ping.IsOnline())
    End Sub

    <Fact>
    Public Sub TheStartDownloadsTheSampleAgenciesUsersAndLocations()
        Assert.True(Ping.IsOnline())
        ' Key "-1" leaves the agency unchosen, so the pull asks for one. The answer of agency 1 is
        ' given before the pull, and the assertion after it reads "1" from the settings.
        Dim oIdentity As RIAAIdentity = NewIdentity("-1")
        ClientStart.AnswerSelectAgency(1)

        RIAAInit.InitDataPull()

        Assert.Equal("1", oIdentity.ApplicationSettings("AgencyKey"))
        Assert.Equal("County", oIdentity.UserCountyLabel)
        Dim oAgencies As DataTable = Compression.DecompressDataSet(CachedFile(oIdentity, "agenciesdata")).Tables(0)
        ' Sorted by name so the comparison doesn't depend on the order of the rows from the
        ' server.
        Assert.Equal({"Monroe Community Action", "State Energy Office"}, oAgencies.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("AgencyName"))).OrderBy(Function(s) s))
        ' The users and locations of the agency chosen, only.
        Dim oUsers As DataTable = Compression.DecompressDataSet(CachedFile(oIdentity, "usersdata")).Tables(0)
        Assert.Contains("admin", oUsers.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Login"))))
        ' Every cached user row must carry agency 1, not just some of them.
        Assert.All(oUsers.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(1, CInt(r("AgencyKey"))))
        Dim oLocations As DataTable = Compression.DecompressDataSet(CachedFile(oIdentity, "agencylocationsdata")).Tables(0)
        Assert.Contains("State Office", oLocations.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("LocationDesc"))))
        Assert.All(oLocations.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(1, CInt(r("AgencyKey"))))
    End Sub

    <Fact>
    Public Sub ACachedDownloadWithAnUnchangedCheckSumGetsNothingNewAndKeepsTheCacheFile()
        Assert.True(Ping.IsOnline())
        Dim oIdentity As RIAAIdentity = NewIdentity("1")
        RIAAInit.InitDataPull()
        Dim sUsers As String = CachedFile(oIdentity, "usersdata")
        ' A fixed past write time shows whether the cache file is rewritten: any write by
        ' UsersData(False) would change it.
        Dim dteWritten As New Date(2020, 1, 1)
        File.SetLastWriteTime(sUsers, dteWritten)

        DataDownload.UsersData(False)
        ' The same request is made without and with forcing. With an unchanged checksum the test
        ' expects nothing back unforced, and the full users data when forced.
        Dim bCached As Byte() = RIAAWServiceProxy.getUser(1, -1, False)
        Dim bForced As Byte() = RIAAWServiceProxy.getUser(1, -1, True)

        Assert.Equal(dteWritten, File.GetLastWriteTime(sUsers))
        Assert.Null(bCached)
        Assert.Equal("admin", CStr(Compression.DecompressDataSet(bForced).Tables(0).Rows(0)("Login")))
    End Sub

    <Fact>
    Public Sub TheFundProgramDownloadJoinsEachAgencyFundProgramWithItsFiscalYears()
        Dim oIdentity As RIAAIdentity = SignIn("1", "admin", "riaa")

        DataDownload.FundProgramsData(True)

        ' The joined download is read from the file of the "afpfiscaldata" setting with ".all"
        ' added.
        Dim oAll As DataTable = Compression.DecompressDataSet(CachedFile(oIdentity, "afpfiscaldata") & ".all").Tables(0)
        ' Rows.Find needs the decompressed table to keep a three-column primary key; without one
        ' it throws MissingPrimaryKeyException.
        Dim oCrisis As DataRow = oAll.Rows.Find(New Object() {2, 2026, 0})
        Assert.Equal("Crisis", CStr(oCrisis("FundName")))
        Assert.Equal(400D, CDec(oCrisis("MaxBenefitAmount")))
        Assert.Equal(2, CInt(oCrisis("EAPAFPKey")))
    End Sub

    <Fact>
    Public Sub AfterTheStartAMessageSinceTheUsersLastViewIsActive()
        ' The sample user last viewed the messages on 10/1/2025, the day the state-wide one was sent.
        SignIn("1", "admin", "riaa")

        ' Depends on the sample server data described above; signing in alone must make the
        ' message active.
        Assert.True(New RIAAUser.Messages().HasActiveMessages)
    End Sub

    <Fact>
    Public Sub AClaimTypeIsActiveForAFundProgramOnlyWhereTheFundLinksIt()
        SignIn("1", "admin", "riaa")
        Dim oClaimTypes As New ObtaTro.ClaimTypeSupport
        oClaimTypes.LoadExisting()

        ' The sample Regular EAP fund (1) pays electric (45) and heating fuel (46) claims, not fans (47).
        Assert.True(oClaimTypes.IsFundClaimTypeActive(45, 1))
        ' Claim type 47 exists in the sample data but is not linked to fund 1, so it is reported
        ' inactive.
        Assert.False(oClaimTypes.IsFundClaimTypeActive(47, 1))
    End Sub

    ' ---- without the server: the cached files alone ----

    <Fact>
    Public Sub OfflineTheStartOffersTheCachedAgenciesThenReportsOfflineAndStopsWithoutThem()
        Dim oIdentity As RIAAIdentity = NewIdentity("-1")
        Dim sAgencies As String = CachedFile(oIdentity, "agenciesdata")
        ' The cached agencies are all the offline start has to offer for the agency choice, since
        ' the key is still "-1".
        Cache(oIdentity, "agenciesdata", Table("AgencyKey Int32, AgencyName String", {1, "State Energy Office"}, {2, "Monroe Community Action"}))
        ClientStart.AnswerSelectAgency(2)

        ' The pull fails with IsNotOnlineException, but only after the agency was already chosen
        ' from the cache, which the settings check below shows.
        Offline(Sub() Assert.Throws(Of IsNotOnlineException)(Sub() RIAAInit.InitDataPull()))

        Assert.Equal("2", oIdentity.ApplicationSettings("AgencyKey"))
        File.Delete(sAgencies)
        Dim ex As Exception = Nothing
        ' ThrowsAny accepts any exception type. Only the message is held to the exact text,
        ' including its two spaces.
        Offline(Sub() ex = Assert.ThrowsAny(Of Exception)(Sub() RIAAInit.InitDataPull()))
        Assert.Equal("Unable to startup application.  Please connect to the internet then restart the application.", ex.Message)
    End Sub

    <Fact>
    Public Sub OfflineTheAgencyProfileIsTheActingAgencysCachedRowWithTheDefaultState()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        ' Acting as agency 2 selects that agency's row, whose State is empty. The expected "IN"
        ' therefore comes from DefaultStateAbbrev, not from agency 1's row.
        oIdentity.ActAsAgencyKey = 2
        oIdentity.DefaultStateAbbrev = "IN"
        Cache(oIdentity, "agenciesdata", Table("AgencyKey Int32, AgencyName String, State String",
                                               {1, "State Energy Office", "IN"}, {2, "Monroe Community Action", ""}))
        Dim oAgency As New Agency()

        Offline(Sub() oAgency.LoadExisting(True))

        Assert.Equal("Monroe Community Action", oAgency.AgencyName)
        Assert.Equal("IN", oAgency.State)
        ' Loading fills the fields without marking the object changed.
        Assert.False(oAgency.IsDirty)
    End Sub

    <Fact>
    Public Sub TheProgramYearIsTheOneWhoseDatesHoldTheDay()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "programyears", Table("ProgramYear Int32, StartDate DateTime, EndDate DateTime",
                                               {2025, #10/1/2024#, #9/30/2025#}, {2026, #10/1/2025#, #9/30/2026#}))
        Dim oYears As New ProgramYears(2026)

        ' Both dates in a program year count as inside it: 9/30/2025 is the last day of 2025 and
        ' 10/1/2025 the first of 2026.
        Assert.Equal(2025, oYears(#9/30/2025#))
        Assert.Equal(2026, oYears(#10/1/2025#))
        Assert.Equal(#9/30/2026#, oYears.EndDateofProgramYear(2026))
        ' Only 2026 is counted, though two years are cached and 2025 is still found by date above.
        Assert.Equal(1, oYears.Count)
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() oYears(#10/1/2026#))
        ' The message is built with ToShortDateString on both sides, so the comparison holds under
        ' any culture.
        Assert.Equal("There is no program year defined for " & #10/1/2026#.ToShortDateString(), ex.Message)
    End Sub

    <Fact>
    Public Sub ThePovertyGuidelineOfADateGivesTheYearlyAndMonthlyLimitForTheFamily()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "povertydata", Table("PovertyKey Int32, Amount Decimal, PerPerson Decimal, dteEffective DateTime, dteEffectiveEndDate DateTime, EffectiveDateString String",
                                              {1, 15060D, 5380D, #1/1/2024#, #12/31/2024#, "1/1/2024"},
                                              {2, 15650D, 5500D, #1/1/2025#, #6/6/2079#, "1/1/2025"}))
        Dim oGuidelines As New SyraBex.PovGuidelines
        oGuidelines.LoadExisting()

        ' 12/31/2024 falls in the first guideline's range, and 12/31/2023 comes before every
        ' effective date, so it finds nothing.
        Assert.Equal(15060, oGuidelines.GetItem(#12/31/2024#).Amount)
        Assert.Equal(5500, oGuidelines.GetItem(#1/1/2025#).PerPerson)
        Assert.Null(oGuidelines.GetItem(#12/31/2023#))
        oGuidelines.SelectedIndex = 1
        oGuidelines.FamilySize = 3
        ' For the 2025 guideline and a family of 3: 15650 for the first person plus 2 × 5500 =
        ' 26650 a year. That is 26650 / 12 ≈ 2220.83 a month, rounded to two places.
        Assert.Equal(15650 + 2 * 5500, oGuidelines.Annual)
        Assert.Equal(Math.Round((15650 + 2 * 5500) / 12, 2), oGuidelines.Monthly)
    End Sub

    <Fact>
    Public Sub TheMatrixSetupReadsTheCachedMatrixAndRefusesADamagedFile()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "matrixdata", Table("EAPMatrixKey Int32, EAPProgramYear Int32, MatrixInternalId Int32, MatrixCategoryDesc String, Factors String, Sequence Int32, PointValue Int32, AmountPer Decimal",
                                             {1, 2026, 1, "Income", "0-50%", 1, 6, 25D}, {2, 2026, 10, "Vulnerable", "Any member", 2, 3, 0D}))
        Dim oMatrix As New MatrixSetup

        Offline(Sub() oMatrix.LoadExisting(True))

        Assert.Equal(2, oMatrix.ObjectDataCollection.Count)
        ' PointValue is read late-bound by name. The value 3 belongs to the second cached row (key
        ' 2).
        Assert.Equal(3, CInt(CallByName(oMatrix.ObjectDataCollection(2), "PointValue", CallType.Get)))
        ' Windows accepts forward slashes, so this overwrites the same cache file with text that
        ' is not a compressed DataSet.
        File.WriteAllText(CachedFile(oIdentity, "matrixdata").Replace("\", "/"), "not a cached file")
        Assert.Throws(Of BadLocalDataException)(Sub() oMatrix.LoadExisting())
    End Sub

    <Fact>
    Public Sub CodesAreFoundByTheirInternalIDAndListedByCategoryAfterTheSelectAllRow()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "codesdata", Table("CodeKey Int32, CategoryKey Int32, CodeName String, CodeDescription String, InternalID Int32, ListOrder Int32",
                                            {1160, 29, "APP", "Approved", 160, 1}, {1161, 29, "DEN", "Denied", 161, 2},
                                            {1300, 30, "UTIL", "Utility", 300, 1}))
        ' Only the application-status category is listed, so the UTIL code of the other category
        ' is left out. The select-all row with the given text comes first.
        Dim oCodes As New Codes(Codes.CodeCategories.EAPApplicationStatus, True, "All Statuses")

        ' The default member looks up a CodeKey by internal ID: Denied's internal ID 161 gives
        ' 1161.
        Assert.Equal(1161, oCodes(Codes.CommonInternalIDs.EAPAppStatusDenied))
        Assert.Equal("DEN", oCodes.CodeNameByInternalID(161))
        Assert.Equal("Approved", oCodes.CodeDescByInternalID(160))
        Dim oView As DataView = oCodes.ObjectData()
        Assert.Equal({"All Statuses", "Approved", "Denied"}, oView.Cast(Of DataRowView).Select(Function(r) CStr(r("CodeDescription"))))
        ' The select-all row carries CodeKey -1 so it can't match a cached code.
        Assert.Equal(-1, CInt(oView(0)("CodeKey")))
    End Sub

    <Fact>
    Public Sub OnlyTheActiveActionsAreOffered()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "agencyactions", Table("ActionKey Int32, AgencyKey Int32, ActionDescription String, IsActive Boolean",
                                                {3, 2, "Home visit", True}, {4, 2, "Old action", False}))

        Dim oView As DataView = New RIAAActionsSetup.ActionsSupport().GetActiveAgencyActions()

        ' Action 4 is left out because its IsActive is False, though it belongs to the same
        ' agency.
        Assert.Equal({"Home visit"}, oView.Cast(Of DataRowView).Select(Function(r) CStr(r("ActionDescription"))))
    End Sub

    <Fact>
    Public Sub ALocationMadeMainTakesThatPlaceFromTheOtherOne()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        Cache(oIdentity, "agencylocationsdata", Table("AgencyLocationKey Int32, AgencyKey Int32, LocationDesc String, IsActive Boolean, MainLocationKey Boolean",
                                                      {2, 2, "Bloomington Main Office", True, True}, {3, 2, "Ellettsville Outreach", True, False}))
        Dim oLocations As New RenvaTor.RemoteLocations
        oLocations.LoadExisting()

        ' Set late-bound through the property's setter, as a form's binding would, on location 3.
        CallByName(oLocations.ObjectDataCollection(2), "MainLocationKey", CallType.Let, True)

        ' Location 2 loses its main flag when location 3 takes it, so exactly one row stays main.
        Assert.Equal({False, True}, oLocations.ObjectData.Rows.Cast(Of DataRow).Select(Function(r) CBool(r("MainLocationKey"))))
        Assert.True(oLocations.IsDirty)
    End Sub

    <Fact>
    Public Sub TheReportViewerShowsTheDocumentFittedToTheWindowUntilItIsClosed()
        Dim oDocument As New DataDynamics.ActiveReports.Document.Document("Letters")
        Dim oShown As DataDynamics.ActiveReports.Document.Document = Nothing
        Dim nZoom As Single
        ' The timer reads the viewer while ViewReport is still showing the form, then closes it so
        ' that ViewReport returns.
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick,
            Sub()
                For Each oForm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
                    If oForm.GetType().Name = "ReportViewerFrm" AndAlso oForm.Visible Then
                        oTimer.Stop()
                        Dim oViewer = CType(oForm.Controls.Find("oViewer", True)(0), DataDynamics.ActiveReports.Viewer.Viewer)
                        oShown = oViewer.Document
                        ' Read before Close, while the viewer still shows the document. The -1
                        ' expected below is what the test's name calls fitted to the window.
                        nZoom = oViewer.ReportViewer.Zoom
                        oForm.Close()
                        Exit For
                    End If
                Next
            End Sub
        oTimer.Start()

        ' ViewReport returns only after the viewer form closes; otherwise the assertions would run
        ' before the timer captured anything.
        ZennoLio.ReportViewer.ViewReport(oDocument)

        Assert.Same(oDocument, oShown)
        Assert.Equal(-1.0F, nZoom)
    End Sub

    <Fact>
    Public Sub ARestrictedSSNIsFoundInTheCachedList()
        Dim oIdentity As RIAAIdentity = NewIdentity("2")
        ' The SSN is cached as a number. Every nine-digit value fits in an Int32, whose maximum is
        ' 2147483647.
        Cache(oIdentity, "restrictedssn", Table("RestrictedSSNKey Int32, AgencyKey Int32, SSN Int32", {1, 2, 123456789}))
        Dim oRestricted As New ZalvaRio.RestrictedSSN

        Assert.True(oRestricted.IsRestricted("123456789"))
        ' A string differing only in the last digit is not matched.
        Assert.False(oRestricted.IsRestricted("123456780"))
    End Sub

End Class
