Imports DrateRex.BL
Imports System.Data.SqlClient

''' <summary>
''' Tracing: a small read of the database whose round trip the client times (TransactionTrace).
''' </summary>
Public Class TracingServer
    Inherits Base


    ''' <summary>
    ''' The database's time and its number of applications, as one line of text.
    ''' </summary>
    Public Function SampleDataCall() As String
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "SampleData_sel"
        Dim oRow As DataRow = runSPDS(oCmd, Nothing, True).Tables(0).Rows(0)
        Return oRow("ServerTime").ToString & "; " & oRow("Applications").ToString & " applications"
    End Function

End Class
