' Builds batches of claims from applications that match a set of filters. The constructor loads
' the lookup objects and builds a one-row criteria table; the pull button fills it from the filter
' controls and sends it to the web service. The returned applications are bound to a grid, where
' row initialization flags repeated application keys and the Remove button updates those flags.
' Claim creation is refused while duplicates remain, needs a batch name the server does not yet
' know, and sends rows to the service 250 at a time. The module-level duplicate counters are
' shared across these handlers, and each pull resets them.
Imports DrateRex.BL

Public Class BatchClaimsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Windows Form Designer generated code "


    Private WithEvents oAgency As New BL.AlleRix.Agency
    Dim SvcPrxy As New BL.CymeNia.RIAAWServiceProxy
    Private WithEvents _oClaimTypes As New BL.ObtaTro.ClaimTypeSupport
    Private WithEvents _oClaimTypesA As New BL.ObtaTro.ClaimTypeSupport
    Private WithEvents _oFundPrograms As New BL.DalvoNex.FundingSource
    ''' <summary>
    ''' Heat-source lookup list; index 0 of the bound combo is treated as "no filter" by the
    ''' radio-button handlers further down.
    ''' </summary>
    Dim Codes As New BL.QualeDor.Codes(BL.QualeDor.Codes.CodeCategories.Fuel, True, "(Heat Source)", False, "IsSelected")
    Dim OwnershipCodes As New BL.QualeDor.Codes(BL.QualeDor.Codes.CodeCategories.EAPOwnerShip, True, "(Ownership Type)", False, "IsSelected")
    ''' <summary>
    ''' Holds the single criteria table sent to the service by the pull button; the constructor
    ''' creates its columns once and each pull replaces its one row.
    ''' </summary>
    Dim oDS As New DataSet
    Dim oDT As New DataTable
    Dim oDC As DataColumn
    ''' <summary>
    ''' Order matters: the constructor types the first five names as UInt32 keys and every later
    ''' name as Boolean, so a new key filter must go before index 5.
    ''' </summary>
    Dim Cols() As String = New String() {"ProgramYear", "ClaimTypeCK", "EAPFPKey", "HeatFuelCK", "OwnershipCK" _
    , "ElectricIncluded", "Subsidized", "TtlElderlyGT0", "TtlDisabledGT0", "TtlAtRiskGT0" _
    , "HoHIsOld"}
    ''' <summary>
    ''' Application key of the last grid row initialized; a run of consecutive rows sharing a key is
    ''' counted as duplicates.
    ''' </summary>
    Dim PreviousRowAppKey As String
    Dim RowAppKey As Integer
    Dim FirstAppRow As Integer
    ''' <summary>
    ''' Holds flagged grid rows, indexed by DuplicateCnt; the pull button shrinks it to DuplicateCnt
    ''' + 1 slots when duplicates are found.
    ''' </summary>
    Dim DuplicateRows(999) As Infragistics.Win.UltraWinGrid.UltraGridRow
    Dim DuplicateCnt As Integer
    Dim bDuplicateApps As Boolean = False
    ''' <summary>
    ''' Suppresses the fund and claim-type SelectedIndexChanged handlers while the load handler
    ''' binds the combos.
    ''' </summary>
    Dim bFormLoading As Boolean = False
    Dim ExistingFundClaimTypesDv As DataView
    Dim AllocatedFundClaimTypesDv As DataView

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        oAgency.LoadExisting(True)
        _oClaimTypesA.LoadExisting(False)
        _oClaimTypesA.LoadFunds(-1)
        _oClaimTypes.LoadExisting(False)
        _oClaimTypes.LoadFunds(-1)
        Codes.LoadExisting()
        OwnershipCodes.LoadExisting()


        Dim Z As Integer = 0
        For Z = 0 To Cols.Length - 1
            ' Indexes 0 to 4 (ProgramYear through OwnershipCK) become UInt32 columns; indexes 5 to
            ' 10 become Boolean tri-state flags that can also hold DBNull.
            If Z <= 4 Then
                oDC = New DataColumn(Cols(Z), Type.GetType("System.UInt32"))
            Else
                oDC = New DataColumn(Cols(Z), Type.GetType("System.Boolean"))
            End If
            oDT.Columns.Add(oDC)
        Next
        oDS.Tables.Add(oDT)


    End Sub

