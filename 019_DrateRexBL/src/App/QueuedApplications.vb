' Keeps an in-memory list of the application files saved off line in the user's queue folder, and
' uploads them. QueuedApplication reads one compressed file to expose its head of household,
' application date and a status taken from its broken rules. QueuedApplications fills itself from
' the folder when built and, on Windows NT platforms, follows later file creations and deletions
' through a FileSystemWatcher. It raises IBindingList ListChanged events so a bound control
' follows the list. Dirtiness flows from each item to the collection through MarkDirty, and
' UploadQueuedApplications sends each file marked for upload, deletes those the service accepts
' and writes the returned broken rules into those it rejects.
Imports System.IO
Imports System.ComponentModel
Imports Normetra.Utils

Namespace App


  ''' <summary>
  ''' One queued file. Its read-only fields are filled only by LoadFromDataset, so a file that is
  ''' missing at load time leaves them at their defaults and leaves Upload True.
  ''' </summary>
  Public Class QueuedApplication
    Inherits WelleFen.Base

#Region " Constructors "
    Private _sFileName As String = ""
    Private _bUpload As Boolean = True
    Private Sub QueuedApplication_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.IsDirtyChanged
      'This is used to bubble up changes from the queued applications so that the collection event can handle everything
      _oParent.MarkDirty()
    End Sub
    ''' <summary>
    ''' Builds an item with no file and no parent; AddNew uses this, so such an item has an empty
    ''' file name and status.
    ''' </summary>
    Public Sub New()

      MyBase.New()
      _sFileName = ""
      _oParent = Nothing
    End Sub

    ''' <summary>
    ''' Loads the file at once so the summary properties and the Upload default are set before the
    ''' item is added to the collection.
    ''' </summary>
    Public Sub New(ByVal FileName As String, ByRef oParent As QueuedApplications)
      MyBase.New()
      _sFileName = FileName
      _oParent = oParent
      LoadFromDataset()
    End Sub
