''' <summary>
''' The transmittals sent to fiscal on one date (getSendToFiscalReport): one line per transmittal
''' with its batch, number, vendor, date and amount, and the total sent.
''' </summary>
Public Class rptTransSentToFiscal
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Transmittals Sent to Fiscal")
        DetailField("BatchNmbr", "Batch", 0.6!)
        DetailField("TransmittalNmbr", "Transmittal", 1.3!)
        DetailField("VendorCode", "Vendor Code", 0.9!)
        DetailField("VendorName", "Vendor", 2.5!)
        DetailField("dteTransmittal", "Date", 0.9!, "d")
        DetailField("TotalClaimAmount", "Amount", 1.3!, "c", True)
    End Sub

End Class
