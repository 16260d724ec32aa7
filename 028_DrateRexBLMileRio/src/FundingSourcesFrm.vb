' Edits funding programs and their annual budgets in two grids. The data comes from one
' FundingSource object, loaded when the form is built, and a ProgramYears list. DataBind pushes
' those collections into the grids and combos, and Load then locks some budget columns for certain
' users. New programs and budgets go into the bound collections in memory; Save writes the whole
' FundingSource, reloads it, rebinds, and reselects the prior program by key. Closing offers to
' save when IsDirty is set, and most handlers re-invoke themselves on the UI thread when
' InvokeRequired.
Imports System.Threading
Imports DrateRex.BL.RIAASecurity
Imports DrateRex.BL.Security
Imports DrateRex.BL.AlleRix


Public Class FundingSourcesFrm

    ''' <summary>
    ''' The single FundingSource shared by every handler; the grids bind directly to its
    ''' collections, so edits and AddNew calls change it in place until Save.
    ''' </summary>
    Friend oFundPrograms As DrateRex.BL.DalvoNex.FundingSource
    ''' <summary>
    ''' Identity taken from the thread's current principal when the form instance is created; all
    ''' agency and license checks below read this snapshot.
    ''' </summary>
    Dim oUser As RIAAIdentity = Thread.CurrentPrincipal.Identity
    ''' <summary>
    ''' Supplies the year list for the current-year combo and the count that caps how many annual
    ''' budgets one program may have.
    ''' </summary>
    Dim _oProgramYears As New ProgramYears

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        oFundPrograms = New DrateRex.BL.DalvoNex.FundingSource
        ' Loads existing data before the form is shown, so DataBind at load time has collections
        ' to bind.
        oFundPrograms.LoadExisting(True)

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Rebinds every data-bound control from the current oFundPrograms and _oProgramYears, so Save
    ''' calls it after reloading to show the fresh objects.
    ''' </summary>
    Private Sub DataBind()
        If Me.InvokeRequired Then
            Me.Invoke(New Action(AddressOf DataBind))
        Else
            chkIsDirty.Checked = oFundPrograms.IsDirty
            grdFundPrograms.DataSource = oFundPrograms.FundPrograms
            grdFundPrograms.DataBind()

            cboCalculationMethod.DataSource = oFundPrograms.CalculationMethods
            cboCalculationMethod.DisplayMember = "CalcDescription"
            cboCalculationMethod.ValueMember = "CalcMethod"
            cboCalculationMethod.DataBind()

            ' Display and value members are both ProgramYear, so the selected value is the year
            ' itself.
            cboCurrentProgramYear.DataSource = _oProgramYears.YearsList
            cboCurrentProgramYear.DisplayMember = "ProgramYear"
            cboCurrentProgramYear.ValueMember = "ProgramYear"
            cboCurrentProgramYear.DataBind()

        End If

    End Sub

    ''' <summary>
    ''' Returns whether the form may close: true when nothing is dirty or the user answers No,
    ''' Save's result on Yes, and false on Cancel.
    ''' </summary>
    Private Function OkToClose() As Boolean

        If Me.InvokeRequired Then
            Me.Invoke(New Action(AddressOf OkToClose))
        Else
            Dim theResult As DialogResult

            If Not Me.oFundPrograms.IsDirty Then
                Return True
            Else
                theResult = MessageBox.Show("Save Changes?", _
                        "RIAA", MessageBoxButtons.YesNoCancel, _
                        MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button1)
                Select Case theResult
                    Case Windows.Forms.DialogResult.Yes
                        ' A failed save returns False here, which keeps the form open so the edits
                        ' are not lost.
                        Return Save()
                    Case Windows.Forms.DialogResult.No
                        Return True
                    Case Else 'windows.forms.dialogResult.Cancel
                        Return False
                End Select
            End If
        End If
    End Function

    ''' <summary>
    ''' Saves all funding programs and returns True on success; any exception is shown to the user
    ''' and turns into False.
    ''' </summary>
    Private Function Save() As Boolean
        If Me.InvokeRequired Then
            Me.Invoke(New Action(AddressOf Save))
        Else
            Dim curFundProgramKey As Integer
            Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
            Try
                Me.Working()

                'added the following to repick the current row instead of the first
                curFundProgramKey = oFundPrograms.FundPrograms(grdFundPrograms.ActiveRow.Index).FundProgramKey
                oFundPrograms.Save()

                'refresh program list
                oFundPrograms.LoadExisting(True)
                Me.DataBind()
                'reset the grid on the old selected program
                For Each row In grdFundPrograms.Rows
                    ' Each grid row index is mapped to the list item at that index, and the row
                    ' whose FundProgramKey equals the saved key becomes active.
                    If oFundPrograms.FundPrograms.Item(row.Index).FundProgramKey = curFundProgramKey Then
                        grdFundPrograms.ActiveRow = row
                    End If
                Next

                Return True
            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                ' Runs on both success and failure, so the busy state is always cleared.
                Me.NotWorking()
            End Try
        End If
    End Function

    Private Sub FundingSourcesFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Working()

            ' Binding comes before CheckUserCanEdit so the budget grid's columns exist when their
            ' activation is changed.
            Call DataBind()

            Call CheckUserCanEdit()

            Me.NotWorking()

        Catch ex As Exception
            Dim exRIAA As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Turns the County Budgets column into a button column so that clicking a cell raises
    ''' ClickCellButton.
    ''' </summary>
    Private Sub ugdAnnualBudgets_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)

        If Me.InvokeRequired Then
            Me.Invoke(New Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(AddressOf ugdAnnualBudgets_InitializeLayout), New Object() {sender, e})
        Else
            'set the column style
            e.Layout.Bands(0).Groups(0).Columns("County Budgets").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        End If
    End Sub

    ''' <summary>
    ''' Opens the county budget form for the active program's active annual budget after two checks:
    ''' the user must act as an agency, and the budget must already be saved.
    ''' </summary>
    Private Sub ugdAnnualBudgets_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdAnnualBudgets.ClickCellButton
        'open up the countybudget screen for this user
        Dim oNewFrm As CountyBudgetsFrm
        Dim oFP As DrateRex.BL.DalvoNex.FundProgram
        Dim oAB As DrateRex.BL.DalvoNex.AnnualBudget
        Dim theMessage As String

        If Me.InvokeRequired Then
            Me.Invoke(New Infragistics.Win.UltraWinGrid.CellEventHandler(AddressOf ugdAnnualBudgets_ClickCellButton), New Object() {sender, e})
        Else
            theMessage = ""

            ' An ActAsAgencyKey of zero is the statewide case, which this screen refuses.
            If oUser.ActAsAgencyKey = 0 Then
                theMessage = "County Budgets are only allowed for the individual agencies."
                ' For the "EvvaRex" license, the text says "Community" instead of "County".
                theMessage = IIf(oUser.UserLicense.Equals("EvvaRex"), theMessage.Replace("County", "Community"), theMessage)

                MessageBox.Show(theMessage, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Try

                Me.Working()
                oFP = oFundPrograms.FundPrograms(grdFundPrograms.ActiveRow.Index)
                oAB = oFP.AnnualBudgets(grdAnnualBudgets.ActiveRow.Index)
                ' A key of zero or less means the budget has no stored record yet, so the county
                ' budget form is not opened for it.
                If oAB.EAPAFPKey <= 0 Then
                    theMessage = "Warning: You must save before you can view this records County Budget."
                    theMessage = IIf(oUser.UserLicense.Equals("EvvaRex"), theMessage.Replace("County", "Community"), theMessage)
                    MessageBox.Show(theMessage, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    Exit Sub
                End If

                ' The child form gets the program key and the budget's EndYear and runs modally,
                ' so this handler waits until it closes.
                oNewFrm = New CountyBudgetsFrm(oFP.FundProgramKey, oAB.EndYear)
                oNewFrm.ShowDialog()
            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                oFP = Nothing
                Me.NotWorking()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Disables editing of year and amount columns in the budget grid for one case only: a user
    ''' acting as an agency whose own AgencyKey is zero.
    ''' </summary>
    Private Sub CheckUserCanEdit()

        If Me.InvokeRequired Then
            Me.Invoke(New Action(AddressOf CheckUserCanEdit))
        Else
            ' Comparison binds tighter than Not, so this reads as (ActAsAgencyKey <> 0) And
            ' (AgencyKey = 0); for example, ActAsAgencyKey 5 with AgencyKey 0 locks the columns.
            If Not oUser.ActAsAgencyKey = 0 And oUser.AgencyKey = 0 Then
                grdAnnualBudgets.DisplayLayout.Bands(0).Groups(0).Columns("ProgramYear").CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                grdAnnualBudgets.DisplayLayout.Bands(0).Groups(0).Columns("TANFBudgetAmount").CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                grdAnnualBudgets.DisplayLayout.Bands(0).Groups(0).Columns("NonTANFBudgetAmount").CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                grdAnnualBudgets.DisplayLayout.Bands(0).Groups(0).Columns("MaxBenefitAmount").CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled

            End If
        End If
    End Sub

    Private Sub FundingSourcesFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Me.InvokeRequired Then
            Me.Invoke(New Windows.Forms.FormClosingEventHandler(AddressOf FundingSourcesFrm_Closing), New Object() {sender, e})
        Else
            ' Cancelling the close when OkToClose is False keeps the form open after a Cancel
            ' answer or a failed save.
            e.Cancel = Not OkToClose()
        End If
    End Sub

    ''' <summary>
    ''' Saves only when there are changes and leaves the form open; closing is left to Cancel or the
    ''' window's close.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdOK_Click), New Object() {sender, e})
        Else
            If oFundPrograms.IsDirty Then
                If Me.Save() Then
                End If
            End If
        End If
    End Sub

    Private Sub cmdNewProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewProgram.Click
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdNewProgram_Click), New Object() {sender, e})
        Else
            Try
                Me.Working()

                ' AddNew adds the new program to the bound list, so the grid shows it at once; it
                ' stays unsaved until Save.
                oFundPrograms.FundPrograms.AddNew()

            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.NotWorking()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds an annual budget to the active program, tagged with a comma-separated list of agency
    ''' keys.
    ''' </summary>
    Private Sub cmdAddNewBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNewBudget.Click

        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdAddNewBudget_Click), New Object() {sender, e})
        Else
            If grdFundPrograms.ActiveRow Is Nothing Then Exit Sub
            Dim sAgencyKeys As String = "" 'the users agency key
            Dim oAgencySelect As AgencySelectFrm

            Dim oFundProgram As DrateRex.BL.DalvoNex.FundProgram = oFundPrograms.FundPrograms(grdFundPrograms.ActiveRow.Index)
            'check to see if the oAnnualBudgets collection count is equal to ProgramYears collection count
            If oFundProgram.AnnualBudgets.Count = _oProgramYears.Count Then
                MessageBox.Show("There is already an annual budget for each program year. No more can be added until the next program year or until an annual budget is removed.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Try
                ' Statewide users (ActAsAgencyKey 0) pick agencies in a dialog, and an empty pick
                ' aborts the add. Other users get only their own acting agency key.
                If oUser.ActAsAgencyKey = 0 Then
                    'only if they are a statewide user can they add an annual budget 
                    oAgencySelect = New AgencySelectFrm
                    oAgencySelect.ShowDialog()

                    If oAgencySelect.Canceled Then
                        Exit Sub
                    ElseIf oAgencySelect.AgencyKeys = "" Then
                        MessageBox.Show("You must select at least one Agency for a new Annual Budget.  This action has been canceled.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else
                        ' The acting key, which is 0 here, is appended; for example, a pick of
                        ' "12,15" becomes "12,15,0".
                        sAgencyKeys = oAgencySelect.AgencyKeys & "," & oUser.ActAsAgencyKey.ToString()
                    End If
                Else

                    'If the user is not a statewide, then we need to set the string to their user agency key
                    sAgencyKeys = oUser.ActAsAgencyKey.ToString()

                End If

                ' The busy state starts only after the agency dialog closes, so it does not cover
                ' user input.
                Me.Working()

                'Create a new Annual Budget and add it 
                oFundProgram.AnnualBudgets.ValidAddNew = True
                ' ValidAddNew and InsertAgencyKeys are both set on the collection before AddNew is
                ' called.
                oFundProgram.AnnualBudgets.InsertAgencyKeys = sAgencyKeys
                oFundProgram.AnnualBudgets.AddNew()

            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                oFundProgram = Nothing
                Me.NotWorking()
            End Try
        End If
    End Sub

    Private Sub cmdRemoveProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveProgram.Click
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdRemoveProgram_Click), New Object() {sender, e})
        Else


            Dim sMessage As String = ""

            Try
            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.NotWorking()
            End Try
        End If
    End Sub

    Private Sub cmdRemoveBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveBudget.Click
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdRemoveBudget_Click), New Object() {sender, e})
        Else
            Try

            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.NotWorking()
            End Try
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Me.InvokeRequired Then
            Me.Invoke(New EventHandler(AddressOf cmdCancel_Click), New Object() {sender, e})
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Hides the headers and every column except ProgramYear, then sizes that column to the combo's
    ''' width.
    ''' </summary>
    Private Sub cboCurrentProgramYear_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCurrentProgramYear.InitializeLayout
        'set the column widths and make the program year the only one visible
        Dim theColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn

        If Me.InvokeRequired Then
            Me.Invoke(New Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(AddressOf cboCurrentProgramYear_InitializeLayout), New Object() {sender, e})

        Else

            ' A Static local keeps its value for this form instance, so the layout runs only on
            ' the first InitializeLayout event.
            Static firstTime As Boolean = False

            If firstTime Then
                Exit Sub
            End If


            Try
                e.Layout.Bands(0).GroupHeadersVisible = False
                e.Layout.Bands(0).ColHeadersVisible = False
                For Each theColumn In e.Layout.Bands(0).Columns
                    theColumn.Hidden = Not theColumn.Key = "ProgramYear"
                    If Not theColumn.Hidden Then
                        theColumn.Width = cboCurrentProgramYear.Width
                    End If
                Next

                firstTime = True

            Catch ex As Exception
                Dim exRIAA As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Set again after the Try block so that a failed first attempt also stops later
            ' attempts.
            firstTime = True
        End If
    End Sub

    Private Sub grdAnnualBudgets_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdAnnualBudgets.InitializeLayout
        If Me.InvokeRequired Then
            Me.Invoke(New Infragistics.Win.UltraWinGrid.InitializeLayoutEventHandler(AddressOf grdAnnualBudgets_InitializeLayout), New Object() {sender, e})
        Else
            Try
                ' Chooses the button column header by license. Any failure here, such as no
                ' MyButton column, leaves the header unchanged and shows no message.
                e.Layout.Bands(0).Columns("MyButton").Header.Caption = IIf(oUser.UserLicense.Equals("EvvaRex"), "Community Budgets", "County Budgets")
            Catch ex As Exception

            End Try


        End If

    End Sub
End Class
