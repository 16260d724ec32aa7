' Lets a user split each fund program's yearly TANF and non-TANF budget across counties (or
' communities) and save that split. The constructor loads the data object, Load binds the fund
' program and effective year lists, and the year handler shows that year's two budget amounts and
' reloads the per-county grid. Each grid edit recomputes the totals row at the bottom, and OK
' checks those totals against the year's amounts before saving. The data object's IsDirty flag,
' reported through IsDirtyChanged, decides whether OK saves or closes and whether Cancel is shown.
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.Security
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.Misc

Public Class CountyBudgetsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
        
#Region "Declare Local Variables"
    ''' <summary>
    ''' Holds the fund programs, their annual budgets and the per-county budget rows. Its
    ''' IsDirtyChanged event drives the OK and Cancel buttons.
    ''' </summary>
    Private WithEvents _oCountyBudgets As CountyBudgetSupport
    Private _bViewOnly As Boolean = False
    ''' <summary>
    ''' True from construction until Load has bound the lists, so year changes raised during binding
    ''' only fill the two budget editors. It is set True only in the constructor, so when OK or
    ''' Cancel reruns Load it is already False.
    ''' </summary>
    Dim bIsLoading As Boolean
    ''' <summary>
    ''' The thread's principal must carry a RIAAIdentity, otherwise this cast throws when the
    ''' form is created.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' -1 means no preset year; any other value preselects that year and locks the year list.
    ''' </summary>
    Private _nEndYear As Integer
    ''' <summary>
    ''' -1 means no preset fund program; any other value preselects that program and locks the
    ''' program list.
    ''' </summary>
    Private _nEAPFPKey As Integer

#End Region

#Region "Declare Global Variables"


#End Region

#Region "Form Overrides"
    Public Sub New(Optional ByVal nEAPFPKey As Integer = -1, Optional ByVal nEndYear As Integer = -1)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        _nEndYear = nEndYear
        _nEAPFPKey = nEAPFPKey

        bIsLoading = True

        ' Loaded here, before Load runs, because Load binds the lists to FundPrograms straight
        ' away.
        _oCountyBudgets = New CountyBudgetSupport()
        _oCountyBudgets.LoadExisting(True)


    End Sub

#End Region

#Region "Form Event Handlers"
    Private Sub CountyBudgetsBreakdownFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()

            BindField(lbFundPrograms, "DataSource", _oCountyBudgets, "FundPrograms")
            lbFundPrograms.DisplayMember = "Name"
            lbFundPrograms.ValueMember = "FundProgramKey"
            lbFundPrograms.SelectedIndex = 0

            ' A preset key replaces the index 0 choice made just above.
            If _nEAPFPKey > -1 Then
                lbFundPrograms.SelectedValue = _nEAPFPKey
                lbFundPrograms.Enabled = False
            End If

            ' The year list takes its items from the AnnualBudgets of the fund programs, showing
            ' and returning each budget's ProgramYear.
            BindField(lbEffectiveYear, "DataSource", _oCountyBudgets.FundPrograms, "AnnualBudgets")
            lbEffectiveYear.DisplayMember = "ProgramYear"
            lbEffectiveYear.ValueMember = "ProgramYear"

            If _nEndYear > -1 Then
                lbEffectiveYear.SelectedValue = _nEndYear
                lbEffectiveYear.Enabled = False
            ElseIf lbEffectiveYear.Items.Count > 0 Then
                lbEffectiveYear.SelectedIndex = 0
            End If

            Call BindTheFields()

            bIsLoading = False

            ' While bIsLoading was True the handler skipped the grid, so this explicit call is
            ' what fills the grid the first time.
            Call lbEffectiveYear_SelectedIndexChanged(sender, e)


        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' These run in Finally so the wording is set even when loading fails; the "EvvaRex"
            ' license says community where others say county.
            ugdCountiesServedBudgets.Text = IIf(oUser.UserLicense.Equals("EvvaRex"), "Communities Served / Budget Percentage", "Counties Served / Budget Percentage")
            Label1.Text = IIf(oUser.UserLicense.Equals("EvvaRex"), "Select the funding source and effective year, then fill in the percentage of the budget you would like to go to each community.  The total should add up to 100%.", "Select the funding source and effective year, then fill in the percentage of the budget you would like to go to each county.  The total should add up to 100%.")
            Me.Text = IIf(oUser.UserLicense.Equals("EvvaRex"), "Community Budget Breakdown", "County Budget Breakdown")

            NotWorking()
        End Try
    End Sub


    Private Sub lbEffectiveYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbEffectiveYear.SelectedIndexChanged
        Try
            Working()

            Dim oBudget As AnnualBudget = CType(lbEffectiveYear.SelectedItem, AnnualBudget)

            ' With no year selected, the editors and the grid keep their previous contents.
            If oBudget Is Nothing Then
                Exit Sub
            End If

            umeTANFBudget.Value = oBudget.TANFBudgetAmount
            umeNonTANFBudget.Value = oBudget.NonTANFBudgetAmount

            ' Stops here during the first Load, so the grid is built only once, by the explicit
            ' call at the end of Load.
            If bIsLoading Then
                Exit Sub
            End If

            ' Rebuilds oBudgets for the selected program key and year before the grid is rebound
            ' to it.
            _oCountyBudgets.dsdataview(CType(lbFundPrograms.SelectedValue, Integer), CType(lbEffectiveYear.SelectedValue, Integer))
            BindTheGrid()

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub


#End Region

#Region "Form Level Functions"

    Private Sub BindTheFields()
        Try
            BindField(chkIsDirty, "Checked", _oCountyBudgets, "IsDirty")
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub



    Private Sub BindTheGrid()
        Try
            BindField(ugdCountiesServedBudgets, "DataSource", _oCountyBudgets, "oBudgets")
            ugdCountiesServedBudgets.DataBind()

            ' The last row is the totals row. It is activated, greyed and made NoEdit so users
            ' cannot type into it.
            If ugdCountiesServedBudgets.Rows.Count > 0 Then
                ugdCountiesServedBudgets.Rows(ugdCountiesServedBudgets.Rows.Count - 1).Activate()
                ugdCountiesServedBudgets.ActiveRow.Appearance.BackColor = Color.LightGray
                ugdCountiesServedBudgets.ActiveRow.Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            End If

            ' The grid's enabled state follows CanEdit, so a year that cannot be edited is shown
            ' read-only.
            BindField(ugdCountiesServedBudgets, "enabled", _oCountyBudgets, "CanEdit")
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub


    Private Sub ugdCountiesServedBudgets_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugdCountiesServedBudgets.InitializeLayout
        Try
            Dim oCol As UltraGridColumn

            ' Skips the layout when the band has no columns yet, since the named column lookups
            ' below would fail.
            If e.Layout.Bands(0).Columns.Count > 0 Then

                'name the columns
                e.Layout.Bands(0).GroupHeadersVisible = False

                With e.Layout.Bands(0)
                    .Columns("CountyName").Header.VisiblePosition = 0
                    .Columns("TANFBudget").Header.VisiblePosition = 1
                    .Columns("NonTANFBudget").Header.VisiblePosition = 2

                    Dim cEnumerator As ColumnEnumerator = .Columns.GetEnumerator
                    While cEnumerator.MoveNext
                        oCol = cEnumerator.Current()
                        Select Case oCol.Key
                            Case "CountyName"
                                oCol.Header.Caption = IIf(oUser.UserLicense.Equals("EvvaRex"), "Community", "County")
                            Case "TANFBudget"
                                oCol.Header.Caption = "TANF Budget"
                                oCol.MaskInput = "$nnn,nnn,nnn.nn"
                                oCol.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiteralsWithPadding
                            Case "NonTANFBudget"
                                oCol.Header.Caption = "Non-TANF Budget"
                                oCol.MaskInput = "$nnn,nnn,nnn.nn"
                                oCol.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiteralsWithPadding
                            ' Only the county name and the two budget columns stay visible; every
                            ' other column of the row objects is hidden.
                            Case Else
                                oCol.Hidden = True
                        End Select
                    End While
                End With

            End If



        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub ugdCountiesServedBudgets_AfterCellUpdate(ByVal sender As Object, ByVal e As CellEventArgs) Handles ugdCountiesServedBudgets.AfterCellUpdate
        Dim nRow As Integer
        Dim dblNonTANFTotal, dbTANFTotal As Double

        Try

            ' An edit to the totals row (grid index Count-1, zero-based) does not trigger a
            ' recount.
            If ugdCountiesServedBudgets.ActiveRow.Index = _oCountyBudgets.oBudgets.Count - 1 Then
                Exit Sub
            End If


            ' Sums entries 1 to Count-1 and writes the result into entry Count, the same entry
            ' cmdOK checks. For example, with three counties and a totals row, Count is 4, entries
            ' 1 to 3 are added, and the sums go into entry 4.
            For nRow = 1 To _oCountyBudgets.oBudgets.Count - 1
                dbTANFTotal += _oCountyBudgets.oBudgets(nRow).TANFBudget
                dblNonTANFTotal += _oCountyBudgets.oBudgets(nRow).NonTANFBudget

            Next
            _oCountyBudgets.oBudgets(_oCountyBudgets.oBudgets.Count).TANFBudget = dbTANFTotal
            _oCountyBudgets.oBudgets(_oCountyBudgets.oBudgets.Count).NonTANFBudget = dblNonTANFTotal

            ugdCountiesServedBudgets.EndUpdate()


        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

#End Region

#Region "Action Buttons"
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()


            ' With nothing changed, OK just closes the form.
            If _oCountyBudgets.IsDirty Then

                Dim nProgramIndex, nYearIndex As Integer

                ' Indices are kept here because the reload below puts both lists back to their
                ' first or preset entries.
                nProgramIndex = lbFundPrograms.SelectedIndex
                nYearIndex = lbEffectiveYear.SelectedIndex
                ' The editor text loses its leading "$" and both sides are rounded to two
                ' decimals. For example, a county sum of 1000.004 rounds to 1000.00 and matches a
                ' budget of "$1000.00". On a mismatch nothing is saved and the form stays open.
                If Math.Round(Convert.ToDouble(umeTANFBudget.Text.TrimStart("$"c)), 2) <> Math.Round(_oCountyBudgets.oBudgets(_oCountyBudgets.oBudgets.Count).TANFBudget, 2) Then
                    MessageBox.Show("The 'TANF Budget' column does not match this year's TANF budget total.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                If Math.Round(Convert.ToDouble(umeNonTANFBudget.Text.TrimStart("$"c)), 2) <> Math.Round(_oCountyBudgets.oBudgets(_oCountyBudgets.oBudgets.Count).NonTANFBudget, 2) Then
                    MessageBox.Show("The 'Non-TANF Budget' column does not match this year's Non-TANF budget total.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' Saves against the selected AnnualBudget's fiscal key, then reloads so the lists
                ' and grid show the stored data.
                _oCountyBudgets.Save(lbEffectiveYear.SelectedItem.EAPAFPFiscalKey)
                _oCountyBudgets.LoadExisting(True)

                CountyBudgetsBreakdownFrm_Load(sender, e)
                lbFundPrograms.SelectedIndex = nProgramIndex
                lbEffectiveYear.SelectedIndex = nYearIndex
            Else
                Me.Close()
            End If

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Working()

            ' When there are changes, the form stays open with its data reloaded and the changes
            ' undone. Otherwise Cancel closes the form.
            If _oCountyBudgets.IsDirty Then
                CountyBudgetsBreakdownFrm_Load(sender, e)
                _oCountyBudgets.UndoChanges()

            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub


    ''' <summary>
    ''' While changes are pending, OK becomes Save and Cancel is shown. Once the data is clean
    ''' again, OK is restored and Cancel is hidden.
    ''' </summary>
    Private Sub _oCountyBudgets_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oCountyBudgets.IsDirtyChanged
        Try
            If _oCountyBudgets.IsDirty Then
                cmdOK.Text = "Save"
                cmdCancel.Visible = True
                cmdCancel.Text = "Cancel"

            Else
                cmdOK.Text = "OK"
                cmdCancel.Visible = False

            End If

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
