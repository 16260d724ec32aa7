''' <summary>
''' The Referrals rows of one application (key ApplicationReferralKey).
''' </summary>
Public Class Referrals
	Inherits ApplicationRows

	Public Sub New(ByVal ApplicationKey As Integer, ByRef oDTReferrals As DataTable)
		MyBase.New("Referrals", "ApplicationReferralKey", ApplicationKey, oDTReferrals)
	End Sub

	Public Sub New()
		MyBase.New("Referrals", "ApplicationReferralKey")
	End Sub
End Class
