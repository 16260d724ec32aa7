Imports System.ComponentModel
Imports DrateRex.BL.WelleFen

Namespace App

''' <summary>
''' Wraps one referral row of an application. The data properties read and write the row directly,
''' so its table must have the ApplicationReferralKey, ApplicationKey, ReferralCK, dteReferral and
''' UniqueKey columns.
''' </summary>
Public Class Referral
    Inherits DrateRex.BL.WelleFen.Base
    Implements System.ComponentModel.IEditableObject
    ''' <summary>
    ''' Holds the wrapped row. Every data property reads and writes this row, so the Referral keeps
    ''' no copy of its own values.
    ''' </summary>
    Private _oMyRow As DataRow
    Private _oBackupMyRow As DataRow
    ''' <summary>
    ''' Holds the column values captured by BeginEdit. ItemArray returns a new array, so later edits
    ''' to the row leave this snapshot unchanged.
    ''' </summary>
    Private _oBackupValues As Object()
    Private _oMyApplication As Application
    ''' <summary>
    ''' True from BeginEdit until EndEdit or CancelEdit.
    ''' </summary>
    Private _bTrans As Boolean = False
    ''' <summary>
    ''' A key for this wrapper. It is written to the row's UniqueKey column and passed as the key of
    ''' this referral's broken rules, so that Referrals.Remove can clear them. A new Guid is made
    ''' for each Referral, so wrapping the same row again gives it a new key.
    ''' </summary>
    Private _UniqueKey As Guid = Guid.NewGuid

#Region "Dataelements"
    Public Property ApplicationReferralKey() As Integer
        Get
            ' CInt and CDate throw on DBNull, so a column must hold a value before its getter is
            ' read. NewReferral sets dteReferral, ApplicationKey and ReferralCK for a new row.
            Return CInt(_oMyRow("ApplicationReferralKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ApplicationReferralKey") = Value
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
    Public Property ReferralCK() As Integer
        Get
            Return CInt(_oMyRow("ReferralCK"))
        End Get
        Set(ByVal Value As Integer)
            ' Each checked setter follows the same order: it writes the row, then runs the rule
            ' that reads the value back, then marks the referral dirty.
            _oMyRow("ReferralCK") = Value
            ValidateReferralCK()
            MarkDirty()
        End Set
    End Property
    Public Property dteReferral() As Date
        Get
            Return CDate(_oMyRow("dteReferral"))
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteReferral") = Value
            ValidateDteReferral()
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
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        ' A second BeginEdit during an edit keeps the first snapshot, so CancelEdit returns to the
        ' values from before the first call.
        If Not _bTrans Then
            _oBackupMyRow = _oMyRow
            _oBackupValues = _oMyRow.ItemArray
            _bTrans = True
        End If
    End Sub
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If _bTrans Then
            _oMyRow = _oBackupMyRow
            ' Only columns whose values differ are written back. Object.Equals treats two DBNull
            ' values, or two equal boxed values, as the same.
            For i As Integer = 0 To _oBackupValues.Length - 1
                If Not Object.Equals(_oMyRow(i), _oBackupValues(i)) Then
                    _oMyRow(i) = _oBackupValues(i)
                End If
            Next
            _oBackupValues = Nothing
            _bTrans = False
        End If
    End Sub
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        If _bTrans Then
            ' Keeps the row's current values and drops only the snapshot.
            _oBackupMyRow = Nothing
            _oBackupValues = Nothing
            _bTrans = False
        End If
    End Sub
    Public Sub Validate()
        ' Runs both field rules again with the row's current values. This refreshes them after
        ' something outside the row changes, such as the possible referral types.
        ValidateReferralCK()
        ValidateDteReferral()
    End Sub
    ''' <summary>
    ''' The referral type must be one of the application's PossibleReferralTypes. The view's filter
    ''' is put back afterwards.
    ''' </summary>
    Private Sub ValidateReferralCK()
        Dim bFound As Boolean
        ' The application's view is filtered in place, so its RowFilter is saved and put back
        ' before the rule is asserted.
        Dim oView As DataView = _oMyApplication.PossibleReferralTypes
        Dim sOldFilter As String
        sOldFilter = oView.RowFilter
        Try
            ' With ReferralCK 12, the filter reads "CodeKey = 12". The rule counts as broken when
            ' no row in the view matches.
            oView.RowFilter = "CodeKey = " & ReferralCK.ToString
            bFound = (oView.Count > 0)
            oView.RowFilter = sOldFilter
            ' The detail text reads dteReferral, so that column must already hold a date when this
            ' runs.
            _oMyApplication.AssertRule("Invalid referral type selected.", Not bFound, False, False, "A valid referral type must be selected from the referral dropdown list on the application details section." & vbCrLf & vbCrLf & "Referral Date: " & dteReferral.ToShortDateString, _UniqueKey.ToString)
        Finally
            oView = Nothing
        End Try
    End Sub
    Private Sub ValidateDteReferral()
        Dim bRuleBroken As Boolean = False

        ' Four ranges are checked, each as its own rule under this referral's key: more than a
        ' year ahead up to 6/6/2079, after 6/6/2079, more than a year back down to 1/1/1900, and
        ' before 1/1/1900. A date two years from today breaks only the first. The date 12/31/1899
        ' breaks only the fourth.
        bRuleBroken = (dteReferral > Now.AddYears(1)) And (dteReferral <= #06/06/2079#)
        _oMyApplication.AssertRule("Referral date selected is more than 1 year in the future.", bRuleBroken, True, True, "The Referral date selected is more than one year in the future." & _
            vbCrLf & vbCrLf & "Current Referral Date: " & dteReferral.ToShortDateString, _UniqueKey.ToString())

        bRuleBroken = dteReferral > #06/06/2079#
        _oMyApplication.AssertRule("Referral date selected is after than 6/6/2079.", bRuleBroken, True, False, "The Referral date must be before 6/6/2079." & _
            vbCrLf & vbCrLf & "Current Referral Date: " & dteReferral.ToShortDateString, _UniqueKey.ToString())

        bRuleBroken = (dteReferral < Now.AddYears(-1)) And (dteReferral >= #1/1/1900#)
        _oMyApplication.AssertRule("Referral date selected is more than 1 year in the past.", bRuleBroken, True, True, "Referral date selected is more than 1 year in the past." & _
            vbCrLf & vbCrLf & "Current Referral Date: " & dteReferral.ToShortDateString, _UniqueKey.ToString())

        bRuleBroken = (dteReferral < #1/1/1900#)
        _oMyApplication.AssertRule("Referral date selected is before 1/1/1900.", bRuleBroken, True, False, "The Referral date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & _
            vbCrLf & vbCrLf & "Current Referral Date: " & dteReferral.ToShortDateString, _UniqueKey.ToString())
    End Sub
#End Region

    Public Sub New(ByRef oRow As DataRow, ByRef Application As Application)
        _oMyApplication = Application
        _oMyRow = oRow
        ' Writing the key into the row lets code that holds only the row, such as
        ' Referrals.Remove, find this referral's rules.
        _oMyRow("UniqueKey") = _UniqueKey.ToString
    End Sub
    Private Sub Referral_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.IsDirtyChanged
        ' Any change to this referral's dirty state flags the owning application as changed.
        _oMyApplication.HasChanges = True
    End Sub
#Region "Dispose"
    Public Sub Dispose()
        ' Drops the references only; the row stays in its table.
        _oMyRow = Nothing
        _oBackupMyRow = Nothing
        _oMyApplication = Nothing

        MyBase.Dispose()
    End Sub
#End Region
End Class

'Application Referral Collection

Public Class Referrals
    Inherits System.Collections.CollectionBase
    Implements System.ComponentModel.IBindingList
    Implements System.IDisposable
    Private _oMyApplication As Application
    ''' <summary>
    ''' New and Load replace this with the caller's table. The Referral objects read and write that
    ''' table's rows, and Dispose disposes it.
    ''' </summary>
    Private oMyData As New DataTable
    ''' <summary>
    ''' Gate for AddNew, as in Notes. While it is False, AddNew returns Nothing. Remove sets it back
    ''' to False.
    ''' </summary>
    Private _bValidAddNew As Boolean = False
    ''' <summary>
    ''' The acting agency, loaded on the first Validate for its MatrixPoints limit.
    ''' </summary>
    Private _oAgency As AlleRix.Agency
    Public Event ListChanged As System.ComponentModel.ListChangedEventHandler Implements System.ComponentModel.IBindingList.ListChanged
    ''' <summary>
    ''' One shared Reset notice with index -1, raised after every Clear.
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
    Public ReadOnly Property ObjectData() As DataTable
        Get
            Return oMyData
        End Get
    End Property
    Default Public ReadOnly Property Item(ByVal index As Integer) As Referral
        Get
            Return CType(Me.List(index), Referral)
        End Get
    End Property
