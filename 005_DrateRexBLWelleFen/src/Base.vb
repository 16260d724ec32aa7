' Serves as the abstract base for business objects, holding the object's data table, a dirty flag
' and a table of broken business rules keyed by rule text plus unique key. Deriving classes call
' AssertRule, AddBrokenRule or RemoveBrokenRule as validation runs, and the public Has...
' properties query that table to decide whether data may be persisted, uploaded or accepted. Rule
' changes call MarkDirty, which sets the dirty flags, raises IsDirtyChanged and, when enabled,
' reads the stack trace to raise ObjectPropertyChanged with the name of the property setter that
' triggered it. The constructor must create the lock and the rules table before any of these
' members run, and all rule edits except GetBrokenRule share ErrorTableLock. Protected helpers
' wrap a compression utility for turning strings, tables and data sets into bytes or files and
' back.
#Region "Namespaces Imported"

Imports DrateRex.BL
Imports DrateRex.BL.Security
Imports System.Data.SqlClient
Imports System.Security.Principal
Imports System.ComponentModel
Imports System.Runtime.Serialization.Formatters.Binary

#End Region

Public MustInherit Class Base
    Implements IDisposable

#Region "Methods"

    ''' <summary>
    ''' Column names shared by CreateBrokenRules, AddBrokenRule and the HasNon... queries, so the
    ''' schema and the lookups stay in step.
    ''' </summary>
    Private Const IsUploadableColumnName As String = "IsUploadable"
    Private Const IsPersistableColumnName As String = "IsPersistable"
    ''' <summary>
    ''' Raised by both MarkDirty and MarkClean with empty EventArgs; handlers must read IsDirty to
    ''' learn the new state.
    ''' </summary>
    Public Event IsDirtyChanged As EventHandler
    ''' <summary>
    ''' Raised only from MarkDirty, and only when bFirePropertyChangedEvent is True and a set_ frame
    ''' can be found in the stack trace.
    ''' </summary>
    Protected Event ObjectPropertyChanged(ByVal PropertyName As String)
#End Region

