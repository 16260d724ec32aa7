''' <summary>
''' The fiscal summary of the transmittals of one date: the agency and the date, then the lines
''' FiscalSummary computed (one per transmittal with its vendor, fund and amount, then the count,
''' the totals by funding program and the grand total), in line number order.
''' </summary>
Public Class rptFiscalSummary
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal dtSummary As DataTable, ByVal sAgencyName As String, ByVal sDate As String)
        MyBase.New("Fiscal Summary")
        HeaderField("txtAgency", "Agency").Text = sAgencyName
        HeaderField("txtDate", "Transmittal Date").Text = sDate
        DetailField("TransmittalNmbr", "Transmittal", 1.6!)
        DetailField("VendorName", "Vendor", 3.0!)
        DetailField("FundName", "Fund", 1.6!)
        DetailField("TransmittalAmount", "Amount", 1.3!, "c")
        Dim dvSummary As New DataView(dtSummary)
        dvSummary.Sort = "LineNumber"
        Me.DataSource = dvSummary
    End Sub

End Class
