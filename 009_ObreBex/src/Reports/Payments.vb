Imports DrateRex.BL
Imports Normetra.Utils.Compression
Imports JaldaDex
Imports ObreBex.SupportingData
Imports System.Data
Imports System.Security.Permissions
Imports Normetra.Utils.Encryption

Namespace Reports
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

End Class

End namespace
