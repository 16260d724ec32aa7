Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ElderlyDisabledReportServer
    Inherits Base

    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' Sends nine filters to rptEDRisk_sel: the agency, a Date range through DateParam, the program
    ''' year, and four Boolean flags that AddWithValue sends as bit. The last is a location key list
    ''' through KeysParam. How the flags combine, for example whether AllRecords outweighs the
    ''' others, is left entirely to the procedure.
    ''' </summary>
    Public Function RiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptEDRisk_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dStartDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dEndDate))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@Elderly", bElderly)
        oCmd.Parameters.AddWithValue("@Disabled", bDisabled)
        oCmd.Parameters.AddWithValue("@AtRisk", bAtRisk)
        oCmd.Parameters.AddWithValue("@AllRecords", bAllRecords)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocations))
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Sends only an agency and a location key list, so this report has no date or year filter.
    ''' </summary>
    Public Function ElectricCustomers(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptEDElectricCustomers_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocationKeys))
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Sends the same two filters as ElectricCustomers, but to rptEDHomeowners_sel.
    ''' </summary>
    Public Function Homeowners(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptEDHomeowners_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocationKeys))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End namespace
