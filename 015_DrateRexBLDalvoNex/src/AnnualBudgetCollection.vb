''' <summary>
''' Wraps the rows of a DataTable that belong to one fund program as AnnualBudget objects and
''' exposes them to data binding through IBindingList, raising ListChanged for inserts, removals,
''' replacements, clears and item edits. The constructor filters the table by the program's key.
''' Each item added gets a back-reference to the collection, which is cleared again on removal,
''' replacement or clear. A grid's new-row request goes through AddNew, which creates a budget only
''' when ValidAddNew has been set, and fills it with defaults and the first free program year. While
''' rows are edited, the ColumnChanging handler rejects a ProgramYear that another row of the same
''' fund program and vendor key already holds, and deletions report dirtiness to the funding source
''' passed in.
''' </summary>
Public Class AnnualBudgetCollection
    Inherits CollectionBase
    Implements System.ComponentModel.IBindingList
    Implements IDisposable

    ''' <summary>
    ''' Gate for AddNew: the next AddNew call creates a budget only when this is set, and AddNew
    ''' clears it again, so every bound new-row request needs it set anew.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    Private _oFundProgram As FundProgram
    Private _oFundSource As FundingSource
    ''' <summary>
    ''' Declared WithEvents so oMyData_ColumnChanging can check ProgramYear edits; new rows are
    ''' created in this table and searched by key in it.
    ''' </summary>
    Private WithEvents oMyData As DataTable
    ''' <summary>
    ''' Read from the thread's current principal once, when the collection is created;
    ''' NewAnnualBudget takes ActAsAgencyKey from it.
    ''' </summary>
    Private oUser As Security.RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity

    ''' <summary>
    ''' Copied into each budget that NewAnnualBudget creates, so set it before new rows are
    ''' requested.
    ''' </summary>
    Private _sInsertAgencyKeys As String
    ''' <summary>
    ''' One shared Reset argument, raised after Clear so bound controls rebuild their whole view.
    ''' </summary>
    Private resetEvent As New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.Reset, -1)
    Public Event DuplicateYearConstraintError()
    ''' <summary>
    ''' Supplies the candidate years, in list order, that NextAvailableProgramYear tries for new
    ''' budgets.
    ''' </summary>
    Private _ProgramYears As New DrateRex.BL.AlleRix.ProgramYears

    Public Event ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Implements System.ComponentModel.IBindingList.ListChanged

    Public Property ValidAddNew() As Boolean
        Get
            Return _bValidAddNew
        End Get
        Set(ByVal Value As Boolean)
            _bValidAddNew = Value
        End Set
    End Property

    Public Property InsertAgencyKeys() As String
        Get
            Return _sInsertAgencyKeys
        End Get
        Set(value As String)
            _sInsertAgencyKeys = value
        End Set
    End Property

    ''' <summary>
    ''' Casts on the way out; OnValidate keeps anything but AnnualBudget out of the list, so the
    ''' cast holds.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As AnnualBudget
        Get
            Return CType(List(index), AnnualBudget)
        End Get
    End Property

    Public Function Add(ByVal value As AnnualBudget) As Integer
        Return List.Add(value)
    End Function

    Public Function IndexOf(ByVal value As AnnualBudget) As Integer
        Return List.IndexOf(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As AnnualBudget)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Drops the item from the list, which raises ItemDeleted and clears its back-reference, then
    ''' deletes its DataRow and marks the funding source dirty. A row still in the Added state
    ''' leaves the table entirely, while an existing row stays as Deleted until changes are
    ''' accepted.
    ''' </summary>
    Public Sub Remove(ByVal value As AnnualBudget)
        List.Remove(value)
        DeleteRow(value)
    End Sub

    ''' <summary>
    ''' Can also be called alone to delete the row while the item stays in the list;
    ''' GetFundingSourcesBindingCollection then skips it because its row state is Deleted.
    ''' </summary>
    Public Sub DeleteRow(ByVal value As AnnualBudget)
        value.MyRow.Delete()
        MarkDirty()
    End Sub

    ''' <summary>
    ''' Runs before the list is emptied, so each item's back-reference is cleared while the items
    ''' can still be enumerated.
    ''' </summary>
    Protected Overrides Sub OnClear()
        For Each value As AnnualBudget In List
            value.AnnualBudgetCollection = Nothing
        Next
    End Sub

    Public Function Contains(ByVal value As AnnualBudget) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' This check and the ones in OnRemove, OnSet and OnValidate compare exact types, so an
    ''' instance of a class derived from AnnualBudget is rejected as well.
    ''' </summary>
    Protected Overrides Sub OnInsert(ByVal index As Integer, _
            ByVal value As Object)
        If Not value.GetType() Is GetType(AnnualBudget) Then
            Throw New ArgumentException( _
                    "value must be of type AnnualBudget.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, _
            ByVal value As Object)
        If Not value.GetType() Is GetType(AnnualBudget) Then
            Throw New ArgumentException( _
                    "value must be of type AnnualBudget.", "value")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, _
            ByVal oldValue As Object, ByVal newValue As Object)
        If Not newValue.GetType() Is GetType(AnnualBudget) Then
            Throw New ArgumentException( _
                    "newValue must be of type AnnualBudget.", "newValue")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal value As Object)
        If Not value.GetType() Is GetType(AnnualBudget) Then
            Throw New ArgumentException("value must be of type AnnualBudget.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Links the inserted item to this collection and tells bound controls which index was added;
    ''' the constructor's Add calls go through here too.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        Dim oAnnualBudget As AnnualBudget = CType(value, AnnualBudget)
        oAnnualBudget.AnnualBudgetCollection = Me
        OnListChanged(New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemAdded, index))
    End Sub

    Protected Overrides Sub OnClearComplete()
        OnListChanged(resetEvent)
    End Sub

    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        Dim AnnualBudget As AnnualBudget = CType(value, AnnualBudget)
        AnnualBudget.AnnualBudgetCollection = Nothing
        OnListChanged(New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemDeleted, index))
    End Sub


    ''' <summary>
    ''' Assigning the same object to a slot changes nothing and raises no event; otherwise the old
    ''' item is unlinked and the new one linked before ItemChanged is raised.
    ''' </summary>
    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If Not oldValue Is newValue Then
            Dim oldObject As AnnualBudget = CType(oldValue, AnnualBudget)
            Dim newObject As AnnualBudget = CType(newValue, AnnualBudget)
            oldObject.AnnualBudgetCollection = Nothing
            newObject.AnnualBudgetCollection = Me
            OnListChanged(New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemChanged, index))
        End If
    End Sub

    Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
        Get
            Return True 'can change
        End Get
    End Property

    Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
        Get
            Return True 'can change
        End Get
    End Property

    ''' <summary>
    ''' Sorting is not offered (SupportsSorting is False), and this and the other sort-state members
    ''' throw NotSupportedException if read.
    ''' </summary>
    Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
        Get
            Throw New NotSupportedException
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
            Return False 'can change
        End Get
    End Property

    Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex
        Throw New NotSupportedException
    End Sub

    ''' <summary>
    ''' Returns Nothing without touching the list when ValidAddNew is False. A created budget is
    ''' added with List.Add, so OnInsertComplete raises ItemAdded for it. Setting the local to
    ''' Nothing in Finally does not change the value already handed to Return.
    ''' </summary>
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
        Dim oAnnualBudget As AnnualBudget = Nothing
        Try 'set first to prevent a null object binding on ui
            If _bValidAddNew Then
                oAnnualBudget = NewAnnualBudget()
                If Not oAnnualBudget Is Nothing Then List.Add(oAnnualBudget)
            End If
            ' Reset whether or not a budget was made, so the next call needs ValidAddNew set
            ' again.
            _bValidAddNew = False
            Return oAnnualBudget
        Finally
            oAnnualBudget = Nothing
        End Try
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

    Protected Sub OnListChanged(ByVal e As System.ComponentModel.ListChangedEventArgs)
        RaiseEvent ListChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Raises ItemChanged at the item's current index; an item not in the list gives index -1.
    ''' </summary>
    Friend Sub AnnualBudgetChanged(ByRef oAnnualBudget As AnnualBudget)
        Dim index As Integer = List.IndexOf(oAnnualBudget)
        OnListChanged(New System.ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.ItemChanged, index))
    End Sub


    ''' <summary>
    ''' Keeps only rows whose EAPFPKey equals the fund program's key. Add routes each new
    ''' AnnualBudget through OnInsertComplete, which links it and raises ItemAdded. The funding
    ''' source is held so MarkDirty can reach it.
    ''' </summary>
    Public Sub New(ByRef oData As DataTable, ByRef oFundProgram As FundProgram, ByRef oFundSource As FundingSource)
        Dim oDR As DataRow
        Try
            _oFundProgram = oFundProgram
            _oFundSource = oFundSource
            oMyData = oData
            For Each oDR In oMyData.Select("EAPFPKey = " & oFundProgram.FundProgramKey.ToString)
                Add(New AnnualBudget(oDR, Me))
            Next
        Finally
            oDR = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Builds the row detached from the table and lets the AnnualBudget properties fill it with
    ''' defaults: today's date for both dates, the acting agency, zero amounts and the next free
    ''' program year. Only then is the row added to oMyData. If no year is free, ProgramYear is set
    ''' to -1.
    ''' </summary>
    Private Function NewAnnualBudget() As AnnualBudget
        Dim oDR As DataRow
        Dim oAnnualBudget As AnnualBudget
        oDR = oMyData.NewRow
        oAnnualBudget = New AnnualBudget(oDR, Me)
        Try
            With oAnnualBudget
                .EndDate = Now.Date
                .StartDate = Now.Date
                .AgencyKey = oUser.ActAsAgencyKey
                .EAPFPKey = _oFundProgram.FundProgramKey
                .MaxBenefitAmount = 0
                .TANFBudgetAmount = 0
                .NonTANFBudgetAmount = 0
                .InsertAgencyKeys = _sInsertAgencyKeys
                .ProgramYear = NextAvailableProgramYear()
            End With
            ' An empty vendor key becomes 0, the same vendor key that NextAvailableProgramYear and
            ' the ColumnChanging check search with.
            oDR("EAPVendorKey") = IIf(IsDBNull(oDR("EAPVendorKey")), 0, oDR("EAPVendorKey"))
            oMyData.Rows.Add(oDR)
            Return oAnnualBudget
        Finally
            oDR = Nothing
            oAnnualBudget = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Relies on oMyData's primary key being EAPFPKey, ProgramYear and EAPVendorKey in that order,
    ''' since Rows.Find matches its values positionally. Example: the years list holds 2020, 2021
    ''' and 2022, and the table already has rows for this fund program with vendor key 0 in 2020 and
    ''' 2021. The first Find that returns Nothing is for 2022, which is returned. An empty years
    ''' list, or all years taken, gives -1.
    ''' </summary>
    Private Function NextAvailableProgramYear() As Integer
        ' concept is that 1 exists in combinations with EapFPkey and EapVendorKey = 0: (a constant)
        ' reutrn the next program year that is not in that range, until 1 more than end of range
        'Else return -1

        Dim oDR As DataRow
        Dim i, c As Integer
        Dim oargs(2) As Object
        Dim iProgramYear As Integer
        Dim bFoundnext As Boolean = False
        c = _ProgramYears.Count - 1
        oargs(0) = _oFundProgram.FundProgramKey
        For i = 0 To c
            iProgramYear = CInt(_ProgramYears.YearsList(i)("ProgramYear"))
            oargs(1) = iProgramYear
            oargs(2) = 0
            oDR = oMyData.Rows.Find(oargs)
            If oDR Is Nothing Then
                bFoundnext = True
                Exit For
            End If
        Next
        ' iProgramYear alone cannot tell found from not found, because after a full loop it still
        ' holds the last year tried; the flag decides.
        If bFoundnext Then
            Return iProgramYear
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' The collection keeps no dirty state of its own; changes are reported to the funding source,
    ''' which is Nothing after Dispose.
    ''' </summary>
    Public Sub MarkDirty()
        _oFundSource.MarkDirty()
    End Sub

    ''' <summary>
    ''' Disposes each item, then drops the references to the user, fund program, funding source and
    ''' table; the table, which was passed in to the constructor, is not disposed here.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        For Each oBudget As AnnualBudget In Me
            If Not oBudget Is Nothing Then oBudget.Dispose()
        Next
        oUser = Nothing
        _oFundProgram = Nothing
        _oFundSource = Nothing
        oMyData = Nothing
    End Sub

    ''' <summary>
    ''' Runs for every column change on oMyData but checks only ProgramYear. It searches the key
    ''' made of this row's EAPFPKey, the proposed year and the vendor key, with an empty vendor key
    ''' read as 0. The change is allowed when no row matches or the match is the row being edited.
    ''' Throwing here cancels the change, and the message reaches the code or bound control that set
    ''' the value. Example: rows A and B of one fund program have vendor key 0 and years 2021 and
    ''' 2022. Setting B to 2021 finds A and throws, while setting B to 2022 again finds B itself and
    ''' passes.
    ''' </summary>
    Private Sub oMyData_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles oMyData.ColumnChanging
        Dim UpdateOK As Boolean = True
        If e.Column Is oMyData.Columns("ProgramYear") Then
            Dim args(2) As Object, drMatch As DataRow
            args(0) = e.Row("EAPFPKey")
            args(1) = e.ProposedValue
            args(2) = IIf(IsDBNull(e.Row("EAPVendorKey")), 0, e.Row("EAPVendorKey"))
            drMatch = oMyData.Rows.Find(args)
            UpdateOK = drMatch Is Nothing OrElse drMatch Is e.Row
        End If
        If Not UpdateOK Then
            Throw New ApplicationException("Funding programs can only have 1 budget per year." & vbCrLf & _
                                           "To fix this, choose a different year, or click your 'Esc' key (after clicking the 'OK' button on this message)")
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh list on each call, wrapping only items whose rows are not Deleted. Later
    ''' changes to the collection are not reflected in a list already returned.
    ''' </summary>
    Public Function GetFundingSourcesBindingCollection() As List(Of AnnualBudgetBinding)
        Dim oBindings As New List(Of AnnualBudgetBinding)
        For Each oBudget As AnnualBudget In Me
            If oBudget.MyRow.RowState <> DataRowState.Deleted Then
                oBindings.Add(New AnnualBudgetBinding(oBudget))
            End If
        Next
        Return oBindings
    End Function

    ''' <summary>
    ''' Binding wrapper that exposes an AnnualBudget's values as nullable types and reads and writes
    ''' straight through to it.
    ''' </summary>
    Public Class AnnualBudgetBinding
        Private _base As AnnualBudget

        Public Sub New(ByRef base As AnnualBudget)
            _base = base
        End Sub

        ''' <summary>
        ''' Any exception from the budget's CanEdit is reported as not editable.
        ''' </summary>
        Public Function GetCanEdit() As Boolean
            Try
                Return _base.CanEdit
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public ReadOnly Property StartDate() As Nullable(Of Date)
            Get
                Return _base.StartDate
            End Get
        End Property

        Public ReadOnly Property EndDate() As Nullable(Of Date)
            Get
                Return _base.EndDate
            End Get
        End Property

        ''' <summary>
        ''' This setter and the next two amount setters store 0 when the value is cleared, and hand
        ''' any other value to the budget as Double.
        ''' </summary>
        Public Property TANFBudgetAmount() As Nullable(Of Decimal)
            Get
                Return _base.TANFBudgetAmount
            End Get
            Set(value As Nullable(Of Decimal))
                If value.HasValue Then
                    _base.TANFBudgetAmount = Convert.ToDouble(value)
                Else
                    _base.TANFBudgetAmount = 0
                End If
            End Set
        End Property

        Public Property NonTANFBudgetAmount() As Nullable(Of Decimal)
            Get
                Return _base.NonTANFBudgetAmount
            End Get
            Set(value As Nullable(Of Decimal))
                If value.HasValue Then
                    _base.NonTANFBudgetAmount = Convert.ToDouble(value)
                Else
                    _base.NonTANFBudgetAmount = 0
                End If
            End Set
        End Property

        Public Property MaxBenefitAmount() As Nullable(Of Decimal)
            Get
                Return _base.MaxBenefitAmount
            End Get
            Set(value As Nullable(Of Decimal))
                If value.HasValue Then
                    _base.MaxBenefitAmount = Convert.ToDouble(value)
                Else
                    _base.MaxBenefitAmount = 0
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reading returns an empty value when the budget's ProgramYear throws; writing an empty
        ''' value stores 0.
        ''' </summary>
        Public Property ProgramYear() As Nullable(Of Integer)
            Get
                Try
                    Return _base.ProgramYear
                Catch ex As Exception
                    Return New Nullable(Of Integer)
                End Try
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If value.HasValue Then
                    _base.ProgramYear = value
                Else
                    _base.ProgramYear = 0
                End If
            End Set
        End Property

    End Class


End Class
