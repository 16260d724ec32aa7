' Server class in this namespace that adds nothing beyond Base's constructor.
Namespace SupportingData.ADMS
	Public Class UserServer
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

	End Class
End Namespace
