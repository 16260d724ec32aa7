' Stands in for the RIAA document storage service (RIAADocsIntegration, its service reference
' RIAADocsServiceReference and its settings RIAADocsServiceSettings) that 009's DocumentManagement
' calls: it keeps each document's bytes in a folder of the web site and gives them back by path.
Imports System.IO
Imports System.Web

Namespace Global.RIAADocsIntegration

''' <summary>
''' Where the stored documents live: the documents folder under the web application.
''' </summary>
Public Class RIAADocsServiceSettings
    Public Property StorageRoot As String = Path.Combine(HttpRuntime.AppDomainAppPath, "documents")
End Class

''' <summary>
''' Reads stored documents for DocumentManagement.GetDocument.
''' </summary>
Public Class ObreBex
    ''' <summary>
    ''' Fills oResults.DocumentStream with the file RelativeStoragePath\FileName under the
    ''' storage root; False when there is no such file.
    ''' </summary>
    Public Shared Function RetrieveRIAADocs(ByVal oSettings As RIAADocsServiceSettings, ByVal RelativeStoragePath As String, _
                                            ByVal FileName As String, ByRef oResults As RIAADocsServiceReference.ServiceReturnRetrieveValues) As Boolean
        Dim sPath As String = Path.Combine(oSettings.StorageRoot, RelativeStoragePath.Replace("\", Path.DirectorySeparatorChar), FileName)
        If Not File.Exists(sPath) Then Return False
        oResults.DocumentStream = File.ReadAllBytes(sPath)
        Return True
    End Function

    ''' <summary>
    ''' Stores a document's bytes where RetrieveRIAADocs reads them back: RelativeStoragePath\FileName
    ''' under the storage root.
    ''' </summary>
    Public Shared Sub StoreRIAADocs(ByVal oSettings As RIAADocsServiceSettings, ByVal RelativeStoragePath As String, _
                                    ByVal FileName As String, ByVal DocumentStream As Byte())
        Dim sPath As String = Path.Combine(oSettings.StorageRoot, RelativeStoragePath.Replace("\", Path.DirectorySeparatorChar), FileName)
        Directory.CreateDirectory(Path.GetDirectoryName(sPath))
        File.WriteAllBytes(sPath, DocumentStream)
    End Sub
End Class

Namespace RIAADocsServiceReference
    Public Class ServiceReturnRetrieveValues
        Public DocumentStream As Byte()
    End Class
End Namespace

End Namespace
