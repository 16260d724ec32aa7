Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class RemotePaymentSummaryReportServer
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function RemotePaymentSummary(ByVal nAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptRemotePaymentSummary_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
