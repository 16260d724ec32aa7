' Shows the funding programs held by one FundingSource object and lets the user edit each
' program's name, description, calculation method and active flag, along with its annual budgets.
' The constructor loads the data, and the Load handler fills the program-year list and the combo
' before binding the list box. Each selection change copies the chosen program into the editors
' while Loading is set, rebinds its budget grid and recomputes which controls are enabled. Edits
' are written straight back into the in-memory program objects. Save persists them, reloads
' everything and reselects the same program. County budget and award search dialogs are opened per
' budget row, always through the grid's active row index.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.DalvoNex
Imports DrateRex.BL.DrateRexData.DrateRex
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

''' <summary>
''' Instances come only from ShowFundingSources, because the constructor is private.
''' </summary>
Public Class FundingSourcesV4
    Inherits RIAAFormBase

#Region "VARIABLES"
    ''' <summary>
    ''' Compared with the current user's license to decide whether "County" is replaced by
    ''' "Community" in prompts and in the budget button caption.
    ''' </summary>
    Const EvvaRexLicense As String = "EvvaRex"
    ''' <summary>
    ''' Read once from the current thread's principal when the form is built. Its ActAsAgencyKey and
    ''' AgencyKey decide which dialogs, warnings and edit rights apply across the form.
    ''' </summary>
    Private CurrentUser As Security.RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    ''' <summary>
    ''' Holds the fund programs and the calculation methods. It is loaded in the constructor,
    ''' reloaded after every successful Save, and disposed by cmdCancel_Click once the form has been
    ''' disposed.
    ''' </summary>
    Private oFundPrograms As DalvoNex.FundingSource
    ''' <summary>
    ''' Set while a selected program is copied into the editors, so that UpdateProgram ignores the
    ''' change events raised by those assignments and does not write half-loaded values back.
    ''' </summary>
    Private Loading As Boolean
    ''' <summary>
    ''' Number of program years in the year list. cmdAddNewBudget_Click refuses a new budget once a
    ''' program's budget count equals it.
    ''' </summary>
    Private ProgramYearCount As Integer

    Private IsAnnualBudgetCollectionEditable As Boolean
