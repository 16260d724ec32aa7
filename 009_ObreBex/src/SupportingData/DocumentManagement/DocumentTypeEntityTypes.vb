' Receives two compressed DataSets from the client: one with current DocumentTypeEntityTypes rows
' and one with rows the client removed. Save applies both in one read-committed transaction,
' saving first and then deleting. LoadExisting must run before Save.
Imports Normetra.Security
Imports Normetra.Data
Imports System.Data.SqlClient
Imports Normetra.Utils
Imports JaldaDex
Imports System.Web

Namespace SupportingData.DocumentManagement

Partial Public Class DocumentTypeEntityTypes
    Inherits Base
    Private oMyDataSet As DataSet
    Private _oMyDeletedDataSet As DataSet

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting(ByRef bData As Byte(), ByRef bDeletedData As Byte())
        Dim ds As DataSet = Compression.DecompressDataSet(bData)
        ' Only the main set is checked for the DocumentTypeEntityTypes table; the deleted set is
        ' kept as it arrives.
        Dim dsDeleted As DataSet = Compression.DecompressDataSet(bDeletedData)

        If ds.Tables.Contains("DocumentTypeEntityTypes") = False Then
            Throw New Exception("Could not find DataTable 'DocumentTypeEntityTypes' in passed in DataSet.")
        End If

        oMyDataSet = ds
        _oMyDeletedDataSet = dsDeleted
    End Sub
    Public Sub Save()
        Dim oTr As SqlTransaction = Nothing

        If (oMyDataSet Is Nothing) Then
            Throw New Exception("Unable to Save. Invalid Data provided.")
        End If

        Try
            oTr = GetTransaction(IsolationLevel.ReadCommitted)

            SaveDocumentTypeEntityTypes(oMyDataSet.Tables("DocumentTypeEntityTypes"), oTr)
            DeleteDocumentTypeEntityTypes(_oMyDeletedDataSet.Tables("DocumentTypeEntityTypes"), oTr)

            ' Commit comes only after both the save and the delete return; an exception from
            ' either rolls back both.
            oTr.Commit()

        Catch ex As Exception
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
