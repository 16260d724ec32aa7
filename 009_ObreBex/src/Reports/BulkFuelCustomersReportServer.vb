Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class BulkFuelCustomersReportServer
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function BulkFuelCustomers(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptBulkFuelCustomers_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocationKeys))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
