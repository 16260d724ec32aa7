Imports System.Windows.Forms

''' <summary>
''' Client reports and labels: the option screens and the main menu set the criteria properties,
''' then call a Print method, which fetches the data from the report service and shows it.
''' </summary>
Public Class ClientReports
    Inherits ReportsBase

    Private _sEAPStati As String = ""
    Private _bSpecialReview As Boolean
    Private _sDuplicateReportOn As String = ""
    Private _sCounties As String = ""

#Region " Properties "

    ''' <summary>
    ''' EAP application status keys as a comma list.
    ''' </summary>
    Public Property EAPStati() As String
        Get
            Return _sEAPStati
        End Get
        Set(ByVal Value As String)
            _sEAPStati = Value
        End Set
    End Property

    Public Property SpecialReview() As Boolean
        Get
            Return _bSpecialReview
        End Get
        Set(ByVal Value As Boolean)
            _bSpecialReview = Value
        End Set
    End Property

    ''' <summary>
    ''' The duplicate report's name: rptEAPDuplicateSSN, rptEAPDuplicateNames or
    ''' rptEAPDuplicateAddress.
    ''' </summary>
    Public Property DuplicateReportOn() As String
        Get
            Return _sDuplicateReportOn
        End Get
        Set(ByVal Value As String)
            _sDuplicateReportOn = Value
        End Set
    End Property

    ''' <summary>
    ''' County keys as a comma list.
    ''' </summary>
    Public Property Counties() As String
        Get
            Return _sCounties
        End Get
        Set(ByVal Value As String)
            _sCounties = Value
        End Set
    End Property

#End Region

#Region " Option Lists "

    ''' <summary>
    ''' The EAP application statuses, headed by an "All" item whose CodeKey is -1.
    ''' </summary>
    Public Sub LoadCodesListBox(ByRef clBox As CheckedListBox)
        Dim oCodes As New DrateRex.BL.QualeDor.Codes(DrateRex.BL.QualeDor.Codes.CodeCategories.EAPApplicationStatus, True, "All")

        clBox.DataSource = oCodes.ObjectData()
        clBox.DisplayMember = "CodeDescription"
        clBox.ValueMember = "CodeKey"
    End Sub

    ''' <summary>
    ''' The agency's counties (CountyKey, CountyName).
    ''' </summary>
    Public Sub LoadListBox(ByRef clBox As CheckedListBox)
        Dim oCounties As New DrateRex.BL.AlleRix.AgencyCounties

        oCounties.LoadExisting()
        clBox.DataSource = oCounties.ObjectData.DefaultView
        clBox.DisplayMember = "CountyName"
        clBox.ValueMember = "CountyKey"
    End Sub

#End Region

