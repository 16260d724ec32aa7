Imports System.Data.SqlClient

Namespace SupportingData
	''' <summary>
	''' Wraps agency rows: the parameterless constructor starts with no data, LoadExisting fills a
	''' table named "Agencies" from a stored procedure, and the DataTable constructor adopts a table
	''' that must pass the Agencies structure check.
	''' </summary>
	Public Class Agencies
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub


		''' <summary>
		''' The table goes to the base constructor first, so the structure check runs against data
		''' the base already holds.
		''' </summary>
		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)

			Dim sError As String = "Invalid Data Format"

			' Throws instead of keeping a table whose columns fail the Agencies structure check.
			If Not (VerifyStructure(FieldNames.Agencies)) Then Throw New Exception(sError)

		End Sub

		''' <summary>
		''' One agency, or every agency when nAgencyKey is -1.
		''' </summary>
		Public Sub LoadExisting(ByVal nAgencyKey As Integer)
			Dim oCmd As SqlCommand = getRoeCommand()
			oCmd.CommandText = "Agencies_sel"
			oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
			' "Agencies" is the name the filled table receives.
			FillFromSP(oCmd, "Agencies")
		End Sub
#Region " Commands "

#End Region
	End Class
	''' <summary>
	''' Loads agency actions filtered by agency key, action key and two bit flags; unlike Agencies,
	''' its DataTable constructor accepts any column layout without a check.
	''' </summary>
	Public Class AgencyActions
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)
		End Sub

		''' <summary>
		''' The key and flag values are passed to AgencyActions_sel unchanged, so what -1 or either
		''' flag selects is decided there.
		''' </summary>
		Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean)
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "AgencyActions_sel"
				.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
				.Parameters.Add("@ActionKey", SqlDbType.Int).Value = nActionKey
				.Parameters.Add("@JustAgency", SqlDbType.Bit).Value = bJustAgency
				.Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
			End With
			FillFromSP(oCmd, "AgencyActions")
		End Sub

	End Class
	''' <summary>
	''' Like AgencyActions, but it filters by two further keys; its DataTable constructor also skips
	''' any structure check.
	''' </summary>
	Public Class AgencyClaimTypes
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)
		End Sub

		''' <summary>
		''' The flag order here (bJustActive, then bJustAgency) is the reverse of
		''' AgencyActions.LoadExisting, so callers moving between the two must swap the last two
		''' arguments.
		''' </summary>
		Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "AgencyClaimTypes_sel"
				.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
				.Parameters.Add("@EFPCTKey", SqlDbType.Int).Value = nEFPCTKey
				.Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
				.Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
				.Parameters.Add("@JustAgency", SqlDbType.Bit).Value = bJustAgency
			End With
			FillFromSP(oCmd, "AgencyClaimTypes")
		End Sub

	End Class
	''' <summary>
	''' Only a parameterless constructor exists, so this class can be filled only through
	''' LoadExisting.
	''' </summary>
	Public Class AgencyCounties
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub LoadExisting(ByVal sCountyState As String, ByVal nAgencyKey As Integer)
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "AgencyCounties_sel"
				' The parameter is declared two characters wide, matching a state code.
				.Parameters.Add("@CountyState", SqlDbType.VarChar, 2).Value = sCountyState
				.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
			End With
			FillFromSP(oCmd, "AgencyCounties")
		End Sub

	End Class
	Public Class AgencyLocations
		Inherits Base


#Region " Constructors "
		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)

			Dim sError As String = "Invalid Data Format"

			' Throws instead of keeping a table whose columns fail the AgencyLocations structure
			' check.
			If Not (VerifyStructure(FieldNames.AgencyLocations)) Then Throw New Exception(sError)

		End Sub
#End Region
#Region " Private Methods "
#End Region
#Region " Public Methods "
		''' <summary>
		''' The locations of one agency; -1 for nAgencyLocationKey gives them all.
		''' </summary>
		Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer)
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "AgencyLocations_sel"
				.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
				.Parameters.Add("@AgencyLocationKey", SqlDbType.Int).Value = nAgencyLocationKey
			End With
			FillFromSP(oCmd, "AgencyLocations")
		End Sub

		''' <summary>
		''' Sends every row in oMyData to AgencyLocations_cod one call at a time, whatever its row
		''' state; if a call fails partway, the rows before it have already been sent.
		''' </summary>
		Public Sub Save()
			Dim oCmd As SqlCommand = getRoeCommand()
			Dim row As DataRow

			' One command is reused for every row. Its parameters are added once, and each pass
			' overwrites their values.
			With oCmd
				.CommandText = "AgencyLocations_cod"

				' The key is InputOutput, so the procedure can also send a key back through this
				' parameter.
				.Parameters.Add(New SqlParameter("@AgencyLocationKey", SqlDbType.Int, 4, ParameterDirection.InputOutput, True, 0, 0, "", DataRowVersion.Current, Nothing))
				.Parameters.Add(New SqlParameter("@AgencyKey", SqlDbType.Int, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
				.Parameters.Add(New SqlParameter("@LocationDesc", SqlDbType.VarChar, 100, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
				.Parameters.Add(New SqlParameter("@IsActive", SqlDbType.Bit, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
				.Parameters.Add(New SqlParameter("@IsMain", SqlDbType.Bit, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))

				For Each row In oMyData.Rows
					' Whatever key comes back through the InputOutput parameter is not copied into
					' the row, so the table keeps the key it already had.
					.Parameters("@AgencyLocationKey").Value = row("AgencyLocationKey")
					.Parameters("@AgencyKey").Value = row("AgencyKey")
					' Only LocationDesc has an explicit null branch; the other columns are copied
					' as they stand, DBNull included.
					If Not (IsDBNull(row("LocationDesc"))) Then
						.Parameters("@LocationDesc").Value = row("LocationDesc")
					Else
						.Parameters("@LocationDesc").Value = DBNull.Value
					End If
					.Parameters("@IsActive").Value = row("IsActive")
					' @IsMain is taken from the MainLocationKey column; the table has no IsMain
					' column for this, so a row with MainLocationKey 1 sends IsMain = true.
					.Parameters("@IsMain").Value = row("MainLocationKey")
					' Each row makes its own procedure call, and the returned data is not used.
					RunSPCompressedDS(oCmd)

				Next

			End With
		End Sub
#End Region
	End Class
End Namespace
