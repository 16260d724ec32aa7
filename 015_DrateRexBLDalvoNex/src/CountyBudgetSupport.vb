' Prepares fiscal county budgets for editing. It reads the county budget and county tables from
' local files and merges them into one table that also carries each row's county name and end
' year. Then, for a chosen fund program and end year, it copies the matching rows into a working
' table with a FiscalCountyBudget for each row, plus a totals row. Calls must come in order:
' LoadExisting fills the merged table, dsdataview builds the working table and collection that
' AddNew and Save use, and Save sends modified county rows, without the totals row, to the web
' service proxy. The dirty flag from Base is cleared on load, save and undo, and set when a
' county-budget change message arrives.
Imports DrateRex.BL.Security
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.DrateRexData
Public Class CountyBudgetSupport
    Inherits Base

    Private _oFundSource As FundingSource
    ''' <summary>
    ''' Filled by dsdataview with one FiscalCountyBudget per working row, with the totals row last;
    ''' AddNew appends to it, so it must exist first.
    ''' </summary>
    Private _oBudgets As Collection
    ''' <summary>
    ''' Working table for one fund program and end year, rebuilt on each dsdataview call.
    ''' </summary>
    Private _oDTBudgets As DataTable
    Private _oCountyBudgetsTbl As DataTable
    Private _oCountiesTbl As DataTable
    Private _oCountiesBudgetsTbl As DataTable

#Region "    Public Properties   "

    ''' <summary>
    ''' Nothing until LoadExisting has created the funding source.
    ''' </summary>
    Public ReadOnly Property FundPrograms() As FundPrograms
        Get
            Return _oFundSource.FundPrograms
        End Get
    End Property

    Public Property oBudgets() As Collection
        Get
            Return _oBudgets
        End Get
        Set(ByVal Value As Collection)
            _oBudgets = Value
        End Set
    End Property

    Public ReadOnly Property oDTBudgets() As DataTable
        Get
            Return _oDTBudgets
        End Get
    End Property

    Public ReadOnly Property oCountiesTbl() As DataTable
        Get
            Return _oCountiesTbl
        End Get
    End Property

#End Region

#Region "    Public Methods  "

    ''' <summary>
    ''' Sends only Modified rows. When the working table's last row, the totals row from dsdataview,
    ''' is modified, it is also the last row of the changes and is dropped. Example: edits to one
    ''' county and to the totals leave one row to send. An edit to the totals alone leaves none, and
    ''' then nothing is sent and MarkClean is not called.
    ''' </summary>
    Public Sub Save(ByVal nEAPAFPFiscalKey As Integer)
        Dim ods As DataSet = Nothing
        Dim oDTChanges As DataTable = Nothing
        Try
            oDTChanges = _oDTBudgets.GetChanges(DataRowState.Modified)
            If oDTChanges Is Nothing Then Exit Sub
            If _oDTBudgets.Rows(_oDTBudgets.Rows.Count - 1).RowState = DataRowState.Modified Then oDTChanges.Rows.RemoveAt(oDTChanges.Rows.Count - 1)
            If oDTChanges.Rows.Count <> 0 Then
                ods = New DataSet
                ods.Tables.Add(oDTChanges)
                RIAAWServiceProxy.SaveFiscalCountyBudget(ods)
                MarkClean()
            End If
        Finally
            If Not (oDTChanges Is Nothing) Then
                oDTChanges.Dispose()
                oDTChanges = Nothing
            End If
            If Not ods Is Nothing Then
                ods.Dispose()
                ods = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Local data is loaded before the funding source, so a BadLocalDataException leaves
    ''' _oFundSource as it was.
    ''' </summary>
    Public Sub LoadExisting(Optional ByVal bAttemptDownload As Boolean = False)
        LoadData(bAttemptDownload)
        _oFundSource = New FundingSource
        _oFundSource.LoadExisting(False)
    End Sub

#End Region

