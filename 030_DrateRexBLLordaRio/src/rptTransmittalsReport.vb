''' <summary>
''' The transmittals of a run, a reprinted batch or one transmittal number: for each transmittal its
''' number, vendor, batch and date, then one line per claim with the account, the bill-to name, the
''' service address, the fund and the amount, and the transmittal's total. The caller hands the claim
''' rows of getRunTransmittals / getTransmittalReportByTransNumber in as DataSource, sorted by
''' transmittal.
''' </summary>
Public Class rptTransmittalsReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        Me.New("Transmittals")
    End Sub

    Protected Sub New(ByVal sTitle As String)
        MyBase.New(sTitle)
        GroupBy("TransmittalNmbr", "TransmittalNmbr", "Transmittal", "VendorName", "Vendor", "BatchNmbr", "Batch", "dteTransmittal", "Transmittal Date")
        DetailField("AccountNmbr", "Account", 1.2!)
        DetailField("BillToLastName", "Last Name", 1.2!)
        DetailField("BillToFirstName", "First Name", 1.0!)
        DetailField("HOHAddress1", "Address", 1.6!)
        DetailField("FundName", "Fund", 1.2!)
        DetailField("ClaimAmount", "Amount", 0.8!, "c", True)
    End Sub

End Class
