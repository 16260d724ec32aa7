Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class StatewideHouseholdServed
    Inherits Base


    Public Function HouseholdsServed(ByVal AgencyKey As Integer, ByVal EAPFPKey As String, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptStatewideHouseholds_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", AgencyKey)
        oCmd.Parameters.AddWithValue("@EAPFPKeys", KeysParam(EAPFPKey))
        oCmd.Parameters.AddWithValue("@ProgramYear", ProgramYear)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(StartDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(EndDate))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