#End Region

    Private Sub BatchClaimsFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting DataSource and SelectedIndex below fires SelectedIndexChanged; the flag keeps
        ' those handlers from filtering before every combo is bound.
        bFormLoading = True

        lblProgramYear.Text = oAgency.CurrentProgramYear.ToString
        BindField(cboExistingFundSrc, "DataSource", _oClaimTypes, "FundPrograms")
        cboExistingFundSrc.DisplayMember = "Name"
        cboExistingFundSrc.ValueMember = "FundProgramKey"
        cboExistingClaimType.DataSource = _oClaimTypes.FundClaimTypesTbl
        cboExistingClaimType.DisplayMember = "ClaimTypeDesc"
        cboExistingClaimType.ValueMember = "ClaimTypeCK"
        BindField(cboAllocatedFundingSrc, "DataSource", _oClaimTypesA, "FundPrograms")
        cboAllocatedFundingSrc.DisplayMember = "Name"
        cboAllocatedFundingSrc.ValueMember = "FundProgramKey"
        cboAllocatedClaimType.DataSource = _oClaimTypesA.FundClaimTypesTbl
        cboAllocatedClaimType.DisplayMember = "ClaimTypeDesc"
        cboAllocatedClaimType.ValueMember = "ClaimTypeCK"
        cboPrimaryHeatSrc.DataSource = Codes.ObjectData
        cboPrimaryHeatSrc.DisplayMember = "CodeDescription"
        cboPrimaryHeatSrc.ValueMember = "CodeKey"
        cboOwnership.DataSource = OwnershipCodes.ObjectData
        cboOwnership.DisplayMember = "CodeDescription"
        cboOwnership.ValueMember = "CodeKey"
        rbHoHIsElderlyIgnore.Checked = True
        rbAtRiskGT0Ignore.Checked = True
        rbDisabledGT0Ignore.Checked = True
        rbPHSIgnore.Checked = True
        rbEIRIgnore.Checked = True
        rbSubsidizedIgnore.Checked = True
        rbElderlyGT0Ignore.Checked = True
        ugQualifiedApps.DisplayLayout.Override.AddRowCellAppearance.ForeColor = System.Drawing.Color.Black
        ugQualifiedApps.DisplayLayout.Override.AddRowCellAppearance.ForeColorDisabled = System.Drawing.Color.Black
        ' Both fund combos are cleared so the assignment to index 0 after the flag is lowered is a
        ' real change.
        cboAllocatedFundingSrc.SelectedIndex = -1
        cboExistingFundSrc.SelectedIndex = -1

        bFormLoading = False
        cboExistingFundSrc.SelectedIndex = 0
        ' Called directly so the claim-type filter, the mirroring to the allocated fund combo and
        ' the alert-button binding run even if setting the index raised no event.
        cboExistingFundSrc_SelectedIndexChanged(cboExistingFundSrc, e)
    End Sub


    Private Sub cmdPullList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPullList.Click
        Dim oApplicationsDt As New DataTable
        ' Resets the duplicate tracking read by the grid's InitializeRow handler, which runs again
        ' for every row when the new data source is bound.
        PreviousRowAppKey = ""
        DuplicateCnt = 0
        bDuplicateApps = False
        cmdPrint.Enabled = False

        uneTtlClaimsCreated.Value = 0
        uceTtlDollarsAllocated.Value = 0.0
        txtBatchName.Text = ""
        ' Only one criteria row is ever sent, so the previous pull's row is removed first.
        oDS.Tables(0).Rows.Clear()

        Dim nR As DataRow = oDS.Tables(0).NewRow

        nR("ProgramYear") = System.Convert.ToInt32(lblProgramYear.Text)
        nR("ClaimTypeCK") = cboExistingClaimType.SelectedValue
        nR("EAPFPKey") = cboExistingFundSrc.SelectedValue
        ' Each tri-state group maps True to 1 and False to 0; a checked Ignore maps to DBNull,
        ' read as no filter. Both IIf branches are evaluated, so SelectedValue is read even when
        ' ignored.
        nR("HeatFuelCK") = IIf(rbPHSIgnore.Checked = False, cboPrimaryHeatSrc.SelectedValue, DBNull.Value)
        nR("HoHIsOld") = IIf(rbHoHIsElderlyTrue.Checked = True, 1, IIf(rbHoHIsElderlyFalse.Checked = True, 0, DBNull.Value))
        nR("TtlAtRiskGT0") = IIf(rbAtRiskGT0True.Checked = True, 1, IIf(rbAtRiskGT0False.Checked = True, 0, DBNull.Value))
        nR("TtlDisabledGT0") = IIf(rbDisabledGT0True.Checked = True, 1, IIf(rbDisabledGT0False.Checked = True, 0, DBNull.Value))
        nR("TtlElderlyGT0") = IIf(rbElderlyGT0True.Checked = True, 1, IIf(rbElderlyGT0False.Checked = True, 0, DBNull.Value))
        ' The 1 and 0 are converted to True and False by the Boolean column; for example
        ' rbEIRFalse checked gives ElectricIncluded = False.
        nR("ElectricIncluded") = IIf(rbEIRTrue.Checked = True, 1, IIf(rbEIRFalse.Checked = True, 0, DBNull.Value))
        nR("Subsidized") = IIf(rbSubsidizedTrue.Checked = True, 1, IIf(rbSubsidizedFalse.Checked = True, 0, DBNull.Value))
        nR("OwnershipCK") = IIf(rbOTIgnore.Checked = False, cboOwnership.SelectedValue, DBNull.Value)
        oDS.Tables(0).Rows.Add(nR)

        oApplicationsDt = BL.CymeNia.RIAAWServiceProxy.GetQualifiedClaimsList(oDS)
        ' Binding raises InitializeRow for each row, which sets bDuplicateApps and DuplicateCnt
        ' before the check below.
        ugQualifiedApps.DataSource = oApplicationsDt
        If oApplicationsDt.Rows.Count >= 0 Then


            Dim dblTtlDolToBeAlloc As Decimal
            ' Planned batch total is per-claim amount times row count; for example 50.00 per claim
            ' over 12 applications gives 600.00.
            dblTtlDolToBeAlloc = (uceAllocatedPerClaim.Value * oApplicationsDt.Rows.Count)
            uceBatchDollarTtl.Value = dblTtlDolToBeAlloc
            uneTtlClaimsToCreate.Value = oApplicationsDt.Rows.Count.ToString


        End If

        If bDuplicateApps = True Then

            ' Shrinks the row array to DuplicateCnt + 1 slots, keeping the flagged rows already
            ' stored.
            ReDim Preserve DuplicateRows(DuplicateCnt)
            MessageBox.Show("You have duplicate applications in your list.")
        End If
    End Sub


    Private Sub cmdCreateClaims_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCreateClaims.Click
        ' Duplicates must be removed with the grid's Remove buttons, which decrement DuplicateCnt
        ' and clear this flag at zero.
        If bDuplicateApps = True Then
            MessageBox.Show("You have duplicate applications in your list.")
            Exit Sub
        End If

        Try
            ' Working is paired with NotWorking in the Finally block, so every early Exit Sub
            ' below still calls NotWorking.
            Working()
            If ugQualifiedApps.DataSource Is Nothing Then
                MessageBox.Show("You must pull a list before creating claims.")
                Exit Sub
            End If
            ' Works on a copy so the columns added next and the stamped values do not change the
            ' table bound to the grid.
            Dim TempClaimDT As DataTable = ugQualifiedApps.DataSource.Copy()
            TempClaimDT.Columns.Add("dteClaim", Type.GetType("System.DateTime"))
            TempClaimDT.Columns.Add("ClaimAmount", Type.GetType("System.Decimal"))
            TempClaimDT.Columns.Add("UnitCount", Type.GetType("System.Int32"))
            TempClaimDT.Columns.Add("EAPFPKey", Type.GetType("System.Int32"))
            TempClaimDT.Columns.Add("ClaimTypeCK", Type.GetType("System.Int32"))
            TempClaimDT.Columns.Add("BatchClaimID", Type.GetType("System.String"))

            If txtBatchName.Text.Equals("") Then
                MessageBox.Show("You must have a unique batch name to continue.")
                Exit Sub
            End If

            ' The name counts as unused only when the service returns no rows for it.
            Dim ChkBatchNameDT As DataTable = CymeNia.RIAAWServiceProxy.ChkBatchClaimID(txtBatchName.Text)
            If ChkBatchNameDT.Rows.Count = 0 Then


                Dim Result As Windows.Forms.DialogResult
                Result = MessageBox.Show("You are about to create several claims. This may take a very long time. Are you sure?", "Batch Claims Create", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Result = DialogResult.Yes Then
                    ' Every row gets the allocated fund and claim type (not the filter ones), the
                    ' batch name, the per-claim amount, a unit count of 1 and today's date.
                    For Each row In TempClaimDT.Rows
                        row("EAPFPKey") = Me.cboAllocatedFundingSrc.SelectedValue
                        row("ClaimTypeCK") = Me.cboAllocatedClaimType.SelectedValue
                        row("BatchClaimID") = Me.txtBatchName.Text
                        row("ClaimAmount") = Me.uceAllocatedPerClaim.Value
                        row("UnitCount") = 1
                        row("dteClaim") = Date.Today.ToShortDateString
                    Next

                    Dim ChunkClaimsDT As DataTable
                    ' Clone copies the schema only, giving an empty table with the same columns to
                    ' fill one chunk at a time.
                    ChunkClaimsDT = TempClaimDT.Clone

                    Dim ChunkStart, ChunkEnd, ClaimChunkSize As Integer
                    Dim MultiBatchClaimsDS As New DataSet
                    Dim ReturnValues() As Double = New Double(2) {}
                    Dim TtlClaimsCreated As Integer, TtlDolAlloc As Decimal
                    TtlClaimsCreated = 0
                    TtlDolAlloc = 0

                    'Set the batch amount (the most you want the WS to process in one call
                    'Set the initial start point and the initial end point
                    ClaimChunkSize = 250
                    ChunkStart = 0
                    ' Last index of the first chunk: with 600 rows it is 249; with 100 rows it is
                    ' 99; with 0 rows it is -1, so the loop never runs and no service call is
                    ' made.
                    ChunkEnd = IIf(ClaimChunkSize < TempClaimDT.Rows.Count, ClaimChunkSize, TempClaimDT.Rows.Count) - 1

                    'Add the new table clone that has the first batch to the dataset (will serialize better)
                    MultiBatchClaimsDS.Tables.Add(ChunkClaimsDT)

                    'Start iterating.
                    While ChunkStart <= ChunkEnd
                        'Add the batch you're interested in to the clone
                        Dim r As Integer
                        For r = ChunkStart To ChunkEnd
                            ' The chunk table is already in MultiBatchClaimsDS, so imported rows
                            ' go out with the dataset sent below.
                            ChunkClaimsDT.ImportRow(TempClaimDT.Rows(r))
                        Next
                        'Send the clone off to create claims on the server.
                        ReturnValues = CymeNia.RIAAWServiceProxy.CreateBatchClaims(MultiBatchClaimsDS, Me.uneTtlClaimsToCreate.Value, Me.uceBatchDollarAmt.Value)
                        'Total the claims and dollars as they come back
                        TtlClaimsCreated = TtlClaimsCreated + ReturnValues(0)
                        ' Element 0 of the service result is summed as the claim count and element
                        ' 1 as the dollar amount.
                        TtlDolAlloc = TtlDolAlloc + ReturnValues(1)
                        'Set the new limits
                        ChunkStart = ChunkEnd + 1
                        'ChunkEnds final statement.
                        ChunkEnd = IIf(ChunkEnd + ClaimChunkSize < TempClaimDT.Rows.Count - 1, ChunkEnd + ClaimChunkSize, TempClaimDT.Rows.Count - 1)
                        'Clear the table of it's current contents
                        ChunkClaimsDT.Clear()
                    End While

                    'Standard
                    Me.uneTtlClaimsCreated.Value = TtlClaimsCreated
                    Me.uceTtlDollarsAllocated.Value = TtlDolAlloc
                    ' Printing is allowed only after a batch has been created under the name in
                    ' txtBatchName, which the report uses.
                    Me.cmdPrint.Enabled = True
                Else
                    MessageBox.Show("Batch claims creation cancelled.", "Batch Claims Create", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else

                'The user needs to change his batch name now
                MessageBox.Show("The batch name " & Me.txtBatchName.Text & " already exists. Batch names must be unique. Please choose another name for this batch.", "Batch Claims Create", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cboPrimaryHeatSrc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPrimaryHeatSrc.SelectedIndexChanged
        ' Index 0 is treated as no heat-source filter, so the combo and its radio buttons stay in
        ' step both ways.
        If cboPrimaryHeatSrc.SelectedIndex = 0 Then
            rbPHSIgnore.Checked = True
        Else
            rbPHSSelected.Checked = True
            ' Focus leaves the combo once a real value is picked.
            Label2.Focus()
        End If

    End Sub

    Private Sub rbPHSIgnore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPHSIgnore.CheckedChanged
        ' Runs when either radio button of the pair changes; it resets the combo only when Ignore
        ' ends up chosen. Index 0 sets Ignore to True again, which is no change, so the two
        ' handlers do not loop.
        If rbPHSSelected.Checked = False Then
            cboPrimaryHeatSrc.SelectedIndex = 0
        End If
    End Sub

    Private Sub ugQualifiedApps_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugQualifiedApps.InitializeLayout
        With e.Layout.Bands(0)
            ' Refers to columns by the names in the service's result table.
            .Columns("ClaimKey").Hidden = True

            'ApplicationKey column setup
            .Columns("ApplicationKey").Header.Caption = "Application"
            .Columns("ApplicationKey").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("ApplicationKey").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("ApplicationKey").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            ' The fixed width set next overrides the auto-resize.
            .Columns("ApplicationKey").PerformAutoResize()
            .Columns("ApplicationKey").Width = 65

            'dteApplication column setup
            .Columns("dteApplication").Header.Caption = "Date"
            .Columns("dteApplication").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("dteApplication").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("dteApplication").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            .Columns("dteApplication").PerformAutoResize()
            .Columns("dteApplication").Width = 75

            'HoHName column setup
            .Columns("HoHName").Header.Caption = "HoH Name"
            .Columns("HoHName").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("HoHName").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("HoHName").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            .Columns("HoHName").PerformAutoResize()
            .Columns("HoHName").Width = 125

            'VendorName column setup
            .Columns("VendorName").Header.Caption = "Vendor"
            .Columns("VendorName").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("VendorName").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("VendorName").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            .Columns("VendorName").PerformAutoResize()
            .Columns("VendorName").Width = 200

            .Columns("Remove").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Remove").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            ' Shows a button in every row; clicks are handled by ugQualifiedApps_ClickCellButton,
            ' which deletes that row.
            .Columns("Remove").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
            .Columns("Remove").ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
            .Columns("Remove").Width = 25

        End With
    End Sub

    Private Sub ugQualifiedApps_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugQualifiedApps.InitializeRow
        Try
            Dim Rows() As DataRow
            Dim QualifiedAppsDT As DataTable = ugQualifiedApps.DataSource

            ' Counts rows in the bound table whose ApplicationKey equals the first cell's value;
            ' more than one match marks the row as a duplicate.
            Rows = QualifiedAppsDT.Select("ApplicationKey = " & e.Row.Cells(0).Value.ToString)
            If Rows.Length > 1 Then
                e.Row.Appearance.BackColor = System.Drawing.Color.Yellow
                ' A new key starts a run, so the current row is recorded as the run's first row
                ' and painted yellow too.
                If PreviousRowAppKey <> e.Row.Cells(0).Value.ToString Then
                    FirstAppRow = e.Row.Index
                End If
                ugQualifiedApps.Rows(FirstAppRow).Appearance.BackColor = Color.Yellow
                ' Only second and later rows of a consecutive run are counted: keys 7, 7, 7 give
                ' DuplicateCnt = 2. Non-adjacent repeats are painted but not counted.
                If PreviousRowAppKey = e.Row.Cells(0).Value.ToString Then
                    bDuplicateApps = True
                    DuplicateCnt = DuplicateCnt + 1
                End If
                PreviousRowAppKey = e.Row.Cells(0).Value
                DuplicateRows(DuplicateCnt) = e.Row
            Else
                ' A unique key resets the run start to this row.
                e.Row.Appearance.BackColor = Color.White
                FirstAppRow = e.Row.Index
                RowAppKey = e.Row.Cells(0).Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ugQualifiedApps_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ugQualifiedApps.ClickCellButton
        Dim I As Integer = 0
        'remove app from list

        Try

            Dim oAppsDt As DataTable = ugQualifiedApps.DataSource
            ' Checked before deleting, because the row must still be in the table for a duplicate
            ' to show up as more than one match.
            Dim bWasDuplicate As Boolean = oAppsDt.Select("ApplicationKey = " & e.Cell.Row.Cells("ApplicationKey").Value.ToString).Length > 1
            e.Cell.Row.Delete()
            If bWasDuplicate Then
                DuplicateCnt = DuplicateCnt - 1
            End If

            If ugQualifiedApps.Rows.Count >= 0 Then
                ' Totals follow the grid: removing one of 12 rows at 50.00 gives 11 claims and
                ' 550.00.
                uceBatchDollarTtl.Value = (uceAllocatedPerClaim.Value * ugQualifiedApps.Rows.Count)
                uneTtlClaimsToCreate.Value = ugQualifiedApps.Rows.Count
            End If

            ' Once no counted duplicates remain, creation is allowed again and every row goes back
            ' to white.
            If DuplicateCnt < 1 Then
                bDuplicateApps = False
                Dim row As Object
                For Each row In ugQualifiedApps.Rows
                    row.Appearance.BackColor = Color.White
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub ugQualifiedApps_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ugQualifiedApps.BeforeRowsDeleted
        ' Lets the Remove button delete a row without a confirmation prompt.
        e.DisplayPromptMsg = False

    End Sub

    Private Sub cboExistingFundSrc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExistingFundSrc.SelectedIndexChanged
        If bFormLoading = False Then
            ' Changing the allocated fund index raises that combo's handler, which refilters the
            ' allocated claim types.
            cboAllocatedFundingSrc.SelectedIndex = cboExistingFundSrc.SelectedIndex

            ExistingFundClaimTypesDv = New DataView(_oClaimTypes.FundClaimTypesTbl)
            ' Limits the claim types to the selected fund program; SelectedValue is read from the
            ' sender, the existing fund combo.
            ExistingFundClaimTypesDv.RowFilter = "EAPFPKey=" & sender.SelectedValue.ToString
            cboExistingClaimType.DataSource = ExistingFundClaimTypesDv
            cboExistingClaimType.DisplayMember = "ClaimTypeDesc"
            cboExistingClaimType.ValueMember = "ClaimTypeCK"
            ' The Alerts button's Enabled state follows the EnableNotifications column of the
            ' selected existing claim type.
            BindField(cmdAlert, "enabled", ExistingFundClaimTypesDv, "EnableNotifications")
        End If
    End Sub
    Private Sub cboExistingClaimType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExistingClaimType.SelectedIndexChanged
        If bFormLoading = False Then
            ' Copies the index, not the value, so the same position is picked in the allocated
            ' claim-type list filtered for the allocated fund.
            cboAllocatedClaimType.SelectedIndex = cboExistingClaimType.SelectedIndex
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try


            ' Opens the report for the batch name in the text box.
            SysUtils.ShowBatchClaimsReportFrm(Me.ParentForm, Me.Name, Me.txtBatchName.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub cboAllocatedFundingSrc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAllocatedFundingSrc.SelectedIndexChanged
        If bFormLoading = False Then


            ' Built from _oClaimTypes, the same table the existing claim-type combo uses, filtered
            ' by the allocated fund's key.
            AllocatedFundClaimTypesDv = New DataView(_oClaimTypes.FundClaimTypesTbl)
            AllocatedFundClaimTypesDv.RowFilter = "EAPFPKey=" & sender.SelectedValue.ToString
            cboAllocatedClaimType.DataSource = AllocatedFundClaimTypesDv
            cboAllocatedClaimType.DisplayMember = "ClaimTypeDesc"
            cboAllocatedClaimType.ValueMember = "ClaimTypeCK"


        End If
    End Sub

    Private Sub rbOTIgnore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOTIgnore.CheckedChanged
        ' Same two-way sync as the heat-source pair: Ignore resets the ownership combo to index 0.
        If rbOTSelected.Checked = False Then
            cboOwnership.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboOwnership_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOwnership.SelectedIndexChanged
        ' Index 0 means no ownership filter, so the Ignore radio button is checked.
        If cboOwnership.SelectedIndex = 0 Then
            rbOTIgnore.Checked = True
        Else
            rbOTSelected.Checked = True
            Label21.Focus()
        End If

    End Sub

    Private Sub cmdAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlert.Click
        Dim dr As Object
        Dim dt As DataTable
        Dim strAppKeys As String = Nothing

        If ugQualifiedApps.DataSource Is Nothing Then
            Exit Sub
        End If
        ' Reads keys from a copy of the grid's current table, so rows deleted with Remove are left
        ' out.
        dt = ugQualifiedApps.DataSource.Copy()

        For Each dr In dt.Rows
            ' Builds a comma-separated key list, for example "12,15,20" for three rows.
            If strAppKeys = Nothing Then
                strAppKeys = dr("ApplicationKey")
            Else
                strAppKeys = strAppKeys & "," & dr("ApplicationKey")
            End If
        Next

        'send off the notifications
        Dim nDrawKey, nAgencyKey, nProgramYear, nMessageTypeCK As Int32
        Dim sTransmittalKeys As String = Nothing
        nMessageTypeCK = 373
        nDrawKey = 0
        nAgencyKey = 0
        nProgramYear = 0
        ' Sends the application keys with zero draw, agency and program-year values, no
        ' transmittal keys and a fixed message type code.
        CymeNia.RIAAWServiceProxy.InsertNotifications(nDrawKey, sTransmittalKeys, strAppKeys, nMessageTypeCK, nAgencyKey, nProgramYear)
    End Sub
End Class
