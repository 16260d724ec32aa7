' Wraps one household member's DataRow as a bindable object: each property reads or writes a
' column of that row, substitutes defaults for null columns, and marks the object dirty through
' the base class. Some setters also push work onto the owning Application, such as re-running its
' validator's checks, recalculating its matrix or recounting the household, so the Application
' must be set before they run. BeginEdit, CancelEdit and EndEdit keep a snapshot of the row's
' values that grid-style editing can roll back to. The member's IncomeTypes collection is built in
' the constructor from a view of income rows and shares the same Application.
Option Explicit On
Option Infer On
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen

Namespace App
''' <summary>
''' Holds no column values itself; every property goes through _oMyRow, so two Members built over
''' the same row see each other's changes.
''' </summary>
Public Class Member
    Inherits Base
    Implements IEditableObject
    Implements INotifyPropertyChanged


    Public Event CountsNeedUpdated()

    Public Event InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object)

    ''' <summary>
    ''' The row that every property reads and writes; it is set by the constructor or replaced
    ''' through MyRow.
    ''' </summary>
    Private _oMyRow As DataRow
    Private _oBackupMyRow As DataRow
    ''' <summary>
    ''' Column values captured by the first BeginEdit, indexed by column position; CancelEdit writes
    ''' them back by that same position.
    ''' </summary>
    Private _oBackupValues As Object()
    Private _oIncomeTypes As IncomeTypes
    Private _oMyApplication As Application
    ''' <summary>
    ''' True from the first BeginEdit until the next CancelEdit or EndEdit; it keeps later BeginEdit
    ''' calls from overwriting the snapshot.
    ''' </summary>
    Private _bTrans As Boolean = False
    ''' <summary>
    ''' Generated once per instance and copied into the row's UniqueKey column by the constructor,
    ''' so the row can be matched to this object.
    ''' </summary>
    Private _UniqueKey As Guid = Guid.NewGuid

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Raises PropertyChanged for the given name; none of the setters here call it, so bound views
    ''' refresh only when a caller raises it.
    ''' </summary>
    Public Sub NotifyPropertyChanged(ByVal PropertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(PropertyName))
    End Sub

    Public ReadOnly Property UniqueKey() As Guid
        Get
            Return _UniqueKey
        End Get
    End Property
    Public Property LastName() As String
        Get
            ' Under VB late binding, DBNull + "" yields "", so a null column reads as an empty
            ' string rather than throwing; the other string getters use the same pattern.
            Return CStr(_oMyRow("LastName") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("LastName") = Value
            MarkDirty()
        End Set
    End Property
    Public Property FirstName() As String
        Get
            Return CStr(_oMyRow("FirstName") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("FirstName") = Value
            MarkDirty()
        End Set
    End Property
    Public Property MiddleInitial() As String
        Get
            Return CStr(_oMyRow("MiddleInitial") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("MiddleInitial") = Value
            MarkDirty()
        End Set
    End Property
    Public Property EMailAddress() As String
        Get
            ' Tests for DBNull explicitly instead; IIf evaluates both arms, which is harmless here
            ' because both are plain reads.
            Dim s As String = CStr((IIf(IsDBNull(_oMyRow("EMailAddress")), "", _oMyRow("EMailAddress"))))
            Return s
        End Get
        Set(ByVal Value As String)
            _oMyRow("EMailAddress") = Value
            MarkDirty()
        End Set
    End Property
    Public Property Suffix() As String
        Get
            Return CStr(_oMyRow("Suffix") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("Suffix") = Value
            MarkDirty()
        End Set
    End Property
    Public Property SSN() As String
        Get
            Return CStr(_oMyRow("SSN") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("SSN") = Value
            MarkDirty()
            ' SSNChanged runs after the value is stored, so the validator sees the new SSN.
            SSNChanged()
        End Set
    End Property
    Public Property SSNMasked() As String
        Get
            Dim sSSN As String = SSN

            Dim s As String = ""
            ' Only a 9-character SSN is masked: "123456789" gives " *****6789", with a leading
            ' space and five stars; any other length is returned unmasked.
            If sSSN.Length = 9 Then
                s = " *****" & sSSN.Substring(5, 4)
            Else
                Return sSSN
            End If
            Return s
        End Get
        Set(ByVal Value As String)
            _oMyRow("SSN") = Value
            SSNChanged()
        End Set
    End Property
    Public ReadOnly Property SSNMaskedFormatted() As String
        Get
            Dim sSSN As String = SSN

            Dim s As String = ""
            If sSSN.Length = 9 Then
                ' "123456789" gives "***-**-6789"; other lengths come back as stored.
                s = "***-**-" & sSSN.Substring(5, 4)
            Else
                Return sSSN
            End If
            Return s
        End Get
    End Property
    Public ReadOnly Property SSNFormatted() As String
        Get
            Dim sSSN As String = SSN

            Dim s As String = ""
            If sSSN.Length = 9 Then
                ' "123456789" gives "123-45-6789"; other lengths, including empty, come back as
                ' stored.
                s = sSSN.Substring(0, 3) & "-" & sSSN.Substring(3, 2) & "-" & sSSN.Substring(5, 4)
            Else
                Return sSSN
            End If
            Return s
        End Get
    End Property
    Public Property Gender() As String
        Get
            Return CStr(_oMyRow("Gender") + "")
        End Get
        Set(ByVal Value As String)
            _oMyRow("Gender") = Value
            MarkDirty()
            ' With no validator the gender is stored without the head-of-household check.
            If Not _oMyApplication.Validator Is Nothing Then _oMyApplication.Validator.HOHGenderChanged()
        End Set
    End Property
    Public Property Race2() As Integer
        Get
            ' A null column is written back as 0 by the getter, so a read can leave the DataRow
            ' modified without MarkDirty being called; the other integer and Boolean getters
            ' follow the same pattern.
            If _oMyRow("Race2CK") Is DBNull.Value Then
                _oMyRow("Race2CK") = 0
            End If
            Return CInt(_oMyRow("Race2CK"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("Race2CK") = Value
            MarkDirty()
            If Not _oMyApplication.Validator Is Nothing Then _oMyApplication.Validator.HOHRaceChanged()
        End Set
    End Property
    Public Property Ethnicity() As Integer
        Get
            If _oMyRow("EthnicityCK") Is DBNull.Value Then
                _oMyRow("EthnicityCK") = 0
            End If
            Return CInt(_oMyRow("EthnicityCK"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EthnicityCK") = Value
            MarkDirty()
            ' Ethnicity, Disabled and Veteran are the setters that recalculate the application's
            ' household counts. The other setters mark the record dirty, and those of the SSN,
            ' gender, race and income check the application's rules on them again.
            UpdateAppCounts()
        End Set
    End Property
    Public Property HealthInsurance() As Boolean
        Get
            If _oMyRow("HealthInsurance") Is DBNull.Value Then
                _oMyRow("HealthInsurance") = False
            End If
            Return CBool(_oMyRow("HealthInsurance"))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HealthInsurance") = Value
            MarkDirty()
        End Set
    End Property
    Public Property Disabled() As Boolean
        Get
            ' ADO.NET throws when reading the current values of a deleted row, so a deleted member
            ' reads as not disabled; Veteran, IsHOH and AnnualIncome guard the same way, which
            ' lets counts and totals run over deleted members.
            If _oMyRow.RowState = DataRowState.Deleted Then
                Return False
            End If
            If _oMyRow("Disabled") Is DBNull.Value Then
                _oMyRow("Disabled") = False
            End If
            Return CBool(_oMyRow("Disabled"))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("Disabled") = Value
            MarkDirty()

            ' The income types are re-validated with the new disability value before the household
            ' counts are recalculated.
            _oIncomeTypes.ValidateAll()
            UpdateAppCounts()
        End Set
    End Property
    Public Property BirthDate() As Date
        Get
            ' A null DOB reads as the application date, which gives an age of zero days;
            ' BirthdateString is what tells a missing date apart.
            Return CDate((IIf(IsDBNull(_oMyRow("DOB")), _oMyApplication.ApplicationDate, _oMyRow("DOB"))))
        End Get
        Set(ByVal Value As Date)
            _oMyRow("DOB") = Value
            MarkDirty()
        End Set
    End Property
    Public ReadOnly Property BirthdateString() As String
        Get
            If (_oMyRow.RowState = DataRowState.Deleted) OrElse (IsDBNull(_oMyRow("DOB"))) Then
                Return Nothing
            End If
            ' Formatted with the current culture's short date pattern.
            Return CDate(_oMyRow("DOB")).ToString("d")
        End Get
    End Property


    Public ReadOnly Property AppMemberKey() As Integer
        Get
            ' Has no null handling, so the row must already hold an AppMemberKey.
            Return CInt(_oMyRow("AppMemberKey"))
        End Get
    End Property
    Public ReadOnly Property PersonKey() As Integer
        Get
            If _oMyRow("PersonKey") Is DBNull.Value Then
                _oMyRow("PersonKey") = 0
            End If
            Return CInt(_oMyRow("PersonKey"))
        End Get
    End Property
    Public ReadOnly Property Age() As Decimal
        Get
            ' BirthdateString is Nothing for a missing date or a deleted row, and VB's = treats
            ' Nothing as equal to "", so such members get age 0.
            If BirthdateString = "" Then
                Return 0.0
            End If
            ' Whole years from birth to the application date, using 365.25-day years: 3652 days
            ' gives 9.998 and floors to 9, while 3653 days gives 10.001 and floors to 10.
            Return CDec(Math.Floor((_oMyApplication.ApplicationDate.Subtract(BirthDate)).Days / 365.25))
        End Get
    End Property
    Public ReadOnly Property AgeString() As String
        Get
            Dim dtAppDate As Date = _oMyApplication.ApplicationDate
            If BirthdateString Is Nothing Then
                Return ""
            Else
                ' Same calculation as Age, but a missing date gives "" instead of 0.
                Return Math.Floor(dtAppDate.Subtract(BirthDate).Days / 365.25).ToString
            End If
        End Get
    End Property


    Public Property SchoolYears() As Integer
        Get
            If _oMyRow("SchoolYears") Is DBNull.Value Then
                _oMyRow("SchoolYears") = 0
            End If
            Return CInt(_oMyRow("SchoolYears"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("SchoolYears") = Value
            MarkDirty()
        End Set
    End Property
    Public Property Veteran() As Boolean
        Get
            If _oMyRow.RowState = DataRowState.Deleted Then
                Return False
            End If
            If _oMyRow("Veteran") Is DBNull.Value Then
                _oMyRow("Veteran") = False
            End If
            Return CBool(_oMyRow("Veteran"))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("Veteran") = Value
            MarkDirty()
            UpdateAppCounts()
        End Set
    End Property
    Public ReadOnly Property IncomeTypes() As IncomeTypes
        Get
            Return _oIncomeTypes
        End Get
    End Property
    Public ReadOnly Property IncomeTypesString() As String
        Get
            Return IncomeTypes.IncomeTypesString
        End Get
    End Property
    Public ReadOnly Property IncomeTypeKeysString() As String
        Get
            Return IncomeTypes.IncomeTypeKeysString
        End Get
    End Property
    Public Property IncomeOtherDesc() As String
        Get
            Return IncomeTypes.IncomeOtherDesc
        End Get
        Set(ByVal value As String)
            IncomeTypes.IncomeOtherDesc = value
        End Set
    End Property

    Public ReadOnly Property HasOtherIncome() As Boolean
        Get
            Return IncomeTypes.HasOtherIncome
        End Get
    End Property
    Public Property AnnualIncome() As Decimal
        Get
            If _oMyRow.RowState = DataRowState.Deleted Then
                Return 0
            End If
            If _oMyRow("Income") Is DBNull.Value Then
                _oMyRow("Income") = 0
            End If
            Return CDec(_oMyRow("Income"))
        End Get
        Set(ByVal Value As Decimal)
            _oMyRow("Income") = Value
            MarkDirty()
            ' The matrix is worked out again and the household's income rules are checked again,
            ' as the income calculator does.
            If Not _oMyApplication.Validator Is Nothing Then
                ' The matrix is recalculated first, then the zero-income check and the per-member
                ' income check run, in that order.
                _oMyApplication.Matrix.RecalcMatrix(False)
                _oMyApplication.Validator.ValidateZeroIncome()
                _oMyApplication.Validator.ValidateMembersIncome()
            End If
        End Set
    End Property
    Public Property InsuranceType() As Integer
        Get
            If _oMyRow("InsuranceTypeCK") Is DBNull.Value Then
                _oMyRow("InsuranceTypeCK") = 0
            End If
            Return CInt(_oMyRow("InsuranceTypeCK"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("InsuranceTypeCK") = Value
            MarkDirty()
        End Set
    End Property
    Public Property IsHOH() As Boolean
        Get
            If _oMyRow.RowState = DataRowState.Deleted Then
                Return False
            End If
            ' A null IsHOH reads as False; unlike the other Boolean getters, nothing is written
            ' back to the row.
            Return CBool(IIf(IsDBNull(_oMyRow("IsHOH")), False, _oMyRow("IsHOH")))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IsHOH") = Value
            MarkDirty()
        End Set
    End Property
    Public ReadOnly Property FullNameReversed() As String
        Get
            Dim sFirstName As String = Me.FirstName
            Dim sLastName As String = Me.LastName
            Dim sMiddleInitial As String = Me.MiddleInitial
            Dim sSuffix As String = Me.Suffix
            Dim sFullName As String = ""

            sFullName = sLastName
            ' A length is used as a condition, where any nonzero value counts as true. With all
            ' four parts the result is "Smith, John Q Jr"; with no last name it starts at the
            ' first name, with no comma.
            If sFullName.Length Then
                sFullName &= ","
            End If
            If sFirstName.Length Then
                If sFullName.Length Then sFullName &= " "
                sFullName &= sFirstName
            End If
            If sMiddleInitial.Length Then
                If sFullName.Length Then sFullName &= " "
                sFullName &= sMiddleInitial
            End If
            If sSuffix.Length Then
                If sFullName.Length Then sFullName &= " "
                sFullName &= sSuffix
            End If

            Return sFullName
        End Get
    End Property
    Public ReadOnly Property FullName() As String
        Get
            Dim sFirstName As String = Me.FirstName
            Dim sLastName As String = Me.LastName
            Dim sMiddleInitial As String = Me.MiddleInitial
            Dim sSuffix As String = Me.Suffix
            Dim sFullName As String = ""

            sFullName = sFirstName
            If sMiddleInitial.Length Then
                If sFullName.Length Then sFullName &= " "
                ' Here the initial gets a period, as in "John Q. Smith Jr", and a missing part
                ' adds no extra space.
                sFullName &= sMiddleInitial & "."
            End If
            If sLastName.Length Then
                If sFullName.Length Then sFullName &= " "
                sFullName &= sLastName
            End If
            If sSuffix.Length Then
                If sFullName.Length Then sFullName &= " "
                sFullName &= sSuffix
            End If
            Return sFullName
        End Get
    End Property

    Property Application() As Application
        Get
            Return _oMyApplication
        End Get
        Set(ByVal Value As Application)
            _oMyApplication = Value
        End Set
    End Property
    Public Property ApplicationKey() As Integer
        Get
            ' -1 stands for a row that has no ApplicationKey yet.
            Return CInt(IIf(IsDBNull(_oMyRow("ApplicationKey")), -1, _oMyRow("ApplicationKey")))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ApplicationKey") = Value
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
    ''' <summary>
    ''' Can be called many times during one edit; only the first call takes the snapshot, and
    ''' ItemArray returns a new array, so later writes to the row don't alter it.
    ''' </summary>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        If Not _bTrans Then
            'this is the first change to the record - take a snapshot of the row
            _oBackupValues = _oMyRow.ItemArray
            _bTrans = True
        End If

    End Sub
    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If _bTrans Then
            'restore the original field valued
            For i As Integer = 0 To _oBackupValues.Length - 1
                ' Read-only columns are skipped because writing them would throw, and unchanged
                ' values are skipped so those columns aren't written again. Restoring the values
                ' does not clear the dirty mark that the setters set.
                If Not _oMyRow.Table.Columns(i).ReadOnly AndAlso Not Object.Equals(_oMyRow(i), _oBackupValues(i)) Then
                    _oMyRow(i) = _oBackupValues(i)
                End If
            Next
            _bTrans = False
        End If

    End Sub
    ''' <summary>
    ''' Keeps the current values and clears only the edit flag; the next BeginEdit takes a fresh
    ''' snapshot.
    ''' </summary>
    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        If _bTrans Then
            'accept the current field values

            _oBackupMyRow = Nothing
            _bTrans = False
        End If

    End Sub
    ''' <summary>
    ''' The order matters: the application and row are stored before IncomeTypes is built with Me.
    ''' The row's table must have a UniqueKey column, or the write throws. oMyData is then set to
    ''' the row's table.
    ''' </summary>
    Sub New(ByRef oRow As DataRow, ByRef oIncomeTypes As DataView, ByRef Application As Application)
        _oMyApplication = Application
        _oMyRow = oRow
        _oMyRow("UniqueKey") = _UniqueKey
        _oIncomeTypes = New IncomeTypes(oIncomeTypes, _oMyApplication, Me)
        oMyData = oRow.Table
    End Sub
    ''' <summary>
    ''' Any change in the base class's dirty state, in either direction, flags the whole application
    ''' as changed.
    ''' </summary>
    Private Sub Member_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.IsDirtyChanged
        _oMyApplication.HasChanges = True
    End Sub

    ''' <summary>
    ''' Gives code in the same assembly access to the base MarkDirty.
    ''' </summary>
    Friend Sub MemberMarkDirty()
        MarkDirty()
    End Sub
    ''' <summary>
    ''' The member's SSN rules are checked again with the new SSN, once the application has its
    ''' validator (not while the members are loaded).
    ''' </summary>
    Private Sub SSNChanged()
        If _oMyApplication.Validator Is Nothing Then Exit Sub
        _oMyApplication.Validator.CurrentMember = Me
        _oMyApplication.Validator.MemberSSNChanged()
    End Sub
    ''' <summary>
    ''' Unlike the validator calls, this runs whether or not the application has a validator, but it
    ''' requires the application to be set.
    ''' </summary>
    Private Sub UpdateAppCounts()
        _oMyApplication.CalculateCounts()
    End Sub
    ''' <summary>
    ''' Drops the references to the row, the application and the income types, disposing the income
    ''' types first, then lets the base class clean up; every property reads _oMyRow, so the object
    ''' can't be used afterwards.
    ''' </summary>
    Private Sub Dispose()
        If Not _oMyRow Is Nothing Then _oMyRow = Nothing
        If Not _oBackupMyRow Is Nothing Then _oBackupMyRow = Nothing
        If Not _oMyApplication Is Nothing Then _oMyApplication = Nothing
        If Not _oIncomeTypes Is Nothing Then
            _oIncomeTypes.Dispose()
            _oIncomeTypes = Nothing
        End If
        MyBase.Dispose()
    End Sub

End Class
End Namespace
