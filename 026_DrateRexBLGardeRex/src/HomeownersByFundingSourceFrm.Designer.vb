Partial Class HomeownersByFundingSourceFrm

#Region "Initialize Components"

   Private Sub InitializeComponent()
		Me.SuspendLayout()
		'
		'HomeownersByFundingSourceFrm
		'
		Me.ClientSize = New System.Drawing.Size(292, 273)
		Me.Name = "HomeownersByFundingSourceFrm"
		Me.ResumeLayout(False)
   End Sub

#End Region

End Class
