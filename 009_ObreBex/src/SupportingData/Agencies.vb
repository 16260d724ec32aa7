Imports System.Data.SqlClient

Namespace SupportingData
	Public Class Agencies
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub


		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)

			Dim sError As String = "Invalid Data Format"

			' Throws instead of keeping a table whose columns fail the Agencies structure check.
			If Not (VerifyStructure(FieldNames.Agencies)) Then Throw New Exception(sError)

		End Sub
#Region " Commands "

#End Region
	End Class
	Public Class AgencyActions
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)
		End Sub

	End Class
	Public Class AgencyClaimTypes
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByRef oData As DataTable)
			MyBase.New(oData)
		End Sub

	End Class
	Public Class AgencyCounties
		Inherits Base

		Public Sub New()
			MyBase.New()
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
					.Parameters("@AgencyLocationKey").Value = row("AgencyLocationKey")
					.Parameters("@AgencyKey").Value = row("AgencyKey")
					If Not (IsDBNull(row("LocationDesc"))) Then
						.Parameters("@LocationDesc").Value = row("LocationDesc")
					End If
					.Parameters("@IsActive").Value = row("IsActive")
					.Parameters("@IsMain").Value = row("MainLocationKey")
					' Each row makes its own procedure call, and the returned data is not used.
					RunSPCompressedDS(oCmd)

				Next

			End With
		End Sub
#End Region
	End Class
End Namespace