#End Region

    ''' <summary>
    ''' Starts from the value LoadFromDataset works out, but the user may change it;
    ''' UploadQueuedApplications reads it to decide between sending and skipping. Unlike
    ''' UploadStatus, setting it does not mark the item dirty.
    ''' </summary>
    Public Property Upload() As Boolean
      Get
        Return _bUpload
      End Get
      Set(ByVal value As Boolean)
        _bUpload = value
      End Set
    End Property

    Private _sUploadStatus As String = ""

    ''' <summary>
    ''' Setting this marks the item dirty, so each status change during an upload reaches the
    ''' collection's IsDirtyChanged.
    ''' </summary>
    Public Property UploadStatus() As String
      Get
        Return _sUploadStatus
      End Get
      Set(ByVal value As String)
        _sUploadStatus = value
        MarkDirty()
      End Set
    End Property

    Public ReadOnly Property FileName() As String
      Get
        Return _sFileName
      End Get
    End Property

    Private _sHOHName As String

    Public ReadOnly Property HOHName() As String
      Get
        Return _sHOHName
      End Get
    End Property
    Private _sSSN As String
    Public ReadOnly Property SSN() As String
      Get
        Return _sSSN
      End Get
    End Property
    Private _DOB As DateTime

    Public ReadOnly Property DOB() As DateTime
      Get
        Return _DOB
      End Get
    End Property
    Private _dteApplication As DateTime

    Public ReadOnly Property ApplicationDate() As DateTime
      Get
        Return _dteApplication
      End Get
    End Property
    Private _sStatus As String

    Public ReadOnly Property Status() As String
      Get
        Return _sStatus
      End Get
    End Property
    Private _oParent As QueuedApplications


    ''' <summary>
    ''' Decompresses the whole file, copies the head of household fields and application date from
    ''' the first matching rows, then rates the BrokenRules table. Any rule that is not uploadable
    ''' gives Error; otherwise any uploadable rule not yet acknowledged gives Warning; otherwise the
    ''' status is empty. Only the empty status leaves Upload True. For example, rules (uploadable,
    ''' unacknowledged) and (uploadable, acknowledged) give Warning and Upload False. The DataSet is
    ''' released at the end, so only the summary fields stay in memory.
    ''' </summary>
    Private Sub LoadFromDataset()
      Dim bHasError As Boolean = False
      Dim bHasWarning As Boolean = False
      ' A missing file leaves every field as it was before the call.
      If Not File.Exists(_sFileName) Then Exit Sub

      oMyDataSet = Compression.DecompressDataSet(_sFileName)
      Dim oRow As DataRow
      Dim dvHOH As New DataView(oMyDataSet.Tables("Members"))
      ' IsHOH is used as a Boolean filter expression; the first row it keeps is taken as the head
      ' of household.
      dvHOH.RowFilter = "IsHOH"
      _DOB = dvHOH(0)("DOB")
      _sHOHName = dvHOH(0)("LastName") + ", " + dvHOH(0)("FirstName")
      _sSSN = dvHOH(0)("SSN")
      _dteApplication = oMyDataSet.Tables("Application").Rows(0)("dteApplication")
      For Each oRow In oMyDataSet.Tables("BrokenRules").Rows
        If Not oRow("IsUploadable") Then
          bHasError = True
        ElseIf oRow("IsUploadable") And Not oRow("Acknowledged") Then
          bHasWarning = True
        End If
      Next

      If bHasError Then
        _sStatus = "Error"
        _bUpload = False
      ElseIf bHasWarning Then
        _sStatus = "Warning"
        _bUpload = False
      Else
        _sStatus = ""
        _bUpload = True
      End If
      dvHOH.Dispose()
      dvHOH = Nothing
      oMyDataSet.Dispose()
      oMyDataSet = Nothing
    End Sub
    ''' <summary>
    ''' Rereads the file after UploadQueuedApplications has rewritten its broken rules, so Status
    ''' and Upload match the server's reply.
    ''' </summary>
    Public Sub Refresh()
      LoadFromDataset()
    End Sub

    ''' <summary>
    ''' Where the collection's watcher runs, removing the file raises its Deleted event, which takes
    ''' this item out of the list.
    ''' </summary>
    Public Sub DeleteFile()
      If File.Exists(_sFileName) Then
        File.Delete(_sFileName)
      End If
    End Sub
    ''' <summary>
    ''' Holds the decompressed file only while LoadFromDataset runs.
    ''' </summary>
    Dim oMyDataSet As DataSet

  End Class

  ''' <summary>
  ''' Typed collection that also serves as an IBindingList source: the CollectionBase hooks check
  ''' each item's type and turn inserts, removes, sets and clears into ListChanged events.
  ''' </summary>
  Public Class QueuedApplications
    Inherits CollectionBase
    Implements IBindingList

#Region "IBindingList declaraations for a 'smart' collection"
    Public Event ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Implements System.ComponentModel.IBindingList.ListChanged
    ''' <summary>
    ''' One Reset argument, reused by every clear.
    ''' </summary>
    Private resetEvent As New ListChangedEventArgs(ListChangedType.Reset, -1)

    ''' <summary>
    ''' Only a True value lets AddNew create an item; AddNew sets it back to False after every call.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    Private _FileWatcher As FileSystemWatcher
    Private _sQueuedApplicationsPath As String

    ''' <summary>
    ''' Identity of the current thread's principal; its settings name the queue folder below the
    ''' application path.
    ''' </summary>
    Private WithEvents oUser As Security.RIAAIdentity

    ''' <summary>
    ''' Order matters: the path comes from the user's settings, the folder is created before it is
    ''' read, and the watcher starts only after the existing files are loaded. On other platforms
    ''' the list changes only through explicit calls.
    ''' </summary>
    Public Sub New()
      oUser = Threading.Thread.CurrentPrincipal.Identity
      _sQueuedApplicationsPath = FileSystem.ApplicationPath + oUser.ApplicationSettings("offlineappsfolder")
      CheckQueueFolder()
      LoadExsingQueue()
      If Environment.OSVersion.Platform = PlatformID.Win32NT Then
        _FileWatcher = New FileSystemWatcher
        SetupQueueWatcher()
        _bIsFileWatcherAvailable = True
      Else
        _bIsFileWatcherAvailable = False
      End If
    End Sub
    ''' <summary>
    ''' Watches only *.riaa files in the queue folder and handles only Created and Deleted, so
    ''' renames and rewrites of an existing file do not change the list.
    ''' </summary>
    Private Sub SetupQueueWatcher()
      With _FileWatcher
        .Path = _sQueuedApplicationsPath
        .NotifyFilter = IO.NotifyFilters.FileName Or _
      IO.NotifyFilters.DirectoryName Or _
      IO.NotifyFilters.Attributes Or _
      IO.NotifyFilters.Size Or _
      IO.NotifyFilters.LastWrite Or _
      IO.NotifyFilters.LastAccess Or _
      IO.NotifyFilters.CreationTime Or _
      IO.NotifyFilters.Security
        .Filter = "*.riaa"

        .EnableRaisingEvents = True
      End With

      AddHandler _FileWatcher.Created, AddressOf Oncreated
      AddHandler _FileWatcher.Deleted, AddressOf Ondeleted
    End Sub

    Private Sub CheckQueueFolder()
      If Not Directory.Exists(_sQueuedApplicationsPath) Then
        Directory.CreateDirectory(_sQueuedApplicationsPath)
      End If
    End Sub

    ''' <summary>
    ''' Adds one item per application file in the folder, then marks the collection dirty once. It
    ''' does not clear the list first, so each call appends to what is already there.
    ''' </summary>
    Public Sub LoadExsingQueue()
      Dim oDirectoryInfo As New DirectoryInfo(_sQueuedApplicationsPath)
      Dim oInfo As FileInfo
      For Each oInfo In oDirectoryInfo.GetFiles("*.riaa")
        If IsApplicationFile(oInfo.Name) Then Add(New QueuedApplication(oInfo.FullName, Me))
      Next
      MarkDirty()
    End Sub

    ' An application saved off line keeps its family development data in three files beside it
    ' (its name & "FDMA.riaa", "FDAPG.riaa", "FDAPN.riaa"), which are no applications to upload.
    Private Shared Function IsApplicationFile(ByVal sName As String) As Boolean
      Return Not (sName.EndsWith("FDMA.riaa") OrElse sName.EndsWith("FDAPG.riaa") OrElse sName.EndsWith("FDAPN.riaa"))
    End Function

    ''' <summary>
    ''' True only while Oncreated is adding a new file.
    ''' </summary>
    Private _bNewFile As Boolean = False
    Private _bDeletedFile As Boolean = False


    ''' <summary>
    ''' Runs on a watcher thread. The one-second pause gives the writer time to finish the file
    ''' before it is opened and read; family development files are skipped by name.
    ''' </summary>
    Private Sub Oncreated(ByVal source As Object, _
                            ByVal e As System.IO.FileSystemEventArgs)

      _bNewFile = True
      System.Threading.Thread.Sleep(1000)
      If IsApplicationFile(e.Name) Then Add(New QueuedApplication(e.FullPath, Me))
      _bNewFile = False

    End Sub

    ''' <summary>
    ''' Finds the item whose path matches the deleted one, comparing in upper case so that case
    ''' differences do not matter, and removes it. The collection is marked dirty even when no item
    ''' matched.
    ''' </summary>
    Private Sub Ondeleted(ByVal source As Object, _
                            ByVal e As System.IO.FileSystemEventArgs)
      Dim oQueuedApplication As QueuedApplication = Nothing
      Dim oQueuedApplicationToRemove As QueuedApplication = Nothing
      ' The match is removed only after the loop, because changing the list during For Each would
      ' break the enumeration.
      For Each oQueuedApplication In List
        If oQueuedApplication.FileName.ToUpper = e.FullPath.ToUpper Then
          oQueuedApplicationToRemove = oQueuedApplication
          Exit For
        End If
      Next
      If oQueuedApplicationToRemove IsNot Nothing Then
        Remove(oQueuedApplicationToRemove)
      End If
      MarkDirty()
    End Sub

    ''' <summary>
    ''' The cast holds because OnValidate lets only QueuedApplication objects into the list.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As QueuedApplication
      Get
        Return CType(List(index), QueuedApplication)
      End Get
    End Property

    Public Function Add(ByVal value As QueuedApplication) As Integer
      Return List.Add(value)
    End Function

    Public Function IndexOf(ByVal value As QueuedApplication) As Integer
      Return List.IndexOf(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As QueuedApplication)
      List.Insert(index, value)
    End Sub

    Public Sub Remove(ByVal value As QueuedApplication)
      List.Remove(value)
    End Sub

    Protected Overrides Sub OnClear()
      Dim oQueuedApplication As QueuedApplication
      For Each oQueuedApplication In List
        oQueuedApplication = Nothing
      Next
    End Sub

    Public Function Contains(ByVal value As QueuedApplication) As Boolean
      Return List.Contains(value)
    End Function

    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
      ' The check demands the exact type, so a subclass of QueuedApplication is rejected too.
      If Not value.GetType().Equals(GetType(QueuedApplication)) Then
        Throw New ArgumentException("value must be of type QueuedApplication.", "value")
      End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
      If Not value.GetType().Equals(GetType(QueuedApplication)) Then
        Throw New ArgumentException("value must be of type QueuedApplication.", "value")
      End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
      If Not newValue.GetType().Equals(GetType(QueuedApplication)) Then
        Throw New ArgumentException("newValue must be of type QueuedApplication.", "newValue")
      End If
    End Sub

    ''' <summary>
    ''' CollectionBase calls OnValidate before each insert, remove and set, so every change is
    ''' checked here as well as in the matching hook.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
      If Not value.GetType().Equals(GetType(QueuedApplication)) Then
        Throw New ArgumentException("value must be of type QueuedApplication.", "value")
      End If
    End Sub

    ''' <summary>
    ''' Each completed insert, including Add and AddNew, reports ItemAdded with the new index so
    ''' bound controls add one row.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
      OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub

    Protected Overrides Sub OnClearComplete()
      OnListChanged(resetEvent)
    End Sub

    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
      OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub

    ''' <summary>
    ''' Putting the same object back into a slot raises no event.
    ''' </summary>
    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
      If oldValue IsNot newValue Then
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
      End If
    End Sub

    ''' <summary>
    ''' Creates a blank item only when _bValidAddNew is True and adds it through List, so
    ''' OnInsertComplete raises ItemAdded; otherwise it returns Nothing. The flag is cleared on
    ''' every call.
    ''' </summary>
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew

      Dim newItem As QueuedApplication = Nothing

      If _bValidAddNew = True Then
        ' Create the new item.
        newItem = New QueuedApplication


        ' Add it to the IList that contains the items.
        If Not newItem Is Nothing Then
          MyBase.List.Add(newItem)
        End If

      End If

      ' Reset the flag to protect against unintentional additions.    
      _bValidAddNew = False

      ' Return the new item.
      Return newItem
    End Function

    ''' <summary>
    ''' Sorting, indexing and searching are not supported; SupportsSorting and SupportsSearching
    ''' return False to tell binders so.
    ''' </summary>
    Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort
      Throw New NotSupportedException()
    End Sub

    Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex
      Throw New NotSupportedException()
    End Sub


    Public Function Find(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements System.ComponentModel.IBindingList.Find
      Throw New NotSupportedException()
    End Function
    Public Sub RemoveIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.RemoveIndex
      Throw New NotSupportedException()
    End Sub

    Public Sub RemoveSort() Implements System.ComponentModel.IBindingList.RemoveSort
      Throw New NotSupportedException()
    End Sub

    Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
      Get
        Return True
      End Get
    End Property

    Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
      Get
        Return True
      End Get
    End Property

    Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
      Get
        Return True
      End Get
    End Property

    ''' <summary>
    ''' These throw when read, so callers should check SupportsSorting first.
    ''' </summary>
    Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
      Get
        Throw New NotSupportedException()
      End Get
    End Property

    Public ReadOnly Property SortDirection() As System.ComponentModel.ListSortDirection Implements System.ComponentModel.IBindingList.SortDirection
      Get
        Throw New NotSupportedException()
      End Get
    End Property

    Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.IBindingList.SortProperty
      Get
        Throw New NotSupportedException()
      End Get
    End Property

    Public ReadOnly Property SupportsChangeNotification() As Boolean Implements System.ComponentModel.IBindingList.SupportsChangeNotification
      Get
        Return True
      End Get
    End Property

    Public ReadOnly Property SupportsSearching() As Boolean Implements System.ComponentModel.IBindingList.SupportsSearching
      Get
        Return False
      End Get
    End Property

    Public ReadOnly Property SupportsSorting() As Boolean Implements System.ComponentModel.IBindingList.SupportsSorting
      Get
        Return False
      End Get
    End Property

    ''' <summary>
    ''' Every CollectionBase completion hook sends its event through here, as does
    ''' QueuedApplicationChanged.
    ''' </summary>
    Protected Sub OnListChanged( _
     ByVal e As System.ComponentModel.ListChangedEventArgs)

      RaiseEvent ListChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Raises ItemChanged at the item's current index; an item not in the list gives index -1.
    ''' </summary>
    Friend Sub QueuedApplicationChanged(ByRef oQueuedApplication As QueuedApplication)
      Dim nIndex As Integer = Me.List.IndexOf(oQueuedApplication)
      OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, nIndex))
    End Sub
