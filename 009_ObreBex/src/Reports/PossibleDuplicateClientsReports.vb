Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class PossibleDuplicateClientsReports
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' The agency's applications that may be the same client: sBasedOn "SSN" (a member's SSN on
    ''' another application of the same program year), "Names" (same head of household's name and
    ''' birth date) or "Address" (same street address and ZIP code).
    ''' </summary>
    Public Function PossibleDuplicates(ByVal nAgencyKey As Integer, ByVal sBasedOn As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        Select Case sBasedOn
            Case "SSN"
                oCmd.CommandText = "rptDuplicateSSN_sel"
            Case "Names"
                oCmd.CommandText = "rptDuplicateNames_sel"
            Case Else
                oCmd.CommandText = "rptDuplicateAddress_sel"
        End Select
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
