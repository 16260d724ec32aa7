' Holds the TrashSticker objects built from the rows of one DataTable and exposes them to data
' binding through IBindingList. LoadData wraps every row on construction or Load. AddNew creates a
' row with defaults and adds it to both the table and the list, while Remove takes a sticker out
' of the list, clears its rules and deletes its row. The CollectionBase hooks check the item type,
' attach or detach the shared Application and raise ListChanged. The two-sticker limit is
' rechecked after AddNew, Remove and Validate.
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen

Namespace App

    Public Class TrashStickers
        Inherits CollectionBase
        Implements IBindingList, IDisposable

#Region " Local Members "
        Dim _oMyApplication As Application
        ''' <summary>
        ''' New and Load overwrite this with the caller's table, even when that argument is Nothing,
        ''' in which case LoadData adds no items.
        ''' </summary>
        Dim oMyData As New DataTable
        ''' <summary>
        ''' Gates AddNew: while False, AddNew returns Nothing. LoadData sets it True for each row it
        ''' loads, so a table with at least one row enables adding and an empty table leaves the
        ''' current value.
        ''' </summary>
        Dim _bValidAddNew As Boolean = False


#End Region

#Region " Public Properties "

        Public Event ListChanged(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs) Implements ComponentModel.IBindingList.ListChanged

        Public Property ValidAddNew() As Boolean
            Get
                Return _bValidAddNew
            End Get
            Set(ByVal Value As Boolean)
                _bValidAddNew = Value

            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TrashSticker
            Get
                Return CType(MyBase.List.Item(index), TrashSticker)
            End Get
        End Property

        Public Function Add(ByVal value As TrashSticker) As Integer
            Return MyBase.List.Add(value)
        End Function

        Public Function IndexOf(ByVal value As TrashSticker) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As TrashSticker)
            MyBase.List.Insert(index, value)
        End Sub

        Public Sub Remove(ByVal value As TrashSticker)
            MyBase.List.Remove(value)
            ' The key read here is the one the sticker's constructor wrote into the row and passed
            ' to each of its rules.
            _oMyApplication.ClearBrokenRules(value.MyRow("UniqueKey"))
            ' DataRow.Delete removes a newly added, never accepted row at once but only marks a
            ' loaded row as deleted, so that deletion can still be saved.
            value.MyRow.Delete()
            ValidateTrashStickerCount()
        End Sub

        Protected Overloads Overrides Sub OnClear()
            ' Runs before CollectionBase empties the list, as when Load calls MyBase.Clear; it
            ' detaches the Application from each sticker but leaves their rows in the table.
            Dim oTrash As TrashSticker
            For Each oTrash In MyBase.List
                oTrash.Application = Nothing
            Next
        End Sub

        Public Overloads Function Contains(ByVal value As TrashSticker) As Boolean
            Return (MyBase.List.Contains(value))
        End Function

        Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
            ' Compares the exact runtime type, so a class derived from TrashSticker is rejected as
            ' well.
            If Not value.GetType Is GetType(TrashSticker) Then
                Throw New ArgumentException("value must be of type TrashSticker.", "value")
            End If
        End Sub

        Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
            If Not value.GetType Is GetType(TrashSticker) Then
                Throw New ArgumentException("value must be of type TrashSticker.", "value")
            End If
        End Sub

        Protected Overrides Sub OnSet(ByVal index As Integer, _
                ByVal oldValue As Object, ByVal newValue As Object)
            If Not newValue.GetType Is GetType(TrashSticker) Then
                Throw New ArgumentException("newValue must be of type TrashSticker.", "newValue")
            End If
        End Sub

        Protected Overrides Sub OnValidate(ByVal value As Object)
            If Not value.GetType Is GetType(TrashSticker) Then
                Throw New ArgumentException("value must be of type TrashSticker.", "value")
            End If
        End Sub

        Protected Overloads Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
            ' Insert succeeded, so cast value to TrashSticker.
            Dim oTrashSticker As TrashSticker = CType(value, TrashSticker)
            ' Every insert, including those from LoadData and AddNew, attaches the collection's
            ' Application before ItemAdded is raised.
            oTrashSticker.Application = _oMyApplication
            OnListChanged(New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.ItemAdded, index))
        End Sub
        ''' <summary>
        ''' One Reset argument object, reused for every clear.
        ''' </summary>
        Dim resetEvent As New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.Reset, -1)
        Protected Overloads Overrides Sub OnClearComplete()
            ' Clear succeeded, so invoke ListChanged event.
            OnListChanged(resetEvent)
        End Sub

        Protected Overloads Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
            ' Remove succeeded, so cast value to TrashSticker.
            Dim oTrashSticker As TrashSticker = CType(value, TrashSticker)
            ' Detached after removal; Remove then clears rules through the collection's own
            ' Application reference, which this does not touch.
            oTrashSticker.Application = Nothing
            ' Invoke ListChanged event.
            OnListChanged(New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.ItemDeleted, index))
        End Sub

        Protected Overloads Overrides Sub OnSetComplete(ByVal index As Integer, _
                ByVal oldValue As Object, ByVal newValue As Object)
            ' Set succeeded; if old and new values differ, 
            ' cast oldValue and newValue, update, 
            ' and invoke ListChanged event.
            If oldValue IsNot newValue Then
                Dim oOldTrashSticker As TrashSticker = CType(oldValue, TrashSticker)
                Dim oNewTrashSticker As TrashSticker = CType(newValue, TrashSticker)
                oOldTrashSticker.Application = Nothing
                oNewTrashSticker.Application = _oMyApplication
                OnListChanged(New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.ItemChanged, index))
            End If
        End Sub

        Public ReadOnly Property AllowEdit() As Boolean Implements ComponentModel.IBindingList.AllowEdit
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property AllowNew() As Boolean Implements ComponentModel.IBindingList.AllowNew
            Get
                Return (True)
            End Get
        End Property

        Public ReadOnly Property AllowRemove() As Boolean Implements ComponentModel.IBindingList.AllowRemove
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property IsSorted() As Boolean Implements ComponentModel.IBindingList.IsSorted
            Get
                ' Reading this throws NotSupportedException, as do SortDirection and SortProperty;
                ' SupportsSorting reports False.
                Throw New NotSupportedException
            End Get
        End Property

        Public ReadOnly Property SortDirection() As ComponentModel.ListSortDirection Implements ComponentModel.IBindingList.SortDirection
            Get
                Throw New NotSupportedException
            End Get
        End Property

        Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements ComponentModel.IBindingList.SortProperty
            Get
                Throw New NotSupportedException
            End Get
        End Property

        Public ReadOnly Property SupportsChangeNotification() As Boolean Implements ComponentModel.IBindingList.SupportsChangeNotification
            Get
                Return (True)
            End Get
        End Property

        Public ReadOnly Property SupportsSearching() As Boolean Implements ComponentModel.IBindingList.SupportsSearching
            Get
                Return (False)
            End Get
        End Property

        Public ReadOnly Property SupportsSorting() As Boolean Implements ComponentModel.IBindingList.SupportsSorting
            Get
                Return (False)
            End Get
        End Property

        Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements ComponentModel.IBindingList.AddIndex
            Throw New NotSupportedException
        End Sub

        Public Function AddNew() As Object Implements ComponentModel.IBindingList.AddNew
            Dim oTrash As TrashSticker = Nothing
            Try
                ' With ValidAddNew False nothing is created and Nothing is returned, but the count
                ' rule still runs.
                If ValidAddNew Then
                    oTrash = NewTrashSticker()
                    If Not oTrash Is Nothing Then
                        List.Add(oTrash)
                    End If
                End If
                ' With two stickers already present, a third makes Count 3, so the condition Count
                ' > 2 becomes True.
                ValidateTrashStickerCount()
                Return oTrash
            Finally
                ' The Return value is taken before this Finally runs, so clearing the local does
                ' not change what the caller receives.
                oTrash = Nothing
            End Try
        End Function

        Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements ComponentModel.IBindingList.ApplySort
            Throw New NotSupportedException
        End Sub

        Public Function Find(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements ComponentModel.IBindingList.Find
            Throw New NotSupportedException
        End Function

        Public Sub RemoveIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements ComponentModel.IBindingList.RemoveIndex
            Throw New NotSupportedException
        End Sub

        Public Sub RemoveSort() Implements ComponentModel.IBindingList.RemoveSort
            Throw New NotSupportedException
        End Sub

        ' Raises the ListChanged event.
        Protected Sub OnListChanged(ByVal e As ComponentModel.ListChangedEventArgs)
            RaiseEvent ListChanged(Me, e)
        End Sub

        Friend Sub TrashChanged(ByRef oTrash As TrashSticker)
            ' IndexOf gives -1 for a sticker not in this list, and that index is passed on
            ' unchanged in the ItemChanged event.
            Dim iIndex As Integer = MyBase.List.IndexOf(oTrash)
            OnListChanged(New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.ItemChanged, iIndex))
        End Sub


