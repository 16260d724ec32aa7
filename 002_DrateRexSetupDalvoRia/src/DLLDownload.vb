Imports System
Imports System.IO
Imports System.Data
Imports System.Configuration
Imports System.Windows.Forms
Imports Normetra.Utils
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAASplash
Imports System.Security.Cryptography
Imports System.Web.Services


''' <summary>
''' Brings the application's files up to date from a central web service, with a backup and rollback
''' step. StartDLLDownload shows a splash form and, when Ping reports the machine online, runs
''' TryDLLDownload until it succeeds or the user declines a retry. TryDLLDownload sends the
''' compressed local versions file through the shared DLLProxy and gets back a list of files. It
''' writes those files to a staging folder, moves the current files to a backup folder and copies
''' the staged files into place. It then checks every SHA1 checksum and puts the backups back on any
''' error. DLLProxy wraps the generated service client and turns connection failures into
''' IsNotOnlineException.
''' </summary>
Public Class DLLDownload
    ''' <summary>
    ''' Shared for the class lifetime; its constructor reads the service URL from configuration, so
    ''' a missing key fails on first use of DLLDownload.
    ''' </summary>
    Private Shared _oDLLProxy As New DLLProxy
    ''' <summary>
    ''' Disposed and cleared in StartDLLDownload's Finally block.
    ''' </summary>
    Private Shared _oFrm As New SplashScreen

#Region "DLL Download"

#Region "Public Functions"

    ''' <summary>
    ''' Returns True once an attempt succeeds. When Ping.IsOnline is false no Return runs, so the
    ''' function yields the Boolean default, False.
    ''' </summary>
    Public Shared Function StartDLLDownload() As Boolean
        Dim bContinue As Boolean = True
        Dim oAnswer As DialogResult = DialogResult.Yes

        Try

            _oFrm.Show()
            ' Lets the splash form paint before the blocking network work begins.
            Application.DoEvents()

            If Ping.IsOnline() Then

                Do Until (oAnswer = DialogResult.No)

                    bContinue = TryDLLDownload()

                    If bContinue = True Then
                        Exit Do
                    End If

                    ' Asked only after a failed attempt; answering No ends the loop with bContinue
                    ' still False.
                    oAnswer = MessageBox.Show("Problems occured while attempting to update the application.  Would you like to try again?", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                Loop

                If bContinue = False Then
                    Return False
                Else
                    Return True
                End If
            End If

        Finally
            ' Runs on success, failure or exception, so the splash never stays on screen.
            _oFrm.Hide()
            If Not _oFrm Is Nothing Then
                _oFrm.Dispose()
                _oFrm = Nothing
            End If

        End Try

    End Function

    ''' <summary>
    ''' Returns Not bError. An IsNotOnlineException is caught without setting bError, so being
    ''' offline counts as success here.
    ''' </summary>
    Private Shared Function TryDLLDownload() As Boolean
        Dim bError As Boolean
        bError = False

        Dim dNewVersionDS As New DataSet

        Dim oAppSettings As AppSettings
        Dim oDLLFile As RIAADLLFile
        Dim oRow As DataRow

        Dim oOldAppFilesDir As System.IO.DirectoryInfo
        Dim oNewAppFilesDir As System.IO.DirectoryInfo
        Dim bData As Byte()

        Dim oDLLs As RIAADLLFile()

        Dim sLogFilePath As String
        Dim sPath As String
        Dim sPermDLLs As String
        Dim sOldVersionPath As String
        Dim sNewVersionPath As String
        Dim sNewAppFilesPath As String
        Dim sOldAppFilesPath As String

        Dim iAgencyKey As Integer

        oAppSettings = New AppSettings(FileSystem.ApplicationPath & ConfigurationManager.AppSettings.Item("riaaappsettings"))

        Dim oFrm As New DrateRex.BL.RIAASplash.StatusBar

        Try

            Try

                oFrm.StatusDescription = "Checking for Application Updates"
                oFrm.StatusMaxValue = 11

                oFrm.Show()

                sLogFilePath = FileSystem.ApplicationPath & "TempLog.txt"

                ' The log is cleared at the start, so it holds only this attempt's steps.
                If File.Exists(sLogFilePath) Then
                    File.Delete(sLogFilePath)
                End If

                sOldVersionPath = FileSystem.ApplicationPath & oAppSettings.GetValue("DLLVersionsData")
                sNewAppFilesPath = FileSystem.ApplicationPath & oAppSettings.GetValue("newappfiles")
                sOldAppFilesPath = FileSystem.ApplicationPath & oAppSettings.GetValue("oldappfiles")
                ' This path holds a copy of the current versions file taken before replacement;
                ' rollback restores from it.
                sNewVersionPath = FileSystem.ApplicationPath & oAppSettings.GetValue("oldversionfile")

                ' Read before the update and written back after cleanup, so the stored agency key
                ' keeps this value whatever the update writes.
                iAgencyKey = CInt(oAppSettings.GetValue("agencykey"))

                ' Plain text list consulted by CheckIfPermanente; files matched there are never
                ' staged, backed up, replaced or checked.
                sPermDLLs = oAppSettings.GetValue("permanentedlls")

                oNewAppFilesDir = New System.IO.DirectoryInfo(sNewAppFilesPath)
                oOldAppFilesDir = New System.IO.DirectoryInfo(sOldAppFilesPath)

                LogAction(sLogFilePath, "Get Directories")

                ' Checksums are recomputed from the files on disk before the versions file is
                ' sent, so the service sees the real local state.
                RefreshCurrentVersionFile(sOldVersionPath)
                oFrm.IncrementStatusBar()

                Try
                    ' A missing versions file or folder sends Nothing to the service instead of
                    ' failing the attempt.
                    bData = Compression.Compress(FileSystem.GetFileData(sOldVersionPath))
                Catch ex As System.IO.FileNotFoundException
                    bData = Nothing
                Catch ex As System.IO.DirectoryNotFoundException
                    bData = Nothing
                End Try


                LogAction(sLogFilePath, "Get current versions file")
                oFrm.IncrementStatusBar()

                'Download All The Files

                oDLLs = CheckFilePaths(_oDLLProxy.getDLLs(bData), FileSystem.ApplicationPath, sNewAppFilesPath, sOldAppFilesPath)
                ' Nothing here means the service returned no files, so every install step is
                ' skipped and the attempt succeeds.
                If Not oDLLs Is Nothing Then

                    oFrm.StatusDescription = "Installing the Application Updates"
                    oFrm.IncrementStatusBar()
                    'Create The Files at the New Location
                    For Each oDLLFile In oDLLs
                        ' First pass: each non-permanent file is written under the staging folder.
                        ' The entry with an empty CheckSum is the new versions dataset; it is
                        ' loaded into dNewVersionDS and its staged path kept in sPath.
                        If CheckIfPermanente(sPermDLLs, oDLLFile.FilePath) = False Then

                            LogAction(sLogFilePath, "Create New File: " & oDLLFile.FilePath)

                            CheckDirectoryExists(sNewAppFilesPath & oDLLFile.FilePath)

                            Compression.WriteCompressedByteToFile(oDLLFile.FileBytes, sNewAppFilesPath & oDLLFile.FilePath, True)

                            If oDLLFile.CheckSum = "" Then
                                sPath = sNewAppFilesPath & oDLLFile.FilePath
                                dNewVersionDS.ReadXml(sPath)
                            End If
                        End If

                    Next
                    oFrm.IncrementStatusBar()

                    'Move The Old Files To A Different Location
                    For Each oDLLFile In oDLLs
                        ' Second pass: current files go to the backup folder. The versions entry
                        ' is copied, not moved, so the application folder keeps a working copy.
                        If CheckIfPermanente(sPermDLLs, oDLLFile.FilePath) = False Then
                            LogAction(sLogFilePath, "Move to old location: " & oDLLFile.FilePath)

                            If oDLLFile.CheckSum <> "" Then
                                MoveFile(FileSystem.ApplicationPath & oDLLFile.FilePath, sOldAppFilesPath & oDLLFile.FilePath)
                            Else
                                MoveFile(FileSystem.ApplicationPath & oDLLFile.FilePath, sNewVersionPath, True)
                            End If
                        End If

                    Next
                    oFrm.IncrementStatusBar()
                    'Move Files At Perm Location
                    For Each oDLLFile In oDLLs
                        LogAction(sLogFilePath, "Move to Perm Location: " & oDLLFile.FilePath)
                        If CheckIfPermanente(sPermDLLs, oDLLFile.FilePath) = False Then
                            ' MoveFile deletes an existing target first, which lets a copy succeed
                            ' over a file that was not moved away.
                            MoveFile(sNewAppFilesPath & oDLLFile.FilePath, FileSystem.ApplicationPath & oDLLFile.FilePath, True)
                        End If

                    Next
                    oFrm.IncrementStatusBar()
                    'Validate Checksums
                    For Each oRow In dNewVersionDS.Tables(0).Rows
                        If CheckIfPermanente(sPermDLLs, CStr(oRow("FileName"))) = False Then
                            LogAction(sLogFilePath, "Validate Checksum: " + oRow("FileName"))
                            If oRow("CheckSum") <> GenerateCheckSum(FileSystem.ApplicationPath + oRow("FileName")) Then
                                Throw New Exception("Invalid File: " + FileSystem.ApplicationPath + oRow("FileName"))
                            End If
                        End If
                    Next
                    oFrm.IncrementStatusBar()
                    LogAction(sLogFilePath, "Move new Versions dS")
                    ' Runs last, so a failure in any earlier step leaves the previous versions
                    ' file in place.
                    MoveFile(sPath, sOldVersionPath, True)

                End If

            Catch wex As IsNotOnlineException

            Catch ex As Exception
                ' Message, stack trace and source are appended for diagnosis; the user only sees
                ' the retry prompt.
                LogAction(sLogFilePath, ex.Message)
                LogAction(sLogFilePath, ex.StackTrace)
                LogAction(sLogFilePath, ex.Source)
                bError = True

            End Try

            oFrm.StatusDescription = "Cleaning Up Files"
            oFrm.IncrementStatusBar()

            Try
                ' Rollback: backups return from the backup folder and the versions file from its
                ' copy. MoveFile does nothing when the source is missing, so files never backed up
                ' stay as they are.
                If bError = True Then
                    If Not oDLLs Is Nothing Then
                        For Each oDLLFile In oDLLs
                            If CheckIfPermanente(sPermDLLs, oDLLFile.FilePath) = False Then
                                If oDLLFile.CheckSum <> "" Then
                                    MoveFile(sOldAppFilesPath & oDLLFile.FilePath, FileSystem.ApplicationPath & oDLLFile.FilePath)
                                Else
                                    MoveFile(sNewVersionPath, FileSystem.ApplicationPath & oDLLFile.FilePath)
                                End If
                            End If
                        Next
                    End If
                End If
                oFrm.IncrementStatusBar()
            Catch ex As Exception
                ' A failed rollback still reports failure.
                bError = True
            End Try

            Try
                ' Staging and backup folders are removed after every attempt, and errors here are
                ' ignored. A later attempt therefore starts with empty folders.
                If oNewAppFilesDir.Exists Then
                    oNewAppFilesDir.Delete(True)
                End If

                If oOldAppFilesDir.Exists Then
                    oOldAppFilesDir.Delete(True)
                End If

                oAppSettings.SetValue("agencykey", CStr(iAgencyKey))
            Catch ex As Exception

            Finally
                If Not oAppSettings Is Nothing Then
                    oAppSettings.Dispose()
                    oAppSettings = Nothing

                End If

            End Try
            oFrm.IncrementStatusBar()
            oFrm.Hide()

        Finally
            oOldAppFilesDir = Nothing
            oNewAppFilesDir = Nothing
            oRow = Nothing
            oDLLFile = Nothing
            oDLLs = Nothing
            bData = Nothing
            If Not oFrm Is Nothing Then
                oFrm.Dispose()
                oFrm = Nothing
            End If
            If Not dNewVersionDS Is Nothing Then
                dNewVersionDS.Dispose()
                dNewVersionDS = Nothing
            End If
        End Try

        Return Not bError

    End Function

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Creates the log on first use and appends otherwise. The writer is closed after each line, so
    ''' the log survives a crash partway through.
    ''' </summary>
    Private Shared Sub LogAction(ByVal sLogFilePath As String, ByVal sMessage As String)
        Dim oSW As StreamWriter

        Try
            If System.IO.File.Exists(sLogFilePath) = False Then
                oSW = System.IO.File.CreateText(sLogFilePath)
            Else
                oSW = New StreamWriter(sLogFilePath, True)
            End If

            oSW.WriteLine(sMessage)
            oSW.Close()


        Finally
            If Not oSW Is Nothing Then oSW = Nothing

        End Try
    End Sub

    ''' <summary>
    ''' Makes sure the parent folders of both paths exist. The target is deleted, with read-only
    ''' cleared, only when the source exists; with no source the call leaves everything unchanged.
    ''' CopyTo does not overwrite, so that delete is what lets a copy replace a file.
    ''' </summary>
    Private Shared Sub MoveFile(ByVal sCurrentPath As String, ByVal sDestPath As String, Optional ByVal bIsCopy As Boolean = False)

        CheckDirectoryExists(sCurrentPath)
        CheckDirectoryExists(sDestPath)

        Dim oDLLDestFile As FileInfo
        Dim oDLLCurFile As FileInfo
        oDLLCurFile = New FileInfo(sCurrentPath)
        oDLLDestFile = New FileInfo(sDestPath)

        Try

            If oDLLDestFile.Exists AndAlso oDLLCurFile.Exists Then
                oDLLDestFile.Attributes = oDLLDestFile.Attributes And Not FileAttributes.ReadOnly
                oDLLDestFile.Delete()
            End If

            If oDLLCurFile.Exists Then
                ' Read-only is cleared on the source, so the moved or copied file is writable by
                ' later updates.
                oDLLCurFile.Attributes = oDLLCurFile.Attributes And Not FileAttributes.ReadOnly

                If bIsCopy = True Then
                    oDLLCurFile.CopyTo(sDestPath)
                Else
                    oDLLCurFile.MoveTo(sDestPath)
                End If
            End If

        Finally
            oDLLCurFile = Nothing
            oDLLDestFile = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Joins each base path with the relative FilePath, resolves it and requires the result to lie
    ''' under the application root. Example: base "C:\App\new\" plus "..\..\x.dll" resolves to
    ''' "C:\x.dll", which does not start with "C:\App\", so it throws. The caller then fails the
    ''' attempt with no file list, so nothing is rolled back.
    ''' </summary>
    Private Shared Function CheckFilePaths(ByVal oDLLs As RIAADLLFile(), ByVal ParamArray sBasePaths As String()) As RIAADLLFile()
        If oDLLs Is Nothing Then Return Nothing

        Dim sRoot As String = FileSystem.ApplicationPath
        If String.IsNullOrEmpty(sRoot) Then sRoot = Directory.GetCurrentDirectory()
        sRoot = Path.GetFullPath(sRoot)
        ' The trailing separator stops a sibling such as "C:\App2\" from passing as inside
        ' "C:\App".
        If Not sRoot.EndsWith(Path.DirectorySeparatorChar.ToString()) Then sRoot &= Path.DirectorySeparatorChar

        For Each oFile As RIAADLLFile In oDLLs
            For Each sBasePath As String In sBasePaths
                If Not Path.GetFullPath(sBasePath & oFile.FilePath).StartsWith(sRoot, StringComparison.OrdinalIgnoreCase) Then
                    Throw New Exception("Invalid File: " & oFile.FilePath)
                End If
            Next
        Next

        Return oDLLs
    End Function

    ''' <summary>
    ''' A name counts as permanent when it appears anywhere in the list text. With "a.dll;b.dll",
    ''' both "b.dll" and "a.dl" match.
    ''' </summary>
    Private Shared Function CheckIfPermanente(ByVal sPermDLLs As String, ByVal sFileName As String) As Boolean

        If sPermDLLs.IndexOf(sFileName) = -1 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Shared Sub CheckDirectoryExists(ByVal sPath As String)
        Dim fi As System.IO.FileInfo

        Try

            fi = New System.IO.FileInfo(sPath)

            ' CreateDirectory does nothing when the folder already exists, so this is safe to call
            ' before every write or move.
            System.IO.Directory.CreateDirectory(fi.Directory.ToString)

        Finally
            fi = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites each row's CheckSum with the hash of the local file; a missing file gets an empty
    ''' checksum. Errors are shown and swallowed, so the update goes on with the file as it stands.
    ''' </summary>
    Private Shared Sub RefreshCurrentVersionFile(ByVal sVersionsPath As String)
        Dim oDS As DataSet
        Dim oRow As DataRow

        oDS = New DataSet
        Try
            If System.IO.File.Exists(sVersionsPath) Then
                oDS.ReadXml(sVersionsPath)

                For Each oRow In oDS.Tables(0).Rows
                    oRow("CheckSum") = GenerateCheckSum(FileSystem.ApplicationPath + oRow("FileName"))
                Next
                oDS.AcceptChanges()

                ' Writing the schema keeps column types when ReadXml loads the file again.
                oDS.WriteXml(sVersionsPath, XmlWriteMode.WriteSchema)
            End If
        Catch ex As Exception
            MessageBox.Show("An error occured refreshing the current version file. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oRow = Nothing
            If Not oDS Is Nothing Then
                oDS.Dispose()
                oDS = Nothing
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Returns uppercase hex pairs joined by hyphens, the format of BitConverter.ToString, or an
    ''' empty string when the file does not exist. Validation compares the service's values against
    ''' this exact format.
    ''' </summary>
    Private Shared Function GenerateCheckSum(ByVal sFileName As String) As String
        Dim sResult As String = ""
        Dim bData As Byte()
        Dim oSHA1 As SHA1CryptoServiceProvider
        Try
            If File.Exists(sFileName) Then

                bData = FileSystem.GetFileData(sFileName)

                oSHA1 = New SHA1CryptoServiceProvider
                sResult = BitConverter.ToString(oSHA1.ComputeHash(bData))
            End If

            Return sResult


        Finally
            bData = Nothing
        End Try


    End Function

#End Region

#End Region

End Class

''' <summary>
''' Adapts the generated service client to the RIAADLLFile type DLLDownload uses.
''' </summary>
Friend Class DLLProxy

#Region "Declarations"
    Private _oDLL As New RIAADLLs.DLL

    Private Const RIAAGUID As String = "{00000000-0000-0000-0000-000000000000}"
    ''' <summary>
    ''' Character code that marks a readable message inside service error text; see ResolveError.
    ''' </summary>
    Private Const ERRDELIMITER As Integer = 198
#End Region

    ''' <summary>
    ''' Sets the service URL from configuration and fills fixed credentials for every call.
    ''' </summary>
    Public Sub New()
        _oDLL.RIAACredentialsValue = New RIAADLLs.RIAACredentials
        _oDLL.Url = System.Configuration.ConfigurationManager.AppSettings.Item("DalvoRia.RIAADLLs.DLL").ToString


        With _oDLL.RIAACredentialsValue
            .RIAAGUID = RIAAGUID
            .AgencyKey = -1
            .CheckSum = 0
            .LocationKey = 0
            .UserData = Nothing
            .UserKey = 0
        End With

    End Sub

#Region "Public Function"

    ''' <summary>
    ''' The array grows by one element per service file via ReDim Preserve, so an empty or Nothing
    ''' result returns Nothing. Other exceptions go to ResolveError, which always throws, so no path
    ''' past the Try ends without a result.
    ''' </summary>
    Public Function getDLLs(ByVal bData As Byte()) As RIAADLLFile()
        Dim iCtr As Integer = 0
        Dim oDLLs As RIAADLLFile() = Nothing
        Dim oDLLFile As DrateRex.Setup.DalvoRia.RIAADLLs.RIAADLLFile
        Dim oServiceDLLs As DrateRex.Setup.DalvoRia.RIAADLLs.RIAADLLFile()


        Try
            oServiceDLLs = _oDLL.getDLLs(bData)


            If Not oServiceDLLs Is Nothing Then
                For Each oDLLFile In oServiceDLLs
                    ReDim Preserve oDLLs(iCtr)
                    oDLLs.SetValue(New RIAADLLFile, iCtr)

                    With oDLLs(iCtr)
                        .FilePath = oDLLFile.FilePath
                        .FileBytes = oDLLFile.FileBytes
                        .CheckSum = oDLLFile.CheckSum
                        iCtr = iCtr + 1
                    End With
                Next
            End If

            Return oDLLs

        Catch ex As Net.WebException
            ' Turns a connection failure into the type TryDLLDownload treats as offline rather
            ' than as an error.
            Throw New IsNotOnlineException("Unable to connect to the central server.  Please connect to the internet and try again." & vbCrLf & "Trying to connect to " & _oDLL.Url)
        Catch ex As Exception
            ResolveError(ex)
        Finally
            oDLLFile = Nothing
            oServiceDLLs = Nothing
        End Try
    End Function


#End Region

#Region "Private Function"

    ''' <summary>
    ''' Pulls the text between the first and last delimiter, or from a single delimiter to the end.
    ''' Example with delimiter X: "abXmsgX" gives first 2, last 6, Substring(3, 3) = "msg". "abXmsg"
    ''' gives last set to length 6, so again "msg". Without a delimiter the original exception is
    ''' rethrown.
    ''' </summary>
    Private Sub ResolveError(ByRef ex As Exception)
        Dim sMess As String

        Dim iFirstLoc As Integer
        Dim iLastLoc As Integer
        Dim c As Char

        sMess = ex.Message
        c = Chr(ERRDELIMITER)

        If sMess.IndexOf(Chr(ERRDELIMITER)) <> -1 Then
            iFirstLoc = sMess.IndexOf(c)
            iLastLoc = sMess.LastIndexOf(c)
            If iLastLoc = iFirstLoc Then iLastLoc = sMess.Length
            sMess = sMess.Substring(iFirstLoc + 1, iLastLoc - (iFirstLoc + 1))
            Throw New ApplicationException(sMess)
        Else
            Throw ex
        End If

    End Sub

#End Region

End Class

''' <summary>
''' A separate type so callers can tell "cannot reach the server" from other failures.
''' </summary>
Public Class IsNotOnlineException

    Inherits ApplicationException

    '****************************************************
    '* Constructors
    '****************************************************
    Public Sub New()
        MyBase.New("Unable to connect to the central server.  Please connect to the internet and try again.")
    End Sub

    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
