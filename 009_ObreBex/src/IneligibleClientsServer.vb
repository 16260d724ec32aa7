Imports System.Data.SqlClient

''' <summary>
''' The ineligible clients list (SSN, FirstName, LastName, DOB, AgencyName, Reason, Ineligible).
''' </summary>
Public Class IneligibleClientsServer
	Inherits Base

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub LoadIneligibleClients()
		Dim oCmd As SqlCommand = getRoeCommand()
		oCmd.CommandText = "IneligibleClients_sel"
		FillFromSP(oCmd, "IneligibleClients")
	End Sub
End Class
