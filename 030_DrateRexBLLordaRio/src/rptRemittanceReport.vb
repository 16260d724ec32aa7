''' <summary>
''' The claims of a transmittal run with a negative amount (money the vendor returns), laid out as
''' the transmittals report with each transmittal's total remitted.
''' </summary>
Public Class rptRemittanceReport
    Inherits rptTransmittalsReport

    Public Sub New()
        MyBase.New("Remittance Report")
    End Sub

End Class
