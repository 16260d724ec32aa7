' Keeps a client-sent compressed DataSet holding a Documents table, and Save writes that table in
' one read-committed transaction. Separately, GetDocument fetches a stored document's bytes from
' the RIAADocs service. LoadExisting must run before Save, which otherwise throws. GetDocument
' needs no loaded data and can be called on its own.
Imports Normetra.Security
Imports Normetra.Data
Imports System.Data.SqlClient
Imports Normetra.Utils
Imports JaldaDex
Imports System.Web
Imports RIAADocsIntegration

Namespace SupportingData.DocumentManagement

Partial Public Class DocumentManagement
    Inherits Base
    Private oMyDataSet As DataSet

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Throws unless the decompressed set has a Documents table.
    ''' </summary>
    Public Sub LoadExisting(ByRef bData As Byte())
        Dim ds As DataSet = Compression.DecompressDataSet(bData)

        If ds.Tables.Contains("Documents") = False Then
            Throw New Exception("Could not find DataTable 'Documents' in passed in DataSet.")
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

            SaveDocuments(oMyDataSet.Tables("Documents"), oTr)


            oTr.Commit()

        Catch ex As Exception
            ' Rollback runs only when GetTransaction succeeded; the exception is rethrown and
            ' Finally disposes the transaction on both paths.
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

    Public Function GetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String, ByVal Ext As String) As Byte()
        Dim oServiceSettings As New RIAADocsServiceSettings()
        Dim bStatus As Boolean
        Dim oResults As New RIAADocsServiceReference.ServiceReturnRetrieveValues

        ' RetrieveRIAADocs fills oResults and reports success through its return value. A False
        ' status makes this method return Nothing, so callers must test for Nothing before using
        ' the bytes.
        bStatus = RIAADocsIntegration.ObreBex.RetrieveRIAADocs(oServiceSettings, RelativeStoragePath, FileName, oResults)
        If bStatus Then
            Return oResults.DocumentStream
        End If
        Return Nothing
    End Function

End Class

End Namespace
