' Classes for agency fund programs, their fiscal periods and county budgets. The reader classes
' each run one select procedure and keep its first result set in oMyData under a fixed table name.
' FundPrograms takes compressed current and deleted sets from the client and saves them in one
' transaction; its lookups read oMyData. FundProgram groups the fiscal rows that share one fund
' program key.
Imports Normetra.Data
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Namespace SupportingData.fiscal

#Region " AFP Fiscal Budget"

Public Class AFPFiscalCountyBudgets
    Inherits Base
    Private _oMyRow As DataRow

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub

    ''' <summary>
    ''' All five parameters are always sent. The first result set becomes oMyData named
    ''' FiscalCountyBudgets, replacing any table given to the constructor.
    ''' </summary>
    Public Sub LoadExisting(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPAFPFiscalCountyBudgets_sel"
            .Parameters.Add("@EAPAFPFCBKey", SqlDbType.Int).Value = nEAPAFPFCBKey
            .Parameters.Add("@EAPAFPFiscalKey", SqlDbType.Int).Value = nEAPAFPFiscalKey
            .Parameters.Add("@EAPAFPKey", SqlDbType.Int).Value = nEAPAFPKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            .Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
        End With
        FillFromSP(oCmd, "FiscalCountyBudgets")
    End Sub

End Class

#End Region

#Region " AFP Fiscal Data "
Public Class AFPFiscal
    Inherits Base
    Private _oMyRow As DataRow

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Keeps only a reference to the row; nothing is loaded, and oMyData stays unset until
    ''' LoadExisting runs.
    ''' </summary>
    Public Sub New(ByRef oRow As DataRow)
        MyBase.New()
        _oMyRow = oRow

    End Sub

    ''' <summary>
    ''' Fiscal rows whose period meets dteStart to dteEnd; 0 keys leave those filters off.
    ''' </summary>
    Public Sub LoadExisting(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPAFPFiscal_sel"
            .Parameters.Add("@EAPAFPFiscalKey", SqlDbType.Int).Value = nEAPAFPFiscalKey
            .Parameters.Add("@EAPAFPKey", SqlDbType.Int).Value = nEAPAFPKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            .Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
            .Parameters.Add("@dteStart", SqlDbType.DateTime).Value = dteStart
            .Parameters.Add("@dteEnd", SqlDbType.DateTime).Value = dteEnd
        End With
        ' The first result set replaces oMyData as AFPFiscal; _oMyRow is not touched.
        FillFromSP(oCmd, "AFPFiscal")
    End Sub
End Class
#End Region


#Region " Agency Fund Programs "
Public Class AgencyFundPrograms
    Inherits Base
    Private _oMyRow As DataRow

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Wraps a row the same way AFPFiscal does; FundProgram builds one of each per fiscal row.
    ''' </summary>
    Public Sub New(ByRef oRow As DataRow)
        MyBase.New()
        _oMyRow = oRow
    End Sub

    ''' <summary>
    ''' Agency fund programs whose period meets dteStart to dteEnd; 0 keys leave those filters
    ''' off.
    ''' </summary>
    Public Sub LoadExisting(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPAgencyFundPrograms_sel"
            .Parameters.Add("@EAPAFPKey", SqlDbType.Int).Value = nEAPAFPKey
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            .Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
            .Parameters.Add("@JustAgency", SqlDbType.Bit).Value = bJustAgency
            .Parameters.Add("@dteStart", SqlDbType.DateTime).Value = dteStart
            .Parameters.Add("@dteEnd", SqlDbType.DateTime).Value = dteEnd
        End With
        FillFromSP(oCmd, "AgencyFundPrograms")
    End Sub
End Class
#End Region


#Region " Fund Program "
Public Class FundProgram
    Inherits Base
    ''' <summary>
    ''' Holds one AgencyFundPrograms and one AFPFiscal per matching fiscal row, added in the same
    ''' order, so the same 1-based index in both collections refers to the same source row.
    ''' </summary>
    Private _oAgencyFundPrograms As Collection
    Private _oAFPFiscals As Collection
    Public Sub New(ByRef oRow As DataRow, ByRef oDTFiscal As DataTable)
        MyBase.New()
        Dim oFRow As DataRow

        Dim aRet As DataRow()

        _oAgencyFundPrograms = New Collection
        _oAFPFiscals = New Collection
        ' Picks every row of oDTFiscal that shares oRow's EAPFPKey; key 12 builds the filter
        ' EAPFPKey = 12. No match leaves both collections empty.
        aRet = oDTFiscal.Select("EAPFPKey = " & oRow("EAPFPKey").ToString)
        For Each oFRow In aRet
            _oAgencyFundPrograms.Add(New AgencyFundPrograms(oFRow))
            _oAFPFiscals.Add(New AFPFiscal(oFRow))
        Next
    End Sub
End Class
#End Region


#Region " FundPrograms "
Partial Public Class FundPrograms
    Inherits Base
    ''' <summary>
    ''' Current rows from the client, with FundPrograms and AnnualBudgets tables.
    ''' </summary>
    Private oMyDataSet As DataSet
    ''' <summary>
    ''' Rows the client removed, with the same two tables.
    ''' </summary>
    Private _oMyDeletedDataSet As DataSet
    Private _oEAPFundPrograms As DataTable

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub LoadExisting(ByRef bData As Byte(), ByRef bDeletedData As Byte())
        Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(bData)
        Dim dsDeleted As DataSet = Normetra.Utils.Compression.DecompressDataSet(bDeletedData)

        ' All four tables must exist before either set is kept. A failed check therefore leaves
        ' any previously loaded sets in place.
        If ds.Tables.Contains("FundPrograms") = False Then
            Throw New Exception("Could not find DataTable 'FundPrograms' in passed in DataSet.")
        End If
        If ds.Tables.Contains("AnnualBudgets") = False Then
            Throw New Exception("Could not find DataTable 'AnnualBudgets' in passed in DataSet.")
        End If
        ' The messages for the deleted set match those for the current set, so the text alone does
        ' not show which set lacked the table.
        If dsDeleted.Tables.Contains("FundPrograms") = False Then
            Throw New Exception("Could not find DataTable 'FundPrograms' in passed in DataSet.")
        End If
        If dsDeleted.Tables.Contains("AnnualBudgets") = False Then
            Throw New Exception("Could not find DataTable 'AnnualBudgets' in passed in DataSet.")
        End If

        oMyDataSet = ds

        _oMyDeletedDataSet = dsDeleted
    End Sub

    ''' <summary>
    ''' Reads oMyData, not the sets LoadExisting keeps. Key 12 builds the filter EAPFPKey = 12, and
    ''' any matching row gives True. An exception while filtering yields False.
    ''' </summary>
    Public Function IsValidFundSrcByKey(ByVal nEAPFPKey As Integer) As Boolean
        Dim oView As New DataView(oMyData)

        IsValidFundSrcByKey = False
        Try
            oView.RowFilter = "EAPFPKey = " & CStr(nEAPFPKey)
            If oView.Count > 0 Then
                IsValidFundSrcByKey = True
                Exit Function
            End If
        Catch ex As Exception
        End Try

    End Function


    ''' <summary>
    ''' Returns the EAPFPKey of the first matching row in table order; for example,
    ''' CommonInternalIDs.Crisis passes 2. Returns 0 when no row matches or the filter throws.
    ''' </summary>
    Public Function KeyByInternalID(ByVal nInternalID As Integer) As Integer
        Dim oView As New DataView(oMyData)

        KeyByInternalID = 0
        Try
            oView.RowFilter = "InternalID = " & CStr(nInternalID)
            If oView.Count > 0 Then
                KeyByInternalID = CInt(oView.Item(0).Row("EAPFPKey"))
                Exit Function
            End If
        Catch ex As Exception
        End Try

    End Function

    ''' <summary>
    ''' InternalID values for KeyByInternalID. Each levelized value is its plain counterpart plus 4,
    ''' for example Crisis 2 and LevCrisis 6.
    ''' </summary>
    Enum CommonInternalIDs
        Regular = 1
        Crisis = 2
        SummerFill = 3
        SummerCool = 4

        'Levelized Erie
        'Levelized is basically re-applying for benefits instead of always applying
        'for full pledge amounts. In other words it subtracts balances from an
        'outstanding electric bill, so those balances don't get double billed. 
        'Usually each applicant gets only one level of assistance. Application is
        'not even made, if he does not quality for at least half of a pledge payment.
        LevRegular = 5
        LevCrisis = 6
        LevSummerFill = 7
        LevSummerCool = 8

        EmergencyRegular = 267
        EmergencyCrisis = 269
    End Enum

    ''' <summary>
    ''' Default property, so programs(12) reads as FundAgencyByKey(12): the AgencyKey of the first
    ''' row with that EAPFPKey, or -1 when none matches or filtering throws.
    ''' </summary>
    Public ReadOnly Default Property FundAgencyByKey(ByVal EAPFPKey As Integer) As Integer
        Get
            Dim oView As New DataView(oMyData)

            FundAgencyByKey = -1
            Try
                oView.RowFilter = "EAPFPKey = " & CStr(EAPFPKey)
                If oView.Count > 0 Then
                    FundAgencyByKey = CInt(oView.Item(0).Row("AgencyKey"))
                    Exit Property
                End If
            Catch ex As Exception
            End Try

        End Get
    End Property

    Public Sub Save()
        Dim oTr As SqlTransaction = Nothing

        ' Save throws here when LoadExisting has not run.
        If (oMyDataSet Is Nothing) Then
            Throw New Exception("Unable to Save. Invalid Data provided.")
        End If

        Try
            oTr = GetTransaction(IsolationLevel.ReadCommitted)

            ' Order on the one transaction: fund programs, which also receive the budgets table;
            ' then budgets; then deletion of programs and of budgets. Failure at any step rolls
            ' all of them back and rethrows.
            SaveFundPrograms(oMyDataSet.Tables("FundPrograms"), oMyDataSet.Tables("AnnualBudgets"), oTr)

            SaveAnnualBudgets(oMyDataSet.Tables("AnnualBudgets"), oTr)

            DeleteFundPrograms(_oMyDeletedDataSet.Tables("FundPrograms"), oTr)
            DeleteAnnualBudgets(_oMyDeletedDataSet.Tables("AnnualBudgets"), oTr)


            oTr.Commit()

        Catch ex As Exception
            If oTr IsNot Nothing Then
                oTr.Rollback()
            End If
            Throw ex
        Finally
            If oTr IsNot Nothing Then
                oTr.Dispose()
            End If
        End Try
    End Sub
End Class
#End Region


#Region " Master Funding Programs "
Public Class MasterFundingPrograms
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Loads every master funding program, with no filters, into oMyData named
    ''' MasterFundingPrograms.
    ''' </summary>
    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "MasterFundingPrograms_sel"
        FillFromSP(oCmd, "MasterFundingPrograms")
    End Sub
End Class

#End Region


End Namespace