#End Region
    Public Shadows Function Add(ByVal value As Referral) As Integer
        Return MyBase.List.Add(value)
    End Function
    Public Function IndexOf(ByVal value As Referral) As Integer
        Return MyBase.List.IndexOf(value)
    End Function
    Public Shadows Sub Insert(ByVal index As Integer, ByVal value As Referral)
        MyBase.List.Insert(index, value)
    End Sub
    Public Shadows Sub Remove(ByVal value As Referral)
        ValidAddNew = False

        ' The order matters: leave the list, clear the rules keyed by the row's UniqueKey, then
        ' delete the row. The key can't be read from the row once it has been deleted.
        MyBase.List.Remove(value)
        'clear any rule breaks for that row once it has been deleted
        _oMyApplication.ClearBrokenRules(CStr(value.MyRow("UniqueKey")))

        value.MyRow.Delete()
    End Sub
    Protected Overrides Sub OnClear()
        ' Runs before Clear empties the list, and detaches each referral from the application.
        For Each oReferral As Referral In MyBase.List
            oReferral.Application = Nothing
        Next
    End Sub
    Public Function Contains(ByVal value As Referral) As Boolean
        Return MyBase.List.Contains(value)
    End Function
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        ' Checks for the exact type, so subclasses of Referral are refused, here and in the other
        ' three checks.
        If Not value.GetType().Equals(GetType(Referral)) Then
            Throw New ArgumentException("value must be of type Referral.", "value")
        End If
    End Sub
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If Not value.GetType.Equals(GetType(Referral)) Then
            Throw New ArgumentException("value must be of type Referral.", "value")
        End If
    End Sub
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If Not newValue.GetType.Equals(GetType(Referral)) Then
            Throw New ArgumentException("newValue must be of type Referral.", "newValue")
        End If
    End Sub
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If Not value.GetType.Equals(GetType(Referral)) Then
            Throw New ArgumentException("value must be of type Referral.", "value")
        End If
    End Sub
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        Dim oReferral As Referral = CType(value, Referral)
        ' Ties the inserted referral to this collection's application, then reports the new index
        ' to bound controls.
        oReferral.Application = _oMyApplication
        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub
    Protected Overrides Sub OnClearComplete()
        OnListChanged(resetEvent)
    End Sub
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        Dim oReferral As Referral = CType(value, Referral)
        oReferral.Application = _oMyApplication
        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub
    Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        Dim oldReferral, newReferral As Referral
        ' Putting a referral back into its own slot is a no-op, and no ItemChanged is raised.
        If oldValue Is newValue Then
            Return
        End If
        oldReferral = CType(oldValue, Referral)
        newReferral = CType(newValue, Referral)
        oldReferral.Application = Nothing
        newReferral.Application = _oMyApplication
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
    Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
        Dim oReferral As Referral = Nothing
        Try
            ' Only a caller that has set ValidAddNew gets a new referral. Otherwise AddNew returns
            ' Nothing and the list is unchanged.
            If _bValidAddNew Then
                oReferral = NewReferral()
                If oReferral IsNot Nothing Then
                    List.Add(oReferral)
                End If
            End If
            Return oReferral
        Finally
            ' Clearing the local doesn't change the value that Return already took.
            oReferral = Nothing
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
    Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
        RaiseEvent ListChanged(Me, e)
    End Sub
    ''' <summary>
    ''' Validates each referral, then the WAP rule: without a WAP referral, an application whose
    ''' MatrixPoints reach the acting agency's MatrixPoints limit needs one. The matrix calls this
    ''' after every recalculation.
    ''' </summary>
    Public Sub Validate()
        Dim bWAP As Boolean = False
        ' Looks up the code key of the WAP referral type by its internal ID, so the check below
        ' compares keys and not descriptions.
        Dim nWAPKey As Integer = _oMyApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.ReferWAP)

        For Each oReferral As Referral In MyBase.List
            ' Each referral is still validated after a WAP referral has been found, because OrElse
            ' skips only the comparison.
            oReferral.Validate()
            bWAP = bWAP OrElse (oReferral.ReferralCK = nWAPKey)
        Next
        ' The agency is built once, then reused by later Validate calls. Dispose releases it.
        If _oAgency Is Nothing Then _oAgency = New AlleRix.Agency(True)
        ' The rule is broken only when there is no WAP referral and MatrixPoints are at or above
        ' the agency limit. With a limit of 40, points of 40 and no WAP referral, it breaks; with
        ' points of 39 it doesn't; adding a WAP referral clears it. It is keyed by ApplicationKey
        ' and not by a referral's UniqueKey, so Remove's ClearBrokenRules does not touch it.
        _oMyApplication.AssertRule("WAP Referral Required.", Not bWAP AndAlso _oMyApplication.MatrixPoints >= _oAgency.MatrixPoints, True, True, _
            "WAP Referral Required.  Application Matrix Points, " & _oMyApplication.MatrixPoints & ", is equal to or exceeds Agency Matrix Limit of " & _oAgency.MatrixPoints & ".", _
            _oMyApplication.ApplicationKey.ToString)
    End Sub
    Public Sub New(ByRef oData As DataTable, ByRef Application As Application)
        MyBase.New()
        _oMyApplication = Application
        ' The table is kept by reference, so edits made through the referrals change the caller's
        ' table directly.
        oMyData = oData
        LoadData()
    End Sub
    Public Sub Load(ByRef oData As DataTable, ByRef Application As Application)
        _oMyApplication = Application
        oMyData = oData
        ' Clear detaches the old referrals and raises Reset before the new table's rows are
        ' wrapped.
        Clear()
        LoadData()
    End Sub
    Private Sub LoadData()
        Dim oRow As DataRow
        If oMyData Is Nothing Then
            Exit Sub
        End If

        ' Makes one Referral per row, in table order. Each one passes the insert checks and raises
        ' ItemAdded.
        For Each oRow In oMyData.Rows
            Add(New Referral(oRow, _oMyApplication))
        Next
    End Sub
    ''' <summary>
    ''' Builds a detached row with today's date and no referral type yet, then adds it to the table.
    ''' </summary>
    Private Function NewReferral() As Referral
        Dim oRow As DataRow
        Dim oReferral As Referral
        ' NewRow returns a row shaped like the table but not yet part of it.
        oRow = oMyData.NewRow
        oReferral = New Referral(oRow, _oMyApplication)
        With oReferral
            ' dteReferral is set first because the ReferralCK setter builds its rule message from
            ' dteReferral. CDate would throw on the still-empty column.
            .dteReferral = Now
            .ApplicationKey = _oMyApplication.ApplicationKey
            ' This setter runs ValidateReferralCK. A new referral therefore starts with an
            ' invalid-type rule, unless the possible-types view holds a row with CodeKey 0.
            .ReferralCK = 0
        End With
        ' The row joins the table only after its values are set.
        oMyData.Rows.Add(oRow)
        NewReferral = oReferral
        oRow = Nothing
        oReferral = Nothing
    End Function
#Region "Dispose"
    Public Sub Dispose() Implements IDisposable.Dispose
        _oMyApplication = Nothing
        If _oAgency IsNot Nothing Then
            ' Releases the agency loaded by Validate, if one was loaded, before the table is
            ' disposed.
            _oAgency.Dispose()
            _oAgency = Nothing
        End If
        If oMyData IsNot Nothing Then
            oMyData.Dispose()
            oMyData = Nothing
        End If
    End Sub
#End Region
End Class

End Namespace
