Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Rpt = ObreBex.Reports

Namespace WebServices

''' <summary>
''' Transmittals, moratoriums and payments: the runs and reprints of an agency's batches, their
''' summaries and breakdowns, sending transmittals to fiscal, marking them paid and the payment
''' reports. Dates come as the client's short date text. Methods without an agency take the one the
''' header carries.
''' </summary>
Partial Public Class Reports

#Region "Transmittals"
    ''' <summary>
    ''' Forwards to getRunTransmittals2 with an empty end claim date. UseCredentials and the report
    ''' run therefore happen there, once, and both entry points share one code path.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getRunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer) As Byte()
        Return getRunTransmittals2(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, "")
    End Function

    ''' <summary>
    ''' Runs or reprints a transmittal batch. UseCredentials runs first, then a new Transmittals
    ''' object receives every argument unchanged plus a fixed False as the last argument of
    ''' RunTransmittals, which no caller of this web method can change.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getRunTransmittals2(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().RunTransmittals(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, False)
    End Function

    ''' <summary>
    ''' One of three web methods built on Transmittals.ClaimRows, which differ only in their fixed
    ''' arguments. This one passes batch 0 with the caller's transmittal number and sort order. The
    ''' breakdown detail passes the batch with sort order 3. The county list passes the batch with
    ''' an empty transmittal number and sort order 2.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalReportByTransNumber(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().ClaimRows(nAgencyKey, 0, sTransNumber, nSortOrder)
    End Function

    ''' <summary>
    ''' A new Transmittals object is created for each request, so no state carries over between
    ''' calls. The agency key comes from the caller, not from the header.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().TransmittalSummary(nAgencyKey, nBatchNumber)
    End Function

    ''' <summary>
    ''' Both the batch number and the transmittal number are forwarded, so the summary is narrowed
    ''' by both together.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().TransmittalBreakdownSummary(nAgencyKey, nBatchNumber, sTransNumber)
    End Function

    ''' <summary>
    ''' Makes the same ClaimRows call as the lookup by transmittal number, but passes the batch
    ''' number and fixes the sort order at 3 instead of taking it from the caller.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalBreakdownDetail(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().ClaimRows(nAgencyKey, nBatchNumber, sTransNumber, 3)
    End Function

    ''' <summary>
    ''' The only input is the caller's agency key, forwarded as given.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getUnpaidTransmittals(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().UnpaidTransmittals(nAgencyKey)
    End Function

    ''' <summary>
    ''' Makes the ClaimRows call for a whole batch: the transmittal number is empty and the sort
    ''' order is fixed at 2.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalsByCounty(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().ClaimRows(nAgencyKey, nBatchNumber, "", 2)
    End Function

    ''' <summary>
    ''' sAccountNmbrs arrives as one string and is forwarded unchanged. How it is split or matched
    ''' is left to EDIResponseLookup.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransmittalEDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String) As Byte()
        UseCredentials()
        Return New Rpt.Transmittals().EDIResponseLookup(nAgencyKey, nBatchNmbr, sAccountNmbrs)
    End Function

    ''' <summary>
    ''' The returned date stays text and reaches Transmittals.SetDateReturnedFromVendor unparsed.
    ''' The payment methods below instead convert their date text with CDate before the call.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
        UseCredentials()
        Dim o As New Rpt.Transmittals
        o.SetDateReturnedFromVendor(nTransmittalKey, sDteReturned)
    End Sub
#End Region

#Region "Moratoriums"
    ''' <summary>
    ''' Forwards the same eight values as getRunTransmittals2, in the same order, to
    ''' Moratoriums.RunMoratorium, but adds no fixed trailing argument.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getRunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As Byte()
        UseCredentials()
        Return New Rpt.Moratoriums().RunMoratorium(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate)
    End Function

    ''' <summary>
    ''' Takes an agency key and batch number, like getTransmittalSummary, and builds a fresh
    ''' Moratoriums object for the call.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As Byte()
        UseCredentials()
        Return New Rpt.Moratoriums().MoratoriumSummary(nAgencyKey, nBatchNumber)
    End Function

    ''' <summary>
    ''' The sort order here is text, not the Integer the transmittal methods take. bGetList is
    ''' forwarded as it is.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As Byte()
        UseCredentials()
        Return New Rpt.Moratoriums().MoratoriumVendorList(bGetList, nAgencyKey, sSortOrder, nBatchNumber)
    End Function
#End Region

#Region "Payments"
    ''' <summary>
    ''' CDate parses dStartDt using the server's current culture. Text it cannot read raises
    ''' InvalidCastException before Payments is created.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFiscalSummary(ByVal nAgencyKey As Integer, ByVal dStartDt As String) As Byte()
        UseCredentials()
        Return New Rpt.Payments().FiscalSummary(nAgencyKey, CDate(dStartDt))
    End Function

    ''' <summary>
    ''' The agency comes from HeaderAgencyKey. The only caller input is the bSendToFiscal flag,
    ''' forwarded unchanged.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getSendToFiscalList(ByVal bSendToFiscal As Boolean) As Byte()
        UseCredentials()
        Return New Rpt.Payments().SendToFiscalList(HeaderAgencyKey, bSendToFiscal)
    End Function

    ''' <summary>
    ''' The transmittal keys arrive as one string and go unchanged to Payments.SetTransSentToFiscal.
    ''' The method returns nothing, so the caller gets no count or status back.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub setTransSentToFiscal(ByVal sTransmittalKeys As String)
        UseCredentials()
        Dim o As New Rpt.Payments
        o.SetTransSentToFiscal(sTransmittalKeys)
    End Sub

    ''' <summary>
    ''' Takes a typed Date. The string variant below converts its text and then calls this method.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getVendorMarkedPaidList(ByVal dDate As Date) As Byte()
        UseCredentials()
        Return New Rpt.Payments().VendorMarkedPaidList(HeaderAgencyKey, dDate)
    End Function

    ''' <summary>
    ''' Has no UseCredentials call of its own. CDate converts the text first, then
    ''' getVendorMarkedPaidList runs UseCredentials. Unreadable date text therefore throws before
    ''' credentials are applied.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getVendorMarkedPaidList2(ByVal dDate As String) As Byte()
        Return getVendorMarkedPaidList(CDate(dDate))
    End Function

    ''' <summary>
    ''' Needs no arguments, because the agency comes from HeaderAgencyKey.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMarkedPaidDateList() As Byte()
        UseCredentials()
        Return New Rpt.Payments().MarkedPaidDateList(HeaderAgencyKey)
    End Function

    ''' <summary>
    ''' Forwards the key string and the paid date unchanged to Payments.SetTransDatePaid.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub setTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
        UseCredentials()
        Dim o As New Rpt.Payments
        o.SetTransDatePaid(sTransmittalKeys, dPaid)
    End Sub

    ''' <summary>
    ''' The text-date entry to setTransDatePaid. CDate converts dPaid first, then the Date overload
    ''' runs UseCredentials and the update.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub setTransDatePaid2(ByVal sTransmittalKeys As String, ByVal dPaid As String)
        setTransDatePaid(sTransmittalKeys, CDate(dPaid))
    End Sub

    ''' <summary>
    ''' The report is selected by the header agency and the fiscal date.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransSentToFiscalReport(ByVal dFiscal As Date) As Byte()
        UseCredentials()
        Return New Rpt.Payments().TransSentToFiscalReport(HeaderAgencyKey, dFiscal)
    End Function

    ''' <summary>
    ''' Follows the same pattern as the other "2" methods: CDate on the text, then delegation to the
    ''' Date version, which runs UseCredentials.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransSentToFiscalReport2(ByVal dFiscal As String) As Byte()
        Return getTransSentToFiscalReport(CDate(dFiscal))
    End Function

    ''' <summary>
    ''' sVendorKeys goes unchanged as one string, and bGenerateAttach is passed through to
    ''' Payments.TransPaySummary along with the header agency.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransPaySummary(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As Byte()
        UseCredentials()
        Return New Rpt.Payments().TransPaySummary(HeaderAgencyKey, dPaid, sVendorKeys, bGenerateAttach)
    End Function

    ''' <summary>
    ''' CDate converts dPaid with the server's culture. The typed version then runs UseCredentials
    ''' and builds the summary.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTransPaySummary2(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As Byte()
        Return getTransPaySummary(CDate(dPaid), sVendorKeys, bGenerateAttach)
    End Function
#End Region

End Class

End Namespace
