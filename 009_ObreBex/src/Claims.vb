Imports System.Data.SqlClient
Imports DrateRex.BL.Security

''' <summary>
''' The Claims rows of one application (key ClaimKey), loaded and saved through the
''' ApplicationClaims procedures.
''' </summary>
Public Class Claims
	Inherits Base
	Private _nApplicationKey As Integer = 0

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTClaims As DataTable)
		MyBase.New(oDTClaims)
		_nApplicationKey = ApplicationKey
	End Sub

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub LoadNew()
		LoadExisting(-999, 0)
	End Sub

	''' <summary>
	''' The claims of one application; 0 for nClaimKey gives all of them.
	''' </summary>
	Public Sub LoadExisting(ByVal nApplicationKey As Integer, ByVal nClaimKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationClaims_sel"
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
			.Parameters.Add("@ClaimKey", SqlDbType.Int).Value = nClaimKey
		End With
		FillFromSP(oCmd, TABLENAME_CLAIMS)
	End Sub

	''' <summary>
	''' Added and changed claims are saved under the application's key; a bill-to member that was
	''' new gets the key Members.Save gave it (dictTempMembers). Stored claims the client no longer
	''' posts are removed.
	''' </summary>
	Public Sub Save(ByRef dictTempMembers As Dictionary(Of Integer, Integer), Optional ByRef oTrans As SqlTransaction = Nothing)
		If (oMyData Is Nothing) Then Throw New NoDataException

		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "ApplicationClaims_sel"
		oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = _nApplicationKey
		oCmd.Parameters.Add("@ClaimKey", SqlDbType.Int).Value = 0
		DeleteRowsNotPosted(runSPDS(oCmd, oTrans).Tables(0), oMyData, "ClaimKey", "ApplicationClaims_del", oTrans)
		For Each row As DataRow In oMyData.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					row("ApplicationKey") = _nApplicationKey
					If oMyData.Columns.Contains("BillToAppMemberKey") AndAlso Not IsDBNull(row("BillToAppMemberKey")) _
						AndAlso dictTempMembers.ContainsKey(CInt(row("BillToAppMemberKey"))) Then
						row("BillToAppMemberKey") = dictTempMembers(CInt(row("BillToAppMemberKey")))
					End If
					row("ClaimKey") = RunSPForRow("ApplicationClaims_cod", row, "ClaimKey", oTrans)
			End Select
		Next
	End Sub

	''' <summary>
	''' The vendor-sponsored program participation (ProgramYear rows) already recorded for the
	''' application, within the user's acting agency.
	''' </summary>
	Public Function ChkCurrentParticipationVendorSponsoredProgram(ByVal oUser As RIAAIdentity, ByVal nApplicationKey As Integer) As DataTable
		Dim oCmd As SqlCommand = getRoeCommand()
		With oCmd
			.CommandText = "ApplicationVendorSponsoredProgramParticipation_sel"
			.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = oUser.ActAsAgencyKey
			.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
		End With
		Return runSPDS(oCmd, Nothing, True).Tables(0)
	End Function
End Class
