''' <summary>
''' The claims of a transmittal batch by county (getTransmittalsByCounty): for each county its claims
''' with transmittal, vendor, account, client and amount, and the county's total.
''' </summary>
Public Class rptTransmittalsByCounty
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Batch Claims by County")
        GroupBy("CountyName", "CountyName", "County")
        DetailField("TransmittalNmbr", "Transmittal", 1.2!)
        DetailField("VendorName", "Vendor", 1.7!)
        DetailField("AccountNmbr", "Account", 1.2!)
        DetailField("BillToLastName", "Last Name", 1.2!)
        DetailField("BillToFirstName", "First Name", 1.1!)
        DetailField("ClaimAmount", "Amount", 1.1!, "c", True)
    End Sub

End Class