#Region "Properties"

    ''' <summary>
    ''' Set from the thread's current principal in the constructor and cleared by Dispose.
    ''' </summary>
    Protected WithEvents oUser As RIAAIdentity

    '' Declare storage for the broken business rules.
    Protected oBrokenRules As DataTable
    ''' <summary>
    ''' Each value is a distinct single bit, so several can be combined with Or and tested with And.
    ''' </summary>
    Private Const INTERNET_CONNECTION_MODEM As Long = &H1
    Private Const INTERNET_CONNECTION_LAN As Long = &H2
    Private Const INTERNET_CONNECTION_PROXY As Long = &H4
    Private Const INTERNET_RAS_INSTALLED As Long = &H10
    Private Const INTERNET_CONNECTION_OFFLINE As Long = &H20
    Private Const INTERNET_CONNECTION_CONFIGURED As Long = &H40

    '' Declare model for all properties, and make available only from within the class.
    Protected bIsDirty As Boolean
    Private _bBadData As Boolean
    Private _bGoodData As Boolean
    Protected oMyData As DataTable
    Protected oMyDataCollection As Collection
    Protected bCanEdit As Boolean = False
    Protected bFirePropertyChangedEvent As Boolean = False
    Private _bHasBeenDirty As Boolean
    Private ErrorTableLock As Object

    '' Declare public read only properties.
    Public ReadOnly Property CanEdit() As Boolean
        Get
            Return bCanEdit
        End Get
    End Property

    Public ReadOnly Property ObjectData() As DataTable
        Get
            ' Returns a copy, so callers can change the result without touching the object's own
            ' table.
            Return oMyData.Copy
        End Get
    End Property

    Public ReadOnly Property ObjectDataCollection() As Collection
        Get
            Return oMyDataCollection
        End Get
    End Property

    Public ReadOnly Property CompressedObjectData() As Byte()
        Get
            ' Compresses the live table rather than a copy.
            Return Normetra.Utils.Compression.CompressDataTable(oMyData)
        End Get
    End Property

    Public ReadOnly Property BadData() As Boolean
        Get
            Return _bBadData
        End Get
    End Property

    Public ReadOnly Property GoodData() As Boolean
        Get
            ' Derived from _bBadData, so GoodData is always the opposite of BadData.
            Return Not _bBadData
        End Get
    End Property

    Public ReadOnly Property IsDirty() As Boolean
        Get
            Return bIsDirty
        End Get
    End Property

    Public ReadOnly Property IsClean() As Boolean
        Get
            Return Not IsDirty
        End Get
    End Property

    Public ReadOnly Property IsLoggedOn() As Boolean
        Get
            ' Any exception, including oUser being Nothing after Dispose, is reported as not
            ' logged on.
            Try
                Return oUser.IsAuthenticated
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Public ReadOnly Property HasNonPersistableBrokenRules() As Boolean
        Get
            ' The If yields 0 for deleted rows or a null flag, so CInt gives False and AndAlso
            ' skips reading the flag; only live rows whose IsPersistable is False are counted.
            Dim oRows As New List(Of DataRow)(From r In BrokenRules Where _
                                      CInt(If(r.RowState = DataRowState.Deleted OrElse _
                                              IsDBNull(r.Item(IsPersistableColumnName)), 0, 1)) _
                                      AndAlso Not r.Item(IsPersistableColumnName) Select r)

            Dim iCount = oRows.Count
            Return (iCount > 0)
        End Get

    End Property

    Public ReadOnly Property HasNonUploadableBrokenRules() As Boolean
        Get
            ' Same filter as HasNonPersistableBrokenRules, applied to the IsUploadable column.
            Dim oRows As New List(Of DataRow)(From r In BrokenRules Where _
                                      CInt(If(r.RowState = DataRowState.Deleted OrElse _
                                              IsDBNull(r.Item(IsUploadableColumnName)), 0, 1)) _
                                      AndAlso Not r.Item(IsUploadableColumnName) Select r)

            Dim iCount = oRows.Count
            Return (iCount > 0)
        End Get
    End Property


    Public ReadOnly Property HasNonAcknowledgedBrokenRules() As Boolean
        Get
            For Each MyRow As DataRow In oBrokenRules.Rows
                If Not MyRow("Acknowledged") Then
                    Return True
                End If
            Next
            Return False
        End Get
    End Property

    Public ReadOnly Property HasNonAcknowledgedUploadableBrokenRules() As Boolean
        Get
            For Each MyRow As DataRow In oBrokenRules.Rows
                ' True only when some row is unacknowledged and no live row is marked
                ' non-uploadable; the HasNonUploadableBrokenRules query is re-run for each row
                ' visited.
                If Not MyRow("Acknowledged") And Not HasNonUploadableBrokenRules Then
                    Return True
                End If
            Next
            Return False
        End Get
    End Property


    Public ReadOnly Property AllBrokenRulesAcknowledged() As Boolean
        Get
            Return Not HasNonAcknowledgedBrokenRules
        End Get
    End Property

    Public ReadOnly Property HasBrokenRules() As Boolean
        Get
            ' Counts every row, since rule removals call AcceptChanges and leave no rows in the
            ' Deleted state.
            Return oBrokenRules.Rows.Count > 0
        End Get
    End Property

    Public ReadOnly Property BrokenRules() As DataTable
        Get
            ' Returns the live table, not a copy, so callers can change flags such as Acknowledged
            ' directly.
            Return oBrokenRules
        End Get
    End Property

    Public ReadOnly Property AppPath() As String
        Get
            Return Normetra.Utils.FileSystem.ApplicationPath()
        End Get
    End Property

    ''' <summary>
    ''' Set True by MarkDirty and left unchanged by MarkClean, so it records whether the object was
    ''' ever dirtied; callers may reset it.
    ''' </summary>
    Public Property HasBeenDirty() As Boolean
        Get
            Return _bHasBeenDirty
        End Get
        Set(ByVal Value As Boolean)
            _bHasBeenDirty = Value
        End Set
    End Property

#End Region

