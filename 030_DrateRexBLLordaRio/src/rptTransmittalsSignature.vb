''' <summary>
''' The signature sheet sent with a vendor's electronic transmittal: the transmittal's number,
''' vendor, batch and date, its count of claims and total amount, and the lines to sign.
''' </summary>
Public Class rptTransmittalsSignature
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        Me.New("Transmittal Signature Sheet", True)
    End Sub

    Protected Sub New(ByVal sTitle As String, ByVal bAmount As Boolean)
        MyBase.New(sTitle)
        GroupBy("TransmittalNmbr", "TransmittalNmbr", "Transmittal", "VendorName", "Vendor", "BatchNmbr", "Batch", "dteTransmittal", "Transmittal Date")
        If bAmount Then DetailField("ClaimAmount", "Amount", 1.0!, "c", True)
        Me.Detail.Visible = False
        SignatureLine("Agency Signature: ______________________________    Date: __________")
        SignatureLine("Vendor Signature: ______________________________    Date: __________")
    End Sub

End Class
