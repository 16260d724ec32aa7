Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ClaimsBreakdownReportServer
    Inherits Base


    Public Function ClaimBreakdown(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptClaimBreakdown_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
