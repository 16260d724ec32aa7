''' <summary>
''' The claims a vendor's electronic response rejects (response code 2), with the reject reason in
''' the detail column; laid out as the corrected claims report.
''' </summary>
Public Class rptTransmittalResponseRejected
    Inherits rptTransmittalResponseCorrected

    Public Sub New()
        MyBase.New("Vendor Transmittal Response - Rejected Claims")
    End Sub

End Class