#Region "    Private Methods    "
    ''' <summary>
    ''' A download that fails because the app is offline is ignored and the local files are used.
    ''' Any failure reading either file becomes BadLocalDataException, and the merge runs only after
    ''' both files are read.
    ''' </summary>
    Private Sub LoadData(Optional ByVal bAttemptDownload As Boolean = False)
        If bAttemptDownload Then
            Try
                DataDownload.FundProgramsData(False)
            Catch ex As IsNotOnlineException
                'do nothing
            End Try
        End If
        Try
            _oCountyBudgetsTbl = GetDT(AppPath & oUser.ApplicationSettings("FiscalCountyBudgetData"), "")
            _oCountiesTbl = GetDT(AppPath & oUser.ApplicationSettings("CountiesData"), "")
        Catch ex As Exception
            Throw New BadLocalDataException
        End Try
        tblmerge()
    End Sub

    ''' <summary>
    ''' Rebuilds the merged table from a copy, so the loaded county budget table is not changed.
    ''' Each row's EndYear is the four-digit year of dteEnd. CountyName comes from the first county
    ''' row with the same CountyKey, so a CountyKey missing from the counties table makes the (0)
    ''' index fail.
    ''' </summary>
    Public Sub tblmerge()
        Dim MatchFieldStr(0) As Object, i As Integer
        'will home county budgets table
        _oCountiesBudgetsTbl = _oCountyBudgetsTbl.Copy
        Dim CountyNameCol As DataColumn = New DataColumn("CountyName", Type.GetType("System.String"))
        Dim EndYearCol As DataColumn = New DataColumn("EndYear", Type.GetType("System.Int32"))
        CountyNameCol.DefaultValue = ""
        If _oCountiesBudgetsTbl.Columns.IndexOf("CountyName") <= -1 Then _oCountiesBudgetsTbl.Columns.Add(CountyNameCol)
        If _oCountiesBudgetsTbl.Columns.IndexOf("EndYear") <= -1 Then _oCountiesBudgetsTbl.Columns.Add(EndYearCol)

        For i = 0 To _oCountiesBudgetsTbl.Rows.Count - 1
            _oCountiesBudgetsTbl.Rows(i)("EndYear") = Convert.ToInt32(Convert.ToDateTime((_oCountiesBudgetsTbl.Rows(i)("dteEnd"))).ToString("yyyy"))
            MatchFieldStr(0) = _oCountiesBudgetsTbl.Rows(i)("CountyKey")
            _oCountiesBudgetsTbl.Rows(i)("CountyName") = _oCountiesTbl.Select("CountyKey = " & MatchFieldStr(0).ToString)(0)("CountyName")
        Next
        ' Accepting the filled-in columns keeps them from showing as Modified, which Save relies
        ' on to find real edits.
        AcceptTableChanges(_oCountiesBudgetsTbl)
    End Sub
    Public Sub AcceptTableChanges(ByRef oDT As DataTable)
        oDT.AcceptChanges()
        MarkClean()
    End Sub

    ''' <summary>
    ''' Used by dsdataview for the totals row: its keys are 0 and its dates span the full Date
    ''' range, so it matches no real county. Accepting changes right after adding the row leaves it
    ''' Unchanged and marks the object clean, so Save sees it only after later edits.
    ''' </summary>
    Public Sub AddNew(ByVal sCoBudget As String, ByVal nFundProgramKey As Integer, Optional ByVal dTANFBudget As Double = 0, Optional ByVal dNonTANFBudget As Double = 0)
        Dim oDR As DataRow
        Try
            oDR = _oDTBudgets.NewRow
            oDR("EAPAFPFCBKey") = 0
            oDR("CountyKey") = 0
            oDR("EAPAFPFiscalKey") = 0
            oDR("EndYear") = 0
            oDR("TANFBudget") = dTANFBudget
            oDR("NonTANFBudget") = dNonTANFBudget
            oDR("EAPAFPKey") = 0
            oDR("EAPFPKey") = nFundProgramKey
            oDR("dteStart") = Date.MinValue
            oDR("dteEnd") = Date.MaxValue
            oDR("AgencyKey") = oUser.AgencyKey
            oDR("CountyName") = sCoBudget
            _oDTBudgets.Rows.Add(oDR)
            AcceptTableChanges(_oDTBudgets)
            _oBudgets.Add(New FiscalCountyBudget(oDR))
        Finally
            oDR = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Clone copies only the structure, so the working table holds just the rows whose EAPFPKey and
    ''' EndYear match. The TANF and non-TANF sums over those rows become the totals row, labelled by
    ''' the user's license. Example: two county rows with TANF 100 and 250 give a totals row with
    ''' TANF 350.
    ''' </summary>
    Public Sub dsdataview(ByVal nFundProgramKey As Integer, ByVal nEndYear As Integer)
        Dim foundRows() As DataRow
        Dim foundRow As DataRow
        Dim fcTANFBudget As Decimal
        Dim fcNonTANFBudget As Decimal
        Dim CoTotalTANFBudget As Decimal
        Dim CoTotalNonTANFBudget As Decimal
        Dim sCriteria As String = ""
        Try
            sCriteria = "EAPFPKey = " & nFundProgramKey & " AND EndYear = " & nEndYear
            _oDTBudgets = _oCountiesBudgetsTbl.Clone
            foundRows = _oCountiesBudgetsTbl.Select(sCriteria)
            For Each foundRow In foundRows
                _oDTBudgets.ImportRow(foundRow)
                fcTANFBudget = Convert.ToDecimal(foundRow("TANFBudget"))
                fcNonTANFBudget = Convert.ToDecimal(foundRow("NonTANFBudget"))
                CoTotalTANFBudget += fcTANFBudget
                CoTotalNonTANFBudget += fcNonTANFBudget
            Next

            _oBudgets = New Collection
            For Each foundRow In _oDTBudgets.Rows
                _oBudgets.Add(New FiscalCountyBudget(foundRow))
            Next

            If oUser.UserLicense.Equals("EvvaRex") Then
                AddNew("Community Totals", 0, Convert.ToDouble(CoTotalTANFBudget), Convert.ToDouble(CoTotalNonTANFBudget))
            Else
                AddNew("County Totals", 0, Convert.ToDouble(CoTotalTANFBudget), Convert.ToDouble(CoTotalNonTANFBudget))
            End If

        Finally
            foundRow = Nothing
            foundRows = Nothing
        End Try
    End Sub
