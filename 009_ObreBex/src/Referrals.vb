Imports System.Data.SqlClient

''' <summary>
''' The Referrals rows of one application (key ApplicationReferralKey), loaded and saved through the ApplicationReferrals procedures.
''' </summary>
Public Class Referrals
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTReferrals As DataTable)
		MyBase.New(oDTReferrals)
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
	''' The rows of one application; 0 for nApplicationReferralKey gives all of them.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nApplicationReferralKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationReferrals_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@ApplicationReferralKey", SqlDbType.Int).Value = nApplicationReferralKey
		End With
		FillFromSP(oCmd, "Referrals")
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
					row("ApplicationReferralKey") = RunSPForRow("ApplicationReferrals_cod", row, "ApplicationReferralKey", oTrans)
				Case DataRowState.Deleted
					RunSPForRow("ApplicationReferrals_del", row, "", oTrans)
			End Select
		Next
	End Sub
End Class
