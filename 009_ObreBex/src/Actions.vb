Imports System.Data.SqlClient

Public Class Actions
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTActions As DataTable)
		MyBase.New(oDTActions)
		_nApplicationKey = ApplicationKey
	End Sub

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub LoadNew()
		LoadExisting(-999, ApplicationType.Undefined)
	End Sub

	Public Sub Save(Optional ByRef oTrans As SqlTransaction = Nothing)
		Dim oDTKeys As New DataTable
		Dim aKeys(0) As DataColumn
		Dim row As DataRow
		Dim oDataRow As DataRow

		' A table is only set by the two-argument constructor, so an instance made with New()
		' cannot save.
		If (oMyData Is Nothing) Then Throw New NoDataException

		oDTKeys = GetKeys(oTrans)
		aKeys(0) = oMyData.Columns("ApplicationActionKey")
		' Rows.Find needs this primary key. Setting it throws if the column holds duplicate or
		' null keys.
		oMyData.PrimaryKey = aKeys

		If oDTKeys.Rows.Count > 0 Then

			For Each row In oDTKeys.Rows
				' Stored keys missing from the table are deleted, and stored keys still
				' present are saved.
				oDataRow = oMyData.Rows.Find(row("ApplicationActionKey"))
				If oDataRow Is Nothing Then
					DeleteAction(CInt(row("ApplicationActionKey")), oTrans)
				Else
					SaveAction(oDataRow, oTrans)
					oDataRow.Delete()
				End If

			Next

		End If

		For Each row In oMyData.Rows
			SaveAction(row, oTrans)
		Next


	End Sub
End Class
