''' <summary>
''' Thrown when posted application data lacks one of the tables it must hold.
''' </summary>
Public Class MissingDataTableException
	Inherits ApplicationException

	Public Sub New(ByVal sTableName As String)
		MyBase.New("The data does not hold the table '" & sTableName & "'.")
	End Sub
End Class

''' <summary>
''' The kind of application a load is for; Undefined loads every kind.
''' </summary>
Public Enum ApplicationType
	Undefined = 0
End Enum
