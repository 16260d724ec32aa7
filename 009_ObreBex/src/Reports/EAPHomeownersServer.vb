Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class EAPHomeownersServer
    Inherits Base


    Public Function HomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptHomeownersByFS_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", AgencyKey)
        oCmd.Parameters.AddWithValue("@EAPFPKeys", KeysParam(FundingSources))
        oCmd.Parameters.AddWithValue("@ProgramYear", ProgramYear)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
