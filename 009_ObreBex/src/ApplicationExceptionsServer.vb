' Server class that adds nothing beyond Base's constructor.
Imports System.Data.SqlClient

Public Class ApplicationExceptionsServer
	Inherits Base

	Public Sub New()
		MyBase.New()
	End Sub

End Class
