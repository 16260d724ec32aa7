Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
    ''' <summary>
    ''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
    ''' </summary>
    Public Class ApplicantBalance
        Inherits Base


        Private _oRptDsply As ReportDisplay = New ReportDisplay

        Public Function ApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer, ByVal nHeaderAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicantBalance_sel"
        oCmd.Parameters.AddWithValue("@EAPVendorKey", nEAPVendorKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(sStartDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(sEndDate))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@AgencyKey", nHeaderAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
