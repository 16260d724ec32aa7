Imports System.Data.SqlClient

''' <summary>
''' The members of one application with their income types, income details and relationships to
''' agencies, loaded together by ApplicationMembers_sel (four result sets).
''' </summary>
Public Class Members
	Inherits Base
	Private _nApplicationKey As Integer = 0
	''' <summary>
	''' The three child tables come from the second constructor or from LoadExisting. With the
	''' parameterless constructor they stay Nothing until a load.
	''' </summary>
	Private _oIncomeTypes As DataTable
	Private _oIncomeDetails As DataTable
	Private _oMembertoAgencyRelationships As DataTable

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTMembers As DataTable, ByRef oDTIncomeTypes As DataTable, _
				   ByRef oDTIncomeDetails As DataTable, ByRef oDTMembertoAgencyRelationships As DataTable)
		MyBase.New(oDTMembers)
		_nApplicationKey = ApplicationKey
		_oIncomeTypes = oDTIncomeTypes
		_oIncomeDetails = oDTIncomeDetails
		_oMembertoAgencyRelationships = oDTMembertoAgencyRelationships
	End Sub

	Public ReadOnly Property IncomeTypes() As DataTable
		Get
			' DataTable.Copy hands out a separate table, so a caller's edits to it never reach the
			' rows Save sends.
			Return _oIncomeTypes.Copy
		End Get
	End Property

	Public ReadOnly Property IncomeDetails() As DataTable
		Get
			Return _oIncomeDetails.Copy
		End Get
	End Property

	Public ReadOnly Property MembertoAgencyRelationships() As DataTable
		Get
			Return _oMembertoAgencyRelationships.Copy
		End Get
	End Property

	Public Sub LoadNew()
		LoadExisting(-999)
	End Sub

	Public Sub LoadExisting(ByVal nApplicationKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "ApplicationMembers_sel"
		oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
		' FillFromSP keeps result set 0 as the members table. Sets 1 to 3 are taken by position
		' and renamed, so the procedure's result order must stay: members, income types, income
		' details, relationships.
		Dim oDS As DataSet = FillFromSP(oCmd, TABLENAME_MEMBERS)
		_oIncomeTypes = oDS.Tables(1)
		_oIncomeTypes.TableName = TABLENAME_INCOMETYPES
		_oIncomeDetails = oDS.Tables(2)
		_oIncomeDetails.TableName = TABLENAME_INCOMEDETAILS
		_oMembertoAgencyRelationships = oDS.Tables(3)
		_oMembertoAgencyRelationships.TableName = TABLENAME_MembertoAgencyRelationships
	End Sub

	''' <summary>
	''' Saves members first, so new members get their keys; each new member's temporary
	''' (negative) key and stored key go into dictTempMembers, and its income rows follow it
	''' (the tables' foreign keys cascade the new key). Stored rows the client no longer posts are
	''' removed first.
	''' </summary>
	Public Sub Save(ByRef dictTempMembers As Dictionary(Of Integer, Integer), Optional ByRef oTrans As SqlTransaction = Nothing)
		If (oMyData Is Nothing) Then Throw New NoDataException

		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "ApplicationMembers_sel"
		oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = _nApplicationKey
		Dim oStored As DataSet = runSPDS(oCmd, oTrans)
		' The income calculator's "Add" line (IncomeTypeCK 0) is its grid's placeholder, not income.
		If Not _oIncomeDetails Is Nothing Then
			' Select returns an array, so rows can be deleted while looping. An Added placeholder
			' is removed outright by Delete; a stored one is marked Deleted.
			For Each row As DataRow In _oIncomeDetails.Select("IncomeTypeCK = 0")
				row.Delete()
			Next
		End If
		' Pruning compares the stored sets read above, in the same transaction, with the posted
		' tables. The relationships table gets no pruning here.
		DeleteRowsNotPosted(oStored.Tables(1), _oIncomeTypes, "AppMembersIncomeTypeKey", "ApplicationMemberIncomeTypes_del", oTrans)
		DeleteRowsNotPosted(oStored.Tables(2), _oIncomeDetails, "ApplicationMemberIncomeDetailKey", "ApplicationMemberIncomeDetails_del", oTrans)
		DeleteRowsNotPosted(oStored.Tables(0), oMyData, "AppMemberKey", "ApplicationMembers_del", oTrans)

		For Each row As DataRow In oMyData.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					' The temporary key is read before the save replaces it. For example, a new
					' member posted as -3 and stored as 1207 puts (-3, 1207) in dictTempMembers,
					' and its row then carries 1207. An existing positive key is not recorded.
					Dim nTempKey As Integer = CInt(row("AppMemberKey"))
					row("ApplicationKey") = _nApplicationKey
					Dim nNewKey As Integer = RunSPForRow("ApplicationMembers_cod", row, "AppMemberKey", oTrans)
					If nTempKey < 0 Then dictTempMembers(nTempKey) = nNewKey
					row("AppMemberKey") = nNewKey
			End Select
		Next

		' Child rows are saved only after every member, so dictTempMembers holds all new members'
		' keys. The relationships table is passed no key column, so nothing is written back for
		' it.
		SaveChildRows(_oIncomeTypes, "ApplicationMemberIncomeTypes", "AppMembersIncomeTypeKey", dictTempMembers, oTrans)
		SaveChildRows(_oIncomeDetails, "ApplicationMemberIncomeDetails", "ApplicationMemberIncomeDetailKey", dictTempMembers, oTrans)
		SaveChildRows(_oMembertoAgencyRelationships, "MembertoAgencyRelationships", "", dictTempMembers, oTrans)
	End Sub

	Private Sub SaveChildRows(ByVal oDT As DataTable, ByVal sProcName As String, ByVal sKeyColumn As String, _
							  ByVal dictTempMembers As Dictionary(Of Integer, Integer), ByRef oTrans As SqlTransaction)
		If oDT Is Nothing Then Exit Sub
		For Each row As DataRow In oDT.Rows
			Select Case row.RowState
				Case DataRowState.Added, DataRowState.Modified
					' A child still pointing at a temporary member key, such as -3, is moved to
					' the stored key, 1207 in that example.
					If oDT.Columns.Contains("AppMemberKey") AndAlso Not IsDBNull(row("AppMemberKey")) _
						AndAlso dictTempMembers.ContainsKey(CInt(row("AppMemberKey"))) Then
						row("AppMemberKey") = dictTempMembers(CInt(row("AppMemberKey")))
					End If
					Dim nKey As Integer = RunSPForRow(sProcName & "_cod", row, sKeyColumn, oTrans)
					If sKeyColumn <> "" Then row(sKeyColumn) = nKey
			End Select
		Next
	End Sub
End Class
