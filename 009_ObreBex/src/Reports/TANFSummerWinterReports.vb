Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class TANFSummerWinterReports
    Inherits Base

    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function WinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptTANF_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        ' The flag is a literal Boolean, so it is sent as a bit. A caller picks the season only by
        ' picking the method.
        oCmd.Parameters.AddWithValue("@Summer", False)
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function SummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptTANF_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@Summer", True)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