#End Region


    ''' <summary>
    ''' Raised on every MarkDirty call, whether from the collection itself or passed up from an
    ''' item.
    ''' </summary>
    Public Event IsDirtyChanged As EventHandler
    ''' <summary>
    ''' Counters of the last UploadQueuedApplications run, reset to zero at its start; saved,
    ''' skipped and incorrect add up to the files it went through.
    ''' </summary>
    Public ReadOnly Property NumberSaved() As Integer
      Get
        Return _nNumberSaved
      End Get

    End Property
    Public ReadOnly Property NumberSkipped() As Integer
      Get
        Return _nNumberSkipped

      End Get
    End Property
    Public ReadOnly Property NumberIncorrect() As Integer
      Get
        Return _nNumberIncorrect
      End Get
    End Property


    ''' <summary>
    ''' Sets the flag and raises IsDirtyChanged every time, even when the collection is already
    ''' dirty.
    ''' </summary>
    Public Sub MarkDirty()
      _bIsDirty = True
      RaiseEvent IsDirtyChanged(Me, New EventArgs)
    End Sub

    Private _bIsDirty As Boolean
    Private _nNumberSaved As Integer = 0
    Private _nNumberSkipped As Integer = 0
    Private _nNumberIncorrect As Integer = 0
    Private _bIsFileWatcherAvailable As Boolean
    Public ReadOnly Property IsDirty() As Boolean
      Get
        Return _bIsDirty

      End Get

    End Property

    ''' <summary>
    ''' True only when the constructor found a Windows NT platform and started the watcher.
    ''' </summary>
    Public ReadOnly Property IsFileSystemWatcherAvailable() As Boolean
      Get
        Return _bIsFileWatcherAvailable
      End Get
    End Property

    ''' <summary>
    ''' Throws IsNotOnlineException before touching any item when the service cannot be reached. It
    ''' copies the items into a Hashtable keyed by file name and marks each Waiting, then walks that
    ''' table, so deleting a file, which makes the watcher remove the item from List, does not
    ''' disturb the loop. Each item marked for upload is sent as its raw file bytes. A reply with
    ''' more than one table counts as saved and the file is deleted; otherwise the reply's
    ''' BrokenRules replace the file's own and the item is reloaded.
    ''' </summary>
    Public Sub UploadQueuedApplications()
      Dim oHashTable As New Collections.Hashtable
      Dim de As DictionaryEntry
      _nNumberSaved = 0
      _nNumberSkipped = 0
      _nNumberIncorrect = 0
      Try
        If Not CymeNia.Ping.IsOnline Then
          Throw New IsNotOnlineException()
        End If
        For Each oQueuedApplication As QueuedApplication In List
          ' Hashtable order is not list order, so files are uploaded in no set order.
          oHashTable.Add(oQueuedApplication.FileName, oQueuedApplication)
          oQueuedApplication.UploadStatus = "Waiting ..."
        Next
        Dim oRequestDS As DataSet
        Dim oResponseDS As DataSet
        Dim baFileData As Byte()
        For Each de In oHashTable
          If DirectCast(de.Value, QueuedApplication).Upload Then
            DirectCast(de.Value, QueuedApplication).UploadStatus = "Uploading"


            baFileData = FileSystem.GetFileData(de.Key)
            ' The reply is a compressed DataSet, and its table count alone decides success.
            oResponseDS = Compression.DecompressDataSet(CymeNia.RIAAWServiceProxy.SaveApplication(baFileData))
            Threading.Thread.Sleep(5000)
            If oResponseDS.Tables.Count > 1 Then

              DirectCast(de.Value, QueuedApplication).DeleteFile()
              _nNumberSaved += 1
            Else
              'There was an error in the DS so get the error responses, add to the original
              'oDataSet and resave
              oRequestDS = Compression.DecompressDataSet(baFileData)
              oRequestDS.Tables.Remove("BrokenRules")
              oRequestDS.Tables.Add(oResponseDS.Tables("BrokenRules").Copy)
              ' Written back with its schema so that LoadFromDataset can decompress and read the
              ' rewritten file again.
              FileSystem.SaveFileData(Compression.CompressDataSet(oRequestDS, XmlWriteMode.WriteSchema), de.Key)
              DirectCast(de.Value, QueuedApplication).UploadStatus = "Not Saved"
              ' Refresh rereads the new rules. Any rule that is not uploadable or not acknowledged
              ' sets Upload False, so the next run skips this file until the user changes Upload.
              DirectCast(de.Value, QueuedApplication).Refresh()
              _nNumberIncorrect += 1
            End If
          Else
            _nNumberSkipped += 1
            DirectCast(de.Value, QueuedApplication).UploadStatus = "Skipped"

          End If
        Next
      Catch ex As Exception
        Throw ex
      End Try


    End Sub
  End Class
End Namespace