#End Region

    ''' <summary>
    ''' Opens the form as a non-modal MDI child, so this returns at once and the form handles its
    ''' own closing.
    ''' </summary>
    Public Shared Sub ShowFundingSources(ByVal Parent As System.Windows.Forms.Form)
        Dim frm As New FundingSourcesV4
        frm.MdiParent = Parent
        frm.Show()
        frm.Focus()

    End Sub

    ''' <summary>
    ''' Programs are loaded here, before the Load event binds them to the list box.
    ''' </summary>
    Private Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        oFundPrograms = New DalvoNex.FundingSource()
        oFundPrograms.LoadExisting(True)

    End Sub

#Region "PROGRAM YEAR VALUE LIST"
    ''' <summary>
    ''' Runs on Load. It fills the grid's "ProgramYears" value list, records the year count and
    ''' binds the calculation-method combo. Only after that does it bind the programs, so the first
    ''' selection raised by binding finds the combo's values already in place.
    ''' </summary>
    Private Sub SetProgramYearValueList() Handles Me.Load
        Using datalist As New AlleRix.ProgramYears
            Dim values As New List(Of ValueListItem)
            For Each row As DataRowView In datalist.YearsList
                values.Add(New ValueListItem(row("ProgramYear")))
            Next

            ProgramYearCount = datalist.Count

            ' Cleared before adding, so the value list holds only the years just read.
            grdAnnualBudgets.DisplayLayout.ValueLists("ProgramYears").ValueListItems.Clear()
            grdAnnualBudgets.DisplayLayout.ValueLists("ProgramYears").ValueListItems.AddRange(values.ToArray)

            cboCalculationMethod.DataSource = oFundPrograms.CalculationMethods
            cboCalculationMethod.DisplayMember = "CalcDescription"
            cboCalculationMethod.ValueMember = "CalcMethod"
            cboCalculationMethod.DataBind()

            BindFundPrograms()

        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Closing is cancelled when OkToClose returns False, which happens when the user picks Cancel
    ''' or the save fails.
    ''' </summary>
    Private Sub FundingSourcesV4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        e.Cancel = Not OkToClose()
    End Sub

    ''' <summary>
    ''' With no unsaved changes the form closes without a prompt. Yes closes only if Save succeeds,
    ''' No discards the edits and Cancel keeps the form open.
    ''' </summary>
    Private Function OkToClose() As Boolean

        If Not oFundPrograms.IsDirty Then Return True

        Select Case MessageBox.Show("Save Changes?", "RIAA", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            Case Windows.Forms.DialogResult.Yes
                Return Save()
            Case Windows.Forms.DialogResult.No
                Return True
            Case Windows.Forms.DialogResult.Cancel
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Nothing when the list box has no selection, so callers check it before use.
    ''' </summary>
    Private ReadOnly Property SelectedFundProgram() As FundProgram
        Get
            Return CType(lbFundPrograms.SelectedItem, FundProgram)
        End Get
    End Property

    ''' <summary>
    ''' Nullable so that "no selection" can be told apart from a real key. cmdNewProgram_Click uses
    ''' it to restore the selection after rebinding.
    ''' </summary>
    Private ReadOnly Property SelectedFundProgramKey() As Integer?
        Get
            If SelectedFundProgram IsNot Nothing Then
                Return SelectedFundProgram.FundProgramKey
            End If
            Return Nothing
        End Get
    End Property

#Region "EVENTS"

#Region "FORM"


    ''' <summary>
    ''' Each optional field is set in its own Try block. If one property fails, only that editor
    ''' falls back to empty or unchecked and the rest still load. SetAccess runs after the Finally
    ''' block, so it sees Loading already cleared.
    ''' </summary>
    Private Sub lbFundPrograms_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbFundPrograms.SelectedIndexChanged
        If SelectedFundProgram Is Nothing Then Exit Sub
        Try
            Loading = True
            If SelectedFundProgram.UserCanEdit Then
                Me.Text = String.Format("Funding Programs - {0} (State wide)", SelectedFundProgram.Name)
            Else
                Me.Text = String.Format("Funding Programs - {0}", SelectedFundProgram.Name)
            End If

            txtProgramName.Text = SelectedFundProgram.Name
            Try
                txtProgramDescription.Text = SelectedFundProgram.Description
            Catch ex As Exception
                txtProgramDescription.Text = ""
            End Try


            Try
                cboCalculationMethod.Value = SelectedFundProgram.CalculationMethod
            Catch ex As Exception
                cboCalculationMethod.Value = Nothing
            End Try

            Try
                chkIsActive2.Checked = SelectedFundProgram.IsActive
            Catch ex As Exception
                chkIsActive2.Checked = False
            End Try

            BindAnnualBudgets()

        Finally
            Loading = False
        End Try

        SetAccess()
    End Sub

    ''' <summary>
    ''' Both flags start False, so with no selection every add, remove and edit control is disabled.
    ''' Adding a program follows UserIsStateEditable, and every other control follows UserCanEdit.
    ''' </summary>
    Private Sub SetAccess()

        Dim EnableAdd As Boolean
        Dim EnableRemove As Boolean

        If SelectedFundProgram IsNot Nothing Then
            EnableRemove = SelectedFundProgram.UserCanEdit
            EnableAdd = SelectedFundProgram.UserIsStateEditable
        End If

        cmdNewProgram.Enabled = EnableAdd
        cmdRemoveProgram.Enabled = EnableRemove

        txtProgramName.Enabled = EnableRemove
        txtProgramDescription.Enabled = EnableRemove
        cboCalculationMethod.Enabled = EnableRemove

        chkIsActive2.Enabled = EnableRemove

        cmdAddNewBudget.Enabled = EnableRemove
        cmdRemoveBudget.Enabled = EnableRemove

    End Sub

    ''' <summary>
    ''' One handler serves all four editors. Any single change rewrites every field of the selected
    ''' program from the editors. An empty combo leaves the program's previous calculation method
    ''' unchanged.
    ''' </summary>
    Private Sub UpdateProgram() Handles txtProgramName.ValueChanged, _
        txtProgramDescription.ValueChanged, _
        cboCalculationMethod.ValueChanged, _
        chkIsActive2.CheckedChanged
        If Loading OrElse SelectedFundProgram Is Nothing Then Exit Sub
        Dim fp As DalvoNex.FundProgram = lbFundPrograms.SelectedItem
        fp.Name = txtProgramName.Text
        fp.Description = txtProgramDescription.Text
        If cboCalculationMethod.Value IsNot Nothing Then
            fp.CalculationMethod = CStr(cboCalculationMethod.Value)
        End If
        fp.IsActive = chkIsActive2.Checked
    End Sub

    ''' <summary>
    ''' OK saves only when something changed and leaves the form open. Closing goes through the
    ''' Closing prompt instead.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If oFundPrograms.IsDirty Then Save()

    End Sub

    ''' <summary>
    ''' Close raises Closing, which can cancel. If the form is still not disposed, because the user
    ''' cancelled or the save failed, it returns without releasing oFundPrograms.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        If Not Me.IsDisposed Then Exit Sub
        oFundPrograms.Dispose()
        oFundPrograms = Nothing
        Me.Dispose()
    End Sub

    Private Sub cmdNewProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewProgram.Click
        ' Re-invokes itself on the UI thread when it is called from another thread, because the
        ' code below touches controls.
        If Me.InvokeRequired Then Me.Invoke(New System.EventHandler(AddressOf cmdNewProgram_Click), sender, e) : Exit Sub

        ' A new program is added with ValidAddNew set. The list is then rebound, and the earlier
        ' selection is restored by key, because setting the data source moves it.
        Try
            Working()
            Dim keepselected As Integer? = SelectedFundProgramKey
            oFundPrograms.FundPrograms.ValidAddNew = True
            oFundPrograms.FundPrograms.AddNew()
            BindFundPrograms()
            If keepselected.HasValue Then
                lbFundPrograms.SelectedValue = keepselected.Value
            End If
        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try


    End Sub

    ''' <summary>
    ''' Deletion needs both UserCanEdit and UserCanDelete. When only UserCanDelete fails, the user
    ''' is told that claims are already assigned. The removed program drops out of the list because
    ''' BindFundPrograms skips rows in the Deleted state, and the first remaining program is then
    ''' selected.
    ''' </summary>
    Private Sub cmdRemoveProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveProgram.Click
        Dim message As String = ""
        Try
            If SelectedFundProgram.UserCanEdit Then
                If SelectedFundProgram.UserCanDelete Then
                    message = "Are you sure you want to delete this Funding Program.  All Annual and County Budgets will be deleted also."
                    ' For the EvvaRex license, the word County becomes Community in messages and
                    ' captions.
                    message = IIf(CurrentUser.UserLicense.Equals(EvvaRexLicense), message.Replace("County", "Community"), message)
                    If MessageBox.Show(message, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Working()
                        oFundPrograms.FundPrograms.Remove(SelectedFundProgram)
                        BindFundPrograms()
                        If lbFundPrograms.Items.Count > 0 Then
                            lbFundPrograms.SelectedIndex = 0
                        End If
                    End If
                Else
                    MessageBox.Show("This Fund Program already has claims assigned to it.  You cannot delete this item.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Example: with ProgramYearCount 3 and a program that already has 3 annual budgets, the add is
    ''' refused. A user whose ActAsAgencyKey is 0 must pick agencies, and a cancelled or empty pick
    ''' aborts the add. Otherwise the user's own acting key is used. The keys reach the collection
    ''' through InsertAgencyKeys before AddNew is called.
    ''' </summary>
    Private Sub cmdAddNewBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNewBudget.Click
        If SelectedFundProgram Is Nothing Then Exit Sub

        Dim sAgencyKeys As String = ""
        If SelectedFundProgram.AnnualBudgets.Count = ProgramYearCount Then
            MessageBox.Show("There is already an annual budget for each program year. No more can be added until the next program year or until an annual budget is removed.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try
            Dim agSelect As AgencySelectFrm
            If CurrentUser.ActAsAgencyKey = 0 Then
                agSelect = New AgencySelectFrm
                agSelect.ShowDialog()
                If agSelect.Canceled Then
                    Exit Sub
                End If
                If agSelect.AgencyKeys = "" Then
                    MessageBox.Show("You must select at least one Agency for a new Annual Budget.  This action has been canceled.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                ' The selected agency keys are joined with the acting agency key, which is always
                ' 0 in this branch. If AgencyKeys is "12,15", sAgencyKeys becomes "12,15,0".
                sAgencyKeys = String.Format("{0},{1}", agSelect.AgencyKeys, CurrentUser.ActAsAgencyKey)
            Else
                sAgencyKeys = CurrentUser.ActAsAgencyKey.ToString
            End If

            Working()

            SelectedFundProgram.AnnualBudgets.ValidAddNew = True
            SelectedFundProgram.AnnualBudgets.InsertAgencyKeys = sAgencyKeys
            SelectedFundProgram.AnnualBudgets.AddNew()

            BindAnnualBudgets()

        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

    ''' <summary>
    ''' The warning text depends on whether the user acts for an agency (ActAsAgencyKey not 0). The
    ''' budget to delete is the one at the active grid row's index in AnnualBudgets. After
    ''' rebinding, the first row becomes active if any rows remain.
    ''' </summary>
    Private Sub cmdRemoveBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveBudget.Click
        Try
            If SelectedFundProgram Is Nothing Then Exit Sub

            If SelectedFundProgram.UserCanEdit Then
                Dim msg As String
                If CurrentUser.ActAsAgencyKey = 0 Then
                    msg = "Are you sure you want to delete this Annual Budget?  All Annual Budgets & County budgets for every agency that was initially added will be deleted."
                Else
                    msg = "Are you sure you want to delete this Annual Budget?  All County Budgets will be deleted also."
                End If
                msg = IIf(CurrentUser.UserLicense.Equals(EvvaRexLicense), msg.Replace("County", "Community"), msg)
                If MessageBox.Show(msg, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Working()

                    ' The grid row index is used directly as the position in AnnualBudgets, so the
                    ' grid rows must stay in collection order.
                    Dim i As Integer = grdAnnualBudgets.ActiveRow.Index
                    Dim ab As AnnualBudget = SelectedFundProgram.AnnualBudgets.Item(i)
                    SelectedFundProgram.AnnualBudgets.DeleteRow(ab)

                    BindAnnualBudgets()
                    If grdAnnualBudgets.Rows.Count > 0 Then
                        grdAnnualBudgets.ActiveRow = grdAnnualBudgets.Rows(0)
                    End If
                End If

            End If

        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

#End Region

#Region "GRID"
    ''' <summary>
    ''' Builds a fresh list that leaves out programs whose row is marked Deleted. Removed programs
    ''' therefore disappear from the list box before they are saved.
    ''' </summary>
    Private Sub BindFundPrograms()
        Dim FundProgramCollectionView As New List(Of DalvoNex.FundProgram)
        For Each fp As DalvoNex.FundProgram In oFundPrograms.FundPrograms
            If fp.MyRow.RowState <> DataRowState.Deleted Then
                FundProgramCollectionView.Add(fp)
            End If
        Next

        ' Setting DataSource moves the selection, which is why callers restore or reset it
        ' afterwards. The members are set first: set after it, Mono's list drops the selection unannounced.
        lbFundPrograms.DisplayMember = "Name"
        lbFundPrograms.ValueMember = "FundProgramKey"
        lbFundPrograms.DataSource = FundProgramCollectionView

    End Sub

    ''' <summary>
    ''' Binds the grid to the selected program's budget collection. If the user acts for an agency
    ''' but has no AgencyKey of their own, the year column and the three amount columns become
    ''' read-only. Otherwise only the year column's editability changes, following UserCanEdit, and
    ''' the amount columns keep their current activation.
    ''' </summary>
    Private Sub BindAnnualBudgets()
        If SelectedFundProgram IsNot Nothing Then
            grdAnnualBudgets.DataSource = SelectedFundProgram.AnnualBudgets.GetFundingSourcesBindingCollection()
        End If

        If CurrentUser.ActAsAgencyKey <> 0 And CurrentUser.AgencyKey = 0 Then
            grdAnnualBudgets.DisplayLayout.Bands(0).Columns("ProgramYear").CellActivation = Activation.NoEdit
            grdAnnualBudgets.DisplayLayout.Bands(0).Columns("TANFBudgetAmount").CellActivation = Activation.NoEdit
            grdAnnualBudgets.DisplayLayout.Bands(0).Columns("NonTANFBudgetAmount").CellActivation = Activation.NoEdit
            grdAnnualBudgets.DisplayLayout.Bands(0).Columns("MaxBenefitAmount").CellActivation = Activation.NoEdit
        Else
            If SelectedFundProgram.UserCanEdit Then
                grdAnnualBudgets.DisplayLayout.Bands(0).Columns("ProgramYear").CellActivation = Activation.AllowEdit
            Else
                grdAnnualBudgets.DisplayLayout.Bands(0).Columns("ProgramYear").CellActivation = Activation.NoEdit
            End If
        End If


    End Sub

    ''' <summary>
    ''' Any failure while setting the caption, such as a missing "MyButton" column, is swallowed so
    ''' that the layout still finishes.
    ''' </summary>
    Private Sub grdAnnualBudgets_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdAnnualBudgets.InitializeLayout
        'Remove the County word if this agency uses a community grid.

        Try
            e.Layout.Bands(0).Columns("MyButton").Header.Caption = IIf(CurrentUser.UserLicense.Equals(EvvaRexLicense), "Community Budgets", "County Budgets")
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' County budgets open only for users acting as an agency; users with ActAsAgencyKey 0 just get
    ''' an information message. A budget whose EAPAFPKey is 0 or below triggers the save-first
    ''' warning. Otherwise the county budget dialog opens modally with the program key and the
    ''' budget's EndYear.
    ''' </summary>
    Private Sub grdAnnualBudgets_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdAnnualBudgets.ClickCellButton
        If CurrentUser.ActAsAgencyKey = 0 Then
            Dim msg As String = "County Budgets are only allowed for the individual agencies."
            msg = IIf(CurrentUser.UserLicense.Equals(EvvaRexLicense), msg.Replace("County", "Community"), msg)
            MessageBox.Show(msg, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try
            Working()
            Dim i As Integer = grdAnnualBudgets.ActiveRow.Index

            Dim ab As AnnualBudget = SelectedFundProgram.AnnualBudgets.Item(i)
            If ab.EAPAFPKey <= 0 Then
                Dim msg As String = "Warning: You must save before you can view this records County Budget."
                msg = IIf(CurrentUser.UserLicense.Equals(EvvaRexLicense), msg.Replace("County", "Community"), msg)
                MessageBox.Show(msg, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim frm As New CountyBudgetsFrm(SelectedFundProgram.FundProgramKey, ab.EndYear)
            frm.ShowDialog()

        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

#End Region

#End Region

#Region "UPDATE"

    ''' <summary>
    ''' Remembers the selected program key, saves, reloads from the store and rebinds, then
    ''' reselects by key so the user stays on the same program. On any exception it shows the
    ''' message and returns False, which OkToClose uses to keep the form open.
    ''' </summary>
    Private Function Save() As Boolean

        Try
            Working()
            Dim keepkey As Integer = SelectedFundProgram.FundProgramKey
            oFundPrograms.Save()
            oFundPrograms.LoadExisting(True)
            BindFundPrograms()
            lbFundPrograms.SelectedValue = keepkey
            Return True
        Catch ex As Exception
            Dim myex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            NotWorking()
        End Try

    End Function
#End Region

#Region "GetADMSAwardInfo"
    ''' <summary>
    ''' Each row activation calls ADMS_GetAwardInfo twice: once with the budget's
    ''' DevelopmentProgramKey for the DMS award and once with PI_DevelopmentProgramKey for the
    ''' return of funds. Each label shows the award number, program name and development name from
    ''' the first returned row. Each search button is enabled only when a row came back, the user's
    ''' AgencyKey is 0 and the program's CanEdit is set. With no rows the label is cleared and the
    ''' button disabled.
    ''' </summary>
    Private Sub grdAnnualBudgets_AfterRowActivate(sender As Object, e As System.EventArgs) Handles grdAnnualBudgets.AfterRowActivate
        Dim rowNdx As Integer = grdAnnualBudgets.ActiveRow.Index
        Dim devprogramkey As Integer = SelectedFundProgram.AnnualBudgets(rowNdx).DevelopmentProgramKey
        Dim PIdevprogramkey As Integer = SelectedFundProgram.AnnualBudgets(rowNdx).PI_DevelopmentProgramKey
        Dim adtDraw As AwardInfoDataTable = RIAAWServiceProxy.ADMS_GetAwardInfo(devprogramkey)
        If adtDraw.Rows.Count > 0 Then
            Dim dmsAwardInformation = String.Format("DMS Award {0} - {1} - {2}", adtDraw(0).Item("AwardNumber").ToString, adtDraw(0).Item("ProgramName").ToString(), adtDraw(0).Item("DevelopmentName").ToString)
            DMSAwardLbl.Text = dmsAwardInformation
            Dim IsEditable = SelectedFundProgram IsNot Nothing AndAlso CurrentUser.AgencyKey = 0 AndAlso SelectedFundProgram.CanEdit
            DMSAwardSearchBtn.Enabled = IsEditable
        Else
            DMSAwardLbl.Text = ""
            DMSAwardSearchBtn.Enabled = False
        End If

        Dim adtReturn As AwardInfoDataTable = RIAAWServiceProxy.ADMS_GetAwardInfo(PIdevprogramkey)
        If adtReturn.Rows.Count > 0 Then
            Dim dmsAwardInformation = String.Format("Return of Funds Award {0} - {1} - {2}", adtReturn(0).Item("AwardNumber").ToString, adtReturn(0).Item("ProgramName").ToString(), adtReturn(0).Item("DevelopmentName").ToString)
            ReturnOfFundsLbl.Text = dmsAwardInformation
            Dim IsEditable = SelectedFundProgram IsNot Nothing AndAlso CurrentUser.AgencyKey = 0 AndAlso SelectedFundProgram.CanEdit

            ReturnofFundsSearchBtn.Enabled = IsEditable
        Else
            ReturnOfFundsLbl.Text = ""
            ReturnofFundsSearchBtn.Enabled = False
        End If
    End Sub

#End Region

#Region "DMS Award Search"
    ''' <summary>
    ''' Opens the award dialog for the active budget, passing the program's ADMSProgramKey and the
    ''' budget's line item key. After the dialog closes, the budget's DevelopmentProgramKey is set
    ''' to whatever the dialog reports. The label above refreshes only on the next row activation.
    ''' </summary>
    Private Sub DMSAwardSearchBtn_Click(sender As System.Object, e As System.EventArgs) Handles DMSAwardSearchBtn.Click
        Dim rowNdx As Integer = grdAnnualBudgets.ActiveRow.Index
        Dim devprogramkey As Integer = SelectedFundProgram.AnnualBudgets(rowNdx).DevelopmentProgramKey
        Dim ourForm As DMSAwardFrm = New DMSAwardFrm(SelectedFundProgram.ADMSProgramKey, SelectedFundProgram.AnnualBudgets(rowNdx).ADMS_ProgramLineItemKey, SelectedFundProgram.AnnualBudgets(rowNdx), CurrentUser)
        ourForm.ShowDialog()
        SelectedFundProgram.AnnualBudgets(rowNdx).DevelopmentProgramKey = ourForm.DevelopmentProgramKey
        ourForm.Dispose()
    End Sub

    ''' <summary>
    ''' Works like the DMS search but uses the PI line item key, and it writes the dialog's result
    ''' into PI_DevelopmentProgramKey.
    ''' </summary>
    Private Sub ReturnofFundsSearchBtn_Click(sender As System.Object, e As System.EventArgs) Handles ReturnofFundsSearchBtn.Click
        Dim rowNdx As Integer = grdAnnualBudgets.ActiveRow.Index
        Dim devprogramkey As Integer = SelectedFundProgram.AnnualBudgets(rowNdx).PI_DevelopmentProgramKey
        Dim ourForm As DMSAwardFrm = New DMSAwardFrm(SelectedFundProgram.ADMSProgramKey, SelectedFundProgram.AnnualBudgets(rowNdx).ADMS_PI_ProgramLineItemKey, SelectedFundProgram.AnnualBudgets(rowNdx), CurrentUser)
        ourForm.ShowDialog()
        SelectedFundProgram.AnnualBudgets(rowNdx).PI_DevelopmentProgramKey = ourForm.DevelopmentProgramKey
        ourForm.Dispose()
    End Sub
#End Region

End Class
