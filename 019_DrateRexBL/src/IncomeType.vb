' Wraps one row of a member's income type table, reading and writing its columns directly so the
' row holds all state. Setting IsSelected keeps the member's other-income flag and description in
' step, marks the member dirty and re-runs the SSI check. Changing either type key recalculates
' the application's Matrix and marks the application dirty. Commas in the description become
' hyphens at construction, on read and on write.
Option Explicit On

Imports System.Data

Namespace App
'************************************************************
'*                      IncomeType Class                    *
'*         Maintains income type elements for member        *
'************************************************************
Public Class IncomeType
    Inherits WelleFen.Base

    Private _oMyRow As DataRow
    Private _bIsSelected As Boolean = False
    Private _oMyApplication As Application
    Private _oMyAppMember As Member

    Public Property IsSelected() As Boolean
        '-- User Selected Income Type?
        Get
            ' A deleted row reads as not selected. AndAlso tests RowState first, so the column of
            ' a deleted row, which would throw, is never read.
            Return (_oMyRow.RowState <> DataRowState.Deleted AndAlso CBool(_oMyRow.Item("IsSelected")))
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow.Item("IsSelected") = Value

            ' Only the row whose CodeKey equals the member's other-income key drives
            ' HasOtherIncome. Clearing that row also blanks IncomeOtherDesc so no stale text
            ' remains.
            If _oMyRow.Item("CodeKey") = _oMyAppMember.IncomeTypes.IncomeOtherKey Then
                If Value = True Then
                    _oMyAppMember.IncomeTypes.HasOtherIncome = True
                Else
                    _oMyAppMember.IncomeTypes.HasOtherIncome = False
                    _oMyAppMember.IncomeTypes.IncomeOtherDesc = ""
                End If
            End If

            _oMyAppMember.MemberMarkDirty()

            ' Runs on every change, in either direction, so the SSI rule is re-evaluated at once.
            ValidateSSIMemberDisabled()
        End Set
    End Property

    Public ReadOnly Property IncomeName() As String
        Get
            Return CStr(_oMyRow.Item("CodeName"))
        End Get
    End Property

    ''' <summary>
    ''' IncomeTypeID maps to the IncomeTypeCK column, while the IncomeTypeCK property below maps to
    ''' CodeKey.
    ''' </summary>
    Public Property IncomeTypeID() As Integer
        Get
            Return CInt(_oMyRow.Item("IncomeTypeCK"))
        End Get
        Set(ByVal value As Integer)
            _oMyRow.Item("IncomeTypeCK") = value
            _oMyApplication.Matrix.RecalcMatrix(True)
            _oMyApplication.ApplicationMarkDirty()
        End Set
    End Property

    Public Property IncomeTypeCK() As Integer
        Get
            Return CInt(_oMyRow.Item("CodeKey"))
        End Get
        Set(ByVal value As Integer)
            _oMyRow.Item("CodeKey") = value
            _oMyApplication.Matrix.RecalcMatrix(True)
            _oMyApplication.ApplicationMarkDirty()
        End Set
    End Property

    Public Property IncomeDesc() As String
        Get
            ' Replacing on read also covers text written to the column by code other than this
            ' setter.
            Return CStr(_oMyRow.Item("IncomeDesc")).Replace(",", "-")
        End Get
        Set(ByVal value As String)
            value = value.Replace(",", "-")
            _oMyRow.Item("IncomeDesc") = value
        End Set
    End Property

    Public ReadOnly Property IncomeTypeDesc() As String
        Get
            Return CStr(_oMyRow.Item("CodeDescription"))
        End Get
    End Property

    Public ReadOnly Property IsActive() As Boolean
        Get
            Return CBool(_oMyRow.Item("IsActive"))
        End Get
    End Property

    Public Sub New(ByRef oRow As DataRow, ByRef Application As Application, ByRef oMember As Member)
        _oMyApplication = Application
        _oMyAppMember = oMember
        _oMyRow = oRow
        ' Strips commas once at construction. CStr on DBNull throws, so the column must already
        ' hold text.
        oRow.Item("IncomeDesc") = CStr(oRow.Item("IncomeDesc")).Replace(",", "-")
        ' The base data refers to the whole table that owns the row, not just this row.
        MyBase.oMyData = oRow.Table
    End Sub

    Public Sub ValidateSSIMemberDisabled()

        If _oMyRow.Item("CodeKey") = _oMyAppMember.IncomeTypes.IncomeSSIKey Then
            ' The condition is true when SSI is selected and the member is not Disabled. The
            ' message lists the member's name, SSN and income codes, and the member's UniqueKey
            ' goes in as the last argument.
            _oMyApplication.AssertRule("Invalid SSI income code selected.", IsSelected And Not (_oMyAppMember.Disabled), True, True, "You have selected the income code SSI, however the individual was not marked as Disabled.  Please deselect SSI or mark the individual as Disabled." & ControlChars.CrLf & ControlChars.CrLf & "Person Info:" & ControlChars.CrLf & "Name: " & _oMyAppMember.FullName & ControlChars.CrLf & "SSN: " & _oMyAppMember.SSNFormatted & ControlChars.CrLf & "Income Codes: " & _oMyAppMember.IncomeTypesString, _oMyAppMember.UniqueKey.ToString)
        End If

    End Sub

    Public Sub Dispose()
        ' After Dispose the references are Nothing, so any later property access throws
        ' NullReferenceException.
        If Not _oMyApplication Is Nothing Then _oMyApplication = Nothing
        If Not _oMyAppMember Is Nothing Then _oMyAppMember = Nothing
        If Not _oMyRow Is Nothing Then _oMyRow = Nothing
        MyBase.Dispose()
    End Sub

End Class

End Namespace
