Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Transmittals: the runs that send an agency's approved claims to their vendors in batches, the
''' reprints, summaries and breakdowns of a batch, and the changes to a transmittal after it went out.
''' </summary>
Public Class Transmittals
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' The transmittals of an agency matching the filters, with their claims, compressed.
    ''' </summary>
    Public Function TransmittalsReport(ByVal nAgencyKey As Integer, ByVal nTransmittalKey As Integer, ByVal sTransmittalNmbr As String, _
                                       ByVal dtePaid As Date, ByVal sVendorKeys As String, ByVal bUnpaidOnly As Boolean, ByVal nEAPFPKey As Integer) As Byte()
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalsReport_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@TransmittalKey", SqlDbType.Int).Value = nTransmittalKey
            .Parameters.Add("@TransmittalNmbr", SqlDbType.VarChar, 50).Value = sTransmittalNmbr
            .Parameters.Add("@dtePaid", SqlDbType.DateTime).Value = dtePaid
            .Parameters.Add("@VendorKeys", SqlDbType.VarChar, 4000).Value = sVendorKeys
            .Parameters.Add("@UnpaidOnly", SqlDbType.Bit).Value = bUnpaidOnly
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
        End With
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' A transmittal run (bIsMoratorium: a moratorium run) gives the agency's approved claims not
    ''' yet sent (of the funds in sSelected, or all with bSelectAll; of one vendor, 0 all; dated up to
    ''' sEndClaimDate, "" any) the agency's next batch number and returns their rows; Nothing when
    ''' no claim qualified. A reprint (bIsReprint) returns the rows of batch nBatchNumber; Nothing when
    ''' it has none.
    ''' </summary>
    Public Function RunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, _
                                    ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, _
                                    ByVal sEndClaimDate As String, ByVal bIsMoratorium As Boolean) As Byte()
        If Not bIsReprint Then
            Dim oCmd As SqlCommand = getRoeCommand()
            With oCmd
                .CommandText = "Transmittals_run"
                .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
                .Parameters.Add("@SelectAll", SqlDbType.Bit).Value = bSelectAll
                .Parameters.Add("@Selected", SqlDbType.VarChar, 4000).Value = sSelected & ""
                .Parameters.Add("@EAPVendorKey", SqlDbType.Int).Value = nEAPVendorKey
                .Parameters.Add("@EndClaimDate", SqlDbType.DateTime).Value = DateParam(sEndClaimDate)
                .Parameters.Add("@IsMoratorium", SqlDbType.Bit).Value = bIsMoratorium
                .Parameters.Add("@UserKey", SqlDbType.Int).Value = If(oUser Is Nothing, 0, oUser.UserKey)
                .Parameters.Add("@BatchNmbr", SqlDbType.Int).Direction = ParameterDirection.Output
                .Parameters.Add("@ClaimCount", SqlDbType.Int).Direction = ParameterDirection.Output
            End With
            runSP(oCmd)
            If CInt(oCmd.Parameters("@ClaimCount").Value) = 0 Then Return Nothing
            nBatchNumber = CInt(oCmd.Parameters("@BatchNmbr").Value)
        End If
        Dim oRows As DataSet = runSPDS(ClaimRowsCommand(nAgencyKey, nBatchNumber, "", nSortOrder, nEAPVendorKey, bIsMoratorium))
        If oRows.Tables(0).Rows.Count = 0 Then Return Nothing
        Return Normetra.Utils.Compression.CompressDataSet(oRows, XmlWriteMode.WriteSchema)
    End Function

    ''' <summary>
    ''' The claim rows of a batch and/or transmittal number (0 / "": any) of the agency, sorted by
    ''' nSortOrder: 0 bill-to name, 1 account, 2 county, 3 location first; oIsMoratorium Nothing
    ''' takes both kinds of runs.
    ''' </summary>
    Public Function ClaimRows(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal nSortOrder As Integer, _
                              Optional ByVal nEAPVendorKey As Integer = 0, Optional ByVal oIsMoratorium As Object = Nothing) As Byte()
        Return RunSPCompressedDS(ClaimRowsCommand(nAgencyKey, nBatchNumber, sTransNumber, nSortOrder, nEAPVendorKey, oIsMoratorium))
    End Function

    Private Function ClaimRowsCommand(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal nSortOrder As Integer, _
                                      ByVal nEAPVendorKey As Integer, ByVal oIsMoratorium As Object) As SqlCommand
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalsReport_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@BatchNmbr", SqlDbType.Int).Value = nBatchNumber
            .Parameters.Add("@TransmittalNmbr", SqlDbType.VarChar, 50).Value = sTransNumber & ""
            .Parameters.Add("@SortOrder", SqlDbType.Int).Value = nSortOrder
            .Parameters.Add("@EAPVendorKey", SqlDbType.Int).Value = nEAPVendorKey
            .Parameters.Add("@IsMoratorium", SqlDbType.Bit).Value = IIf(oIsMoratorium Is Nothing, DBNull.Value, oIsMoratorium)
        End With
        Return oCmd
    End Function

    ''' <summary>
    ''' A batch, one row a transmittal and fund (oIsMoratorium as in ClaimRows).
    ''' </summary>
    Public Function TransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, Optional ByVal oIsMoratorium As Object = Nothing) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalSummary_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@BatchNmbr", SqlDbType.Int).Value = nBatchNumber
            .Parameters.Add("@IsMoratorium", SqlDbType.Bit).Value = IIf(oIsMoratorium Is Nothing, DBNull.Value, oIsMoratorium)
        End With
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' A batch or transmittal by the location that took the applications, one row a location,
    ''' transmittal and fund.
    ''' </summary>
    Public Function TransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalBreakdownSummary_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@BatchNmbr", SqlDbType.Int).Value = nBatchNumber
            .Parameters.Add("@TransmittalNmbr", SqlDbType.VarChar, 50).Value = sTransNumber & ""
        End With
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function UnpaidTransmittals(ByVal nAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "UnpaidTransmittals_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' The households of a batch's claims by account and premise ("acct+premise,...").
    ''' </summary>
    Public Function EDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalEDIResponseLookup_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@BatchNmbr", SqlDbType.Int).Value = nBatchNmbr
            .Parameters.Add("@AccountNmbrs", SqlDbType.VarChar, 8000).Value = sAccountNmbrs & ""
        End With
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' The date a transmittal came back from its vendor; no date (the client sends the short
    ''' date of Nothing) clears it.
    ''' </summary>
    Public Sub SetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalDateReturned_upd"
            .Parameters.Add("@TransmittalKey", SqlDbType.Int).Value = nTransmittalKey
            .Parameters.Add("@DateReturned", SqlDbType.DateTime).Value = DateParam(sDteReturned)
        End With
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' A transmittal taken back from fiscal once its ADMS draw is retracted.
    ''' </summary>
    Public Sub RetractTransmittal(ByVal nTransmittalKey As Integer)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TransmittalRetract_upd"
        oCmd.Parameters.Add("@TransmittalKey", SqlDbType.Int).Value = nTransmittalKey
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' The transmitted claims of the first table (ClaimKey with ClaimAmount, AccountNmbr and/or
    ''' PremiseCode) as the vendor corrected them, in one transaction.
    ''' </summary>
    Public Sub SaveTransmittalClaimUpdates(ByVal oDS As DataSet)
        Dim oTr As SqlTransaction = GetTransaction(IsolationLevel.ReadCommitted)
        Try
            For Each oRow As DataRow In oDS.Tables(0).Rows
                RunSPForRow("TransmittalClaimUpdates_upd", oRow, "", oTr)
            Next
            oTr.Commit()
        Catch
            oTr.Rollback()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A date the client sent as text; empty text or the date of Nothing (1/1/0001) is none.
    ''' </summary>
    Public Shared Function DateParam(ByVal sDate As String) As Object
        If sDate Is Nothing OrElse sDate.Trim = "" Then Return DBNull.Value
        Dim dDate As Date = CDate(sDate)
        If dDate = Date.MinValue Then Return DBNull.Value
        Return dDate
    End Function


End Class
End namespace
