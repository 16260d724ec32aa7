Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class BudgetReportServer
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function Budget(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptBudget_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ProgramYear", CInt(Val(sFiscalYear)))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End namespace
