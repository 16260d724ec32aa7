Imports DrateRex.BL
Imports System.Data.SqlClient
Imports JaldaDex
Imports Normetra.Utils

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class EAPClaimsAuditReport
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function ClaimsAuditTrail(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptClaimsAuditTrail_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@ApplicationKey", nApplicationKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
