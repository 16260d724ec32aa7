' Holds the IncomeType objects for one member of an application, built from a DataView of that
' member's income rows. The constructor adds an IsActive column when missing, seeds one unselected
' row per income code when the view is empty, wraps each view row in an IncomeType, and builds a
' separate ActiveIncomeTypes list from the whole table, sorted by CodeName. IncomeTypesString
' reads that separate list, while IncomeTypeKeysString, IncomeOtherDesc and ValidateAll walk the
' collection itself. Dispose disposes each collection item and the code view, then drops
' references.
Imports DrateRex.BL.QualeDor

Namespace App
  Public Class IncomeTypes
    Inherits CollectionBase
    Implements IDisposable

    ''' <summary>
    ''' Income codes from the application's Codes, sorted by CodeName; disposed in Dispose.
    ''' </summary>
    Private _oPossibleIncomeTypes As DataView
    Private _oActiveIncomeTypes As DataView
    Private _oInActiveIncomeTypes As DataView
    Private _sIncomeOtherDesc As String = ""
    Private _oMyApplication As Application
    Private _oMyAppMember As Member
    Private _bHasOther As Boolean = False
    ''' <summary>
    ''' Stays -1 until the constructor looks up the code keys.
    ''' </summary>
    Private _nIncomeOtherKey As Integer = -1
    Private _nIncomeSSIKey As Integer = -1
    ''' <summary>
    ''' Built once in the constructor and not rebuilt when items are added to or removed from the
    ''' collection.
    ''' </summary>
    Private _ActiveIncomeTypes As List(Of IncomeType)

    'Default Item
    Public Default Property Item(ByVal index As Integer) As IncomeType
      Get
        Return DirectCast(List(index), IncomeType)
      End Get
      Set(ByVal value As IncomeType)
        List(index) = value
      End Set
    End Property

    'CollectionBase methods
    Public Function Add(ByVal value As IncomeType) As Integer

      Return List.Add(value)

    End Function

    Public Function IndexOf(ByVal value As IncomeType) As Integer

      Return List.IndexOf(value)

    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As IncomeType)

      List.Insert(index, value)

    End Sub

    Public Sub Remove(ByVal value As IncomeType)

      List.Remove(value)

    End Sub

    Public Function Contains(ByVal value As IncomeType) As Boolean

      ' If value is not of type IncomeType, this will return false.
      Return List.Contains(value)

    End Function

    'CollectionBase Validate methods
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As [Object])

      ' The exact type is compared, so an instance of a class derived from IncomeType is rejected
      ' too.
      If Not value.GetType().Equals(GetType(IncomeType)) Then

        Throw New ArgumentException("value must be of type IncomeType.", "value")
      End If

    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As [Object])

      If Not value.GetType().Equals(GetType(IncomeType)) Then

        Throw New ArgumentException("value must be of type IncomeType.", "value")
      End If

    End Sub

    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As [Object], ByVal newValue As [Object])

      If Not newValue.GetType().Equals(GetType(IncomeType)) Then

        Throw New ArgumentException("newValue must be of type IncomeType.", "newValue")
      End If

    End Sub

    Protected Overrides Sub OnValidate(ByVal value As [Object])

      If Not value.GetType().Equals(GetType(IncomeType)) Then

        Throw New ArgumentException("value must be of type IncomeType.", "value")
      End If

    End Sub


    Public ReadOnly Property IncomeOtherKey() As Integer
      Get
        Return _nIncomeOtherKey
      End Get
    End Property
    Public ReadOnly Property IncomeSSIKey() As Integer
      Get
        Return _nIncomeSSIKey
      End Get
    End Property
    Public Property HasOtherIncome() As Boolean
      Get
        Return _bHasOther
      End Get
      Set(ByVal value As Boolean)
        _bHasOther = value
      End Set
    End Property

    ''' <summary>
    ''' Joins the selected names with ", " in the list's CodeName order, then appends ": " and the
    ''' other description. Example: selected "A" and "B" with description "tips" give "A, B: tips";
    ''' with nothing selected the result is empty and the description is dropped.
    ''' </summary>
    Public ReadOnly Property IncomeTypesString() As String
      Get
        Dim oList As New List(Of String)(From it In ActiveIncomeTypes Where it.IsSelected Select it.IncomeName)

        Dim returnString = String.Join(", ", oList.ToArray)

        If oList.Count > 0 AndAlso _sIncomeOtherDesc.Length > 0 Then
          Return returnString & ": " & _sIncomeOtherDesc
        Else
          Return returnString
        End If
      End Get
    End Property

    ''' <summary>
    ''' Example: selected items with keys 4 and 9 give "4, 9"; with none selected the result is an
    ''' empty string.
    ''' </summary>
    Public ReadOnly Property IncomeTypeKeysString() As String
      Get
        Dim it As IncomeType
        Dim returnString As String = ""

        For Each it In Me
          If it.IsSelected Then
            If returnString.Length <> 0 Then
              returnString &= ", "
            End If
            returnString &= it.IncomeTypeCK.ToString
          End If
        Next

        Return returnString
      End Get
    End Property
    Public Property IncomeOtherDesc() As String
      Get
        Return _sIncomeOtherDesc
      End Get
      Set(ByVal value As String)
        Dim it As IncomeType
        _sIncomeOtherDesc = value
        For Each it In Me
          If it.IncomeTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeOther) Then
            it.IncomeDesc = _sIncomeOtherDesc
          End If
        Next
      End Set
    End Property

    Public Sub New(ByRef oData As DataView, ByRef Application As Application, ByRef Member As Member)
      Dim c As DataColumn
      Dim nMemberKey As Integer = Member.AppMemberKey

      _oMyApplication = Application
      _oMyAppMember = Member
      ' The column goes on the view's underlying table, and only when absent, so seeded rows and
      ' the active-list filter can read IsActive.
      c = New DataColumn("IsActive", Type.GetType("System.Boolean"))
      If Not oData.Table.Columns.Contains(c.ColumnName) Then oData.Table.Columns.Add(c)
      Dim dv As DataRowView, dr As DataRow

      Try
        _oPossibleIncomeTypes = _oMyApplication.Codes.ObjectData(QualeDor.Codes.CodeCategories.Income)
        _oPossibleIncomeTypes.Sort = "CodeName"

        ' An empty view gets one row per possible income code, unselected, with an empty
        ' IncomeDesc.
        If oData.Count = 0 Then
          'Add all possible income codes
          For Each dv In _oPossibleIncomeTypes
            dr = oData.Table.NewRow
            dr("AppMemberKey") = nMemberKey
            dr("CodeKey") = dv("CodeKey")
            dr("CodeName") = dv("CodeName")
            dr("CodeDescription") = dv("CodeDescription")
            dr("ApplicationKey") = _oMyApplication.ApplicationKey
            dr("IncomeDesc") = ""
            dr("IsSelected") = False
            dr("IsActive") = dv("IsActive")
            oData.Table.Rows.Add(dr)
          Next
        End If

        'This dataview is used to sort active income types
        _oActiveIncomeTypes = New DataView(oData.Table)

        ' Each row with a non-empty IncomeDesc is appended with no separator and sets
        ' HasOtherIncome. Example: descriptions "a" and "b" give "ab".
        For Each dv In oData
          If dv("IncomeDesc").ToString.Length <> 0 Then
            _sIncomeOtherDesc += dv("IncomeDesc")
            _bHasOther = True
          End If
          Add(New IncomeType(dv.Row, _oMyApplication, _oMyAppMember))
        Next


        ' Draws from the whole table rather than the view: rows not deleted, with a non-empty
        ' CodeDescription, whose IsActive is null or true or which are selected, and which belong
        ' to this member. A selected inactive code therefore stays listed. These IncomeType
        ' objects are separate from those added to the collection.
        _ActiveIncomeTypes = New List(Of IncomeType)(From r In oData.Table
                      Where If(r.RowState = DataRowState.Deleted OrElse r("CodeDescription").ToString.Length <= 0, 0, 1) <> 0 _
                      AndAlso (IsDBNull(r("IsActive")) OrElse r("IsActive") = True OrElse r("IsSelected") = True) _
                      AndAlso r("AppMemberKey") = nMemberKey _
                      Order By r("CodeName")
                             Select New IncomeType(r, _oMyApplication, _oMyAppMember))

        _nIncomeOtherKey = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeOther)
        _nIncomeSSIKey = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeSSI)

      Finally
        ' Only the local references are cleared; any exception still propagates to the caller.
        dv = Nothing
        dr = Nothing
      End Try
    End Sub

    Public Sub ValidateAll()
      Dim it As IncomeType

      Try
        ' Runs ValidateSSIMemberDisabled on each collection item, not on the ActiveIncomeTypes
        ' list.
        For Each it In List
          it.ValidateSSIMemberDisabled()
        Next
      Finally
        it = Nothing
      End Try


    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose

      Dim it As IncomeType

      For Each it In Me
        it.Dispose()
      Next
      ' The view is set to Nothing after disposal, so a second call skips it.
      If Not _oPossibleIncomeTypes Is Nothing Then
        _oPossibleIncomeTypes.Dispose()
        _oPossibleIncomeTypes = Nothing
      End If
      If Not _oMyApplication Is Nothing Then _oMyApplication = Nothing
      If Not _oMyAppMember Is Nothing Then _oMyAppMember = Nothing

    End Sub

    Public ReadOnly Property ActiveIncomeTypes As List(Of IncomeType)
      Get
        Return _ActiveIncomeTypes
      End Get
    End Property
  End Class
End Namespace
