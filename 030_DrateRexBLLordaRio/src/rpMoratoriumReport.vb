''' <summary>
''' The moratorium claims (amount 0) of a run or a reprinted batch, and the payment summary's
''' attachment (024): for each transmittal its number, vendor, batch and date, then one line per
''' claim with the account, the bill-to name and the service address, and the count of claims.
''' </summary>
Public Class rpMoratoriumReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Moratorium Report")
        GroupBy("TransmittalNmbr", "TransmittalNmbr", "Transmittal", "VendorName", "Vendor", "BatchNmbr", "Batch", "dteTransmittal", "Transmittal Date")
        DetailField("AccountNmbr", "Account", 1.2!)
        DetailField("PremiseCode", "Premise", 0.8!)
        DetailField("BillToLastName", "Last Name", 1.3!)
        DetailField("BillToFirstName", "First Name", 1.1!)
        DetailField("HOHAddress1", "Address", 1.9!)
        DetailField("HOHCity", "City", 1.2!)
    End Sub

End Class
