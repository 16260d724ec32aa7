''' <summary>
''' The Notes rows of one application (key ApplicationNoteKey).
''' </summary>
Public Class Notes
	Inherits ApplicationRows

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTNotes As DataTable)
		MyBase.New("Notes", "ApplicationNoteKey", ApplicationKey, oDTNotes)
	End Sub

	Public Sub New()
		MyBase.New("Notes", "ApplicationNoteKey")
	End Sub
End Class
