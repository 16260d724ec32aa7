''' <summary>
''' The agency's transmittals not yet marked paid (getUnpaidTransmittals): one line per transmittal
''' with its batch, date, vendor and amount, and the total unpaid.
''' </summary>
Public Class rptUnpaidTransmittals
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Unpaid Transmittals")
        DetailField("BatchNmbr", "Batch", 0.7!)
        DetailField("TransmittalNmbr", "Transmittal", 1.4!)
        DetailField("dteTransmittal", "Date", 1.0!, "d")
        DetailField("VendorName", "Vendor", 2.9!)
        DetailField("TotalClaimAmount", "Amount", 1.5!, "c", True)
    End Sub

End Class
