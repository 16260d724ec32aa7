''' <summary>
''' The vendor chosen on the claim tab. ChkEsco is the match the application form hands to
''' List.Find to pick that vendor (and its account number and premise code masks).
''' </summary>
Public Class EditVendor
    Public Shared VendorKey As Integer

    Public Shared Function ChkEsco(ByVal oVendor As Vendor) As Boolean
        Return oVendor.EAPVendorKey = VendorKey
    End Function
End Class
