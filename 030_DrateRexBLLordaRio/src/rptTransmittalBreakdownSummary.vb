''' <summary>
''' The transmittal breakdown by remote location, summary (getTransmittalBreakdownSummary): for each
''' location one line per transmittal and fund with the count of claims and the amount, and the
''' location's totals.
''' </summary>
Public Class rptTransmittalBreakdownSummary
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Breakdown by Remote Location - Summary")
        GroupBy("LocationDesc", "LocationDesc", "Location")
        DetailField("BatchNmbr", "Batch", 0.6!)
        DetailField("TransmittalNmbr", "Transmittal", 1.3!)
        DetailField("VendorName", "Vendor", 2.0!)
        DetailField("FundName", "Fund", 1.4!)
        DetailField("ClaimCount", "Claims", 0.8!, "", True)
        DetailField("ClaimAmount", "Amount", 1.4!, "c", True)
    End Sub

End Class
