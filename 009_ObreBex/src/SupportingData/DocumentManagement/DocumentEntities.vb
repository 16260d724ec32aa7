' Takes a compressed DataSet from the client and checks that it carries a DocumentEntities table.
' It keeps the whole set until Save writes that table through SaveDocumentEntities inside one
' read-committed transaction. LoadExisting must run before Save, or Save throws.
Imports Normetra.Security
Imports Normetra.Data
Imports System.Data.SqlClient
Imports Normetra.Utils
Imports JaldaDex
Imports System.Web

Namespace SupportingData.DocumentManagement

Partial Public Class DocumentEntities
    Inherits Base
    Private oMyDataSet As DataSet

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting(ByRef bData As Byte())
        Dim ds As DataSet = Compression.DecompressDataSet(bData)

        If ds.Tables.Contains("DocumentEntities") = False Then
            Throw New Exception("Could not find DataTable 'DocumentEntities' in passed in DataSet.")
        End If

        oMyDataSet = ds
    End Sub


    Public Sub Save()
        Dim oTr As SqlTransaction = Nothing

        If (oMyDataSet Is Nothing) Then
            Throw New Exception("Unable to Save. Invalid Data provided.")
        End If

        Try
            oTr = GetTransaction(IsolationLevel.ReadCommitted)

            SaveDocumentEntities(oMyDataSet.Tables("DocumentEntities"), oTr)


            oTr.Commit()

        Catch ex As Exception
            ' On any failure the transaction is rolled back and the exception rethrown, so no work
            ' done on oTr is committed, and Finally disposes oTr on both paths.
            If oTr IsNot Nothing Then
                oTr.Rollback()
            End If
            Throw ex
        Finally
            If oTr IsNot Nothing Then
                oTr.Dispose()
            End If
        End Try
    End Sub
End Class

End Namespace
