' Keeps the action rows of one application in step with the database, using the data table and
' stored-procedure helpers inherited from Base. LoadNew and LoadExisting fill that table through
' one selection procedure. Save fetches the keys already stored for the application, deletes each
' stored action that has no local row, and saves each matched row before marking it deleted. A
' second pass then saves only the rows left, which are the new ones. Save uses the key passed to
' the first constructor; the parameterless constructor leaves that key at 0.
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
		' Reuses LoadExisting, so the table is filled by the same selection procedure with the
		' same columns.
		LoadExisting(-999, ApplicationType.Undefined)
	End Sub

	Public Sub Save(Optional ByRef oTrans As SqlTransaction = Nothing)
		Dim oDTKeys As New DataTable
		Dim aKeys(0) As DataColumn
		Dim row As DataRow
		Dim oDataRow As DataRow

		If (oMyData Is Nothing) Then Throw New NoDataException

		oDTKeys = GetKeys(oTrans)
		aKeys(0) = oMyData.Columns("ApplicationActionKey")
		' Rows.Find below needs a primary key, so the table is keyed on ApplicationActionKey
		' first.
		oMyData.PrimaryKey = aKeys

		If oDTKeys.Rows.Count > 0 Then

			For Each row In oDTKeys.Rows
				oDataRow = oMyData.Rows.Find(row("ApplicationActionKey"))
				If oDataRow Is Nothing Then
					DeleteAction(CInt(row("ApplicationActionKey")), oTrans)
				Else
					SaveAction(oDataRow, oTrans)
					' Marking the row deleted makes SaveAction skip it in the second pass. For
					' example, with stored keys 5 and 7 and local rows 7 and one new row, 5 is
					' deleted, 7 is saved here, and only the new row is saved below.
					oDataRow.Delete()
				End If

			Next

		End If

		For Each row In oMyData.Rows
			SaveAction(row, oTrans)
		Next


	End Sub

	''' <summary>
	''' The actions of one application; ApplicationType.Undefined gives every kind.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nApplicationType As ApplicationType)
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationActions_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@ApplicationType", SqlDbType.Int).Value = CInt(nApplicationType)
		End With
		FillFromSP(oCmd, TABLENAME_ACTIONS)
	End Sub

	''' <summary>
	''' The ApplicationActionKey values stored for this application.
	''' </summary>
	Private Function GetKeys(ByRef oTrans As SqlTransaction) As DataTable
		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "ApplicationActionKeys_sel"
		oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = _nApplicationKey
		Return runSPDS(oCmd, oTrans).Tables(0)
	End Function

	Private Sub DeleteAction(ByVal nApplicationActionKey As Integer, ByRef oTrans As SqlTransaction)
		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "ApplicationActions_del"
		oCmd.Parameters.Add("@ApplicationActionKey", SqlDbType.Int).Value = nApplicationActionKey
		runSP(oCmd, oTrans)
	End Sub

	''' <summary>
	''' Rows already saved and marked deleted in Save are skipped; a row without a user (a new
	''' action) gets the signed-in user.
	''' </summary>
	Private Sub SaveAction(ByVal oRow As DataRow, ByRef oTrans As SqlTransaction)
		If oRow.RowState = DataRowState.Deleted OrElse oRow.RowState = DataRowState.Detached Then Exit Sub
		oRow("ApplicationKey") = _nApplicationKey
		If IsDBNull(oRow("UserKey")) AndAlso oUser IsNot Nothing Then oRow("UserKey") = oUser.UserKey
		' Writes the key returned by the procedure back into the row, so a new action gets its
		' database key.
		oRow("ApplicationActionKey") = RunSPForRow("ApplicationActions_cod", oRow, "ApplicationActionKey", oTrans)
	End Sub
End Class
