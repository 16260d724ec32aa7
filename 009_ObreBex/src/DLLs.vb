Imports Normetra.Data
Imports Normetra.Utils
Imports System.IO
Imports System.Web

Public Class DLLs
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Returns the files the client lacks or whose checksum differs, plus a final entry carrying
    ''' the whole server manifest. Nothing from the client sends every file. When no file qualifies
    ''' it returns Nothing, and the manifest entry is left out too.
    ''' </summary>
    Public Function GetDLLFiles(ByVal bClientVersions() As Byte) As DLLFile()

        'Steps:
        'Decompress the dataset
        'loop through the DLL Files dataset
        'if not in the dataset or if the file hash is different
        'flag file to be sent
        Dim bNewerVersionAvailable As Boolean
        Dim bSendAll As Boolean = False
        Dim oClientData As DataSet = Nothing
        Dim oServerData As New DataSet
        Dim oDRServer As DataRow
        Dim oDRFound As DataRow
        Dim PrimKey(0) As Object
        Dim oDLLFiles() As DLLFile = Nothing
        Dim nCount As Integer = 0
        Dim sLogPath As String = HttpRuntime.AppDomainAppPath.ToString & "log\dlllog.txt"

        If bClientVersions Is Nothing Then
            bSendAll = True
        Else
            oClientData = Compression.DecompressDataSet(bClientVersions)
        End If


        ' Paths are joined by plain concatenation, so AppFilesDirectory must end with a separator.
        Dim sOurPath As String = HttpRuntime.AppDomainAppPath.ToString & CStr(System.Configuration.ConfigurationManager.AppSettings("AppFilesDirectory"))

        oServerData.ReadXml(sOurPath & CStr(System.Configuration.ConfigurationManager.AppSettings("AppFilesDS")))

        'Build a datatable of files each entry contains
        ' the filepath and hash


        For Each oDRServer In oServerData.Tables(0).Rows
            'Find matching entry in clientData
            'compare hash, return files needing to be 
            'downloaded

            bNewerVersionAvailable = False

            If Not bSendAll Then
                'Create Primary Key
                PrimKey(0) = oDRServer.Item("FileName")
                ' Rows.Find needs a primary key on FileName in the client table; without one it
                ' throws.
                oDRFound = oClientData.Tables(0).Rows.Find(PrimKey)

                'we should always find the entry by the file path
                'in our lookup table get from the server
                If oDRFound IsNot Nothing Then
                    'Did we find the matching entry?
                    'if so then compare CheckSums

                    If oDRServer.Item("CheckSum") <> oDRFound("CheckSum") Then
                        bNewerVersionAvailable = True
                    End If
                Else
                    bNewerVersionAvailable = True
                End If
            Else
                bNewerVersionAvailable = True
            End If

            'special cases
            If oDRServer("FileName") = "rappset.riaa" Then
                bNewerVersionAvailable = True
            End If

            If bNewerVersionAvailable Then
                'Assign the Existing array to the new array, leaving empty spot at the end
                ReDim Preserve oDLLFiles(nCount)
                'Set the current entry on the list
                oDLLFiles.SetValue(New DLLFile, nCount)
                With oDLLFiles(nCount)
                    .FilePath = CStr(oDRServer("FileName"))
                    .CheckSum = CStr(oDRServer("CheckSum"))
                    ' The file on disk carries a ".riaac" suffix that FilePath does not.
                    .FileBytes = Normetra.Utils.FileSystem.GetFileData(CStr(sOurPath + oDRServer("FileName") + ".riaac"))
                End With
                nCount += 1
            End If
        Next

        'Add the last entry to the array -- the dataset with all the files
        If oDLLFiles IsNot Nothing Then
            ReDim Preserve oDLLFiles(nCount)
            'Set the current entry on the list
            oDLLFiles.SetValue(New DLLFile, nCount)
            ' An empty CheckSum marks this manifest entry. Writing the schema keeps column types
            ' and keys when the client reads it back.
            With oDLLFiles(nCount)
                .FilePath = CStr(System.Configuration.ConfigurationManager.AppSettings("AppFilesDirectory")) & CStr(System.Configuration.ConfigurationManager.AppSettings("AppFilesDS"))
                .CheckSum = ""
                .FileBytes = Compression.CompressDataSet(oServerData, XmlWriteMode.WriteSchema)
            End With
        End If


        Return oDLLFiles
    End Function

    ''' <summary>
    ''' Deletes and restarts the log once it passes 50000 bytes. Every exception is swallowed, so
    ''' logging never fails the caller.
    ''' </summary>
    Private Sub LogAction(ByVal sLogFilePath As String, ByVal sMessage As String)

        Try
            Dim oFileInfo As FileInfo
            Dim oSw As StreamWriter
            If Not File.Exists(sLogFilePath) Then
                oSw = File.CreateText(sLogFilePath)
            Else
                oFileInfo = New FileInfo(sLogFilePath)
                If oFileInfo.Length > 50000 Then
                    oFileInfo.Delete()
                    oSw = File.CreateText(sLogFilePath)
                Else
                    oSw = New StreamWriter(sLogFilePath, True)
                End If
            End If
            oSw.WriteLine(sMessage)
            oSw.Close()

        Catch ex As Exception

        End Try

    End Sub
End Class