#Region "Methods Called By Deriving Classes"

    ''' <summary>
    ''' These protected helpers pass straight through to the compression utility and add no handling
    ''' of their own.
    ''' </summary>
    Protected Function Compress(ByVal sString As String) As Byte()
        Return Normetra.Utils.Compression.Compress(sString)
    End Function

    Protected Function CompressDataSet(ByRef oDS As DataSet, Optional ByVal oXMLWriteMode As XmlWriteMode = XmlWriteMode.WriteSchema) As Byte()
        Return Normetra.Utils.Compression.CompressDataSet(oDS, oXMLWriteMode)
    End Function

    Protected Function CompressDataTable(ByRef oDT As DataTable) As Byte()
        Return Normetra.Utils.Compression.CompressDataTable(oDT)
    End Function

    Protected Function DeCompress(ByVal oData() As Byte) As String
        Return Normetra.Utils.Compression.DeCompress(oData)
    End Function

    Protected Function DeCompressDataSet(ByVal oData() As Byte) As DataSet
        Return Normetra.Utils.Compression.DecompressDataSet(oData)
    End Function

    Protected Function DeCompressDataTable(ByVal oData() As Byte) As DataTable
        Return Normetra.Utils.Compression.DecompressDataTable(oData, "")
    End Function

    Protected Function GetDS(ByVal sFileName As String) As DataSet
        Try
            Return Normetra.Utils.Compression.DecompressDataSet(sFileName)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' With no table name the first table is returned; a name not present in the set gives Nothing
    ''' from the Tables lookup.
    ''' </summary>
    Protected Function GetDT(ByVal sFileName As String, Optional ByVal sTableName As String = "") As DataTable
        Dim oDS As DataSet = Nothing

        Try
            oDS = GetDS(sFileName)
            If Len(sTableName) = 0 Then
                Return oDS.Tables(0)
            Else
                Return oDS.Tables(sTableName)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' The loaded DataSet is disposed in Finally, after the table reference has already
            ' been taken for the return value.
            If oDS IsNot Nothing Then
                oDS.Dispose()
            End If
            oDS = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Called by AddBrokenRule, RemoveBrokenRule and by deriving classes, typically from a property
    ''' setter, so the setter's frame appears in the stack trace below this one.
    ''' </summary>
    Protected Sub MarkDirty()
        ' Mono writes "set_Name (String value)" where .NET writes "set_Name(String value)".
        Dim sStackTrace As String = Environment.StackTrace.Replace(" (", "(")
        Dim sArray() As String
        Dim upperbound As Integer
        Dim iMarkDirtyCallerLine As Integer
        Dim iStart As Integer
        Dim I As Integer
        Dim iStop As Integer
        Dim sVariable As String
        iStart = -1
        iMarkDirtyCallerLine = -1

        Try
            bIsDirty = True

            If bFirePropertyChangedEvent Then
                If sStackTrace.IndexOf("set_") <> -1 Then
                    ' Each "at " starts a frame; e.g. a frame "Customer.set_Name(String value)"
                    ' after the MarkDirty frame yields sVariable "Name", the text between "set_"
                    ' and the next "(".
                    sArray = Split(sStackTrace, "at ")
                    upperbound = sArray.GetUpperBound(0)
                    For I = 0 To upperbound
                        If sArray(I).IndexOf("MarkDirty(") <> -1 Then
                            ' Locate the markDirty index.
                            iMarkDirtyCallerLine = I
                            Exit For
                        End If
                    Next

                    If iMarkDirtyCallerLine <> -1 Then
                        ' Increment to the next element.
                        iMarkDirtyCallerLine = iMarkDirtyCallerLine + 1

                        ' The search starts after the MarkDirty frame, so setters further up the
                        ' stack are not picked before the nearest caller.
                        For I = iMarkDirtyCallerLine To upperbound
                            If sArray(I).IndexOf("set_") <> -1 Then
                                ' Locate a set_xxx routine.
                                iStart = I
                                Exit For
                            End If
                        Next
                    End If

                    If iStart <> -1 Then
                        '' Start is set to the index of the calling function.
                        I = sArray(iStart).IndexOf("set_")
                        If I <> -1 Then
                            iStop = sArray(iStart).IndexOf("(", I)
                            If iStop <> -1 Then
                                ' I + 4 skips the four characters of "set_".
                                sVariable = sArray(iStart).Substring(I + 4, iStop - (I + 4))

                                RaiseEvent ObjectPropertyChanged(sVariable)

                            End If
                        End If
                    End If
                End If
            End If

            ' Reached only if the name parsing above did not throw.
            _bHasBeenDirty = True

            ' fire event
            RaiseEvent IsDirtyChanged(Me, New EventArgs)

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Clears only IsDirty; HasBeenDirty and the broken rules are left as they are.
    ''' </summary>
    Protected Sub MarkClean()
        bIsDirty = False

        ' fire event
        RaiseEvent IsDirtyChanged(Me, New EventArgs)

    End Sub

    ''' <summary>
    ''' bCondition True means the rule is broken: AssertRule("Name required", sName = "") adds the
    ''' rule when the name is empty and removes it once a name is set.
    ''' </summary>
    Protected Function AssertRule(ByVal sRule As String, ByVal bCondition As Boolean, Optional ByVal bIsPersistable As Boolean = False, Optional ByVal bIsUploadable As Boolean = False, Optional ByVal sLongDescription As String = "", Optional ByVal sUniqueKey As String = "") As DataRow
        If bCondition Then
            Return AddBrokenRule(sRule, bIsPersistable, bIsUploadable, sLongDescription, sUniqueKey)
        Else
            Return RemoveBrokenRule(sRule, sUniqueKey)
        End If
    End Function

    Protected Function AddBrokenRule(ByVal sRule As String, Optional ByVal bIsPersistable As Boolean = False, Optional ByVal bIsUploadable As Boolean = False, Optional ByVal sLongDescription As String = "", Optional ByVal sUniqueKey As String = "") As DataRow

        Dim oRow As DataRow
        Dim Key(1) As String
        Key(0) = sRule
        Key(1) = sUniqueKey

        ' The table's primary key is RuleDesc plus UniqueKey, so the same rule text may appear
        ' once per unique key.
        SyncLock ErrorTableLock
            If Not oBrokenRules.Rows.Contains(Key) Then
                oRow = oBrokenRules.NewRow()
                With oRow
                    .Item("RuleDesc") = sRule
                    .Item("UniqueKey") = sUniqueKey
                    .Item(IsPersistableColumnName) = bIsPersistable
                    .Item(IsUploadableColumnName) = bIsUploadable
                    .Item("Acknowledged") = False
                    ' Uploadable rules are labelled Warning and all others Error.
                    .Item("Status") = (IIf(bIsUploadable, "Warning", "Error"))
                    .Item("LongDesc") = sLongDescription
                End With
                oBrokenRules.Rows.Add(oRow)
                ' Accepting changes keeps the new row in the Unchanged state.
                oBrokenRules.AcceptChanges()
                _bBadData = True
                MarkDirty()
            Else
                'This Else is used when the error message changes but not the category of
                'error. Only the long description is updated.

                oRow = oBrokenRules.Rows.Find(Key)
                ' This path neither calls MarkDirty nor changes _bBadData.
                oRow.Item("LongDesc") = sLongDescription

            End If

        End SyncLock
        Return oRow
    End Function

    ''' <summary>
    ''' Returns the removed row, now detached from the table, or Nothing when no row matched the
    ''' key.
    ''' </summary>
    Protected Function RemoveBrokenRule(ByVal sRule As String, Optional ByVal sUniqueKey As String = "") As DataRow
        Dim oRow As DataRow = Nothing
        Dim sKey(1) As String
        sKey(0) = sRule
        sKey(1) = sUniqueKey

        SyncLock ErrorTableLock
            If oBrokenRules.Rows.Contains(sKey) Then
                oRow = oBrokenRules.Rows.Find(sKey)
                oRow.Delete()
                ' Delete followed by AcceptChanges removes the row from the table outright.
                oBrokenRules.AcceptChanges()
                MarkDirty()
            End If
        End SyncLock

        ' Recomputed on every call, outside the lock, so BadData turns False once the last rule is
        ' gone.
        _bBadData = (oBrokenRules.Rows.Count > 0)
        Return oRow

    End Function

    ''' <summary>
    ''' Looks up by the same two-part key as AddBrokenRule and returns Nothing when absent; it does
    ''' not take ErrorTableLock.
    ''' </summary>
    Protected Function GetBrokenRule(ByVal sRule As String, Optional ByVal sUniqueKey As String = "") As DataRow
        Dim oRow As DataRow = Nothing
        Dim sKey(1) As String
        sKey(0) = sRule
        sKey(1) = sUniqueKey

        If oBrokenRules.Rows.Contains(sKey) Then
            oRow = oBrokenRules.Rows.Find(sKey)
        End If

        Return oRow

    End Function

    Protected Sub Save(ByRef oDS As DataSet, ByRef sFileName As String)
        Try
            '' Compress the dataset and save it to the filesystem.
            Normetra.Utils.Compression.CompressDataSetToFile(oDS, sFileName)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Protected Sub Save(ByRef oDT As DataTable, ByRef sFileName As String)
        Try
            '' Compress the datatable and save it to the filesystem.
            Normetra.Utils.Compression.CompressDataTableToFile(oDT, sFileName)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds a one-table DataSet whose table has the source table's schema and a copy of the given
    ''' row, including its values and row state.
    ''' </summary>
    Protected Function CloneRow(ByVal oDRIn As DataRow) As DataSet
        Dim oMyDS As New DataSet
        Dim oDT As DataTable = oDRIn.Table.Clone
        Try
            oDT.ImportRow(oDRIn)
            oMyDS.Tables.Add(oDT)
            Return oMyDS
        Catch ex As Exception
            Throw ex
        Finally
            oMyDS.Dispose()
            oMyDS = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Must run before any rule member is used; the two-column primary key is what lets
    ''' Rows.Contains and Rows.Find take a two-element key array.
    ''' </summary>
    Private Sub CreateBrokenRules()
        Dim col(1) As DataColumn
        oBrokenRules = New DataTable
        With oBrokenRules
            col(0) = .Columns.Add("RuleDesc", Type.GetType("System.String"))
            col(1) = .Columns.Add("UniqueKey", Type.GetType("System.String"))
            .PrimaryKey = col
            .Columns.Add(IsPersistableColumnName, Type.GetType("System.Boolean"))
            .Columns.Add(IsUploadableColumnName, Type.GetType("System.Boolean"))
            .Columns.Add("Acknowledged", Type.GetType("System.Boolean"))
            .Columns.Add("Status", Type.GetType("System.String"))
            .Columns.Add("LongDesc", Type.GetType("System.String"))
        End With

    End Sub

#End Region

#Region "Constructors"

    Public Sub New()
        ' The lock is created first because every rule method synchronises on it.
        ErrorTableLock = New Object
        ' The current principal's identity must be a RIAAIdentity; any other identity type
        ' makes this cast throw, and the object is not created.
        oUser = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
        CreateBrokenRules()
    End Sub

    Public Sub New(ByVal FirePropertyChangedEvent As Boolean)
        ' Runs the full parameterless constructor, so the user and rules table exist before the
        ' flag is set.
        Me.New()
        bFirePropertyChangedEvent = FirePropertyChangedEvent
    End Sub

#End Region

#Region "IDisposable Methods"

    Public Sub ClearBrokenRules(ByVal sUniqueKey As String)
        Dim colRemoveRows As New ArrayList
        ' An empty key is rejected so this method cannot be used to clear rules added without a
        ' unique key.
        If sUniqueKey = "" Then
            Throw New Exception("Invalid Unique Key.  Unique Key must be supplied to clear broken rules.")
        Else
            SyncLock ErrorTableLock
                ' Matching rows are collected first and removed in a second loop, because removing
                ' rows while enumerating Rows would break the enumeration.
                For Each rRow As DataRow In BrokenRules.Rows
                    If rRow.Item("UniqueKey") = sUniqueKey Then
                        colRemoveRows.Add(rRow)
                    End If
                Next

                For Each rRow As DataRow In colRemoveRows
                    BrokenRules.Rows.Remove(rRow)
                Next

                ' Unlike AddBrokenRule and RemoveBrokenRule, neither clearing method calls
                ' MarkDirty.
                BrokenRules.AcceptChanges()
                _bBadData = (BrokenRules.Rows.Count > 0)
            End SyncLock

        End If
    End Sub

    Public Sub ClearAllBrokenRules()
        SyncLock ErrorTableLock
            BrokenRules.Rows.Clear()
            _bBadData = False
        End SyncLock
    End Sub

    ''' <summary>
    ''' Releases the data table and rules table and drops the user reference; oMyDataCollection is
    ''' left as is.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not oMyData Is Nothing Then
            Me.oMyData.Dispose()
            Me.oMyData = Nothing
        End If

        If Not oBrokenRules Is Nothing Then
            Me.oBrokenRules.Dispose()
            Me.oBrokenRules = Nothing
        End If

        If Not oUser Is Nothing Then
            Me.oUser = Nothing
        End If
    End Sub

#End Region

End Class
