Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ApplicantListByVendor
    Inherits Base
    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' Sends one vendor key, a text date range, the program year and the header agency to
    ''' rptApplicantListByVendor_sel; AddWithValue types each parameter from its value, so the
    ''' Integer arguments go in as int.
    ''' </summary>
    Public Function ApplicantList(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nHeaderAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicantListByVendor_sel"
        oCmd.Parameters.AddWithValue("@EAPVendorKey", nEAPVendorKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@AgencyKey", nHeaderAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function ProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicantProviderList_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", AgencyKey)
        oCmd.Parameters.AddWithValue("@VendorKeys", KeysParam(UtilCompanyKeys))
        oCmd.Parameters.AddWithValue("@StatusKeys", KeysParam(AppStatusKeys))
        oCmd.Parameters.AddWithValue("@ProgramYear", ProgramYear)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End namespace
