''' <summary>
''' The claims a vendor's electronic response reports as corrected (response code 1), read from
''' the response file into VendorResponseDS: for each transmittal its claims with the client, the
''' address, the account and premise, and the amount.
''' </summary>
Public Class rptTransmittalResponseCorrected
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        Me.New("Vendor Transmittal Response - Corrected Claims")
    End Sub

    Protected Sub New(ByVal sTitle As String)
        MyBase.New(sTitle)
        GroupBy("TransmittalNmbr", "AgencyName", "Agency", "TransmittalNmbr", "Transmittal", "BatchNmbr", "Batch", "VendorCode", "Vendor Code", "ResponseDate", "Response Date")
        DetailField("LastName", "Last Name", 1.0!)
        DetailField("FirstName", "First Name", 0.9!)
        DetailField("HouseNmbr", "House", 0.5!)
        DetailField("Address", "Address", 1.3!)
        DetailField("AccountNmbr", "Account", 0.9!)
        DetailField("PremiseCode", "Premise", 0.6!)
        DetailField("ResponseDetail", "Detail", 1.4!)
        DetailField("ClaimAmount", "Amount", 0.9!, "c", True)
    End Sub

End Class
