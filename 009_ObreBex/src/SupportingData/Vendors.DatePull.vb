Namespace SupportingData
Partial Public Class Vendors
    ''' <summary>
    ''' The dates (DatePulled) on which the agency took applications enrolled in a vendor-sponsored
    ''' program, newest first: the start dates the CFL report can pull again from.
    ''' </summary>
    Public Sub LoadMasterVendorDatePull(ByVal nAgencyKey As Integer)
        FillWith("MasterVendorDatePull_sel", "MasterVendorDatePull", "@AgencyKey", nAgencyKey)
    End Sub
End Class
End Namespace
