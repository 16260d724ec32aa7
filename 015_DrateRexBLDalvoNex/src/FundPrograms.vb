' Holds the FundProgram objects of one funding source as a bindable list backed by a DataTable, so
' a grid can edit them. The constructor wraps each existing row. AddNew makes a new row with
' default values, but only when ValidAddNew was set just before the call. The CollectionBase hooks
' reject anything that is not exactly a FundProgram, point added items at the owning
' FundingSource, clear that link on removal and raise ListChanged. Sorting, searching and indexing
' are not supported and throw NotSupportedException.
Option Explicit On
Imports System.ComponentModel
Imports DrateRex.BL.Security

Public Class FundPrograms
    Inherits CollectionBase
    Implements IDisposable
    Implements IBindingList
    ''' <summary>
    ''' Gate for AddNew: True allows the next call to create one item, and AddNew sets it back to
    ''' False whatever happens.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    ''' <summary>
    ''' Table whose rows back the items; new rows are created from it and added to it.
    ''' </summary>
    Private oMyData As New DataTable
    Private _oMyFundSource As FundingSource
    Private _oDTAnnualBudgets As New DataTable
    ''' <summary>
    ''' CType throws InvalidCastException when the collection is created if the thread's
    ''' identity is not a RIAAIdentity.
    ''' </summary>
    Private oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Public Event ListChanged(ByVal sender As System.Object, _
     ByVal e As System.ComponentModel.ListChangedEventArgs) Implements IBindingList.ListChanged

    ''' <summary>
    ''' One Reset argument, reused for every clear.
    ''' </summary>
    Private resetEvent As New ListChangedEventArgs(ListChangedType.Reset, -1)

    Public Property ValidAddNew() As Boolean
        Get
            Return _bValidAddNew
        End Get
        Set(ByVal Value As Boolean)
            _bValidAddNew = Value
        End Set
    End Property
    Default Public ReadOnly Property Item(ByVal index As Integer) As FundProgram
        Get
            Return CType(List.Item(index), FundProgram)
        End Get
    End Property

    Public Function Add(ByVal value As FundProgram) As Integer
        Return (List.Add(value))
    End Function

    Public Function IndexOf(ByVal value As FundProgram) As Integer
        Return (List.IndexOf(value))
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As FundProgram)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Only this method deletes the backing row and marks the funding source dirty; Clear or
    ''' RemoveAt run the hooks but leave the DataTable rows untouched.
    ''' </summary>
    Public Sub Remove(ByVal value As FundProgram)
        List.Remove(value)
        ' By this point the item has already left the list, lost its funding source and raised
        ' ItemDeleted; the row is deleted after that event.
        value.MyRow.Delete()
        _oMyFundSource.MarkDirty()
    End Sub

    ''' <summary>
    ''' Runs before the list is emptied, so each item can still be enumerated and detached from the
    ''' funding source.
    ''' </summary>
    Protected Overrides Sub OnClear()
        Dim Item As FundProgram

        For Each Item In List
            Item.FundSource = Nothing
        Next
    End Sub

    Public Function Contains(ByVal value As FundProgram) As Boolean
        Return (List.Contains(value))
    End Function

    ''' <summary>
    ''' Compares the exact runtime type, so a class derived from FundProgram is rejected too; the
    ''' same test guards OnRemove, OnSet and OnValidate.
    ''' </summary>
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If Not value.GetType.Equals(GetType(FundProgram)) Then
            Throw New ArgumentException("value must be of type Fund Program.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If Not value.GetType.Equals(GetType(FundProgram)) Then
            Throw New ArgumentException("value must be of type FundP rogram.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If Not newValue.GetType.Equals(GetType(FundProgram)) Then
            Throw New ArgumentException("newValue must be of type Fund Program.", "newValue")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If Not value.GetType.Equals(GetType(FundProgram)) Then
            Throw New ArgumentException("value must be of type Fund Program.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Every insert path, including Add, Insert and AddNew, ends here, so an added item always gets
    ''' this collection's funding source and bound controls see ItemAdded at its index.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        Dim added As FundProgram = CType(value, FundProgram)
        added.FundSource = _oMyFundSource
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub

    Protected Overrides Sub OnClearComplete()
        OnListChanged(resetEvent)
    End Sub

    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        Dim removed As FundProgram = CType(value, FundProgram)
        removed.FundSource = Nothing
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub

    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        ' Assigning an item to its own slot changes nothing and raises no event.
        If Not oldValue Is newValue Then
            Dim old As FundProgram = CType(oldValue, FundProgram)
            Dim newer As FundProgram = CType(newValue, FundProgram)
            old.FundSource = Nothing
            newer.FundSource = _oMyFundSource
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
        End If
    End Sub

    Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
        RaiseEvent ListChanged(Me, e)
    End Sub

    Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
        Get
            Return (True)
        End Get
    End Property

    Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
        Get
            Return (True)
        End Get
    End Property

    Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
        Get
            Return (True)
        End Get
    End Property

    Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property SortDirection() As System.ComponentModel.ListSortDirection Implements System.ComponentModel.IBindingList.SortDirection
        Get
            Throw New NotSupportedException
        End Get
    End Property

    Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.IBindingList.SortProperty
        Get
            Throw New NotSupportedException
        End Get
    End Property

    Public ReadOnly Property SupportsChangeNotification() As Boolean Implements System.ComponentModel.IBindingList.SupportsChangeNotification
        Get
            Return (True)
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
        Throw New NotSupportedException
    End Sub

    ''' <summary>
    ''' Returns Nothing without adding when ValidAddNew was not set. For example, two AddNew calls
    ''' after one ValidAddNew = True give one item and then Nothing.
    ''' </summary>
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
        Dim pChild As FundProgram = Nothing
        If _bValidAddNew Then
            pChild = NewFundProgram()
            If Not pChild Is Nothing Then
                ' Adding runs OnInsertComplete, which attaches the funding source and raises
                ' ItemAdded.
                List.Add(pChild)
            End If
        End If
        _bValidAddNew = False
        Return pChild
    End Function

    Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort
        Throw New NotSupportedException
    End Sub

    Public Function Find(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements System.ComponentModel.IBindingList.Find
        Throw New NotSupportedException
    End Function

    Public Sub RemoveIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.RemoveIndex
        Throw New NotSupportedException
    End Sub

    Public Sub RemoveSort() Implements System.ComponentModel.IBindingList.RemoveSort
        Throw New NotSupportedException
    End Sub

    ''' <summary>
    ''' Keeps the given tables and funding source, so rows added later by AddNew go into the
    ''' caller's table.
    ''' </summary>
    Public Sub New(ByRef oFundPrograms As DataTable, ByRef oAnnualBudgets As DataTable, ByRef oFundSource As FundingSource)
        Dim oRow As DataRow
        Try
            _oMyFundSource = oFundSource
            oMyData = oFundPrograms
            _oDTAnnualBudgets = oAnnualBudgets
            For Each oRow In oMyData.Rows
                ' The flag stays True after the loop when any row exists, so the first AddNew
                ' after construction creates an item without the caller setting ValidAddNew; Add
                ' itself never reads the flag.
                _bValidAddNew = True
                Me.Add(New FundProgram(oRow, _oMyFundSource, _oDTAnnualBudgets))
            Next
        Finally
            oRow = Nothing
        End Try
    End Sub

    Private Function NewFundProgram() As FundProgram
        ' The row is created detached, filled through the FundProgram's properties and only then
        ' added to the table, so its defaults are in place when it appears.
        Dim oMyRow As DataRow = oMyData.NewRow, oFundProgram As New FundProgram(oMyRow, _oMyFundSource, _oDTAnnualBudgets)
        Try
            With oFundProgram
                .Name = "New Funding Program"
                .Description = ""
                ' The agency key comes from the signed-in identity held in oUser.
                .AgencyKey = CType(oUser.AgencyKey, String)
                .IsActive = True
                .CalculationMethod = "Flat"
            End With
            oMyData.Rows.Add(oMyRow)
            Return oFundProgram
        Finally
            ' Clearing the locals in Finally does not affect the object already returned.
            oMyRow = Nothing
            oFundProgram = Nothing
        End Try
    End Function

#Region " IDisposable Support "
    ''' <summary>
    ''' Disposes each item and drops the references to the tables, source and identity; the items
    ''' themselves stay in the list.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim oFundProgram As FundProgram
        Try
            For Each oFundProgram In Me
                If Not oFundProgram Is Nothing Then
                    oFundProgram.Dispose()
                End If
            Next
            oMyData = Nothing
            _oMyFundSource = Nothing
            _oDTAnnualBudgets = Nothing
            oUser = Nothing
        Finally
            oFundProgram = Nothing
        End Try
    End Sub
#End Region
End Class
