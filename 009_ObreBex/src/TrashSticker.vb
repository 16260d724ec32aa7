''' <summary>
''' The TrashStickers rows of one application (key TrashStickerKey).
''' </summary>
Public Class TrashSticker
	Inherits ApplicationRows

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTTrashStickers As DataTable)
		MyBase.New("TrashStickers", "TrashStickerKey", ApplicationKey, oDTTrashStickers)
	End Sub

	Public Sub New()
		MyBase.New("TrashStickers", "TrashStickerKey")
	End Sub
End Class
