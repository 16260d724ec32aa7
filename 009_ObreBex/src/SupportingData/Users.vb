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

        ' The table must match the Users field list, or construction throws and no instance is
        ' produced.
        If VerifyStructure(DrateRex.BL.FieldNames.Users, "") = False Then
            Throw New Exception(INVALIDDATA)
        End If
    End Sub
#End Region


End Class

End namespace
