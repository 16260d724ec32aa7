Imports System.Data.SqlClient

''' <summary>
''' The rows of one table of an application (Notes, Referrals, TrashStickers ...), loaded and saved
''' through the Application&lt;Table&gt;_sel, _cod and _del procedures under the rows' key column.
''' </summary>
Public MustInherit Class ApplicationRows
	Inherits Base
	Private ReadOnly _sTable As String
	Private ReadOnly _sKeyColumn As String
	Private _nApplicationKey As Integer = 0

	Protected Sub New(ByVal sTable As String, ByVal sKeyColumn As String, ByVal ApplicationKey As Integer, ByRef oDT As DataTable)
		MyBase.New(oDT)
		_sTable = sTable
		_sKeyColumn = sKeyColumn
		_nApplicationKey = ApplicationKey
	End Sub

	Protected Sub New(ByVal sTable As String, ByVal sKeyColumn As String)
		MyBase.New()
		_sTable = sTable
		_sKeyColumn = sKeyColumn
	End Sub

	''' <summary>
	''' An empty table with the stored columns.
	''' </summary>
	Public Sub LoadNew()
		LoadExisting(-999, 0)
	End Sub

	''' <summary>
	''' The rows of one application; 0 for nRowKey gives all of them.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nRowKey As Integer)
		FillFromSP(SelCommand(nApplicationKey, nRowKey), _sTable)
	End Sub

	Private Function SelCommand(ByVal nApplicationKey As Integer, ByVal nRowKey As Integer) As SqlCommand
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "Application" & _sTable & "_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@" & _sKeyColumn, SqlDbType.Int).Value = nRowKey
		End With
		Return oCmd
	End Function

	''' <summary>
	''' Stored rows the client no longer posts are removed, then added and changed rows are saved
	''' under the application's key; a row with a UserKey column and no user (a new note) gets the
	''' signed-in user.
	''' </summary>
	Public Sub Save(Optional ByRef oTrans As SqlTransaction = Nothing)
		If (oMyData Is Nothing) Then Throw New NoDataException

		DeleteRowsNotPosted(runSPDS(SelCommand(_nApplicationKey, 0), oTrans).Tables(0), oMyData, _sKeyColumn, "Application" & _sTable & "_del", oTrans)
		For Each row As DataRow In oMyData.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					row("ApplicationKey") = _nApplicationKey
					If oMyData.Columns.Contains("UserKey") AndAlso IsDBNull(row("UserKey")) AndAlso oUser IsNot Nothing Then row("UserKey") = oUser.UserKey
					row(_sKeyColumn) = RunSPForRow("Application" & _sTable & "_cod", row, _sKeyColumn, oTrans)
			End Select
		Next
	End Sub
End Class
