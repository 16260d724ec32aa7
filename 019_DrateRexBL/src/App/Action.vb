' Wraps the rows of a DataTable as Action business objects and exposes them through Actions, a
' collection that data-bound controls can use. Each Action reads and writes its fields straight
' through to its DataRow, checks its action key and date against rules held by its owning
' Application, and calls MarkDirty so that the Application's HasChanges flag gets set. Actions
' builds one Action per table row when constructed or reloaded, hands each inserted item the
' shared Application, and raises ListChanged for adds, removals, replacements and clears. Each
' Action writes a fresh Guid into its row's UniqueKey column, and broken rules are filed and
' cleared under that key.
Imports DrateRex.BL.WelleFen.DataObjects.Validation
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen

Namespace App

''' <summary>
''' Holds no field values of its own: every data property reads or writes its column in _oMyRow. The
''' row and the Application must both be set before any validating setter runs.
''' </summary>
Public Class Action
    Inherits DrateRex.BL.WelleFen.Base
    Implements System.ComponentModel.IEditableObject
    Private _oMyRow As DataRow
    ''' <summary>
    ''' A detached copy of the row's values, taken by BeginEdit and used by CancelEdit to roll back.
    ''' It is Nothing outside an edit.
    ''' </summary>
    Private _oBackupMyRow As DataRow
    Private _oMyApplication As Application
    ''' <summary>
    ''' True between BeginEdit and EndEdit or CancelEdit. Repeated BeginEdit calls in that span are
    ''' ignored, so the first snapshot is the one that gets restored.
    ''' </summary>
    Private _bTrans As Boolean = False
    ''' <summary>
    ''' Generated once per Action instance, so the same row loaded twice gets two different keys. It
    ''' is stored in the row and passed to AssertRule so that rules broken by this action can be
    ''' found and cleared later.
    ''' </summary>
    Private _UniqueKey As Guid = Guid.NewGuid

#Region "Dataelements"
    Public Property ApplicationActionKey() As Integer
        Get
            Return CInt(_oMyRow("ApplicationActionKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ApplicationActionKey") = Value
            MarkDirty()
        End Set
    End Property
    Public Property ApplicationKey() As Integer
        Get
            Return CInt(_oMyRow("ApplicationKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ApplicationKey") = Value
            MarkDirty()
        End Set
    End Property
    Public Property ActionKey() As Integer
        Get
            Return CInt(_oMyRow("ActionKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ActionKey") = Value
            ' Validation runs on every assignment, and its message reads dteAction. The row's date
            ' column must already hold a date, or CDate fails on DBNull.
            ValidateActionKey()
            MarkDirty()
        End Set
    End Property
    ''' <summary>
    ''' Setting the date re-runs all four date rules, so a stale warning from an earlier value is
    ''' re-evaluated at once.
    ''' </summary>
    Public Property dteAction() As Date
        Get
            Return CDate(_oMyRow("dteAction"))
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteAction") = Value
            ValidateDteAction()
            MarkDirty()
        End Set
    End Property
#End Region
#Region "Properties"
    Public Property Application() As Application
        Get
            Return _oMyApplication
        End Get
        Set(ByVal Value As Application)
            _oMyApplication = Value
        End Set
    End Property
    Public Property MyRow() As DataRow
        Get
            Return _oMyRow
        End Get
        Set(ByVal Value As DataRow)
            _oMyRow = Value
        End Set
    End Property
#End Region
#Region "Rules"
    ''' <summary>
    ''' NewRow on the same table yields a row with a matching schema that is never added to the
    ''' table. Copying ItemArray into it gives a value snapshot that does not change when the live
    ''' row is edited.
    ''' </summary>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        If Not _bTrans Then
            _oBackupMyRow = _oMyRow.Table.NewRow
            _oBackupMyRow.ItemArray = _oMyRow.ItemArray
            _bTrans = True
        End If
    End Sub
    ''' <summary>
    ''' Restores values by assigning ItemArray directly, so neither MarkDirty nor validation runs.
    ''' Rules broken during the edit stay as they were until something validates again.
    ''' </summary>
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If _bTrans Then
            _oMyRow.ItemArray = _oBackupMyRow.ItemArray
            _bTrans = False
        End If
    End Sub
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        If _bTrans Then
            _oBackupMyRow = Nothing
            _bTrans = False
        End If
    End Sub
    Public Sub Validate()
        ValidateActionKey()
        ValidateDteAction()
    End Sub
    ''' <summary>
    ''' Checks the key by temporarily filtering the Application's PossibleActions view. For example,
    ''' a new action has key 0, so the filter becomes "ActionKey = 0" and the rule is broken unless
    ''' some possible action has key 0.
    ''' </summary>
    Private Sub ValidateActionKey()
        Dim bFound As Boolean
        Dim oView As DataView = _oMyApplication.PossibleActions
        Dim sOldFilter As String
        bFound = False
        ' The view belongs to the Application and may be filtered for other uses, so the current
        ' filter is saved to put back afterwards.
        sOldFilter = oView.RowFilter
        Try
            oView.RowFilter = "ActionKey = " & ActionKey.ToString
            If oView.Count > 0 Then
                bFound = True
            Else
                bFound = False
            End If
            ' The filter is restored before AssertRule is called, so anything that AssertRule
            ' triggers sees the view as it was before.
            oView.RowFilter = sOldFilter
            ' The second argument is the broken flag, so the rule is broken when no matching
            ' action was found.
            _oMyApplication.AssertRule("Invalid action selected.", Not bFound, False, False, "A valid action must be selected from the action dropdown list on the application details section." & vbCrLf & vbCrLf & "ActionDate Date: " & dteAction.ToShortDateString, _UniqueKey.ToString)
        Finally
            oView = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' The upper and lower checks each split into a hard bound rule and a one-year window rule.
    ''' Each window rule excludes dates beyond its bound, so a date trips at most one rule on each
    ''' side.
    ''' </summary>
    Private Sub ValidateDteAction()
        Dim bRuleBroken As Boolean = False

        'make sure they didn't set a date too far in the future
        ' Hard Only
        bRuleBroken = dteAction > #06/06/2079#
        ' Unlike the one-year rules that follow, this hard-limit rule passes False as the fourth
        ' argument.
        _oMyApplication.AssertRule("Action date selected is after than 6/6/2079.", bRuleBroken, True, False, "The Action date must be before 6/6/2079." & _
            vbCrLf & vbCrLf & "Current Action Date: " & dteAction.ToShortDateString, _UniqueKey.ToString())

        ' Example: a date eighteen months ahead but before the fixed limit breaks only this rule.
        ' A date past the fixed limit breaks only the previous rule, because of the second
        ' condition.
        bRuleBroken = (dteAction > Now.AddYears(1)) And (dteAction <= #06/06/2079#)
        _oMyApplication.AssertRule("Action date selected is more than 1 year in the future.", bRuleBroken, True, True, "The Action date selected is more than one year in the future." & _
            vbCrLf & vbCrLf & "Current Action Date: " & dteAction.ToShortDateString, _UniqueKey.ToString())

        'make sure  they didn't set a date too far in the past
        ' Hard Only
        bRuleBroken = (dteAction < #1/1/1900#)
        _oMyApplication.AssertRule("Action date selected is before 1/1/1900.", bRuleBroken, True, False, "The Action date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & _
            vbCrLf & vbCrLf & "Current Action Date: " & dteAction.ToShortDateString, _UniqueKey.ToString())

        ' Now is read each time the rule is checked, so the same stored date can pass today and
        ' break this rule a year later.
        bRuleBroken = (dteAction < Now.AddYears(-1)) And (dteAction >= #1/1/1900#)
        _oMyApplication.AssertRule("Action date selected is more than 1 year in the past.", bRuleBroken, True, True, "Action date selected is more than 1 year in the past." & _
           vbCrLf & vbCrLf & "Current Action Date: " & dteAction.ToShortDateString, _UniqueKey.ToString())
    End Sub
#End Region

    ''' <summary>
    ''' Assigning the Application before the row matters only for later setters. The constructor
    ''' itself runs no validation.
    ''' </summary>
    Public Sub New(ByRef oRow As DataRow, ByRef Application As Application)
        _oMyApplication = Application
        _oMyRow = oRow
        ' The row's table must have a UniqueKey column. Writing to it changes the row's data when
        ' an existing row is wrapped.
        _oMyRow("UniqueKey") = _UniqueKey.ToString
    End Sub
    ''' <summary>
    ''' Raised through the base class when the dirty state changes, which MarkDirty in each data
    ''' setter can cause. This handler marks the whole Application as having changes.
    ''' </summary>
    Private Sub Action_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.IsDirtyChanged
        _oMyApplication.HasChanges = True
    End Sub
#Region "Dispose"

    ''' <summary>
    ''' Drops references to the row, its backup and the Application without deleting or disposing
    ''' the row, then lets the base class finish.
    ''' </summary>
    Public Sub Dispose()
        _oMyRow = Nothing
        _oBackupMyRow = Nothing
        _oMyApplication = Nothing

        MyBase.Dispose()
    End Sub
#End Region
End Class

'Application Action Collection

Public Class Actions
    Inherits System.Collections.CollectionBase
    Implements System.ComponentModel.IBindingList
    Implements System.IDisposable
    'hold an actual datatable object that will represent the data
    Private _oMyApplication As Application
    ''' <summary>
    ''' Replaced by the table passed to the constructor or Load. The initial empty table is only a
    ''' placeholder until then.
    ''' </summary>
    Private oMyData As New DataTable
    ''' <summary>
    ''' Gates AddNew. While False, AddNew creates nothing and returns Nothing. Remove resets it to
    ''' False.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    Public Event ListChanged As System.ComponentModel.ListChangedEventHandler Implements System.ComponentModel.IBindingList.ListChanged
    ''' <summary>
    ''' A single shared Reset notification with index -1, reused for every Clear.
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
    Public ReadOnly Property ActionsData() As DataTable
        Get
            Return oMyData
        End Get
    End Property
    'allow this collection to be an array
    Default Public ReadOnly Property Item(ByVal index As Integer) As Action
        Get
            Return CType(Me.List(index), Action)
        End Get
    End Property
#End Region
    Public Shadows Function Add(ByVal value As Action) As Integer
        Return MyBase.List.Add(value)
    End Function
    Public Function IndexOf(ByVal value As Action) As Integer
        Return MyBase.List.IndexOf(value)
    End Function
    Public Shadows Sub Insert(ByVal index As Integer, ByVal value As Action)
        MyBase.List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Order matters. Removing from the list first raises ItemDeleted for the old index. Clearing
    ''' the rules uses the key still stored in the row. Deleting the DataRow last means a newly
    ''' added row leaves the table entirely, while an existing row is marked Deleted for a later
    ''' update.
    ''' </summary>
    Public Shadows Sub Remove(ByVal value As Action)
        ValidAddNew = False

        MyBase.List.Remove(value)
        'clear any rule breaks for that row once it has been deleted
        _oMyApplication.ClearBrokenRules(CStr(value.MyRow("UniqueKey")))

        value.MyRow.Delete()
    End Sub
    'clean up after ourselves
    Protected Overrides Sub OnClear()
        ' Runs before the items are dropped, so cleared actions no longer point at the
        ' Application.
        For Each oAction As Action In MyBase.List
            oAction.Application = Nothing
        Next
    End Sub
    Public Function Contains(ByVal value As Action) As Boolean
        Return MyBase.List.Contains(value)
    End Function
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        ' The exact type is compared, so a subclass of Action is rejected as well.
        If Not value.GetType().Equals(GetType(Action)) Then
            Throw New ArgumentException("value must be of type Action.", "value")
        End If
    End Sub
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If Not value.GetType.Equals(GetType(Action)) Then
            Throw New ArgumentException("value must be of type Action.", "value")
        End If
    End Sub
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If Not newValue.GetType.Equals(GetType(Action)) Then
            Throw New ArgumentException("newValue must be of type Action.", "newValue")
        End If
    End Sub
    ''' <summary>
    ''' Calling GetType on Nothing throws NullReferenceException, so a null item never reaches the
    ''' ArgumentException branch.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If Not value.GetType.Equals(GetType(Action)) Then
            Throw New ArgumentException("value must be of type Action.", "value")
        End If
    End Sub
    ''' <summary>
    ''' Every item added through Add, Insert or AddNew is given this collection's Application, even
    ''' when it was built with a different one.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        Dim oAction As Action = CType(value, Action)

        'Set Application
        oAction.Application = _oMyApplication

        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub
    Protected Overrides Sub OnClearComplete()
        OnListChanged(resetEvent)
    End Sub
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        Dim oAction As Action = CType(value, Action)

        'Set Application
        oAction.Application = _oMyApplication

        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub
    ''' <summary>
    ''' Replacing an item detaches the outgoing action from the Application and attaches the
    ''' incoming one. Assigning the same object back does nothing and raises no event.
    ''' </summary>
    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        Dim oldAction, newAction As Action
        If oldValue Is newValue Then
            Return
        End If
        oldAction = CType(oldValue, Action)
        newAction = CType(newValue, Action)

        'Swap Application
        oldAction.Application = Nothing
        newAction.Application = _oMyApplication

        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
    End Sub
#Region "Set IBINDINGLIST DEFAULTS AND SUCCH"
    'returns whether items can be edited
    Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
        Get
            Return True
        End Get
    End Property
    'returns whether the addnew method can be used
    Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
        Get
            Return True
        End Get
    End Property
    'returns whether the remove method can be used
    Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
        Get
            Return True
        End Get
    End Property
    'returns whether the colleciton can be sorted based upon a property description
    Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
        Get
            ' SupportsSorting returns False, and binding consumers check it before reading any of
            ' the sorting members that throw here.
            Throw New NotSupportedException()
        End Get
    End Property
    'returns the sort direction of the collection
    Public ReadOnly Property SortDirection() As System.ComponentModel.ListSortDirection Implements System.ComponentModel.IBindingList.SortDirection
        Get
            Throw New NotSupportedException()
        End Get
    End Property
    'returns the property description that this collection has been sorted on
    Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.IBindingList.SortProperty
        Get
            Throw New NotSupportedException()
        End Get
    End Property
    'returns whether changes to the collection will cause a listchanged event to be raised
    Public ReadOnly Property SupportsChangeNotification() As Boolean Implements System.ComponentModel.IBindingList.SupportsChangeNotification
        Get
            Return True
        End Get
    End Property
    'returns whether the given collection supports searching based upon a property
    Public ReadOnly Property SupportsSearching() As Boolean Implements System.ComponentModel.IBindingList.SupportsSearching
        Get
            Return False
        End Get
    End Property
    'returns whether or not the collection can be sorted
    Public ReadOnly Property SupportsSorting() As Boolean Implements System.ComponentModel.IBindingList.SupportsSorting
        Get
            Return False
        End Get
    End Property
    'adds an index to the property descriptor (implement if supports searching)
    Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex
        Throw New NotSupportedException()
    End Sub
    'Adds a new item to the list.
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
        ' NewAction has already added the row to the data table. List.Add then raises ItemAdded
        ' through OnInsertComplete.
        Dim oAppAction As Action = Nothing

        Try
            'make sure  addnew is a valid choice.  (It will not be when the user presses the addnew from the toolstrip)
            If _bValidAddNew Then
                'create a new action object and return that object back to the bindinglist controlling the collection
                oAppAction = NewAction()
                If oAppAction IsNot Nothing Then
                    List.Add(oAppAction)
                End If
            End If
            ' The Return value is captured before Finally clears the local variable, so the caller
            ' still gets the new action.
            Return oAppAction
        Catch ex As Exception
            Throw
        Finally
            oAppAction = Nothing
        End Try

        Return Nothing
    End Function
    'sorts the collection based upon a property
    Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort
        Throw New NotSupportedException()
    End Sub
    'finds the next match of the key value based upon a propertydescriptor
    Public Function Find(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements System.ComponentModel.IBindingList.Find
        Throw New NotSupportedException()
    End Function
    'removes an indext from the property descriptor
    Public Sub RemoveIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.RemoveIndex
        Throw New NotSupportedException()
    End Sub
    'removes the sortdirection after the collection has been sorted
    Public Sub RemoveSort() Implements System.ComponentModel.IBindingList.RemoveSort
        Throw New NotSupportedException()

    End Sub
#End Region
    'fire the ListChanged event
    Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
        RaiseEvent ListChanged(Me, e)
    End Sub
    'an application action item changed.  Tell whoever cares..
    Friend Sub ActionChanged(ByRef oAction As Action)
        ' An action that is not in the list gives index -1, and the ItemChanged event is raised
        ' with that index anyway.
        Dim nIndex As Integer = MyBase.List.IndexOf(oAction)
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, nIndex))
    End Sub
    ''' <summary>
    ''' Re-runs both rules for every item, so each Application rule for every row reflects the
    ''' current values.
    ''' </summary>
    Public Sub Validate()

        For Each oAction As Action In MyBase.List
            oAction.Validate()
        Next
    End Sub
    'constructor
    Public Sub New(ByRef oData As DataTable, ByRef Application As Application)
        MyBase.New()
        _oMyApplication = Application
        ' The passed table becomes the collection's backing data, and Dispose will later dispose
        ' it.
        oMyData = oData
        LoadData()
    End Sub
    ''' <summary>
    ''' The Application is assigned before Clear and LoadData, so the rebuilt items get the new one.
    ''' Clear detaches the old items and raises Reset, but it does not delete their rows from the
    ''' previous table.
    ''' </summary>
    Public Sub Load(ByRef oData As DataTable, ByRef Application As Application)
        _oMyApplication = Application
        oMyData = oData
        Clear()
        LoadData()
    End Sub
    ''' <summary>
    ''' A Nothing table leaves the collection empty. Otherwise each row, in table order, becomes an
    ''' Action and raises its own ItemAdded event.
    ''' </summary>
    Private Sub LoadData()
        Dim oRow As DataRow
        If oMyData Is Nothing Then
            Exit Sub
        End If

        For Each oRow In oMyData.Rows
            Add(New Action(oRow, _oMyApplication))
        Next
    End Sub
    Private Function NewAction() As Action
        Dim oRow As DataRow
        Dim oAction As Action
        oRow = oMyData.NewRow
        oAction = New Action(oRow, _oMyApplication)
        With oAction
            ' The date is set before ActionKey because the ActionKey setter's validation message
            ' reads dteAction. With the order swapped, CDate would meet an empty column.
            .dteAction = Now
            .ApplicationKey = _oMyApplication.ApplicationKey
            .ActionKey = 0
        End With
        ' The row is added to the table only after its defaults are written, so it never sits in
        ' the table with empty key or date columns.
        oMyData.Rows.Add(oRow)
        NewAction = oAction
        oRow = Nothing
        oAction = Nothing
    End Function
#Region "Dispose"
    Public Sub Dispose() Implements IDisposable.Dispose
        _oMyApplication = Nothing
        If oMyData IsNot Nothing Then
            ' Disposes the DataTable that the caller supplied, so the caller must not keep using
            ' it after this collection is disposed.
            oMyData.Dispose()
            oMyData = Nothing
        End If
    End Sub
#End Region
End Class

End Namespace
