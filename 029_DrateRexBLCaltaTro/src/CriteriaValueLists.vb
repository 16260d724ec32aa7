' Loads one agency's monitor criteria and their possible values from the service and keeps
' per-session selection state on them. The constructor builds keys, a parent-child relation and
' computed columns, in that order, because each step depends on the one before. Selections are
' edited through each value row's IsSelected column, and a ColumnChanged handler enforces
' single-select, ignore-row and default-value rules. After each change the handler rewrites the
' parent's SelectedValuesDisplay summary. Initializing is a nesting flag that makes the handler do
' nothing while code is changing selections itself.
#Region " Notes "
#End Region

#Region " Imports "
Imports DrateRex.BL.WelleFen
Imports Normetra.Utils
#End Region

Public Class CriteriaValueLists
    Inherits Base

#Region " Class Level Objects "

    ''' <summary>
    ''' Holds both tables, and also owns the CriteriaCodeKey_rel relation that ties them together.
    ''' </summary>
    Private _CriteriaData As DataSet
    Private _AgencyKey As Integer

    WithEvents _CriteriaList As DataTable
    WithEvents _PossibleValues As DataTable

#End Region

#Region " Public Properties & Methods "
    Public ReadOnly Property CriteriaList() As DataTable
        Get
            Return _CriteriaList
        End Get
    End Property
    Public ReadOnly Property PossibleValues() As DataTable
        Get
            Return _PossibleValues
        End Get
    End Property
    ''' <summary>
    ''' Looks up the criteria row by its single-column key and returns its DefaultValue, so
    ''' CriteriaCodeKey must exist in CriteriaList.
    ''' </summary>
    Default Public ReadOnly Property DefaultValue(ByVal CriteriaCodeKey As Integer) As Integer
        Get
            Dim keys(0) As Object
            keys(0) = CriteriaCodeKey
            Return CInt(_CriteriaList.Rows.Find(keys)("DefaultValue"))
        End Get
    End Property

    ''' <summary>
    ''' Uses the composite key (CriteriaCodeKey, Value) to find the possible-value row whose Value
    ''' equals that criteria's default.
    ''' </summary>
    Public ReadOnly Property DefaultRow(ByVal CriteriaCodeKey As Integer) As DataRow
        Get
            Dim keys(1) As Object
            keys(0) = CriteriaCodeKey
            keys(1) = Me.DefaultValue(CriteriaCodeKey)
            Return _PossibleValues.Rows.Find(keys)
        End Get
    End Property

    ''' <summary>
    ''' _InitStack works as a nesting counter. Each True pushes and each False pops, so every True
    ''' must be paired with a later False. For example, True, True, False leaves Initializing still
    ''' True.
    ''' </summary>
    Private _Initializing As Boolean = False
    Private _InitStack As System.Collections.Stack = New System.Collections.Stack
    Public Property Initializing() As Boolean
        Get
            Return _Initializing
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                _InitStack.Push(0)
            Else
                _InitStack.Pop()
            End If
            _Initializing = _InitStack.Count > 0
        End Set
    End Property

    ''' <summary>
    ''' Returns the Value -1 row for the criteria, or Nothing when that criteria has no such row.
    ''' </summary>
    Public ReadOnly Property IgnoreRow(ByVal CriteriaCodeKey As Integer) As DataRow
        Get
            Dim keys(1) As Object
            keys(0) = CriteriaCodeKey
            keys(1) = -1
            Return _PossibleValues.Rows.Find(keys)
        End Get
    End Property
    Public Sub New(ByVal AgencyKey As Integer)
        _AgencyKey = AgencyKey
        ' Table 0 is read as the criteria list and table 1 as the possible values; later steps
        ' depend on that order.
        _CriteriaData = Compression.DecompressDataSet(CymeNia.RIAAWServiceProxy.GetMonitorCriteria(_AgencyKey))
        _CriteriaList = _CriteriaData.Tables(0)
        _PossibleValues = _CriteriaData.Tables(1)
        ' RowKey numbers rows 1, 2, 3… as they are added. Combined joins key and value, e.g. key 5
        ' and value 12 give "5~12".
        Dim oRowKeyCol As DataColumn = New DataColumn("RowKey", GetType(System.Int32))
        With oRowKeyCol
            .AutoIncrement = True
            .AutoIncrementSeed = 1
            .AutoIncrementStep = 1
        End With
        _PossibleValues.Columns.Add(oRowKeyCol)
        _PossibleValues.Columns.Add("SessionKey", GetType(Int32))
        _PossibleValues.Columns.Add("Combined", GetType(System.String), "CONVERT(CriteriaCodeKey,'System.String') + '~' + CONVERT(Value,'System.String')")
        ' Primary keys must come first: SetupDataRelations reads _CriteriaList.PrimaryKey(0), and
        ' SelectedCount's expression needs the relation to exist.
        SetupPrimaryKeys()
        SetupDataRelations()
        SetupSessionColumns()
    End Sub

    ''' <summary>
    ''' Sets Initializing so the ColumnChanged handler stays idle; no default value is reselected
    ''' and no description is rebuilt. Every criteria ends with no selection.
    ''' </summary>
    Public Sub ClearSelections()
        Me.Initializing = True
        SetupSessionColumns()
        For Each oRow As DataRow In _CriteriaList.Rows
            oRow("SelectedValuesDisplay") = ""
        Next
        For Each oRow As DataRow In _PossibleValues.Rows
            oRow("IsSelected") = False
        Next

        Me.Initializing = False
    End Sub

    Public Sub SetAllDesctriptions()
        For Each oRow As DataRow In _CriteriaList.Rows
            SetDescriptions(oRow)
        Next
    End Sub

    ''' <summary>
    ''' Joins the trimmed DisplayValue of each selected child in child-row order, e.g. "Red", "Blue"
    ''' gives "Red, Blue", or "" when none is selected. After that it calls Base's MarkDirty.
    ''' </summary>
    Public Sub SetDescriptions(ByRef ListRow As DataRow)
        Dim ColVals() As DataRow
        Dim FinalVal As String = ""

        ColVals = ListRow.GetChildRows("CriteriaCodeKey_rel")
        For Each aRow As DataRow In ColVals
            If CBool(aRow("IsSelected")) Then
                If FinalVal.Length <> 0 Then FinalVal &= ", "
                FinalVal &= aRow("DisplayValue").ToString.Trim
            End If
        Next
        ListRow("SelectedValuesDisplay") = FinalVal
        MarkDirty()
    End Sub

#End Region

#Region " Private Methods "

    Private Sub SetupDataRelations()
        ' The Contains checks here and in SetupSessionColumns let these setup steps run more than
        ' once without adding duplicates.
        If Not _CriteriaData.Relations.Contains("CriteriaCodeKey_rel") Then
            _CriteriaData.Relations.Add("CriteriaCodeKey_rel", _CriteriaList.PrimaryKey(0), _PossibleValues.Columns("CriteriaCodeKey"))
        End If
    End Sub

    Private Sub SetupPrimaryKeys()
        Dim pkey(1) As DataColumn
        pkey(0) = _PossibleValues.Columns("CriteriaCodeKey")
        pkey(1) = _PossibleValues.Columns("Value")
        _PossibleValues.PrimaryKey = pkey

        ReDim pkey(0)
        pkey(0) = _CriteriaList.Columns("CriteriaCodeKey")
        _CriteriaList.PrimaryKey = pkey
    End Sub
    Private Sub SetupSessionColumns()

        If Not _CriteriaList.Columns.Contains("SelectedValuesDisplay") Then
            _CriteriaList.Columns.Add("SelectedValuesDisplay", GetType(System.String))
        End If
        If Not _PossibleValues.Columns.Contains("IsSelected") Then
            Dim oIsSelectedCol As DataColumn = New DataColumn("IsSelected", GetType(System.Boolean))
            oIsSelectedCol.DefaultValue = False
            _PossibleValues.Columns.Add(oIsSelectedCol)
        End If
        ' Converting to Integer - if you do this, use  the SUM function for the child parent relation in the SelectedCount computed below
        If Not _PossibleValues.Columns.Contains("IsSelected_Int") Then
            _PossibleValues.Columns.Add("IsSelected_Int", GetType(System.Int32), "CONVERT(IsSelected, 'System.Int32')")
        End If

        If Not _CriteriaList.Columns.Contains("SelectedCount") Then
            ' Counts selected children per criteria. For example, two of three values selected
            ' gives SelectedCount = 2.
            _CriteriaList.Columns.Add("SelectedCount", GetType(System.Int32), "SUM(Child(CriteriaCodeKey_rel).IsSelected_Int)")
        End If
    End Sub

    Private Sub _PossibleValues_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _PossibleValues.ColumnChanged
        ' The handler's own IsSelected writes arrive here while Initializing is True, so they
        ' return at once instead of recursing.
        If Me.Initializing Then
            Exit Sub
        End If
        e.Row.AcceptChanges()

        Dim oChildRow As DataRow
        Dim oIgnoreRow As DataRow
        Dim oParentRow As DataRow
        Select Case e.Column.ColumnName
            Case "IsSelected"
                oParentRow = e.Row.GetParentRow("CriteriaCodeKey_rel")
                oIgnoreRow = Me.IgnoreRow(CInt(oParentRow("CriteriaCodeKey")))

                Me.Initializing = True

                ' A single-select criteria, or a choice of the ignore row, keeps only the newly
                ' selected row. For example, with value 1 selected, selecting 3 clears 1.
                If Not CBool(oParentRow("AllowMultiSelect")) OrElse e.Row Is oIgnoreRow Then
                    If CBool(e.Row("IsSelected")) Then
                        ' If the current selected key is not IS_NULL and there
                        ' Is more than one verson selected then unselect the others
                        For Each oChildRow In oParentRow.GetChildRows("CriteriaCodeKey_rel")
                            If oChildRow IsNot e.Row Then
                                oChildRow("IsSelected") = False
                            End If

                        Next
                    End If
                End If
                ' Choosing any real value clears the ignore row, when the criteria has a Value -1
                ' row.
                If oIgnoreRow IsNot Nothing AndAlso e.Row IsNot oIgnoreRow Then oIgnoreRow("IsSelected") = False

                ' Guarantees at least one selection. Clearing the last selected value reselects
                ' the criteria's default row, so DefaultRow must exist for every criteria.
                If oParentRow("SelectedCount") = 0 Then
                    Me.DefaultRow(CInt(oParentRow("CriteriaCodeKey")))("IsSelected") = True
                End If
                ' Commits the sibling changes before Initializing is released and the summary text
                ' is rebuilt.
                _CriteriaData.AcceptChanges()
                Me.Initializing = False
                SetDescriptions(oParentRow)
            Case Else

        End Select

    End Sub

#End Region

End Class
