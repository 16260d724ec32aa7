Imports JaldaDex
Imports Normetra.Utils

Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class PaymentProcessReport
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function PaymentProcess(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptPaymentProcess_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
