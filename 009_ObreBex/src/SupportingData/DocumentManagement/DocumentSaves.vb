Imports System.Data.SqlClient

Namespace SupportingData.DocumentManagement

' The row savers the document classes' Save methods call: every row of the table goes to the
' _cod procedure (or the _del procedure for the deleted-rows table) with its columns as
' parameters, inside the caller's transaction.

Partial Public Class DocumentManagement
    ''' <summary>
    ''' Every row goes to Documents_cod whatever its RowState. A row carrying DocumentStream content
    ''' then has the file handed to RIAADocs under its RelativeStoragePath and FileName, a call that
    ''' is not given oTr.
    ''' </summary>
    Private Sub SaveDocuments(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("Documents_cod", row, "", oTr)
            If oDT.Columns.Contains("DocumentStream") AndAlso Not IsDBNull(row("DocumentStream")) Then
                RIAADocsIntegration.ObreBex.StoreRIAADocs(New RIAADocsIntegration.RIAADocsServiceSettings(), row("RelativeStoragePath"), row("FileName"), row("DocumentStream"))
            End If
        Next
    End Sub
End Class

Partial Public Class DocumentEntities
    ''' <summary>
    ''' As with documents, each row is sent to the procedure with no RowState check, so the table
    ''' must hold only rows meant to be saved.
    ''' </summary>
    Private Sub SaveDocumentEntities(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("DocumentEntities_cod", row, "", oTr)
        Next
    End Sub
End Class

Partial Public Class DocumentTypes
    Private Sub SaveDocumentTypes(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("DocumentTypes_cod", row, "", oTr)
        Next
    End Sub

    ''' <summary>
    ''' Each row of this table is passed to the _del procedure, so it must hold only the types to
    ''' remove.
    ''' </summary>
    Private Sub DeleteDocumentTypes(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("DocumentTypes_del", row, "", oTr)
        Next
    End Sub
End Class

Partial Public Class DocumentTypeEntityTypes
    Private Sub SaveDocumentTypeEntityTypes(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("DocumentTypeEntityTypes_cod", row, "", oTr)
        Next
    End Sub

    ''' <summary>
    ''' Same pattern as the document types: every row here goes to the _del procedure.
    ''' </summary>
    Private Sub DeleteDocumentTypeEntityTypes(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("DocumentTypeEntityTypes_del", row, "", oTr)
        Next
    End Sub
End Class

End Namespace
