Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ExceptionsReportServer
    Inherits Base


    Public Function MissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptMissingClaimByType_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@EAPFPKey", nEAPFPKey)
        oCmd.Parameters.AddWithValue("@MissingEAPFPKey", sEAPFPKeyNE)
        oCmd.Parameters.AddWithValue("@ClaimTypeCK", nClaimType)
        oCmd.Parameters.AddWithValue("@OwnershipCK", nOwnership)
        oCmd.Parameters.AddWithValue("@Subsidized", nSubsidy)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Sends only a text date range through DateParam and the agency to
    ''' rptApplicationExceptions_sel. Unlike the other report classes, this one keeps no
    ''' ReportDisplay field.
    ''' </summary>
    Public Function ApplicationExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicationExceptions_sel"
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End namespace
