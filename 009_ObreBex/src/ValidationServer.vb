Imports System.Data.SqlClient

Public Class ValidationServer
    Inherits Base

    ''' <summary>
    ''' Appends the filter parameters shared by the validation queries; these names must match those
    ''' in the command's SQL.
    ''' </summary>
    Private Sub AddCommonParameters(ByRef oCmd As SqlCommand, ByVal AgencyKey As Integer, _
                                    ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, _
                                    Optional ByVal ProgramYear As Integer = 0)
        With oCmd
            .Parameters.Add(New SqlParameter("@AgencyKey", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, AgencyKey))
            .Parameters.Add(New SqlParameter("@JustThisAgency", SqlDbType.Bit, 1, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, JustThisAgency))
            .Parameters.Add(New SqlParameter("@AppKeyToSkip", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, ApplicationKeyToSkip))
            ' Zero means no year: @ProgramYear is then left off entirely, so the SQL must work
            ' without it, and year 0 cannot be sent.
            If ProgramYear <> 0 Then
                .Parameters.Add(New SqlParameter("@ProgramYear", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, ProgramYear))
            End If
        End With
    End Sub


End Class
