''' <summary>
''' The transmittal breakdown by remote location with totals, printed after a transmittal run or
''' reprint: the rows of getTransmittalBreakdownSummary sorted by batch, transmittal, vendor,
''' location and fund, each transmittal with its lines per location and fund and its totals.
''' </summary>
Public Class rptTransmittalBreakdownSummaryTotals
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Breakdown by Remote Location")
        GroupBy("TransmittalNmbr", "TransmittalNmbr", "Transmittal", "VendorName", "Vendor", "BatchNmbr", "Batch")
        DetailField("LocationDesc", "Location", 2.7!)
        DetailField("FundName", "Fund", 2.0!)
        DetailField("ClaimCount", "Claims", 1.0!, "", True)
        DetailField("ClaimAmount", "Amount", 1.8!, "c", True)
    End Sub

End Class
