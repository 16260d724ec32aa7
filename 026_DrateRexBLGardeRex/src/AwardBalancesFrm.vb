' Shows award balances for the agency the current user acts as, with an award picker, a property
' grid for the chosen award and a grid of its line items. On load the form reads funding programs
' and budgets, builds one funding-program entry per budget line item for the agency and fiscal
' year, and gathers the distinct development program keys across all annual budgets. It then asks
' the web service for the matching awards. The balance button fetches the chosen award's line
' items and fills each row's obligated amount from the per-funding-program totals read at load, so
' it relies on Load having filled EAPFundingPrograms and ObligatedFunds.
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.CymeNia.ADMS.Claims
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.DalvoNex
Imports DrateRex.BL.Security

Public Class AwardBalancesFrm

#Region "Classes"
    ''' <summary>
    ''' Wraps one award list row for the property grid, hiding the keys with Browsable(False) and
    ''' grouping the shown fields under one category; the fiscal year comes from the shared user
    ''' identity, not from the row.
    ''' </summary>
    Public Class AwardInfo
        Private _AwardRow As RIAAAwardsData.AwardListRow

        ''' <summary>
        ''' Private, so code outside the class must supply a row.
        ''' </summary>
        Private Sub New()
        End Sub
        Public Sub New(ByVal AwardRow As RIAAAwardsData.AwardListRow)
            _AwardRow = AwardRow
        End Sub

        <Browsable(False)> _
        Public ReadOnly Property ProgramKey() As Integer
            Get
                Return _AwardRow.ProgramKey
            End Get
        End Property

        <CategoryAttribute("Award Information")> _
       Public ReadOnly Property DMSAwardNumber() As String
            Get
                Return _AwardRow.AwardNumber
            End Get
        End Property

        <CategoryAttribute("Award Information")> _
        Public ReadOnly Property DMSProgram() As String
            Get
                Return _AwardRow.ProgramName
            End Get
        End Property

        <CategoryAttribute("Award Information")> _
        Public ReadOnly Property DMSProjectName() As String
            Get
                Return _AwardRow.DevelopmentName
            End Get
        End Property

        <CategoryAttribute("Award Information")> _
        Public ReadOnly Property RIAAFiscalYear() As String
            Get
                Return AwardBalancesFrm.oUser.ActAsAgencyDteFiscalEnd.Year.ToString
            End Get
        End Property
        <Browsable(False)> _
        Public ReadOnly Property DevelopmentProgramKey() As Integer
            Get
                Return _AwardRow.DevelopmentProgramKey
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Pairs a budget line item key with its funding program key and caches the program name,
    ''' looked up once in the shared FundingPrograms at construction, so FundingPrograms must be
    ''' loaded before any instance is built.
    ''' </summary>
    Public Class EAPFundingProgram
        Private _LineItemKey As Integer
        Private _EAPFPKey As Integer
        Private _FundingProgram As String

        Private Sub New()

        End Sub

        Public Sub New(ByVal LineItemKey As Integer, ByVal EAPFPKey As Integer)
            _LineItemKey = LineItemKey
            _EAPFPKey = EAPFPKey
            _FundingProgram = AwardBalancesFrm.FundingPrograms.FundNameByKey(EAPFPKey)
        End Sub
        Public ReadOnly Property LineItemKey() As Integer
            Get
                Return _LineItemKey
            End Get
        End Property
        Public ReadOnly Property EAPFPKey() As Integer
            Get
                Return _EAPFPKey
            End Get
        End Property
        Public ReadOnly Property FundingProgram() As String
            Get
                Return _FundingProgram
            End Get
        End Property

    End Class

#End Region
#Region "Class Variables "
    ''' <summary>
    ''' Shared by all instances of the form and by EAPFundingProgram's constructor; Load calls
    ''' LoadExisting on it before it builds any EAPFundingProgram.
    ''' </summary>
    Private Shared FundingPrograms As New FundingSource
    ''' <summary>
    ''' Read from the thread's principal once, when the class is first used, and converted to
    ''' RIAAIdentity; every agency key and fiscal year filter in the form comes from it.
    ''' </summary>
    Private Shared oUser As DrateRex.BL.Security.RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Private Awards As List(Of AwardInfo)
    Private EAPFundingPrograms As List(Of EAPFundingProgram)
    ''' <summary>
    ''' Each development program key from the annual budgets, held once in the order first met, and
    ''' sent to the award list service.
    ''' </summary>
    Private DistinctDevelopmentProgramKeys As List(Of String)
    Private CountyBudgetData As DataTable
    ''' <summary>
    ''' Obligated totals per funding program for the agency and fiscal year, read in Load and
    ''' searched by EAPFPKey when the balance button is clicked.
    ''' </summary>
    Private ObligatedFunds As DataTable
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Points the award combo at the award table itself, replacing the binding to the Awards list
    ''' made at the start of Load.
    ''' </summary>
    Private Sub BindData()
        Me.AwardCbo.DataSource = AwardsData.AwardList
        Me.AwardCbo.DisplayMember = AwardsData.AwardList.AwardNumberColumn.ColumnName
    End Sub
#End Region

    Private Sub AwardBalancesFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Award As RIAAAwardsData.AwardListRow
        Dim BudgetView As DataView
        Dim Row As DataRowView
        Dim EAPCount As Integer

        If Awards Is Nothing Then
            Awards = New List(Of AwardBalancesFrm.AwardInfo)
        End If
        ' This first binding is to a list that may still be empty; BindData replaces it later in
        ' Load.
        Me.AwardCbo.DataSource = Awards
        Me.AwardCbo.DisplayMember = "DMSAwardNumber"

        FundingPrograms.LoadExisting(True)
        CountyBudgetData = FundingPrograms.CompleteBudgetsTable
        ' Implementation of grid
        BudgetView = New DataView(CountyBudgetData, "AgencyKey = " + oUser.ActAsAgencyKey.ToString + " AND ProgramYear = " + oUser.ActAsAgencyDteFiscalEnd.Year.ToString, "ADMS_ProgramLineItemKey DESC", DataViewRowState.CurrentRows)
        If EAPFundingPrograms Is Nothing Then
            EAPFundingPrograms = New List(Of EAPFundingProgram)
        End If

        ' A row is added only when its line item key differs from the view row at index EAPCount -
        ' 1, and EAPCount advances on every row that has both keys. For example, keys 9, 9, 7
        ' give: row 0 added with count 1; row 1 matches view(0) and only raises count to 2; row 2
        ' differs from view(1), so it is added. The result is two entries, 9 and 7.
        EAPCount = 0
        For Each Row In BudgetView
            If Not IsDBNull(Row.Item("ADMS_ProgramLineItemKey")) Then
                If Not IsDBNull(Row.Item("EAPFPKey")) Then
                    If EAPCount = 0 Then
                        EAPFundingPrograms.Add(New EAPFundingProgram(CInt(Row.Item("ADMS_ProgramLineItemKey")), CInt(Row.Item("EAPFPKey"))))
                        EAPCount = EAPCount + 1
                    Else
                        If Row.Item("ADMS_ProgramLineItemKey") <> BudgetView(EAPCount - 1).Item("ADMS_ProgramLineItemKey") Then
                            EAPFundingPrograms.Add(New EAPFundingProgram(CInt(Row.Item("ADMS_ProgramLineItemKey")), CInt(Row.Item("EAPFPKey"))))
                            EAPCount = EAPCount + 1
                        Else
                            EAPCount += 1
                            Continue For
                        End If
                    End If
                Else
                    Continue For
                End If

            Else
                Continue For
            End If

        Next
        EAPProgramCBO.DataSource = EAPFundingPrograms
        EAPProgramCBO.ValueMember = "LineItemKey"
        EAPProgramCBO.DisplayMember = "FundingProgram"
        EAPProgramCBO.DataBind()

        ' End implementation

        DistinctDevelopmentProgramKeys = New List(Of String)
        ' Collects each development program key once across every fund program's annual budgets;
        ' for example, budgets with keys A, B, A give the list A, B.
        For Each FundProgram As FundProgram In FundingPrograms.FundPrograms
            For Each Budget As AnnualBudget In FundProgram.AnnualBudgets
                If DistinctDevelopmentProgramKeys.Contains(Budget.DevelopmentProgramKey) Then
                Else
                    DistinctDevelopmentProgramKeys.Add(Budget.DevelopmentProgramKey)
                End If
            Next
        Next

        If AwardsData Is Nothing Then
            AwardsData = New RIAAAwardsData
        End If

        ' Merge adds the service's awards to whatever AwardsData already holds.
        AwardsData.Merge(RIAAWServiceProxy.ADMS_GetAwardList(DistinctDevelopmentProgramKeys))
        BindData()

        For Each Award In AwardsData.AwardList
            Awards.Add(New AwardInfo(Award))
        Next

        ObligatedFunds = RIAAWServiceProxy.GetObligatedAmountsByFundingProgram(oUser.ActAsAgencyKey, oUser.ActAsAgencyDteFiscalEnd.Year)
        ' Adds a Sum summary under the band 0 columns at positions 5 through 10; they are chosen
        ' by index, so they follow the grid's column order.
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(5))
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(6))
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(7))
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(8))
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(9))
        Me.LineItemsGrd.DisplayLayout.Bands(0).Summaries.Add(SummaryType.Sum, Me.LineItemsGrd.DisplayLayout.Bands(0).Columns(10))

    End Sub

    Private Sub AwardCbo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AwardCbo.ValueChanged
        ' Awards is filled from AwardList in the same order the combo lists it, so the combo index
        ' also indexes Awards once it is filled; a change before that, or a cleared selection, is left.
        If AwardCbo.SelectedIndex < 0 OrElse AwardCbo.SelectedIndex >= Awards.Count Then Exit Sub
        AwardPG.SelectedObject = Awards.Item(AwardCbo.SelectedIndex)
    End Sub


    Private Sub ViewBalanceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewBalanceBtn.Click
        Dim LineItemKey As Integer
        Dim ObligatedRows() As DataRow

        If AwardsData Is Nothing Then
            AwardsData = New RIAAAwardsData
        End If

        ' Same guard as the value-changed handler: nothing happens when no award is selected or
        ' before Awards is filled.
        If AwardCbo.SelectedIndex < 0 OrElse AwardCbo.SelectedIndex >= Awards.Count Then
            Exit Sub
        End If

        ' Cleared first so that line items from an award viewed earlier do not stay in the table
        ' after the merge.
        AwardsData.LineItems.Clear()
        AwardsData.LineItems.Merge(RIAAWServiceProxy.ADMS_GetLineItemsAndBudgetDetails(Awards.Item(AwardCbo.SelectedIndex).DevelopmentProgramKey))

        ' Rebinding makes the grid rows match the newly loaded line items, which the loop below
        ' then edits cell by cell.
        Me.LineItemsGrd.DataSource = AwardsData
        Me.LineItemsGrd.DataMember = AwardsData.LineItems.TableName

        For Each row As UltraGridRow In Me.LineItemsGrd.Rows

            LineItemKey = CInt(row.Cells.Item("ProgramLineItemKey").Value)
            ' The obligated amounts are keyed by funding program, so the line item's funding
            ' program is found first. Only the first matching obligated row is used, and a line
            ' item with no match keeps whatever its ObligatedFunds cell already held.
            Dim oProgram As EAPFundingProgram = EAPFundingPrograms.Find(Function(p) p.LineItemKey = LineItemKey)
            If oProgram Is Nothing Then Continue For
            ObligatedRows = Me.ObligatedFunds.Select("EAPFPKey = " + oProgram.EAPFPKey.ToString)

            If ObligatedRows.Length > 0 Then
                row.Cells.Item("ObligatedFunds").Value = ObligatedRows(0).Item("Obligated")
            End If
        Next

    End Sub
    

End Class
