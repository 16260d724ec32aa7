' Represents one annual budget record as a typed view over a single DataRow that belongs to its
' parent AnnualBudgetCollection. Each property reads or writes one column of that row, and most
' setters call MarkDirty so the change is recorded. A handler on the base class's IsDirtyChanged
' event passes dirtiness up to the owning collection. The IEditableObject methods let a binding
' consumer snapshot the row's values with BeginEdit, then roll them back with CancelEdit or keep
' them with EndEdit; CancelEdit and EndEdit do nothing unless BeginEdit ran first.
Imports System.ComponentModel
Imports System
Imports System.Data
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINSecurity
Imports DrateRex.BL.EVDELINAgency


#Region " MySelf Classes "
Public Class AnnualBudget
    Inherits Base
    Implements IEditableObject

    ''' <summary>
    ''' The row is not copied, so every property reads and writes the caller's DataRow directly and
    ''' changes show up in the table that holds it.
    ''' </summary>
    Private _oMyRow As DataRow
    Private _oBackupMyRow As DataRow
    ''' <summary>
    ''' Column values in column order, taken by BeginEdit and compared index by index in CancelEdit.
    ''' </summary>
    Private _oBackupValues As Object()

    Private _oMyAnnualBudgetCollection As AnnualBudgetCollection
    ''' <summary>
    ''' True between BeginEdit and the matching EndEdit or CancelEdit, which keeps a second
    ''' BeginEdit from replacing the snapshot.
    ''' </summary>
    Private _bTrans As Boolean = False

    Public Property MyRow() As DataRow
        Get
            Return _oMyRow
        End Get
        Set(value As DataRow)
            _oMyRow = value
        End Set
    End Property

    Public Property AnnualBudgetCollection() As AnnualBudgetCollection
        Get
            Return _oMyAnnualBudgetCollection
        End Get
        Set(value As AnnualBudgetCollection)
            _oMyAnnualBudgetCollection = value
        End Set
    End Property

    Public Property EAPAFPKey() As Integer
        Get
            ' Unlike the amount properties below, the key and date getters have no DBNull check,
            ' so these columns are expected to hold values.
            Return _oMyRow("EAPAFPKey")
        End Get
        Set(vData As Integer)
            _oMyRow("EAPAFPKey") = vData
            MarkDirty()
        End Set
    End Property

    Public Property EAPFPKey() As Integer
        Get
            Return _oMyRow("EAPFPKey")
        End Get
        Set(vData As Integer)
            _oMyRow("EAPFPKey") = vData
            MarkDirty()
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return _oMyRow("dteStart")
        End Get
        Set(vData As Date)
            _oMyRow("dteStart") = vData
            MarkDirty()
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return _oMyRow("dteEnd")
        End Get
        Set(vData As Date)
            _oMyRow("dteEnd") = vData
            MarkDirty()
        End Set
    End Property

    Public ReadOnly Property EndYear() As Integer
        Get
            ' Formats the end date as a four-digit year string and parses that string back into an
            ' integer.
            Return Convert.ToInt32(EndDate.ToString("yyyy"))
        End Get
    End Property

    Public Property ProgramYear() As Integer
        Get
            Return _oMyRow("ProgramYear")
        End Get
        Set(vData As Integer)
            _oMyRow("ProgramYear") = vData
            MarkDirty()
        End Set
    End Property

    Public Property EAPAFPFiscalKey() As Integer
        Get
            Return _oMyRow("EAPAFPFiscalKey")
        End Get
        Set(vData As Integer)
            _oMyRow("EAPAFPFiscalKey") = vData
            MarkDirty()
        End Set
    End Property

    Public Property AgencyKey() As Integer
        Get
            Return _oMyRow("AgencyKey")
        End Get
        Set(vData As Integer)
            _oMyRow("AgencyKey") = vData
            MarkDirty()
        End Set
    End Property

    Public Property TANFBudgetAmount() As Double
        Get
            ' A DBNull column yields 0 instead of an error. IIf evaluates both branches before
            ' choosing, and the Object result is converted to Double.
            Return IIf(IsDBNull(_oMyRow("BudgetAmountTANF")), 0, _oMyRow("BudgetAmountTANF"))
        End Get
        Set(value As Double)
            _oMyRow("BudgetAmountTanf") = value
            MarkDirty()
        End Set
    End Property

    Public Property NonTANFBudgetAmount() As Double
        Get
            Return IIf(IsDBNull(_oMyRow("BudgetAmountNonTANF")), 0, _oMyRow("BudgetAmountNonTANF"))
        End Get
        Set(value As Double)
            _oMyRow("BudgetAmountNonTANF") = value
            MarkDirty()
        End Set
    End Property

    Public Property MaxBenefitAmount() As Double
        Get
            Return IIf(IsDBNull(_oMyRow("MaxBenefitAmount")), 0, _oMyRow("MaxBenefitAmount"))
        End Get
        Set(value As Double)
            _oMyRow("MaxBenefitamount") = value
            MarkDirty()
        End Set
    End Property

    Public Property InsertAgencyKeys() As String
        Get
            ' Returns an empty string when the column is DBNull.
            Return IIf(IsDBNull(_oMyRow("InsertAgencyKeys")), "", _oMyRow("InsertAgencyKeys"))
        End Get
        Set(value As String)
            _oMyRow("InsertAgencyKeys") = value
            MarkDirty()
        End Set
    End Property

    Public ReadOnly Property MyButton() As String
        Get
            ' Always returns an empty string and exposes no row data.
            Return ""
        End Get
    End Property

    Public Property DevelopmentProgramKey() As Integer
        Get
            ' These four program keys return 0 for DBNull. Unlike the properties above, their
            ' setters write the column without calling MarkDirty, so assigning only these does not
            ' flag the record as changed.
            Return IIf(IsDBNull(_oMyRow("ADMS_DevelopmentProgramKey")), 0, _oMyRow("ADMS_DevelopmentProgramKey"))
        End Get
        Set(value As Integer)
            _oMyRow("ADMS_DevelopmentProgramKey") = value
        End Set
    End Property

    Public Property PI_DevelopmentProgramKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ADMS_PI_DevelopmentProgramKey")), 0, _oMyRow("ADMS_PI_DevelopmentProgramKey"))
        End Get
        Set(value As Integer)
            _oMyRow("ADMS_PI_DevelopmentProgramKey") = value
        End Set
    End Property

    Public Property ADMS_ProgramLineItemKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ADMS_ProgramLineItemKey")), 0, _oMyRow("ADMS_ProgramLineItemKey"))
        End Get
        Set(value As Integer)
            _oMyRow("ADMS_ProgramLineItemKey") = value
        End Set
    End Property

    Public Property ADMS_PI_ProgramLineItemKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ADMS_PI_ProgramLineItemKey")), 0, _oMyRow("ADMS_PI_ProgramLineItemKey"))
        End Get
        Set(value As Integer)
            _oMyRow("ADMS_PI_ProgramLineItemKey") = value
        End Set
    End Property

    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        If Not (_bTrans) Then
            _oBackupMyRow = _oMyRow
            ' ItemArray returns a new array of the current values, so later edits to the row do
            ' not alter this snapshot.
            _oBackupValues = _oMyRow.ItemArray
            _bTrans = True
        End If
    End Sub

    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If (_bTrans) Then
            _oMyRow = _oBackupMyRow
            ' Only columns whose value differs from the snapshot are written back. For example,
            ' after BeginEdit and a change to StartDate, only dteStart is restored and the other
            ' columns are left alone.
            For i As Integer = 0 To _oBackupValues.Length - 1
                If Not Object.Equals(_oMyRow(i), _oBackupValues(i)) Then
                    _oMyRow(i) = _oBackupValues(i)
                End If
            Next
            ' Clearing the snapshot and the flag lets a later BeginEdit take a fresh snapshot.
            _oBackupValues = Nothing
            _bTrans = False
        End If
    End Sub

    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        If (_bTrans) Then
            ' Accepting the edit only drops the snapshot, because the new values are already in
            ' the row.
            _oBackupMyRow = Nothing
            _oBackupValues = Nothing
            _bTrans = False
        End If
    End Sub

    Public Sub New(ByRef oRow As DataRow, ByRef oParent As AnnualBudgetCollection)
        _oMyRow = oRow
        _oMyAnnualBudgetCollection = oParent
        ' A freshly wrapped row starts clean, so loading existing data does not mark the record or
        ' its collection dirty.
        MarkClean()
    End Sub

    Private Sub DirtyChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.IsDirtyChanged

        ' Only a change to dirty is forwarded; becoming clean leaves the collection's state
        ' unchanged.
        If Me.IsDirty Then
            _oMyAnnualBudgetCollection.MarkDirty()
        End If
    End Sub

    Public Sub Dispose()
        ' Drops the references to the row, its backup and the parent so this wrapper no longer
        ' reaches them, then calls the base Dispose.
        _oMyRow = Nothing
        _oBackupMyRow = Nothing

        _oMyAnnualBudgetCollection = Nothing
        MyBase.Dispose()
    End Sub
End Class

#End Region
