Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ApplicantListByReferral
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function ApplicantList(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicantListByReferral_sel"
        oCmd.Parameters.AddWithValue("@ReferralCK", nEAPReferralKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
