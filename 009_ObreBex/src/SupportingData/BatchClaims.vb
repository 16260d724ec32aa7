Imports System.Data.SqlClient

Namespace SupportingData
''' <summary>
''' Batch claims: the applications that qualify for a claim by their existing claims and household,
''' the claims created for them under one batch name, and the batches and their claims read back.
''' </summary>
Public Class BatchClaims
    Inherits Base

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The applications of the criteria row (table 0 of oDS: ProgramYear, EAPFPKey, ClaimTypeCK and
    ''' the household filters, DBNull for not filtered) in the agency, one row a qualifying claim.
    ''' </summary>
    Public Function QualifiedClaimsList(ByVal nAgencyKey As Integer, ByVal oDS As DataSet) As Byte()
        Dim oCriteria As DataRow = oDS.Tables(0).Rows(0)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "QualifiedClaims_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        For Each oCol As DataColumn In oDS.Tables(0).Columns
            ' The form's key columns are UInt32, which SqlClient does not take.
            Dim oValue As Object = oCriteria(oCol)
            If TypeOf oValue Is UInteger Then oValue = CLng(oValue)
            oCmd.Parameters.AddWithValue("@" & oCol.ColumnName, oValue)
        Next
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Creates one claim for each row of table 0 of oDS (an application with its vendor, account,
    ''' fund, claim type, amount, units, date and BatchClaimID) under its batch, in one transaction,
    ''' and returns the number of claims and dollars created.
    ''' </summary>
    Public Function CreateBatchClaims(ByVal nAgencyKey As Integer, ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal) As Double()
        Dim aTotals() As Double = New Double(1) {}
        Dim nUserKey As Integer = If(oUser Is Nothing, 0, oUser.UserKey)
        Dim oBatchKeys As New Hashtable
        Dim oTr As SqlTransaction = GetTransaction(IsolationLevel.ReadCommitted)
        Try
            For Each oRow As DataRow In oDS.Tables(0).Rows
                Dim sBatchClaimID As String = CStr(oRow("BatchClaimID"))
                If Not oBatchKeys.ContainsKey(sBatchClaimID) Then
                    Dim oBatch As SqlCommand = getRoeCommand()
                    With oBatch
                        .CommandText = "BatchClaims_ins"
                        .Parameters.Add("@BatchClaimID", SqlDbType.VarChar, 50).Value = sBatchClaimID
                        .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
                        .Parameters.Add("@UserKey", SqlDbType.Int).Value = nUserKey
                        .Parameters.Add("@TtlClaims", SqlDbType.Int).Value = TtlClaims
                        .Parameters.Add("@TtlAllocatedAmt", SqlDbType.Money).Value = TtlAllocatedAmt
                        .Parameters.Add("@BatchClaimKey", SqlDbType.Int).Direction = ParameterDirection.Output
                    End With
                    runSP(oBatch, oTr)
                    oBatchKeys(sBatchClaimID) = oBatch.Parameters("@BatchClaimKey").Value
                End If

                Dim oCmd As SqlCommand = getRoeCommand()
                oCmd.CommandText = "BatchClaim_ins"
                For Each sColumn As String In New String() {"ApplicationKey", "LocationKey", "EAPVendorKey", "EAPFPKey", "ClaimTypeCK", _
                        "BillToFirstName", "BillToLastName", "AccountNmbr", "PremiseCode", "dteClaim", "ClaimAmount", "UnitCount"}
                    oCmd.Parameters.AddWithValue("@" & sColumn, IIf(oRow.Table.Columns.Contains(sColumn), oRow(sColumn), DBNull.Value))
                Next
                oCmd.Parameters.Add("@UserKey", SqlDbType.Int).Value = nUserKey
                oCmd.Parameters.Add("@BatchClaimKey", SqlDbType.Int).Value = oBatchKeys(sBatchClaimID)
                oCmd.Parameters.Add("@ClaimKey", SqlDbType.Int).Direction = ParameterDirection.Output
                runSP(oCmd, oTr)
                aTotals(0) += 1
                aTotals(1) += CDbl(oRow("ClaimAmount"))
            Next
            oTr.Commit()
        Catch
            oTr.Rollback()
            Throw
        End Try
        Return aTotals
    End Function

    ''' <summary>
    ''' The batch named BatchClaimID, or ("") all the agency's batches.
    ''' </summary>
    Public Function ChkBatchClaimID(ByVal nAgencyKey As Integer, ByVal BatchClaimID As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "BatchClaimIDs_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        oCmd.Parameters.Add("@BatchClaimID", SqlDbType.VarChar, 50).Value = BatchClaimID & ""
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' The claims of a batch, given by its name or its key, with the households' addresses.
    ''' </summary>
    Public Function GetBatchClaimsByBatchId(ByVal BatchClaimID As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "BatchClaimsByBatchId_sel"
        oCmd.Parameters.Add("@BatchClaimID", SqlDbType.VarChar, 50).Value = BatchClaimID & ""
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
