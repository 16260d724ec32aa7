Imports System.ComponentModel

Namespace App

'Application Note Collection

Public Class Notes
    Inherits System.Collections.CollectionBase
    Implements System.ComponentModel.IBindingList
    Implements System.IDisposable
    'hold an actual datatable object that will represent the data
    Private _oMyApplication As Application
    ''' <summary>
    ''' New and Load replace this with the caller's table. From then on the collection wraps that
    ''' table's rows and disposes it in Dispose.
    ''' </summary>
    Private oMyData As New DataTable
    ''' <summary>
    ''' Gate for AddNew. While it is False, AddNew adds nothing and returns Nothing. Remove sets it
    ''' back to False, so the caller must set ValidAddNew again before the next add through binding.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    Public Event ListChanged As System.ComponentModel.ListChangedEventHandler Implements System.ComponentModel.IBindingList.ListChanged
    ''' <summary>
    ''' One shared Reset notice with index -1. It is raised after every Clear so bound controls
    ''' reread the whole list.
    ''' </summary>
    Private resetEvent As New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.Reset, -1)

#Region "Properties"
    Public Property ValidAddNew() As Boolean
        Get
            Return _bValidAddNew
        End Get
        Set(ByVal Value As Boolean)
            _bValidAddNew = Value
        End Set
    End Property
    'make the data accessible
    Public ReadOnly Property ObjectData() As DataTable
        Get
            Return oMyData
        End Get
    End Property
    'allow this collection to be an array
    Default Public ReadOnly Property Item(ByVal index As Integer) As Note
        Get
            Return CType(Me.List(index), Note)
        End Get
    End Property
#End Region
    ''' <summary>
    ''' Shadows the base members so the typed API takes only Note values. Every call still goes
    ''' through List, so the OnValidate and OnInsert checks and OnInsertComplete all run.
    ''' </summary>
    Public Shadows Function Add(ByVal value As Note) As Integer
        Return MyBase.List.Add(value)
    End Function
    Public Function IndexOf(ByVal value As Note) As Integer
        Return MyBase.List.IndexOf(value)
    End Function
    Public Shadows Sub Insert(ByVal index As Integer, ByVal value As Note)
        MyBase.List.Insert(index, value)
    End Sub
    Public Shadows Sub Remove(ByVal value As Note)
        ' Closes the AddNew gate, so a grid's add row does nothing until the caller opens it
        ' again.
        ValidAddNew = False

        ' The steps run in a fixed order: the note leaves the list, its rules are cleared by the
        ' UniqueKey held in its row, and only then is the row deleted. A deleted row's current
        ' values can't be read, so the key must be taken before Delete.
        MyBase.List.Remove(value)
        'clear any rule breaks for that row once it has been deleted
        _oMyApplication.ClearBrokenRules(CStr(value.MyRow("UniqueKey")))

        value.MyRow.Delete()
    End Sub
    'clean up after ourselves
    Protected Overrides Sub OnClear()
        ' Clear runs this before it empties the list, so each note is detached from the
        ' application while it can still be reached.
        For Each oNote As Note In MyBase.List
            oNote.Application = Nothing
        Next
    End Sub
    Public Function Contains(ByVal value As Note) As Boolean
        Return MyBase.List.Contains(value)
    End Function
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        ' Checks for the exact type, so GetType().Equals refuses subclasses of Note as well as
        ' unrelated types. The same check guards removal, replacement and validation.
        If Not value.GetType().Equals(GetType(Note)) Then
            Throw New ArgumentException("value must be of type Note.", "value")
        End If
    End Sub
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If Not value.GetType.Equals(GetType(Note)) Then
            Throw New ArgumentException("value must be of type Note.", "value")
        End If
    End Sub
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If Not newValue.GetType.Equals(GetType(Note)) Then
            Throw New ArgumentException("newValue must be of type Note.", "newValue")
        End If
    End Sub
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If Not value.GetType.Equals(GetType(Note)) Then
            Throw New ArgumentException("value must be of type Note.", "value")
        End If
    End Sub
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        Dim oNote As Note = CType(value, Note)

        'Set Application
        oNote.Application = _oMyApplication

        ' Assigning Application ties an inserted note to this collection's application even if the
        ' note was built for another. ItemAdded tells bound controls which index appeared.
        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub
    Protected Overrides Sub OnClearComplete()
        OnListChanged(resetEvent)
    End Sub
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        Dim oNote As Note = CType(value, Note)

        'Set Application
        oNote.Application = _oMyApplication

        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub
    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        Dim oldNote, newNote As Note
        ' Putting a note back into its own slot changes nothing, so no swap is made and no
        ' ItemChanged is raised.
        If oldValue Is newValue Then
            Return
        End If
        oldNote = CType(oldValue, Note)
        newNote = CType(newValue, Note)

        'Swap Application
        oldNote.Application = Nothing
        ' The replaced note is cut loose from the application, and the new note is tied to it.
        newNote.Application = _oMyApplication

        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
    End Sub
#Region "Set IBINDINGLIST DEFAULTS AND SUCCH"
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
    Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
        Get
            ' Reading these throws. SupportsSorting is False, so binding code that honours it
            ' won't ask.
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
    Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex
        Throw New NotSupportedException()
    End Sub
    'Adds a new item to the list.
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
        Dim oNote As Note = Nothing

        Try
            'make sure  addnew is a valid choice.  (It will not be when the user presses the addnew from the toolstrip)
            If _bValidAddNew Then
                ' NewNote builds the note and also adds its row to the table. List.Add then puts
                ' the note in the collection, which raises ItemAdded.
                oNote = NewNote()
                If oNote IsNot Nothing Then
                    List.Add(oNote)
                End If
            End If
            Return oNote
        Finally
            ' Clearing the local in Finally doesn't change the result, because Return has already
            ' taken the value.
            oNote = Nothing
        End Try
    End Function
    Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort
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
#End Region
    'fire the ListChanged event
    Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
        RaiseEvent ListChanged(Me, e)
    End Sub
    Public Sub Validate()
        For Each oNote As Note In MyBase.List
            ' Runs each note's own checks. The collection adds no rule of its own.
            oNote.Validate()
        Next
    End Sub
    'constructor
    Public Sub New(ByRef oData As DataTable, ByRef Application As Application)
        MyBase.New()
        _oMyApplication = Application
        ' The table is kept by reference. The notes wrap its rows, so edits made through them
        ' change the caller's table directly.
        oMyData = oData
        LoadData()
    End Sub
    Public Sub Load(ByRef oData As DataTable, ByRef Application As Application)
        _oMyApplication = Application
        oMyData = oData
        ' Clear detaches the old notes and raises Reset before the rows of the new table are
        ' wrapped.
        Clear()
        LoadData()
    End Sub
    Private Sub LoadData()
        Dim oRow As DataRow
        ' With no table, the collection stays empty.
        If oMyData Is Nothing Then
            Exit Sub
        End If

        For Each oRow In oMyData.Rows
            ' Makes one Note per row, in table order. Add sends each one through the insert
            ' checks, which tie it to the application and raise ItemAdded.
            Add(New Note(oRow, _oMyApplication))
        Next
    End Sub
    ''' <summary>
    ''' Builds a detached row, fills in the defaults the Note getters need (they throw on DBNull),
    ''' then adds the row to the table.
    ''' </summary>
    Private Function NewNote() As Note
        Dim oRow As DataRow
        Dim oNote As Note
        ' NewRow returns a row with the table's columns that is not yet in the table.
        oRow = oMyData.NewRow
        oNote = New Note(oRow, _oMyApplication)
        With oNote
            ' Every column the getters read gets a value before the row is added. For example,
            ' Topic and Notes start as empty strings rather than DBNull. ApplicationKey is copied
            ' from the owning application.
            .dteNote = Now
            .ApplicationKey = _oMyApplication.ApplicationKey
            .Topic = ""
            .Notes = ""
            .Internal = False
        End With
        ' The row joins the table only after it has been filled, so the table never holds it with
        ' those columns empty.
        oMyData.Rows.Add(oRow)
        NewNote = oNote
        oRow = Nothing
        oNote = Nothing
    End Function
#Region "Dispose"
    Public Sub Dispose() Implements IDisposable.Dispose
        _oMyApplication = Nothing
        ' Disposes the table the caller passed to New or Load, not a copy of it.
        If oMyData IsNot Nothing Then
            oMyData.Dispose()
            oMyData = Nothing
        End If
    End Sub
#End Region
End Class

End Namespace