#End Region

#Region " Public Methods "

        Public Overloads Sub Validate()
            Dim oTrash As TrashSticker

            For Each oTrash In MyBase.List
                ' Runs each sticker's date rules first, then the limit on the number of stickers.
                oTrash.Validate()
            Next
            ValidateTrashStickerCount()
        End Sub

        Private Sub ValidateTrashStickerCount()
            ' True only with three or more stickers; an empty string is passed as the last
            ' argument instead of a sticker's unique key.
            Dim bValid As Boolean = (Count > 2)
            _oMyApplication.AssertRule("Trash Sticker limit exceeded.", _
                                        bValid, True, False, _
                                        "The maximum number of trash stickers on a central intake application is two.  Please reduce the number of trash stickers to two.", _
                                        "")
        End Sub

#End Region

#Region " Public Events "


#End Region

        Public Sub New(ByRef oData As DataTable, ByRef Application As Application)
            _oMyApplication = Application

            oMyData = oData

            LoadData()
        End Sub

        Public Sub Load(ByRef oData As DataTable, ByRef Application As Application)
            _oMyApplication = Application
            oMyData = oData
            ' Clearing first runs OnClear, detaching every current sticker, before the new rows
            ' are wrapped.
            MyBase.Clear()
            LoadData()
        End Sub

        Private Sub LoadData()
            Dim oRow As DataRow
            If oMyData Is Nothing Then Exit Sub
            For Each oRow In oMyData.Rows
                _bValidAddNew = True
                ' Add goes through OnInsert and OnInsertComplete, which check the type, attach the
                ' Application and raise ItemAdded for each row.
                Add(New TrashSticker(oRow, _oMyApplication))
            Next
        End Sub

        Private Function NewTrashSticker() As TrashSticker
            ' NewRow creates a detached row with the table's schema; it joins the table only at
            ' Rows.Add below, after the defaults are set.
            Dim oRow As DataRow = oMyData.NewRow
            Dim oTrash As New TrashSticker(oRow, _oMyApplication)

            With oTrash
                ' This setter runs Validate; with the current time, none of the four date
                ' conditions is True.
                .dteDisbursed = Now
                .ApplicationKey = _oMyApplication.ApplicationKey
                .StickerCount = 0
                .BagCount = 0
            End With

            oMyData.Rows.Add(oRow)
            Return oTrash
        End Function

        Public Overloads Sub Dispose() Implements IDisposable.Dispose
            _oMyApplication = Nothing
            If Not oMyData Is Nothing Then
                ' The table is the caller's object, stored by reference in New or Load, so
                ' disposing it here disposes the caller's table too.
                oMyData.Dispose()
                oMyData = Nothing
            End If
        End Sub
    End Class

    Public Enum AppTypes
        SharedApp = 0
        EAPApp = 158
        CentralApp = 159
    End Enum

End Namespace
