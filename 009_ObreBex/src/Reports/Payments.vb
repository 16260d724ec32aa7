Imports DrateRex.BL
Imports Normetra.Utils.Compression
Imports JaldaDex
Imports ObreBex.SupportingData
Imports System.Data
Imports System.Security.Permissions
Imports Normetra.Utils.Encryption
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Payments: transmittals sent to fiscal (and the lists and reports of them), marked paid, and the
''' payment summaries of a paid date.
''' </summary>
Public Class Payments
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' Fetches the transmittal payment summary for one agency and paid date, then returns its first
    ''' table.
    ''' </summary>
    Private Function TransPaySummaryAttach(ByVal nAgencyKey As Integer, ByVal dPaid As Date, ByVal sVendorKeys As String) As DataTable
        Dim objTransmittals As Transmittals = New Transmittals
        Dim objDSTmpTransPaySum As DataSet
        Dim objDTTransPaySum As DataTable

        Try
            objDSTmpTransPaySum = DecompressDataSet(objTransmittals.TransmittalsReport(nAgencyKey, 0, "", dPaid, sVendorKeys, False, 0))
            ' Copy detaches the table from the decompressed DataSet; with no tables, Tables(0)
            ' throws.
            objDTTransPaySum = objDSTmpTransPaySum.Tables(0).Copy
            TransPaySummaryAttach = objDTTransPaySum
        Finally
            objTransmittals = Nothing
        End Try

    End Function

#Region "Remote Report Calls"

#End Region

    ''' <summary>
    ''' What the agency sent to fiscal on a date, one row a transmittal and fund.
    ''' </summary>
    Public Function FiscalSummary(ByVal nAgencyKey As Integer, ByVal dFiscal As Date) As Byte()
        Return DateCommand("FiscalSummary_sel", nAgencyKey, "@dteFiscal", dFiscal)
    End Function

    ''' <summary>
    ''' The agency's transmittals not yet sent to fiscal, or (bSentToFiscal) sent and not yet paid.
    ''' </summary>
    Public Function SendToFiscalList(ByVal nAgencyKey As Integer, ByVal bSentToFiscal As Boolean) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TransmittalsFiscal_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        oCmd.Parameters.Add("@SentToFiscal", SqlDbType.Bit).Value = bSentToFiscal
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' The transmittals of sTransmittalKeys ("1,2") sent to fiscal today.
    ''' </summary>
    Public Sub SetTransSentToFiscal(ByVal sTransmittalKeys As String)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TransmittalsSentToFiscal_upd"
        oCmd.Parameters.Add("@TransmittalKeys", SqlDbType.VarChar, 8000).Value = sTransmittalKeys & ""
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' The transmittals of sTransmittalKeys ("1,2") and their claims paid on dPaid.
    ''' </summary>
    Public Sub SetTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TransmittalsDatePaid_upd"
        oCmd.Parameters.Add("@TransmittalKeys", SqlDbType.VarChar, 8000).Value = sTransmittalKeys & ""
        oCmd.Parameters.Add("@dtePaid", SqlDbType.DateTime).Value = dPaid.Date
        runSP(oCmd)
    End Sub

    Public Function MarkedPaidDateList(ByVal nAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "MarkedPaidDates_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function VendorMarkedPaidList(ByVal nAgencyKey As Integer, ByVal dPaid As Date) As Byte()
        Return DateCommand("VendorMarkedPaid_sel", nAgencyKey, "@dtePaid", dPaid)
    End Function

    Public Function TransSentToFiscalReport(ByVal nAgencyKey As Integer, ByVal dFiscal As Date) As Byte()
        Return DateCommand("TransSentToFiscalReport_sel", nAgencyKey, "@dteFiscal", dFiscal)
    End Function

    ''' <summary>
    ''' The transmittals paid on dPaid of the vendors in sVendorKeys ("1,2"; "" all) as table
    ''' TransPaySummary, with their claims as table TransPaySummaryAttach when bGenerateAttach.
    ''' </summary>
    Public Function TransPaySummary(ByVal nAgencyKey As Integer, ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TransPaySummary_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        oCmd.Parameters.Add("@dtePaid", SqlDbType.DateTime).Value = dPaid.Date
        oCmd.Parameters.Add("@VendorKeys", SqlDbType.VarChar, 4000).Value = sVendorKeys & ""
        Dim oDS As DataSet = runSPDS(oCmd, Nothing, True)
        oDS.Tables(0).TableName = "TransPaySummary"
        If bGenerateAttach Then
            Dim oDT As DataTable = TransPaySummaryAttach(nAgencyKey, dPaid.Date, sVendorKeys & "")
            oDT.TableName = "TransPaySummaryAttach"
            oDS.Tables.Add(oDT)
        End If
        Return CompressDataSet(oDS, XmlWriteMode.WriteSchema)
    End Function

    Private Function DateCommand(ByVal sProcName As String, ByVal nAgencyKey As Integer, ByVal sDateParam As String, ByVal dDate As Date) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        oCmd.Parameters.Add(sDateParam, SqlDbType.DateTime).Value = dDate.Date
        Return RunSPCompressedDS(oCmd)
    End Function


End Class

End namespace
