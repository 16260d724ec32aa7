''' <summary>
''' The transmittal breakdown by remote location, detail (getTransmittalBreakdownDetail): for each
''' location its claims with transmittal, vendor, fund, account, client and amount, and the
''' location's total.
''' </summary>
Public Class rptTransmittalBreakdownDetail
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Breakdown by Remote Location - Detail")
        GroupBy("LocationDesc", "LocationDesc", "Location")
        DetailField("TransmittalNmbr", "Transmittal", 1.2!)
        DetailField("VendorName", "Vendor", 1.6!)
        DetailField("FundName", "Fund", 1.1!)
        DetailField("AccountNmbr", "Account", 1.1!)
        DetailField("BillToLastName", "Last Name", 1.3!)
        DetailField("ClaimAmount", "Amount", 1.0!, "c", True)
    End Sub

End Class
