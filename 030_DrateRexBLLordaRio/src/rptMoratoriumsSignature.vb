''' <summary>
''' The signature sheet sent with a vendor's electronic moratorium: as the transmittal signature
''' sheet, with the count of claims and no amount.
''' </summary>
Public Class rptMoratoriumsSignature
    Inherits rptTransmittalsSignature

    Public Sub New()
        MyBase.New("Moratorium Signature Sheet", False)
    End Sub

End Class
