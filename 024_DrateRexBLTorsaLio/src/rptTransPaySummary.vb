''' <summary>
''' The transmittal payment summary of one paid date (getTransPaySummary, table TransPaySummary):
''' for each vendor its transmittals paid that date with batch, transmittal date, paid date and
''' amount, and the vendor's total.
''' </summary>
Public Class rptTransPaySummary
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittal Payment Summary")
        GroupBy("VendorName", "VendorName", "Vendor")
        DetailField("BatchNmbr", "Batch", 0.8!)
        DetailField("TransmittalNmbr", "Transmittal", 2.0!)
        DetailField("dteTransmittal", "Transmittal Date", 1.4!, "d")
        DetailField("dtePaid", "Paid", 1.3!, "d")
        DetailField("TotalClaimAmount", "Amount", 2.0!, "c", True)
    End Sub

End Class
