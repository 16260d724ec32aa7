Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Rpt = ObreBex.Reports

Namespace WebServices

''' <summary>
''' The report web methods: each hands its filters to the report class its name points to and
''' returns that report's rows as a compressed DataSet.
''' </summary>
Partial Public Class Reports

    ''' <summary>
    ''' Exposes the report web methods of the Reports service. Each one first calls UseCredentials,
    ''' so the identity in the RIAACredentials header becomes the request's principal, and only then
    ''' builds a new report object and returns whatever that object's member returns. The report
    ''' object is built after the principal is set, so swapping those two lines would build it under
    ''' the wrong identity. No state is kept between calls: every call makes its own report object,
    ''' and several methods share one report class while calling different members of it. Three
    ''' methods take the acting agency from HeaderAgencyKey instead of an argument, and the two
    ''' Update methods return a Boolean instead of report bytes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer) As Byte()
        ' This must run before the report object is built on the next line. With no header, or an
        ' empty UserData, it returns without touching the principal, and the report is built under
        ' the principal the request already had.
        UseCredentials()
        Dim o As New Rpt.ExceptionsReportServer
        ' ExceptionsReportServer also backs getApplicantionExceptions further down. sEAPFPKeyNE is
        ' an Integer and is passed fourth, right after nEAPFPKey.
        Return o.MissingClaimByType(nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getStatewideHouseholdReport(ByVal AgencyKey As Integer, ByVal EAPFPKey As String, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.StatewideHouseholdServed
        ' EAPFPKey is a String here, unlike the Integer fund-program keys of the nearby methods.
        ' Both dates also travel as strings, and HouseholdsServed gets all of them exactly as
        ' received.
        Return o.HouseholdsServed(AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getSecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As Byte()
        UseCredentials()
        ' getSecondaryBenefit and getBenefitsByPoverty share BenefitsReportSErver and the same
        ' agency, fund-program and Date-range arguments. They differ only in the third filter:
        ' DateDifference here, PovertyPercentage below.
        Dim o As New Rpt.BenefitsReportSErver
        Return o.SecondaryBenefit(nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getBenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As Byte()
        UseCredentials()
        Dim o As New Rpt.BenefitsReportSErver
        Return o.BenefitsByPoverty(nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getVendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer) As Byte()
        UseCredentials()
        ' VendorListsAndLabels also backs getVendorList. Because each call builds its own
        ' instance, the two methods share no state.
        Dim o As New Rpt.VendorListsAndLabels
        Return o.VendorSponsoredProgramReport(EAPVendorMasterKey, PullDate, EndDate, AgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantBalance
        ' The agency is the header's value, not an argument of this web method. A call sent
        ' without the header therefore passes the property's no-header value on to
        ' ApplicantBalanceList.
        Return o.ApplicantBalanceList(nEAPVendorKey, sStartDate, sEndDate, nProgramYear, HeaderAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantListByReferral(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantListByReferral
        ' Here the caller supplies the agency as nAgencyKey. getApplicantListByVendor below reads
        ' it from the header instead, and both pass their start and end dates as strings.
        Return o.ApplicantList(nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantListByVendor(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantListByVendor
        ' This calls a member with the same name, ApplicantList, but on ApplicantListByVendor, and
        ' passes the header's agency as the last argument.
        Return o.ApplicantList(nEAPVendorKey, dteStart, dteEnd, nProgramYear, HeaderAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.VendorListsAndLabels
        Return o.VendorList(bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantListByVendor
        ' ProviderList is on the same class as the vendor list above. UtilCompanyKeys and
        ' AppStatusKeys are strings that are passed through without being parsed here.
        Return o.ProviderList(AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicationDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicationDateReport
        ' nProgramYear is declared as a String here, unlike the Integer program years elsewhere.
        ' It reaches ApplicationDates unconverted, alongside the sEAPStati and sAgencyLoci
        ' strings.
        Return o.ApplicationDates(nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClaimsByDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClaimsByDateRange
        ' LocationKeys is a single string, and this method neither splits nor checks it before
        ' ClaimsByDate receives it.
        Return o.ClaimsByDate(nAgencyKey, dteStart, dteEnd, LocationKeys)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getPaymentProcessReport(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.PaymentProcessReport
        Return o.PaymentProcess(nAgencyKey, nProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalsAgingReport(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.TransmittalsAgingReport
        ' TransmittalsAging, and ClaimsAging in the next method, receive only the agency key, so
        ' the caller gives no date range or program year.
        Return o.TransmittalsAging(nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClaimsAgingReport(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClaimsAgingReport
        Return o.ClaimsAging(nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPClaimsAuditTrailReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.EAPClaimsAuditReport
        ' The agency, a string date range and one application key go to ClaimsAuditTrail. The
        ' matrix audit below takes only the agency and the application key, with no dates.
        Return o.ClaimsAuditTrail(nAgencyKey, dteStart, dteEnd, nApplicationKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPMatrixAuditTrailReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.EAPMatrixAuditReport
        Return o.MatrixAuditTrail(nAgencyKey, nApplicationKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClaimBreakdownReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClaimsBreakdownReportServer
        Return o.ClaimBreakdown(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClientUnpaidClaimsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClientUnpaidClaimsReport
        Return o.UnpaidClaims(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantNotificationReport
        ' Fetching the letters and marking them through UpdateApplicantNotificationReport are
        ' separate web calls on separate ApplicantNotificationReport instances. Only the values
        ' the client sends back link the two calls.
        Return o.NotificationLetters(nAgencyKey, nApplicationKey, nPrintNmbr)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function UpdateApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer) As Boolean
        UseCredentials()
        Dim o As New Rpt.ApplicantNotificationReport
        ' This returns UpdateNotificationLetters' Boolean instead of report bytes. nBatchNmbr is
        ' the only argument it adds to the three that the matching get method takes.
        Return o.UpdateNotificationLetters(nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantNotificationReport
        Return o.NotificationLettersByFS(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function UpdateApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Boolean
        UseCredentials()
        Dim o As New Rpt.ApplicantNotificationReport
        ' It takes exactly the same arguments as getApplicantNotificationByFSReport, so a client
        ' can repeat the filter it used to fetch the letters.
        Return o.UpdateNotificationLettersByFS(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantNotificationReportByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicantNotificationReport
        ' Letters are chosen by nBatchNmbr, the same kind of value
        ' UpdateApplicantNotificationReport receives, together with the print number; no
        ' application key is involved.
        Return o.NotificationLettersByBatch(nAgencyKey, nBatchNmbr, nPrintNmbr)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getBulkFuelCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.BulkFuelCustomersReportServer
        Return o.BulkFuelCustomers(nAgencyKey, sLocationKeys)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getRemotePaymentSummaryReport(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.RemotePaymentSummaryReportServer
        Return o.RemotePaymentSummary(nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getUnobligatedBalanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean) As Byte()
        UseCredentials()
        Dim o As New Rpt.UnobligatedBalanceReportServer
        ' nFilter is a Boolean and is passed last to UnobligatedBalance, after the string dates
        ' and the program year.
        Return o.UnobligatedBalance(nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.AppActionsReport
        ' The agency comes from the header again. getAppActions2 below is the variant where the
        ' caller supplies the agency and a location-key string, and it calls AppActionsByLocation
        ' instead.
        Return o.AppActions(nActionKey, ProgramYear, dteStart, dteEnd, HeaderAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAppActions2(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.AppActionsReport
        ' The argument order differs from getAppActions: here the location keys and the agency
        ' come before the dates, while ProgramYear stays second in both.
        Return o.AppActionsByLocation(nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPTrashBagsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.TrashBagsReport
        ' TrashBags, and TrashStickers in the next method, are two members of one TrashBagsReport
        ' class, and each gets the same agency and string date range.
        Return o.TrashBags(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPTrashStickersReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.TrashBagsReport
        Return o.TrashStickers(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPWaterProgramReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.WaterProgramReportServer
        ' WaterProgramReportServer serves three views through this method and the next two. All
        ' three take identical arguments, so only the member called differs.
        Return o.WaterProgram(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.WaterProgramReportServer
        Return o.WaterProgramSummary(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.WaterProgramReportServer
        Return o.WaterProgramTotals(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicantionExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ExceptionsReportServer
        ' Here the dates come first and the agency last, both in the web method and in the
        ' ApplicationExceptions call. Most methods in this class put the agency first.
        Return o.ApplicationExceptions(dteStart, dteEnd, nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getApplicationValidationHistoryReport(ByVal AppKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ApplicationValidationHistoryReportServer
        Return o.ValidationHistory(AppKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEDRiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ElderlyDisabledReportServer
        ' The three category flags and bAllRecords are passed as separate Booleans, together with
        ' a Date range and a location string. This method fills in no defaults.
        Return o.RiskReport(nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEDElectricCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ElderlyDisabledReportServer
        Return o.ElectricCustomers(nAgencyKey, sLocationKeys)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEDHomeownersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ElderlyDisabledReportServer
        Return o.Homeowners(nAgencyKey, sLocationKeys)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClientsByCountyReport(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClientsByCountyReport
        ' Agencies and counties both arrive as strings of keys rather than a single Integer key,
        ' and both are passed through unparsed.
        Return o.ClientsByCounty(sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClientsReceivingACReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClientsReceivingACReport
        Return o.ClientsReceivingAC(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getPossibleDuplicateClientsReport(ByVal nAgencyKey As Integer, ByVal sBasedOn As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.PossibleDuplicateClientsReports
        ' sBasedOn is passed on as a plain string, and this method does not check its value.
        Return o.PossibleDuplicates(nAgencyKey, sBasedOn)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAllClientsLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClientLabelsServer
        ' sReportType and sLocationKeys are both plain strings that ClientLabels receives
        ' unchanged.
        Return o.ClientLabels(nAgencyKey, sReportType, sLocationKeys)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getStatisticsReport(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.StatisticsReportsServer
        ' nAgencyKey is a String here. The eight AC and fan counts are passed in their declared
        ' order, with AC before Fan in each pair.
        Return o.Statistics(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getStatisticsReport2(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.StatisticsReportsServer
        ' This differs from getStatisticsReport in three ways: it takes its dates as strings, it
        ' adds nEAPFPKey as a last argument, and it calls StatisticsByFundProgram.
        Return o.StatisticsByFundProgram(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClientProgramsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.ClientProgramsReportServer
        Return o.ClientPrograms(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.EAPHomeownersServer
        ' The fund filter here is FundingSources, a string of keys, as in
        ' getApplicantNotificationByFSReport, rather than a single EAPFPKey.
        Return o.HomeownersByFS(AgencyKey, FundingSources, ProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetFamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.FamilyDevelopmentReports
        Return o.FamilyDevelopmentReport(MatrixAssessmentKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetFamilyMatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.FamilyDevelopmentReports
        ' The four assessment keys go to MatrixScoreSheet in the order received, and this method
        ' does not compare them or check them for zero.
        Return o.MatrixScoreSheet(MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetFDActionPlanReport(ByVal ActionPlanKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.FamilyDevelopmentReports
        Return o.ActionPlanReport(ActionPlanKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPCountyClaimsReport(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.EAPCountyClaimsReport
        ' As in getClientsByCountyReport, agencies arrive as a string of keys, which CountyClaims
        ' receives along with the string date range and the program year.
        Return o.CountyClaims(sAgencyKeys, dteStart, dteEnd, nProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getWeeklyCallInReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.WeeklyCallInReportServer
        ' WeeklyCallIn and WeeklyPerformance use separate server classes but receive the same
        ' agency, string date range and program year.
        Return o.WeeklyCallIn(nAgencyKey, dteStart, dteEnd, nProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getWeeklyPerformanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.WeeklyPerformanceReportServer
        Return o.WeeklyPerformance(nAgencyKey, dteStart, dteEnd, nProgramYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPTANFWinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.TANFSummerWinterReports
        ' WinterReport and SummerReport are two members of TANFSummerWinterReports with identical
        ' arguments, so the method called alone picks the season.
        Return o.WinterReport(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPTANFSummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.TANFSummerWinterReports
        Return o.SummerReport(nAgencyKey, dteStart, dteEnd)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getBudgetReport(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String) As Byte()
        UseCredentials()
        Dim o As New Rpt.BudgetReportServer
        ' sFiscalYear is a String passed unchanged to Budget, and no program year or date range is
        ' taken.
        Return o.Budget(nAgencyKey, sFiscalYear)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFundingBreakdownReport(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.FundingBreakdownReportServer
        Return o.FundingBreakdown(nAgencyKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPCSBGAnnualReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean) As Byte()
        UseCredentials()
        Dim o As New Rpt.EAPCSBGAnnualReport
        ' bEAPOnly is passed fifth, after the string date range and the program year.
        Return o.CSBGAnnual(nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getEAPStatsByCountyReport(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Rpt.StatsByCountyReport
        ' Like the aging reports, StatsByCounty receives only the agency key.
        Return o.StatsByCounty(nAgencyKey)
    End Function
End Class

End Namespace
