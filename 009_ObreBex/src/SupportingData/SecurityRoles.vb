' Loads every row SecurityRoles_sel returns through FillFromSP, under the table name
' SecurityRoles.
Imports DrateRex.BL

Namespace SupportingData
Public Class SecurityRoles
    Inherits Base

    Public Sub LoadExisting()
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        oCmd.CommandText = "SecurityRoles_sel"
        FillFromSP(oCmd, "SecurityRoles")
    End Sub

End Class

End Namespace
