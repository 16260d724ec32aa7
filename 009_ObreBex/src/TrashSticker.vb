Imports System.Data.SqlClient

''' <summary>
''' The TrashStickers rows of one application (key TrashStickerKey), loaded and saved through the ApplicationTrashStickers procedures.
''' </summary>
Public Class TrashSticker
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTTrashStickers As DataTable)
		MyBase.New(oDTTrashStickers)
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
	''' The rows of one application; 0 for nTrashStickerKey gives all of them.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nTrashStickerKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationTrashStickers_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@TrashStickerKey", SqlDbType.Int).Value = nTrashStickerKey
		End With
		FillFromSP(oCmd, "TrashStickers")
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
					row("TrashStickerKey") = RunSPForRow("ApplicationTrashStickers_cod", row, "TrashStickerKey", oTrans)
				Case DataRowState.Deleted
					RunSPForRow("ApplicationTrashStickers_del", row, "", oTrans)
			End Select
		Next
	End Sub
End Class
