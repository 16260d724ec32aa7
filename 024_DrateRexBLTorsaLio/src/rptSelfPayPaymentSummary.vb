''' <summary>
''' The payment summary of the self-pay vendors among the transmittals sent to fiscal on one date:
''' for each vendor its transmittals with batch, date and amount, and the vendor's total.
''' </summary>
Public Class rptSelfPayPaymentSummary
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Self-Pay Vendor Payment Summary")
        GroupBy("VendorCode", "VendorCode", "Vendor Code", "VendorName", "Vendor")
        DetailField("BatchNmbr", "Batch", 1.0!)
        DetailField("TransmittalNmbr", "Transmittal", 2.5!)
        DetailField("dteTransmittal", "Date", 1.5!, "d")
        DetailField("TotalClaimAmount", "Amount", 2.5!, "c", True)
    End Sub

End Class