#Region " Reports "

    Public Sub PrintApplicantStatusReport(ByRef oParent As Form)
        ShowReport(oParent, New rptApplicantStatusReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicationDateReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear, EAPStati, "", False)), _
                   DateRange)
    End Sub

    Public Sub PrintClientsReceivingACReport(ByRef oParent As Form)
        ShowReport(oParent, New rptClientsReceivingAC, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClientsReceivingACReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintSpecialReviewApplicationsReport(ByRef oParent As Form)
        ShowReport(oParent, New rptSpecialReviewReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicationDateReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear, "", "", SpecialReview)), _
                   DateRange)
    End Sub

    ''' <summary>
    ''' The service is asked for duplicates based on what the report's name ends with: "SSN",
    ''' "Names" or "Address".
    ''' </summary>
    Public Sub PrintPossibleDuplicateClientsReport(ByRef oParent As Form)
        Dim oReport As PlainReport
        Select Case DuplicateReportOn
            Case "rptEAPDuplicateSSN"
                oReport = New rptEAPDuplicateSSN
            Case "rptEAPDuplicateNames"
                oReport = New rptEAPDuplicateNames
            Case Else
                oReport = New rptEAPDuplicateAddress
        End Select
        ShowReport(oParent, oReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getPossibleDuplicateClientsReport(oUser.ActAsAgencyKey, DuplicateReportOn.Replace("rptEAPDuplicate", ""))))
    End Sub

    ''' <summary>
    ''' nApplicationKey 0 reports every application of the agency in the date range.
    ''' </summary>
    Public Sub PrintClaimsAuditTrailReport(ByRef oParent As Form, ByVal nApplicationKey As Integer)
        ShowReport(oParent, New rptClaimsAuditTrail, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPClaimsAuditTrailReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), nApplicationKey)), _
                   DateRange)
    End Sub

    Public Sub PrintMatrixAuditTrailReport(ByRef oParent As Form, ByVal nApplicationKey As Integer)
        ShowReport(oParent, New rptMatrixAuditTrail, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPMatrixAuditTrailReport(oUser.ActAsAgencyKey, nApplicationKey)))
    End Sub

    Public Sub PrintUnobligatedBalanceReport(ByRef oParent As Form, ByVal bDenial As Boolean)
        ShowReport(oParent, New rptUnobligatedBalanceReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getUnobligatedBalanceReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear, bDenial)), _
                   DateRange & "  Program Year " & ProgramYear)
    End Sub

    Public Sub PrintPaymentProcessReport(ByRef oParent As Form)
        ShowReport(oParent, New rptPaymentProcess, _
                   Function() DeCompressDataTable(RIAAReportProxy.getPaymentProcessReport(oUser.ActAsAgencyKey, ProgramYear)), _
                   "Program Year " & ProgramYear)
    End Sub

    Public Sub PrintTransmittalsAgingReport(ByRef oParent As Form)
        ShowReport(oParent, New rptTransmittalsAgingReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getTransmittalsAgingReport(oUser.ActAsAgencyKey)))
    End Sub

    Public Sub PrintClaimsAgingReport(ByRef oParent As Form)
        ShowReport(oParent, New rptClaimsAgingReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClaimsAgingReport(oUser.ActAsAgencyKey)))
    End Sub

    ''' <summary>
    ''' sFormat "Label" prints mailing labels; anything else the customer list.
    ''' </summary>
    Public Sub PrintBulkFuelCustomersReport(ByRef oParent As Form, ByVal sFormat As String)
        ShowReport(oParent, IIf(sFormat = "Label", New rptBulkFuelCustomersLabels, New rptBulkFuelCustomers), _
                   Function() DeCompressDataTable(RIAAReportProxy.getBulkFuelCustomersReport(oUser.ActAsAgencyKey, "")))
    End Sub

    ''' <summary>
    ''' sReportType picks the clients: "ALL", "OFFC" (seen at the office), "MAIL" (mail-in) or
    ''' "HOME" (homebound). The labels follow sSortOrder, a column of the label data; Nothing keeps
    ''' the service's order.
    ''' </summary>
    Public Sub PrintAllClientsLabels(ByRef oParent As Form, ByVal sReportType As String, ByVal sSortOrder As String)
        ShowReport(oParent, New rptAllClientsLabels, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClientLabels(oUser.ActAsAgencyKey, sReportType, "")), _
                   "", sSortOrder)
    End Sub

    Public Sub PrintClientsByCountyReport(ByRef oParent As Form)
        ShowReport(oParent, New rptClientsByCounty, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClientsByCountyReport(oUser.ActAsAgencyKey.ToString, Counties, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   DateRange & "  Program Year " & ProgramYear)
    End Sub

    ''' <summary>
    ''' sReportName "Quarterly" prints the quarterly statistics for nQuarter, any other name the
    ''' statistics for the date range. The counts of air conditioners and fans are passed on to the
    ''' service, which reports them with the client statistics.
    ''' </summary>
    Public Sub PrintStatisticsReport(ByRef oParent As Form, ByVal sReportName As String, ByVal dStart As Date, ByVal dEnd As Date, ByVal nProgramYear As Integer, _
                                     ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, _
                                     ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nQuarter As Integer)
        PrintStatReport(oParent, sReportName, dStart, dEnd, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nQuarter, -1)
    End Sub

    ''' <summary>
    ''' The statistics of one funding program (nEAPFPKey); -1 for all of them.
    ''' </summary>
    Public Sub PrintStatReport(ByRef oParent As Form, ByVal sReportName As String, ByVal dStart As Date, ByVal dEnd As Date, ByVal nProgramYear As Integer, _
                               ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, _
                               ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nQuarter As Integer, _
                               ByVal nEAPFPKey As Integer)
        Dim oReport As PlainReport = IIf(sReportName = "Quarterly", New rptQuarterlyStatisticsReport, New rptStatisticsReport)
        Dim sCriteria As String = "From " & DateText(dStart) & " To " & DateText(dEnd) & "  Program Year " & nProgramYear
        If sReportName = "Quarterly" Then sCriteria = "Quarter " & nQuarter & "  " & sCriteria
        ShowReport(oParent, oReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getStatisticsReport(oUser.ActAsAgencyKey, dStart, dEnd, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey)), _
                   sCriteria)
    End Sub

    ''' <summary>
    ''' The program statistics screen: the statistics of every funding program.
    ''' </summary>
    Public Sub PrintMultiFPStatisticsReport(ByRef oParent As Form, ByVal sReportName As String, ByVal dStart As Date, ByVal dEnd As Date, ByVal nProgramYear As Integer, _
                                            ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, _
                                            ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nQuarter As Integer)
        ShowReport(oParent, New rptMultiFPStatisticsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getStatisticsReport(oUser.ActAsAgencyKey, dStart, dEnd, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan)), _
                   "From " & DateText(dStart) & " To " & DateText(dEnd) & "  Program Year " & nProgramYear)
    End Sub

#End Region

End Class
