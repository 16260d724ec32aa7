Imports System.Windows.Forms

''' <summary>
''' State reports: the option screens set the criteria properties, then call a Print method,
''' which fetches the data from the report service and shows it.
''' </summary>
Public Class StateReports
    Inherits ReportsBase

    ''' <summary>
    ''' Only shown in the criteria line of the two weekly reports; it is never sent to the report
    ''' service.
    ''' </summary>
    Private _dExtraDate As Date
    ''' <summary>
    ''' Starts as "" so that, when unset, the TANF print chooses the winter report and sends "" as
    ''' WhichReport.
    ''' </summary>
    Private _sWhichReport As String = ""
    ''' <summary>
    ''' Sent to the service by the CSBG annual report alone.
    ''' </summary>
    Private _bEAPOnly As Boolean

#Region " Properties "

    ''' <summary>
    ''' The projected program ending date of the weekly reports.
    ''' </summary>
    Public Property ExtraDate() As Date
        Get
            Return _dExtraDate
        End Get
        Set(ByVal Value As Date)
            _dExtraDate = Value
        End Set
    End Property

    ''' <summary>
    ''' rptTANFWinter or rptTANFSummer.
    ''' </summary>
    Public Property WhichReport() As String
        Get
            Return _sWhichReport
        End Get
        Set(ByVal Value As String)
            _sWhichReport = Value
        End Set
    End Property

    Public Property EAPOnly() As Boolean
        Get
            Return _bEAPOnly
        End Get
        Set(ByVal Value As Boolean)
            _bEAPOnly = Value
        End Set
    End Property

#End Region

#Region " Reports "

    Public Sub PrintEAPCountyClaimsReport(ByRef oParent As Form)
        ' Dates go through DateText, so a FromDate or ToDate never set goes out as "" and the
        ' criteria read "From  To " with blanks. The agency key is the only one here sent as a
        ' string.
        ShowReport(oParent, New rptEAPCountyClaims, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPCountyClaimsReport(oUser.ActAsAgencyKey.ToString, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   DateRange & "  Program Year " & ProgramYear)
    End Sub

    Public Sub PrintEAPWeeklyCallInReport(ByRef oParent As Form)
        ShowReport(oParent, New rptWeeklyCallIn, _
                   Function() DeCompressDataTable(RIAAReportProxy.getWeeklyCallInReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   DateRange & "  Projected Program Ending Date " & DateText(ExtraDate))
    End Sub

    ''' <summary>
    ''' Same arguments and criteria as the call-in report; only the report class and the service
    ''' call differ.
    ''' </summary>
    Public Sub PrintEAPWeeklyPerformanceReport(ByRef oParent As Form)
        ShowReport(oParent, New rptWeeklyPerformance, _
                   Function() DeCompressDataTable(RIAAReportProxy.getWeeklyPerformanceReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   DateRange & "  Projected Program Ending Date " & DateText(ExtraDate))
    End Sub

    Public Sub PrintEAPTANFWinterOrSummerReport(ByRef oParent As Form)
        ' IIf evaluates both branches, so both report objects are built and the unchosen one is
        ' dropped. The same WhichReport string that picks the class goes to the service.
        ShowReport(oParent, IIf(WhichReport = "rptTANFSummer", New rptTANFSummer, New rptTANFWinter), _
                   Function() DeCompressDataTable(RIAAReportProxy.getTANFWinterOrSummerReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), WhichReport)), _
                   DateRange)
    End Sub

    Public Sub PrintEAPCSBGAnnualReport(ByRef oParent As Form)
        ShowReport(oParent, New rptEAPCSBGAnnualReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPCSBGAnnualReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear, EAPOnly)), _
                   DateRange)
    End Sub

    ''' <summary>
    ''' Uses its own nProgramYear, not ProgramYear, sends it as text and leaves the dates out: 2026
    ''' gives the criteria "Program Year 2026".
    ''' </summary>
    Public Sub PrintEAPBudgetReport(ByRef oParent As Form, ByVal nProgramYear As Integer)
        ShowReport(oParent, New rptEAPBudgetReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getBudgetReport(oUser.ActAsAgencyKey, nProgramYear.ToString)), _
                   "Program Year " & nProgramYear)
    End Sub

    ''' <summary>
    ''' There is no criteria line and only the agency key is sent, so the dates and program year set
    ''' on this object play no part.
    ''' </summary>
    Public Sub PrintEAPFundingBreakdownReport(ByRef oParent As Form)
        ShowReport(oParent, New rptEAPFundingBreakdown, _
                   Function() DeCompressDataTable(RIAAReportProxy.getFundingBreakdownReport(oUser.ActAsAgencyKey)))
    End Sub

#End Region

End Class
