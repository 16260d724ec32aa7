Imports System.Data.SqlClient

''' <summary>
''' The Notes rows of one application (key ApplicationNoteKey), loaded and saved through the ApplicationNotes procedures.
''' </summary>
Public Class Notes
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTNotes As DataTable)
		MyBase.New(oDTNotes)
		_nApplicationKey = ApplicationKey
	End Sub

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' An empty table with the stored columns.
	''' </summary>
	Public Sub LoadNew()
		LoadExisting(-999, 0)
	End Sub

	''' <summary>
	''' The rows of one application; 0 for nApplicationNoteKey gives all of them.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nApplicationNoteKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationNotes_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@ApplicationNoteKey", SqlDbType.Int).Value = nApplicationNoteKey
		End With
		FillFromSP(oCmd, "Notes")
	End Sub

	''' <summary>
	''' Added and changed rows are saved under the application's key, deleted rows are removed.
	''' </summary>
	Public Sub Save(Optional ByRef oTrans As SqlTransaction = Nothing)
		If (oMyData Is Nothing) Then Throw New NoDataException

		For Each row As DataRow In oMyData.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					row("ApplicationKey") = _nApplicationKey
					row("ApplicationNoteKey") = RunSPForRow("ApplicationNotes_cod", row, "ApplicationNoteKey", oTrans)
				Case DataRowState.Deleted
					RunSPForRow("ApplicationNotes_del", row, "", oTrans)
			End Select
		Next
	End Sub
End Class
