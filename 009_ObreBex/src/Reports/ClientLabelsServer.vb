Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ClientLabelsServer
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function ClientLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptClientLabels_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ReportType", sReportType)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocationKeys))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End namespace
