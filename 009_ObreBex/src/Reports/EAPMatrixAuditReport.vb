Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class EAPMatrixAuditReport
    Inherits Base


    Public Function MatrixAuditTrail(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptMatrixAuditTrail_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ApplicationKey", nApplicationKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End namespace
