Imports System.Windows.Forms

''' <summary>
''' Elderly, disabled and at-risk client reports and labels.
''' </summary>
Public Class EDReports
    Inherits ReportsBase

    ''' <summary>
    ''' sReportName "EDRiskLabel" prints labels, ordered by zip code when bOrderByZip, and
    ''' addressed "Or Current Resident" when bCurrentResident; any other name prints the list.
    ''' </summary>
    Public Sub PrintElderlyDisbledRiskReport(ByRef oParent As Form, ByVal sReportName As String, ByVal dStart As Date, ByVal dEnd As Date, ByVal nProgramYear As Integer, _
                                             ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, _
                                             ByVal sLocations As String, ByVal bOrderByZip As Boolean, ByVal bCurrentResident As Boolean)
        Dim oReport As PlainReport
        If sReportName = "EDRiskLabel" Then
            oReport = New rptEDRiskLabels(bCurrentResident)
        Else
            oReport = New rptEDRiskReport
        End If
        ShowReport(oParent, oReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEDRiskReport(oUser.ActAsAgencyKey, dStart, dEnd, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations)), _
                   "From " & DateText(dStart) & " To " & DateText(dEnd) & "  Program Year " & nProgramYear, _
                   IIf(bOrderByZip, "ZipCode", ""))
    End Sub

    ''' <summary>
    ''' sFormat "Label" prints mailing labels; anything else the customer list.
    ''' </summary>
    Public Sub PrintElderlyDisbledElectricCustomersReport(ByRef oParent As Form, ByVal sFormat As String)
        ShowReport(oParent, IIf(sFormat = "Label", New rptEDElectricCustomersLabels, New rptEDElectricCustomers), _
                   Function() DeCompressDataTable(RIAAReportProxy.getEDElectricCustomersReport(oUser.ActAsAgencyKey, "")))
    End Sub

    Public Sub PrintElderlyDisbledHomeownersReport(ByRef oParent As Form, ByVal sFormat As String)
        ShowReport(oParent, IIf(sFormat = "Label", New rptEDHomeownersLabels, New rptEDHomeowners), _
                   Function() DeCompressDataTable(RIAAReportProxy.getEDHomeownersReport(oUser.ActAsAgencyKey, "")))
    End Sub

End Class
