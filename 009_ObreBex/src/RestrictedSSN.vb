Imports System.Data.SqlClient

''' <summary>
''' The restricted SSN list on the server, keyed on SSN.
''' </summary>
Public Class RestrictedSSN
	Inherits Base

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' The list an agency sees; -1 gives every agency's.
	''' </summary>
	Public Sub LoadExisting(ByVal nAgencyKey As Integer)
		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "RestrictedSSN_sel"
		oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
		FillFromSP(oCmd, "RestrictedSSN")
		oMyData.PrimaryKey = New DataColumn() {oMyData.Columns("SSN")}
	End Sub
End Class
