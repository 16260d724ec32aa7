' Wraps one funding program's DataRow as an editable object: typed properties read and write its
' columns, and the constructor builds an annual budget collection from the shared budgets table.
' Each setter writes straight to the row and then marks both this object and its parent
' FundingSource dirty, so the parent shows unsaved changes as well. BeginEdit, CancelEdit and
' EndEdit form the IEditableObject snapshot cycle. BeginEdit copies the row into a detached
' backup, CancelEdit writes the backup values back, and EndEdit discards the backup. Edit rights
' combine a permission read once in the constructor with the row's agency key.
Imports DrateRex.BL.Security
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen

Public Class FundProgram : Inherits Base : Implements IEditableObject
    Private _oMyRow As DataRow
    Private _oBackupMyRow As DataRow
    Private _oParent As FundingSource

    Private _oAnnualBudgetsCollection As AnnualBudgetCollection

    ''' <summary>
    ''' True between BeginEdit and EndEdit or CancelEdit, so a repeated BeginEdit keeps the first
    ''' snapshot and does not overwrite it.
    ''' </summary>
    Private _bTrans As Boolean = False
    Public Sub BeginEdit() Implements IEditableObject.BeginEdit
        If _bTrans = False Then
            ' Cloning the table gives a detached row with the same schema and column order, so the
            ' backup is not part of the live table and ItemArray can be copied by position.
            _oBackupMyRow = _oMyRow.Table.Clone().NewRow()
            _oBackupMyRow.ItemArray = _oMyRow.ItemArray
            _bTrans = True
        End If
    End Sub

    Public Sub CancelEdit() Implements IEditableObject.CancelEdit
        If _bTrans = True Then
            RestoreFromBackup()
            _bTrans = False
        End If
    End Sub

    Private Sub RestoreFromBackup()
        For Each oCol As DataColumn In _oMyRow.Table.Columns
            ' Read-only columns are skipped because assigning them throws, and unchanged columns
            ' are skipped. The backup is read by ordinal, which matches because the clone keeps
            ' the column order. Restoring bypasses the property setters, so DataChanged is not
            ' called and the dirty flags stay as they were.
            If Not oCol.ReadOnly AndAlso Not _oMyRow(oCol).Equals(_oBackupMyRow(oCol.Ordinal)) Then
                _oMyRow(oCol) = _oBackupMyRow(oCol.Ordinal)
            End If
        Next
    End Sub

    Public Sub EndEdit() Implements IEditableObject.EndEdit
        If _bTrans = True Then
            ' The current row values are kept; only the snapshot is dropped.
            _oBackupMyRow = Nothing
            _bTrans = False
        End If
    End Sub

    Public Property MyRow() As DataRow
        Get
            Return _oMyRow
        End Get
        Set(ByVal Value As DataRow)
            _oMyRow = Value
        End Set
    End Property

    Public Property FundSource() As FundingSource
        Get
            Return _oParent
        End Get
        Set(ByVal Value As FundingSource)
            _oParent = Value
        End Set
    End Property

    Public Property FundProgramKey() As Integer
        Get
            Return _oMyRow("EAPFPKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPFPKey") = Value
            DataChanged()
        End Set
    End Property

    Public Property Name() As String
        Get
            ' A DBNull name reads as an empty string instead of failing the String conversion.
            Return IIf(IsDBNull(_oMyRow("FundName")) = True, "", _oMyRow("FundName"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("FundName") = Value
            DataChanged()
        End Set
    End Property

    Public Property Description() As String
        Get
            Return IIf(IsDBNull(_oMyRow("FundDescription")) = True, "", _oMyRow("FundDescription"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("FundDescription") = Value
            DataChanged()
        End Set
    End Property

    Public Property AgencyKey() As String
        Get
            Return _oMyRow("AgencyKey")
        End Get
        Set(ByVal Value As String)
            _oMyRow("AgencyKey") = Value
            DataChanged()
        End Set
    End Property

    Public Property CalculationMethod() As String
        Get
            Return _oMyRow("CalculationMethod")
        End Get
        Set(ByVal Value As String)
            _oMyRow("CalculationMethod") = Value
            DataChanged()
        End Set
    End Property

    Public Property IsActive() As Boolean
        Get
            ' A DBNull IsActive counts as active.
            Return IIf(IsDBNull(_oMyRow("IsActive")) = True, True, _oMyRow("IsActive"))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IsActive") = Value
            DataChanged()
        End Set
    End Property

    Public ReadOnly Property UserCanDelete() As Boolean
        Get
            ' Deletion is allowed only when the row explicitly allows it; DBNull means False.
            Return IIf(IsDBNull(_oMyRow("CanDelete")) = True, False, _oMyRow("CanDelete"))
        End Get
    End Property

    Public ReadOnly Property AnnualBudgets() As AnnualBudgetCollection
        Get
            Return _oAnnualBudgetsCollection
        End Get
    End Property

    Public ReadOnly Property UserCanEdit() As Boolean
        Get
            ' A user who has a nonzero ActAsAgencyKey but an AgencyKey of 0 cannot edit under any
            ' condition.
            If oUser.ActAsAgencyKey <> 0 And oUser.AgencyKey = 0 Then
                Return False
            End If
            ' Otherwise the user needs the setup permission and must own the program. For example,
            ' a program with AgencyKey 12 is read-only to a user whose AgencyKey is 5.
            If bCanEdit = False OrElse Not _oMyRow("AgencyKey") = oUser.AgencyKey Then
                Return False
            End If
            Return True
        End Get
    End Property

    Public ReadOnly Property UserIsStateEditable() As Boolean
        Get
            ' This is the same acting-as check as UserCanEdit, without the permission or agency
            ' match.
            If oUser.ActAsAgencyKey <> 0 And oUser.AgencyKey = 0 Then
                Return False
            End If

            Return True
        End Get
    End Property

    Public ReadOnly Property ADMSProgramKey() As Integer
        Get
            ' Returns 0 when the row has no ADMSProgramKey.
            Return IIf(IsDBNull(_oMyRow("ADMSProgramKey")) = True, 0, _oMyRow("ADMSProgramKey"))
        End Get
    End Property

    Public Sub New(ByRef oRow As DataRow, ByRef oParent As FundingSource, ByRef oDTAnnualBudgets As DataTable)
        _oParent = oParent
        _oMyRow = oRow
        _oAnnualBudgetsCollection = New AnnualBudgetCollection(oDTAnnualBudgets, Me, _oParent)

        ' The permission is read once here, so later changes to the user's rights are not seen by
        ' this instance.
        bCanEdit = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.SuppDataFundingSourceSetup)
    End Sub

    Private Sub DataChanged()
        MarkDirty()
        ' The parent is marked too, so any property edit shows up as pending work on the
        ' FundingSource.
        _oParent.MarkDirty()
    End Sub

    ''' <summary>
    ''' The row belongs to the shared table, so it is only dereferenced here and not removed. The
    ''' owned budget collection is disposed before the base.
    ''' </summary>
    Public Sub Dispose()
        _oMyRow = Nothing
        _oBackupMyRow = Nothing
        _oParent = Nothing
        If Not _oAnnualBudgetsCollection Is Nothing Then
            _oAnnualBudgetsCollection.Dispose()
            _oAnnualBudgetsCollection = Nothing
        End If
        MyBase.Dispose()
    End Sub
End Class
