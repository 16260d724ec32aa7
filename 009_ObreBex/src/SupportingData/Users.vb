' Loads user rows through Users_sel, filtered by agency and user key. It can also wrap an existing
' table, whose columns must match the Users field structure.
Imports DrateRex.BL
Imports System.Web.Security
Imports System.Data
Imports JaldaDex

Namespace SupportingData
Public Class Users
    Inherits Base

#Region "Constructors"
    Public Sub New()
        MyBase.New()

    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)

        Const INVALIDDATA As String = "Invalid Data Format"

        ' A table that fails VerifyStructure against FieldNames.Users is rejected with Invalid
        ' Data Format.
        If VerifyStructure(FieldNames.Users, "") = False Then
            Throw New Exception(INVALIDDATA)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The users of one agency (-1: all agencies); -1 for nUserKey gives every user.
    ''' </summary>
    Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer)
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "Users_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@UserKey", SqlDbType.Int).Value = nUserKey
        End With
        FillFromSP(oCmd, "Users")
    End Sub


End Class

End namespace
