Option Explicit On

Imports System.Data.SqlClient

Namespace App

''' <summary>
''' Wraps one application's income detail rows and the views used to total them per member. The
''' inner view MyIncomeDetailsDV is shared by every method, and each one sets its own RowFilter
''' before reading.
''' </summary>
Public Class IncomeDetails
    Inherits WelleFen.Base

    Private _oMyApplication As Application

    Private _oMyAppMembers As Members
    Private _oMyAppMemberIncomeTypes As DataTable
    Private _oMyIncomePeriods As DataTable
    Private _oMyIncomeCodes As DataTable

    Private MyMembersDV As DataView
    Private MyMemberIncomeTypesDV As DataView
    Private MyIncomeDetailsDV As DataView
    Private MyIncomePeriodsDV As DataView

    '-- Data returned in the View is compositely sorted by FullName,
    '-- then by ApplicationMemberIncomeDetailKey by descending order (most recently added record first).
    Public ReadOnly Property IncomeDtlList() As DataView
        Get
            '-- Apply Sort Expression to the DataTable through the DataView
            Dim oDV As DataView = Nothing
            If Not MyBase.oMyData Is Nothing Then
                ' Each call builds a new view, so this sort never touches the inner view's
                ' filter or sort.
                oDV = New DataView(MyBase.oMyData)
                oDV.Sort = "FullName ASC, ApplicationMemberIncomeDetailKey DESC"
            End If
            Return oDV
        End Get
    End Property

    Public ReadOnly Property IncomeMemberList() As DataView
        Get
            If _oMyAppMembers Is Nothing Then Return Nothing
            Return New DataView(_oMyAppMembers.ObjectData)
        End Get
    End Property

    Public ReadOnly Property IncomeCodeList() As DataView
        Get
            If _oMyIncomeCodes Is Nothing Then Return Nothing
            Return New DataView(_oMyIncomeCodes)
        End Get
    End Property

    Public ReadOnly Property IncomePeriodList() As DataView
        Get
            If _oMyIncomePeriods Is Nothing Then Return Nothing
            Return New DataView(_oMyIncomePeriods)
        End Get
    End Property


    '-- Access specific row by passing ApplicationMemberIncomeDetailKey
    Default Public ReadOnly Property DetailRow(ByVal RowKey As Integer) As DataRow
        Get
            '-- Apply Key Value to Row Filter of the inner View 
            Dim oRow As DataRow = Nothing

            ' The inner view shows only current rows, so a deleted detail row returns Nothing,
            ' the same as a key with no match.
            MyIncomeDetailsDV.RowFilter = "ApplicationMemberIncomeDetailKey = " & RowKey.ToString

            '-- Return the record
            If MyIncomeDetailsDV.Count > 0 Then oRow = MyIncomeDetailsDV.Item(0).Row

            '-- Remove filter from the inner view
            MyIncomeDetailsDV.RowFilter = ""

            Return oRow
        End Get
    End Property


    ''' <summary>
    ''' Same steps as Load, so keep the two in step. oMembers must not be Nothing, and its table
    ''' needs at least one row when no placeholder row exists yet.
    ''' </summary>
    Public Sub New(ByRef IncomeDetailTable As DataTable, ByRef Application As Application, ByRef oMembers As Members, ByRef oMemberIncomeTypes As DataTable, ByRef oIncomePeriods As DataTable, ByRef oIncomeCodes As DataTable)
        ReleaseDataObjects()

        _oMyApplication = Application
        _oMyAppMembers = oMembers
        _oMyAppMemberIncomeTypes = oMemberIncomeTypes
        _oMyIncomePeriods = oIncomePeriods
        _oMyIncomeCodes = oIncomeCodes

        '-- Load inner DataTable
        oMyData = IncomeDetailTable

        '-- Load Application table caches
        MyMembersDV = New DataView(_oMyAppMembers.ObjectData)
        MyMemberIncomeTypesDV = New DataView(_oMyAppMemberIncomeTypes)
        MyIncomePeriodsDV = New DataView(_oMyIncomePeriods)

        '-- Load inner DV 
        MyIncomeDetailsDV = New DataView(oMyData)
        '-- Sort the inner DV by FullName
        MyIncomeDetailsDV.Sort = "FullName"
        ' Runs last because it needs MyMembersDV and the inner view built above. It adds its
        ' row to the caller's table.
        CheckForAdderEntry()
    End Sub

    Public Sub Load(ByRef IncomeDetailTable As DataTable, ByRef Application As Application, ByRef oMembers As Members, ByRef oMemberIncomeTypes As DataTable, ByRef oIncomePeriods As DataTable, ByRef oIncomeCodes As DataTable)
        '-- Prevent pointer leaks so release all object variables first
        ReleaseDataObjects()

        _oMyApplication = Application
        _oMyAppMembers = oMembers
        _oMyAppMemberIncomeTypes = oMemberIncomeTypes
        _oMyIncomePeriods = oIncomePeriods
        _oMyIncomeCodes = oIncomeCodes

        '-- Load inner DataTable
        oMyData = IncomeDetailTable

        '-- Load Application table caches
        MyMembersDV = New DataView(_oMyAppMembers.ObjectData)
        MyMemberIncomeTypesDV = New DataView(_oMyAppMemberIncomeTypes)
        MyIncomePeriodsDV = New DataView(_oMyIncomePeriods)

        '-- Load inner DV 
        MyIncomeDetailsDV = New DataView(oMyData)
        '-- Sort the inner DV by FullName
        MyIncomeDetailsDV.Sort = "FullName"
        CheckForAdderEntry()
    End Sub

    Public Sub Dispose()
        '-- Prevent pointer leaks so release all object variables first
        ReleaseDataObjects()


        MyBase.Dispose()
    End Sub


    ''' <summary>
    ''' Totals one member's detail lines into that member's "income" column, then marks which of
    ''' the member's income types appear among the lines. The filters set here stay on all three
    ''' views after return.
    ''' </summary>
    Public Sub UpdateMemberTotalIncome(ByVal MemberID As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim MemberIncomeTotals As Decimal = CDec(0.0)
        Dim IncomeTypeNames As String = ""

        '-- Apply Key Value to Row Filter of the inner View 
        i = 0
        j = 0
        MyMembersDV.RowFilter = "AppMemberKey = " & MemberID.ToString
        MyIncomeDetailsDV.RowFilter = "AppMemberKey = " & MemberID.ToString
        j = MyIncomeDetailsDV.Count - 1

        '-- Get all of the total member income
        For i = 0 To j
            ' Sums the member's current rows; for example, lines of 1200 and 350.50 give
            ' 1550.50. The placeholder row adds 0 when it belongs to this member.
            MemberIncomeTotals += MyIncomeDetailsDV.Item(i).Item("IncomeLineTotal")
            ' Abbreviations are joined with no separator, so "WG" and "SS" give "WGSS". The
            ' check below looks for each CodeName anywhere in that text.
            IncomeTypeNames += MyIncomeDetailsDV.Item(i).Item("IncomeTypeAbbrev")
        Next
        '-- Save total member income
        If MyMembersDV.Count > 0 Then MyMembersDV.Item(0).Item("income") = MemberIncomeTotals

        '-- Loop through MemberIncomeTypeList
        MyMemberIncomeTypesDV.RowFilter = "AppMemberKey = " & MemberID.ToString
        ' Every type row of the member is rewritten, so a type with no detail line is cleared
        ' even if it was selected by hand.
        j = MyMemberIncomeTypesDV.Count - 1
        For i = 0 To j
            '-- Find each income type in all detail records
            '-- If the income type is found, the Index will be the character position in the string
            '-- If it is not found, the index will be -1
            If IncomeTypeNames.IndexOf(MyMemberIncomeTypesDV.Item(i).Item("CodeName")) >= 0 Then
                '-- Income Found
                MyMemberIncomeTypesDV.Item(i).Item("IsSelected") = True
            Else
                MyMemberIncomeTypesDV.Item(i).Item("IsSelected") = False
            End If
        Next
        _oMyApplication.Matrix.RecalcMatrix(True)

        _oMyApplication.Validator.ValidateZeroIncome()
        _oMyApplication.Validator.ValidateMembersIncome()
    End Sub

    ''' <summary>
    ''' Adds one detail line and recomputes the member's AnnualIncome from the table. A loaded
    ''' table is required, because the total loop reads oMyData even when no row is added.
    ''' </summary>
    Public Sub SaveNewDetailRow(ByVal MemberName As String, ByVal TypeAbv As String, ByVal PayDescript As String, ByVal PayAmount As Decimal, ByVal HowOften As Decimal, ByVal TimeSize As Decimal, ByVal TimeScaleDesc As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal NumPayments As Decimal, ByVal IncomeLineTotal As Decimal, ByVal MemberID As Integer, ByVal IncomeTypeCK As Integer, ByVal FreqTypeKey As Integer, ByVal TotalWasOverRidden As Boolean)
        Dim oNewRow As DataRow = Nothing
        Dim ttlInc As Decimal
        Dim appMemberRow As DataRow

        If Not MyBase.oMyData Is Nothing Then
            '-- Append new detail row
            oNewRow = MyBase.oMyData.NewRow

            With oNewRow
                .Item("FullName") = MemberName
                .Item("IncomeTypeAbbrev") = TypeAbv
                .Item("IncomeDesc") = PayDescript
                .Item("IncomeAmount") = PayAmount
                .Item("PayCount") = HowOften
                .Item("FrequencyCount") = TimeSize
                .Item("FrequencyDesc") = TimeScaleDesc
                .Item("StartDate") = StartDate
                .Item("EndDate") = EndDate
                .Item("PayPeriodCount") = NumPayments
                ' DataTable matches column names without regard to case when no exact match
                ' exists, so this is the IncomeLineTotal column summed elsewhere.
                .Item("IncomeLinetotal") = IncomeLineTotal
                .Item("AppMemberKey") = MemberID
                .Item("IncomeTypeCK") = IncomeTypeCK
                .Item("IncomeFrequencyTypeKey") = FreqTypeKey
                .Item("LineTotalWasOverridden") = TotalWasOverRidden
            End With

            MyBase.oMyData.Rows.Add(oNewRow)
        End If


        '-- Update member total income
        ttlInc = CDec(0.0)
        ' Walks the table, not the inner view, so any filter left on the view doesn't matter.
        ' Deleted rows are skipped because reading their values throws.
        For Each appMemberRow In MyBase.oMyData.Rows
            If appMemberRow.RowState <> DataRowState.Deleted Then
                ' Compares Object with Integer by late binding, which works because this file
                ' leaves Option Strict off.
                If appMemberRow.Item("AppMemberKey") = MemberID Then
                    ttlInc += appMemberRow.Item("IncomeLineTotal")
                End If
            End If
        Next
        ' GetMember must find MemberID. The member's AnnualIncome is replaced, not added to.
        _oMyAppMembers.GetMember(MemberID).AnnualIncome = ttlInc
        _oMyApplication.Validator.ValidateMemberIncomeAndIncomeCalculatorIncome()

    End Sub

    '-- Find specific DataRow and save edits
    '-- It doesn't appear that this is necessary because we are using pointers to access the table rows


    Public Sub UpdateDetailRow(ByVal DetailRowID As Integer, ByVal MemberName As String, ByVal TypeAbv As String, ByVal PayDescript As String, ByVal PayAmount As Decimal, ByVal HowOften As Decimal, ByVal TimeSize As Decimal, ByVal TimeScaleDesc As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal NumPayments As Decimal, ByVal IncomeLineTotal As Decimal, ByVal MemberID As Integer, ByVal IncomeTypeCK As Integer, ByVal FreqTypeKey As Integer, ByVal TotalWasOverRidden As Boolean)
        ' Overwrites every column of the row keyed by DetailRowID. If no row is found the
        ' table is unchanged, but MemberID's total is still recomputed and validated.
        Dim oEditRow As DataRow = Nothing
        Dim ttlInc As Decimal
        Dim appMemberRow As DataRow

        If Not MyBase.oMyData Is Nothing Then
            '-- Apply Key Value to Row Filter of the inner View 
            MyIncomeDetailsDV.RowFilter = "ApplicationMemberIncomeDetailKey = " & DetailRowID.ToString

            '-- Retrieve current record
            If MyIncomeDetailsDV.Count > 0 Then oEditRow = MyIncomeDetailsDV.Item(0).Row

            '-- Remove filter from the inner view
            MyIncomeDetailsDV.RowFilter = ""

            '-- Edit the current Detail Income Row
            If Not oEditRow Is Nothing Then
                If Not oEditRow.RowState = DataRowState.Deleted Then
                    With oEditRow
                        .Item("FullName") = MemberName
                        .Item("IncomeTypeAbbrev") = TypeAbv
                        .Item("IncomeDesc") = PayDescript
                        .Item("IncomeAmount") = PayAmount
                        .Item("PayCount") = HowOften
                        .Item("FrequencyCount") = TimeSize
                        .Item("FrequencyDesc") = TimeScaleDesc
                        .Item("StartDate") = StartDate
                        .Item("EndDate") = EndDate
                        .Item("PayPeriodCount") = NumPayments
                        .Item("IncomeLinetotal") = IncomeLineTotal
                        ' Only MemberID's total is recomputed below. If this moves the line
                        ' from another member, that member's total is not touched here.
                        .Item("AppMemberKey") = MemberID
                        .Item("IncomeTypeCK") = IncomeTypeCK
                        .Item("IncomeFrequencyTypeKey") = FreqTypeKey
                        .Item("LineTotalWasOverridden") = TotalWasOverRidden
                    End With
                End If
            End If
        End If

        '-- Update member total income
        ttlInc = CDec(0.0)
        For Each appMemberRow In MyBase.oMyData.Rows
            If appMemberRow.RowState <> DataRowState.Deleted Then
                If appMemberRow.Item("AppMemberKey") = MemberID Then
                    ttlInc += appMemberRow.Item("IncomeLineTotal")
                End If
            End If
        Next
        _oMyAppMembers.GetMember(MemberID).AnnualIncome = ttlInc
        _oMyApplication.Validator.ValidateMemberIncomeAndIncomeCalculatorIncome()
    End Sub

    ''' <summary>
    ''' Deletes the current row with DetailRowID; a row added since the last AcceptChanges is
    ''' removed outright. Member totals are not recomputed here, only validated.
    ''' </summary>
    Public Sub RemoveDetailRow(ByVal DetailRowID As Integer)
        If Not oMyData Is Nothing Then
            '-- Apply Key Value to Row Filter of the inner View 
            MyIncomeDetailsDV.RowFilter = "ApplicationMemberIncomeDetailKey = " & DetailRowID.ToString

            '-- Delete record from DV if one was found
            If MyIncomeDetailsDV.Count > 0 Then MyIncomeDetailsDV.Item(0).Row.Delete()

            '-- Remove filter from the inner view
            MyIncomeDetailsDV.RowFilter = ""
        End If

        _oMyApplication.Validator.ValidateMemberIncomeAndIncomeCalculatorIncome()
    End Sub


    Public Function GrandTotalIncome() As Decimal
        Dim ttlIncome As Decimal = CDec(0.0)
        Dim i As Integer = 0
        Dim j As Integer = 0

        If Not oMyData Is Nothing Then
            ' Cleared first because UpdateMemberTotalIncome leaves a member filter on. For
            ' example, lines of 1000 and 500.25 across two members give 1500.25, and the
            ' result is 0 when no table is loaded.
            MyIncomeDetailsDV.RowFilter = ""
            j = MyIncomeDetailsDV.Count - 1

            For i = 0 To j
                ttlIncome += MyIncomeDetailsDV.Item(i).Item("IncomeLineTotal")
            Next
        End If

        Return ttlIncome
    End Function


#Region "Private Functions"

    ''' <summary>
    ''' Drops references only. The tables and Members belong to the caller and are not cleared
    ''' or disposed.
    ''' </summary>
    Private Sub ReleaseDataObjects()
        If Not MyMembersDV Is Nothing Then MyMembersDV = Nothing
        If Not MyMemberIncomeTypesDV Is Nothing Then MyMemberIncomeTypesDV = Nothing
        If Not MyIncomeDetailsDV Is Nothing Then MyIncomeDetailsDV = Nothing
        If Not MyIncomePeriodsDV Is Nothing Then MyIncomePeriodsDV = Nothing

        If Not _oMyApplication Is Nothing Then _oMyApplication = Nothing
        If Not _oMyAppMembers Is Nothing Then _oMyAppMembers = Nothing
        If Not _oMyAppMemberIncomeTypes Is Nothing Then _oMyAppMemberIncomeTypes = Nothing
        If Not _oMyIncomePeriods Is Nothing Then _oMyIncomePeriods = Nothing
        If Not _oMyIncomeCodes Is Nothing Then _oMyIncomeCodes = Nothing
    End Sub


    ''' <summary>
    ''' Ensures a placeholder row, marked by IncomeTypeCK 0, exists in the caller's table for
    ''' entering a new line.
    ''' </summary>
    Private Sub CheckForAdderEntry()
        Dim odv As DataView
        Dim drAdd As DataRow

        '--- The Income Detail Add Record should be located in this reference odv

        odv = MyIncomeDetailsDV
        odv.RowFilter = "IncomeTypeCK = 0"

        '-- Add record if one does not exist
        If odv.Count <= 0 Then
            drAdd = odv.Table.NewRow
            With drAdd
                .Item("FullName") = "  Add"   '-- Insert spaces for sort purposes
                .Item("IncomeTypeAbbrev") = "?"
                .Item("IncomeDesc") = "{Add new entry}"
                .Item("IncomeAmount") = 0
                .Item("PayCount") = 1
                .Item("FrequencyCount") = 1
                .Item("FrequencyDesc") = "Month"
                ' The default period is the twelve months ending yesterday.
                .Item("StartDate") = Today().AddYears(-1)
                .Item("EndDate") = Today().AddDays(-1)
                .Item("PayPeriodCount") = 1
                .Item("IncomeLinetotal") = 0.0
                ' Uses the first member row in table order, since the view is unfiltered here.
                ' An empty members table throws.
                .Item("AppMemberKey") = MyMembersDV.Item(0).Item("AppMemberKey")
                .Item("IncomeTypeCK") = 0
                .Item("IncomeFrequencyTypeKey") = 0
                .Item("LineTotalWasOverridden") = False
            End With
            ' Added as a new row, so it counts among the table's pending changes like any user
            ' entry.
            odv.Table.Rows.Add(drAdd)
        End If

        '-- Clear RowFilter from table
        odv.RowFilter = ""
        odv = Nothing
    End Sub

#End Region

End Class

End Namespace