#Region "    EventHandlers   "
    Private Sub CoBudgetDataChanged(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
        ' Any sender of type MSGCoBudgetsDataChanged marks the object dirty.
        If TypeOf oSender Is MSGCoBudgetsDataChanged Then
            MarkDirty()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Only the dirty flag is reset; no table's changes are rejected, so edited values stay in the
    ''' working table.
    ''' </summary>
    Public Sub UndoChanges()
        MarkClean()
    End Sub

    Public Sub New()
        MyBase.New()
        ' Editing is allowed only for users permitted the county budgets setup function.
        bCanEdit = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.SuppDataCountyBudgetsSetup)
    End Sub

    ''' <summary>
    ''' Each field is checked for Nothing, so Dispose can run before LoadExisting or dsdataview; the
    ''' base class is disposed last.
    ''' </summary>
    Public Sub Dispose()
        Dim o As FiscalCountyBudget
        Try
            If Not _oBudgets Is Nothing Then
                For Each o In _oBudgets
                    If Not o Is Nothing Then o.Dispose()
                Next
            End If
            _oBudgets = Nothing
            If Not _oCountiesBudgetsTbl Is Nothing Then
                _oCountiesBudgetsTbl.Dispose()
                _oCountiesBudgetsTbl = Nothing
            End If
            If Not _oCountiesTbl Is Nothing Then
                _oCountiesTbl.Dispose()
                _oCountiesTbl = Nothing
            End If
            If Not _oCountyBudgetsTbl Is Nothing Then
                _oCountyBudgetsTbl.Dispose()
                _oCountyBudgetsTbl = Nothing
            End If
            If Not _oDTBudgets Is Nothing Then
                _oDTBudgets.Dispose()
                _oDTBudgets = Nothing
            End If
            If Not _oFundSource Is Nothing Then
                _oFundSource.Dispose()
                _oFundSource = Nothing
            End If
            MyBase.Dispose()
        Finally
            o = Nothing
        End Try
    End Sub

#End Region

End Class
