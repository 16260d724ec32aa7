''' <summary>
''' The batch summary (getTransmittalSummary): one line per transmittal of the batch with its vendor,
''' fund, count of claims and amount, and the batch totals.
''' </summary>
Public Class rptTransmittalSummary
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Batch Summary")
        GroupBy("BatchNmbr", "BatchNmbr", "Batch")
        DetailField("TransmittalNmbr", "Transmittal", 1.4!)
        DetailField("VendorName", "Vendor", 2.5!)
        DetailField("FundName", "Fund", 1.4!)
        DetailField("ClaimCount", "Claims", 0.8!, "", True)
        DetailField("TransmittalAmount", "Amount", 1.4!, "c", True)
    End Sub

End Class
