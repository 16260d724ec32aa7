Imports System.Data.SqlClient

''' <summary>
''' The points matrix answers of one application (table CurrentMatrix), saved through
''' ApplicationMatrix_cod / ApplicationMatrix_del.
''' </summary>
Public Class Matrix
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTCurrentMatrix As DataTable)
		MyBase.New(oDTCurrentMatrix)
		_nApplicationKey = ApplicationKey
	End Sub

	''' <summary>
	''' Without a CurrentMatrix table there is nothing to save.
	''' </summary>
	Public Sub Save(Optional ByRef oTrans As SqlTransaction = Nothing)
		If (oMyData Is Nothing) Then Exit Sub

		If Not oMyData.Columns.Contains("ApplicationKey") Then oMyData.Columns.Add("ApplicationKey", GetType(Integer))
		For Each row As DataRow In oMyData.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					row("ApplicationKey") = _nApplicationKey
					RunSPForRow("ApplicationMatrix_cod", row, "", oTrans)
				Case DataRowState.Deleted
					RunSPForRow("ApplicationMatrix_del", row, "", oTrans)
			End Select
		Next
	End Sub
End Class
