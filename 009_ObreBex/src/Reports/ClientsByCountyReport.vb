Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ClientsByCountyReport
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function ClientsByCounty(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptClientsByCounty_sel"
        oCmd.Parameters.AddWithValue("@AgencyKeys", KeysParam(sAgencyKeys))
        oCmd.Parameters.AddWithValue("@CountyKeys", KeysParam(sCountyKeys))
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
