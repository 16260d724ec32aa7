' Edits one action plan: its life area, its initial and goal thresholds, a list of goals and a
' list of dated notes. The constructor fills two working tables, returnActionDT and returnNotesDT,
' either from FDservice when the application is online or from tables cached on the Application
' object, and both grids show these tables. The Add, Edit and Save buttons change rows in those
' tables only. Deleted rows wait in actionPlanDelete and notesDelete until a confirmed close. On
' that close, formclose may create the plan, runs DeleteKeys and then SaveGrids, which writes both
' tables back to the Application.
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.Security

Public Class ActionPlanFrm
    'Form used to hold the action plan
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    ''' <summary>
    ''' These are the working tables behind grdActions and grdNotes. Every button handler edits
    ''' these tables and then rebinds, and SaveGrids stores these same objects on the Application.
    ''' </summary>
    Private returnActionDT, returnNotesDT As DataTable
    ''' <summary>
    ''' These hold rows removed by the delete buttons until DeleteKeys runs at save.
    ''' LoadRemainingFields gives them the working tables' columns, so ImportRow keeps every field.
    ''' </summary>
    Private actionPlanDelete, notesDelete As New DataTable
    ''' <summary>
    ''' -1 marks a brand-new plan. formclose treats any value below 1 as unsaved and replaces it
    ''' with the key that SaveNewActionPlan returns.
    ''' </summary>
    Private _FDActionPlanKey As Integer = 0
    Private _AppKey As Integer = 0
    Private _ActionPlanDate As Date
    Private _Application As App.Application
    Private FDservice As New App.FamilyDevelopmentMatrix
    Private _Agency As DrateRex.BL.AlleRix.Agency
    ''' <summary>
    ''' Goal and revision numbers come from the caller. ReDrawGrid, row activation and Edit Goal
    ''' write them back into their text boxes, and a goal save updates them from those boxes.
    ''' </summary>
    Private _GoalNumber As Integer = 0
    Private _RevisionNumber As Integer = 0
    ''' <summary>
    ''' The value 0 means no life area or threshold is known yet. An existing plan sets these from
    ''' its stored row, and the life area combo and threshold combos select them.
    ''' </summary>
    Private _FDMatrixLifeArea As Integer = 0
    Private _GoalThreshold As Integer = 0
    Private _InitialThreshold As Integer = 0
    ''' <summary>
    ''' This holds threshold rows for every life area. cboLifeArea_SelectionChanged filters it down
    ''' to the current _FDMatrixLifeArea.
    ''' </summary>
    Private _SupportMatrix As New DataTable

    ''' <summary>
    ''' This view is filtered to goal-duration codes for cboGoalDuration. The print handler reads
    ''' its unfiltered Table to turn duration numbers into descriptions.
    ''' </summary>
    Private DurationInfo As New DataView

    ''' <summary>
    ''' The identity of the current thread, taken once at construction. Its CanDoThis check decides
    ''' both the save prompt on close and which controls setSecurity disables.
    ''' </summary>
    Private oUser As RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity

    Public Sub New(ByVal FDActionPlanKey As Integer, ByVal AppKey As Integer, ByVal ActionPlanDate As Date, ByVal Application As App.Application, ByVal Agency As DrateRex.BL.AlleRix.Agency _
                   , ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer)

        _FDActionPlanKey = FDActionPlanKey
        _AppKey = AppKey
        _ActionPlanDate = ActionPlanDate
        _Application = Application
        _Agency = Agency
        _GoalNumber = GoalNumber
        _RevisionNumber = RevisionNumber
        ' The support data is loaded before any combo is filled, because the life area change
        ' handler filters _SupportMatrix as soon as cboLifeArea gets a value.
        _SupportMatrix = FDservice.LoadSupportData

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Only -1 starts a new plan with empty grids. Any other key is loaded as an existing plan,
        ' from the service or from the offline cache.
        If FDActionPlanKey = -1 Then
            'Create brand new plan - just load up empty grids
            LoadActionPlanGrid()
            LoadNoteGrid()
        Else
            'This is an update, so load the grids accordingly
            Dim table As DataTable = FDservice.GetActionPlan(FDActionPlanKey)
            ' When no plan row comes back, the life area and both thresholds stay 0. The life area
            ' combo then stays enabled and no threshold is preselected.
            If table.Rows.Count > 0 Then
                _FDMatrixLifeArea = CInt(table.Rows(0).Item("FDMatrixLifeAreaKey"))
                _GoalThreshold = CInt(table.Rows(0).Item("GoalThresholdNumber"))
                _InitialThreshold = CInt(table.Rows(0).Item("InitialThresholdNumber"))
            End If

            ' The grids must load before LoadGoalDurations, which reads grdActions rows. They must
            ' also load before LoadRemainingFields, which copies the working tables' columns into
            ' the delete tables.
            LoadActionPlanGrid(FDActionPlanKey)
            LoadNoteGrid(FDActionPlanKey)
        End If

        LoadGoalDurations()
        LoadRemainingFields()

        ' Once a plan has a life area, this form no longer lets the user change it.
        If _FDMatrixLifeArea <> 0 Then
            cboLifeArea.Enabled = False
        End If

        ' Bindfields binds to returnActionDT and returnNotesDT, so it must run after both tables
        ' exist.
        Bindfields()

        ' setSecurity runs last, so its disabling wins over anything the load steps enabled.
        setSecurity()

    End Sub

    ''' <summary>
    ''' Builds an empty goal table for a new plan. Columns added without a type default to String.
    ''' The goal entry controls are enabled so the first goal can be typed at once.
    ''' </summary>
    Private Sub LoadActionPlanGrid()
        'Setup for online usage with new, empty grid
        Dim actionPlanDT As New DataTable
        With actionPlanDT
            .TableName = "FDActionPlanGoals"
            .Columns.Add().ColumnName = "FDActionPlanKey"
            .Columns.Add().ColumnName = "FDActionPlanGoalKey"
            .Columns.Add().ColumnName = "GoalDurationNumber"
            .Columns.Add().ColumnName = "GoalLetter"
            .Columns.Add().ColumnName = "GoalNarrative"
            .Columns.Add().ColumnName = "TargetDate"
            .Columns.Add().ColumnName = "CompletedDate"
        End With

        Me.grdActions.DataSource = actionPlanDT
        Me.grdActions.DataBind()
        ControlActivation("Goals")
        returnActionDT = actionPlanDT

    End Sub

    ''' <summary>
    ''' Loads the stored goals of an existing plan. The online and offline branches differ only in
    ''' where the table comes from.
    ''' </summary>
    Private Sub LoadActionPlanGrid(ByVal FDActionPlanKey As Integer)
        'Setup for online usage using stored Code info
        Dim actionPlanGoalDT As New DataTable
        Dim actionPlanGoalDR As DataRow

        If _Application.IsOnline Then
            actionPlanGoalDT = FDservice.LoadActionPlanGoalsData(FDActionPlanKey)
            For Each actionPlanGoalDR In actionPlanGoalDT.Rows
                ' The stored placeholder date 1/1/1900 is treated as "no date" and set to DBNull,
                ' so the grid cell and the bound date control show blank.
                If actionPlanGoalDR("TargetDate") = "1/1/1900" Then
                    actionPlanGoalDR("TargetDate") = DBNull.Value
                End If
                If actionPlanGoalDR("CompletedDate") = "1/1/1900" Then
                    actionPlanGoalDR("CompletedDate") = DBNull.Value
                End If
            Next
        Else
            'Setup for offline usage - could bring in online grid, but needed to adjust for naming convention
            actionPlanGoalDT = _Application.FamilyDevelopmentActionPlanGoals("ActionPlanGoals - " & _FDActionPlanKey.ToString)
            ' The offline table is looked up under the name SaveGrids writes. For plan key 42 that
            ' name is "ActionPlanGoals - 42". The same placeholder-date clearing follows.
            For Each actionPlanGoalDR In actionPlanGoalDT.Rows
                If actionPlanGoalDR("TargetDate") = "1/1/1900" Then
                    actionPlanGoalDR("TargetDate") = DBNull.Value
                End If
                If actionPlanGoalDR("CompletedDate") = "1/1/1900" Then
                    actionPlanGoalDR("CompletedDate") = DBNull.Value
                End If
            Next
        End If

        Me.grdActions.DataSource = actionPlanGoalDT
        Me.grdActions.DataBind()
        ' With no argument ControlActivation locks every entry control until Add or Edit is
        ' pressed.
        ControlActivation()
        returnActionDT = actionPlanGoalDT
    End Sub

    ''' <summary>
    ''' Builds the empty note table with Int32 keys and a DateTime NoteDate; the other columns are
    ''' strings. LoadNoteGrid(key) also uses it as the layout for stored notes.
    ''' </summary>
    Private Sub LoadNoteGrid()
        'Set up a blank data set for new grid
        Dim actionPlanNoteDT As New DataTable
        With actionPlanNoteDT
            .TableName = "FDActionPlanNotes"
            .Columns.Add().ColumnName = "FDActionPlanNoteKey"
            .Columns("FDActionPlanNoteKey").DataType = Type.GetType("System.Int32")
            .Columns.Add().ColumnName = "FDActionPlanKey"
            .Columns("FDActionPlanKey").DataType = Type.GetType("System.Int32")
            .Columns.Add().ColumnName = "NoteDate"
            .Columns("NoteDate").DataType = Type.GetType("System.DateTime")
            .Columns.Add().ColumnName = "Narrative"
            .Columns.Add().ColumnName = "UserKey"
            .Columns("UserKey").DataType = Type.GetType("System.Int32")
            .Columns.Add().ColumnName = "InputUserName"
        End With

        Me.grdNotes.DataSource = actionPlanNoteDT
        Me.grdNotes.DataBind()
        ControlActivation("Notes")
        returnNotesDT = actionPlanNoteDT

    End Sub

    ''' <summary>
    ''' The stored notes are merged into the blank typed table, not bound directly. returnNotesDT
    ''' therefore stays the table created by LoadNoteGrid(), keeping its column layout and table
    ''' name.
    ''' </summary>
    Private Sub LoadNoteGrid(ByVal FDActionPlanKey As Integer)
        Dim actionPlanNoteDT As New DataTable

        If _Application.IsOnline Then
            'Setup for online usage with stored code info
            actionPlanNoteDT = FDservice.LoadNoteData(FDActionPlanKey)
        Else
            'Setup for offline usage - could load online grid, but needed to adjust for naming convention
            actionPlanNoteDT = _Application.FamilyDevelopmentActionPlanNotes("ActionPlanNotes - " & _FDActionPlanKey.ToString)
        End If
        'Set up a blank data set for new grid
        LoadNoteGrid()
        'Add existing data to the blank data set
        returnNotesDT.Merge(actionPlanNoteDT)
        ' The blank table was bound by LoadNoteGrid(), so the grid must be rebound to show the
        ' merged rows.
        Me.grdNotes.DataSource = returnNotesDT
        Me.grdNotes.DataBind()
        ControlActivation("Notes")
    End Sub

    ''' <summary>
    ''' Users who may edit get the save prompt. Everyone else is warned and the form closes without
    ''' saving.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        If oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then

            ' formclose returns False only when a new plan lacks a life area or a threshold. The
            ' form then stays open so the user can fill them in.
            If Not formclose() Then Exit Sub

        Else
            MessageBox.Show("All changes will not be saved! you do not have permission granted by system administrator", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
        ' Close runs after either branch, unless the save check above kept the form open.
        Me.Close()

    End Sub
    ''' <summary>
    ''' The user is asked whether to save. On No nothing is written and True is returned. On Yes a
    ''' new plan is first created and its key stamped on the rows, an existing plan just sets
    ''' DialogResult to Cancel, and both then run DeleteKeys and SaveGrids.
    ''' </summary>
    Private Function formclose() As Boolean
        Dim response As DialogResult
        response = MessageBox.Show("Save Changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
        If response = DialogResult.Yes Then
            If _FDActionPlanKey < 1 Then
                ' Each combo must hold a value of 1 or more. For example, life area 3 with goal
                ' threshold 0 fails, because 0 < 1, and the warning is shown.
                If Not (cboLifeArea.SelectedValue < 1 Or cboGoalThreshold.SelectedValue < 1 Or cboInitialThreshold.SelectedValue < 1) Then
                    ' The returned key replaces -1 here, so the row stamping below and the table
                    ' names in SaveGrids both use the real plan key.
                    _FDActionPlanKey = FDservice.SaveNewActionPlan(_FDActionPlanKey, _AppKey, _ActionPlanDate, _
                    CInt(uTxtGoalNumber.Text), CInt(uTxtRevisionNumber.Text), CInt(cboLifeArea.SelectedValue), CInt(cboGoalThreshold.SelectedValue), CInt(cboInitialThreshold.SelectedValue))

                    ' Rows created while the plan was new carry -1 as their plan key. Comparing as
                    ' text works whether that column holds a string or an integer.
                    For Each actionPlanDR As DataRow In returnActionDT.Rows
                        If actionPlanDR("FDActionPlanKey").ToString = "-1" Then
                            actionPlanDR("FDActionPlanKey") = _FDActionPlanKey
                        End If
                    Next

                    For Each actionNoteDR As DataRow In returnNotesDT.Rows
                        If actionNoteDR("FDActionPlanKey").ToString = "-1" Then
                            actionNoteDR("FDActionPlanKey") = _FDActionPlanKey
                        End If
                    Next

                    ' OK tells the caller that a new plan was created. For an existing plan,
                    ' DialogResult is Cancel even though its grids are still saved below.
                    Me.DialogResult = DialogResult.OK
                Else
                    MessageBox.Show("A goal must be present and all information must be filled in!", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Else
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If

            ' Removed rows are deleted through the service before the remaining tables are stored.
            DeleteKeys()

            SaveGrids()

        End If

        'Saved, or the user selected no to save - exit with no action
        Return True
    End Function
    ''' <summary>
    ''' Renames both tables with the current plan key and stores them on the Application under those
    ''' names. For key 42 these are "ActionPlanGoals - 42" and "ActionPlanNotes - 42", the names the
    ''' offline load reads.
    ''' </summary>
    Private Sub SaveGrids()
        returnActionDT.TableName = "ActionPlanGoals - " & _FDActionPlanKey.ToString
        returnNotesDT.TableName = "ActionPlanNotes - " & _FDActionPlanKey.ToString

        _Application.FamilyDevelopmentActionPlanGoals(returnActionDT.TableName) = returnActionDT
        _Application.FamilyDevelopmentActionPlanNotes(returnNotesDT.TableName) = returnNotesDT
    End Sub

    ''' <summary>
    ''' The button's caption is its state. "Add" appends a blank goal row with key -1 and opens the
    ''' controls. "Save" copies the controls into a new row that replaces the edited one.
    ''' </summary>
    Private Sub cmdAddGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddGoal.Click
        If cmdAddGoal.Text = "Add" Then
            Dim actionDR As DataRow

            actionDR = returnActionDT.NewRow
            actionDR("FDActionPlanGoalKey") = -1
            returnActionDT.Rows.Add(actionDR)
            ReDrawGrid()
            grdActions.Rows(grdActions.Rows.Count - 1).Activate()
            cmdAddGoal.Text = "Save"
            ControlActivation("Goals")

        ElseIf cmdAddGoal.Text = "Save" Then

            ' A goal key of -1 marks a row added in this session, so only the in-memory table
            ' changes. Its stored record is written later through SaveGrids.
            If grdActions.ActiveRow.Cells("FDActionPlanGoalKey").Value = -1 Then

                'This is a new row being saved with the Add Goal button, so added values to table and don't write to database
                'Put the new data into the set

                Dim currentIndex As Integer = returnActionDT.Rows.Count - 1
                Dim actionDR As DataRow = returnActionDT.NewRow
                actionDR("FDActionPlanGoalKey") = -1
                actionDR("FDActionPlanKey") = _FDActionPlanKey
                actionDR("GoalDurationNumber") = cboGoalDuration.SelectedValue
                actionDR("GoalLetter") = uTxtGoalLetter.Text
                actionDR("GoalNarrative") = uTxtGoal.Text
                ' The target date text is converted to Date, so an empty or non-date entry makes
                ' this conversion throw.
                actionDR("TargetDate") = CType(uccTargetDate.Text, Date)
                ' A blank completed date is stored as DBNull; any other text is stored as typed.
                actionDR("CompletedDate") = IIf(String.IsNullOrEmpty(uccCompleteDate.Text.ToString.Trim), DBNull.Value, uccCompleteDate.Text)

                ' Add placed the blank row at the end, so the last index is the one replaced by
                ' the filled row.
                returnActionDT.Rows.RemoveAt(currentIndex)
                returnActionDT.Rows.Add(actionDR)
            Else

                ' An already stored goal is found in the table by comparing its key as text with
                ' the active grid row's key.
                Dim actionDR As DataRow = returnActionDT.NewRow
                Dim currentIndex As Integer

                For Each row As DataRow In returnActionDT.Rows
                    If row.Item("FDActionPlanGoalKey").ToString = grdActions.ActiveRow.Cells("FDActionPlanGoalKey").Value.ToString Then
                        currentIndex = returnActionDT.Rows.IndexOf(row)

                    End If
                Next

                'Take the values currently in the form and stick them in the fields in the dataset as of final save
                actionDR("FDActionPlanGoalKey") = CInt(grdActions.ActiveRow.Cells("FDActionPlanGoalKey").Value)
                actionDR("FDActionPlanKey") = _FDActionPlanKey
                actionDR("GoalDurationNumber") = cboGoalDuration.SelectedValue
                actionDR("GoalLetter") = uTxtGoalLetter.Text
                actionDR("GoalNarrative") = uTxtGoal.Text
                actionDR("TargetDate") = CType(uccTargetDate.Text, Date)
                actionDR("CompletedDate") = IIf(String.IsNullOrEmpty(uccCompleteDate.Text.ToString.Trim), DBNull.Value, uccCompleteDate.Text)

                ' Removing and reinserting at the same index keeps the grid order unchanged.
                returnActionDT.Rows.RemoveAt(currentIndex)
                returnActionDT.Rows.InsertAt(actionDR, currentIndex)

                ' Editing an existing goal also calls SaveNewActionPlan with the current plan key
                ' and today's date. It passes the stored life area and the selected thresholds.
                FDservice.SaveNewActionPlan(_FDActionPlanKey, _AppKey, CDate(System.DateTime.Today.ToShortDateString), _
                        CInt(uTxtGoalNumber.Text), CInt(uTxtRevisionNumber.Text), _FDMatrixLifeArea, CInt(cboGoalThreshold.SelectedValue), CInt(cboInitialThreshold.SelectedValue))

            End If

            ' The text boxes become the remembered goal and revision numbers, because ReDrawGrid
            ' writes these fields back into the same boxes.
            _GoalNumber = CInt(uTxtGoalNumber.Text)
            _RevisionNumber = CInt(uTxtRevisionNumber.Text)
            ' After any goal is saved, the life area stays locked.
            cboLifeArea.Enabled = False
            'Redraw the grid with the addition of the row
            ReDrawGrid()
            cmdAddGoal.Text = "Add"
            ControlActivation()
        End If
    End Sub

    ''' <summary>
    ''' Copies the active goal into actionPlanDelete so DeleteKeys can remove it at save, then drops
    ''' it from the working table.
    ''' </summary>
    Private Sub cmdDeleteGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteGoal.Click
        'Delete the current row displayed
        If grdActions.ActiveRow Is Nothing Then Exit Sub

        Dim currentKey As Integer = CInt(grdActions.ActiveRow.Cells("FDActionPlanGoalKey").Value)


        For Each actionPlanDR As DataRow In returnActionDT.Rows
            If actionPlanDR("FDActionPlanGoalKey").ToString = currentKey.ToString Then
                actionPlanDelete.ImportRow(actionPlanDR)
                ' Exit For is needed because removing a row while a For Each walks Rows would make
                ' the next iteration throw.
                returnActionDT.Rows.Remove(actionPlanDR)
                Exit For
            End If
        Next

        ReDrawGrid()
        uTxtGoal.Text = ""
        uTxtGoalLetter.Text = ""
        ' ReDrawGrid has just refilled the goal number, so this clear happens after it.
        uTxtGoalNumber.Text = ""

    End Sub

    ''' <summary>
    ''' Uses the same Add/Save caption toggle as goals. Each saved note, new or edited, is stamped
    ''' with the current user's key and reversed full name.
    ''' </summary>
    Private Sub cmdAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNote.Click
        Dim oUser As RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity

        If cmdAddNote.Text = "Add" Then
            Dim actionDR As DataRow
            actionDR = returnNotesDT.NewRow
            actionDR("FDActionPlanNoteKey") = -1
            returnNotesDT.Rows.Add(actionDR)
            ReDrawGrid()
            grdNotes.Rows(grdNotes.Rows.Count - 1).Activate()
            cmdAddNote.Text = "Save"
            uTxtNote.Enabled = True
            uccNoteDate.Enabled = True
            ControlActivation("Notes")

        ElseIf cmdAddNote.Text = "Save" Then
            ' A note key of -1 marks a note added in this session, which is kept only in the
            ' working table until SaveGrids.
            If grdNotes.ActiveRow.Cells("FDActionPlanNoteKey").Value = -1 Then
                'This is a new row being saved with the Add Note button, so added values to table and don't write to database

                'Put the new data into the set
                Dim currentIndex As Integer = returnNotesDT.Rows.Count - 1
                Dim actionNoteDR As DataRow = returnNotesDT.NewRow
                actionNoteDR("FDActionPlanNoteKey") = -1
                actionNoteDR("FDActionPlanKey") = _FDActionPlanKey
                actionNoteDR("NoteDate") = uccNoteDate.Text
                actionNoteDR("Narrative") = uTxtNote.Text
                actionNoteDR("UserKey") = oUser.UserKey
                actionNoteDR("InputUserName") = oUser.FullNameReversed
                ' Add appended the blank note last, so the last index is the row replaced here.
                returnNotesDT.Rows.RemoveAt(currentIndex)
                returnNotesDT.Rows.Add(actionNoteDR)

                'Redraw the grid with the addition of the row
                ReDrawGrid()

                cmdAddNote.Text = "Add"
                ControlActivation()
            Else
                'Need to update current row (already has a key in the DB)

                Dim actionNoteDR As DataRow = returnNotesDT.NewRow
                Dim currentIndex As Integer

                For Each row As DataRow In returnNotesDT.Rows
                    If row.Item("FDActionPlanNoteKey").ToString = grdNotes.ActiveRow.Cells("FDActionPlanNoteKey").Value.ToString Then
                        currentIndex = returnNotesDT.Rows.IndexOf(row)

                    End If
                Next

                actionNoteDR("FDActionPlanNoteKey") = CInt(grdNotes.ActiveRow.Cells("FDActionPlanNoteKey").Value)
                ' A stored note keeps the plan key from its own grid cell instead of taking
                ' _FDActionPlanKey.
                actionNoteDR("FDActionPlanKey") = CInt(grdNotes.ActiveRow.Cells("FDActionPlanKey").Value)
                actionNoteDR("NoteDate") = uccNoteDate.Text
                actionNoteDR("Narrative") = uTxtNote.Text
                actionNoteDR("UserKey") = oUser.UserKey
                actionNoteDR("InputUserName") = oUser.FullNameReversed
                returnNotesDT.Rows.RemoveAt(currentIndex)
                returnNotesDT.Rows.InsertAt(actionNoteDR, currentIndex)

                'Redraw the grid with the addition of the row
                ReDrawGrid()

                cmdAddNote.Text = "Add"
                ControlActivation()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as goal deletion. The note is copied into notesDelete for DeleteKeys, and the
    ''' loop exits right after Remove.
    ''' </summary>
    Private Sub cmdDeleteNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteNote.Click
        If grdNotes.ActiveRow Is Nothing Then Exit Sub

        Dim currentKey As Integer = CInt(grdNotes.ActiveRow.Cells("FDActionPlanNoteKey").Value)

        For Each actionPlanDR As DataRow In returnNotesDT.Rows
            If actionPlanDR("FDActionPlanNoteKey").ToString = currentKey.ToString Then
                notesDelete.ImportRow(actionPlanDR)
                returnNotesDT.Rows.Remove(actionPlanDR)
                Exit For
            End If
        Next

        ReDrawGrid()
        uTxtNote.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the printed plan from the tables bound to the grids. Goals are sorted by duration and
    ''' notes by date, threshold descriptions are looked up by key, and the note subreport's pages
    ''' are appended after the main report.
    ''' </summary>
    Private Sub cmdPrintRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintRpt.Click

        Dim rptFDApPlan As New rptFDActionPlan

        Dim dtActionTable As DataTable
        Dim dtNotesTable As DataTable
        Dim dtBeginningTable As DataTable
        Dim dvBeg As DataView
        Dim dcBeg(1) As DataColumn
        Dim iCountGoals As Integer
        Dim beginString As String
        Dim goalString As String
        Dim rptFDApPlanSubReportNew As New rptFDActionPlanSubReport
        Dim dvNotesView As New DataView

        dtNotesTable = CType(grdNotes.DataSource, DataTable)
        dtActionTable = CType(grdActions.DataSource, DataTable)

        iCountGoals = 0

        beginString = String.Empty
        goalString = String.Empty
        ' The initial threshold combo is bound to a DataView, so it is copied to a table keyed on
        ' FDMatrixThresholdKey for Rows.Find. Both thresholds are looked up in it, because both
        ' combos list the same life area rows.
        dvBeg = CType(Me.cboInitialThreshold.DataSource, DataView)
        dtBeginningTable = dvBeg.ToTable
        dcBeg(0) = dtBeginningTable.Columns("FDMatrixThresholdKey")
        dtBeginningTable.PrimaryKey = dcBeg

        ' With no threshold rows both descriptions stay empty, so the report shows only the combo
        ' text followed by " - ".
        If dtBeginningTable.Rows.Count > 0 Then
            beginString = dtBeginningTable.Rows.Find(cboInitialThreshold.SelectedValue).Item("CriteriaDescription").ToString
            goalString = dtBeginningTable.Rows.Find(cboGoalThreshold.SelectedValue).Item("CriteriaDescription").ToString
        End If

        ' A single view is reused: first it sorts the goals into a copy, later the notes.
        dvNotesView.Table = dtActionTable
        dvNotesView.Sort = "GoalDurationNumber ASC"
        dtActionTable = dvNotesView.ToTable

        ' The GoalDuration column is added only to the sorted copy, so the working goal table
        ' never gets it.
        If Not dtActionTable.Columns.Contains("GoalDuration") Then
            'Add the new column
            dtActionTable.Columns.Add("GoalDuration")
            For Each row As DataRow In dtActionTable.Rows
                If Not String.IsNullOrEmpty(row("GoalDurationNumber").ToString) Then
                    ' The code is looked up in the table behind DurationInfo, so the view that
                    ' cboGoalDuration is bound to keeps its filter. Select(...)(0) requires a code
                    ' whose CodeKey matches the goal's duration number.
                    row("GoalDuration") = (DurationInfo.Table.Select("CodeKey = " & row("GoalDurationNumber").ToString)(0).Item("CodeDescription").ToString)
                End If
            Next
        End If

        ' The view is pointed at the notes table, and ToTable yields a copy sorted by NoteDate.
        dvNotesView.Table = dtNotesTable
        dvNotesView.Sort = "NoteDate ASC"
        dtNotesTable = dvNotesView.ToTable

        rptFDApPlan.txtActionPlanDate.Text = _ActionPlanDate
        rptFDApPlan.txtHOH.Text = _Application.HOH.FullNameReversed.ToString
        rptFDApPlan.txtAgencyName.Text = _Agency.AgencyName
        rptFDApPlan.txtReportDate.Text = System.DateTime.Now.ToShortDateString
        rptFDApPlan.txtLifeArea.Text = cboLifeArea.Text
        rptFDApPlan.txtBegThreshold.Text = cboInitialThreshold.Text & " - " & beginString
        rptFDApPlan.txtGoalThreshold.Text = cboGoalThreshold.Text & " - " & goalString
        ' The main report takes the goals as its DataSource and receives the notes through
        ' gridTable.
        rptFDApPlan.DataSource = dtActionTable
        rptFDApPlan.gridTable = dtNotesTable
        rptFDApPlan.Run()

        'Finally add this document to the final document...
        rptFDApPlanSubReportNew.DataSource = dtNotesTable

        rptFDApPlanSubReportNew.Run()
        ' The subreport's pages are added after the main report's pages, so one document reaches
        ' the viewer.
        rptFDApPlan.Document.Pages.AddRange(rptFDApPlanSubReportNew.Document.Pages)
        ReportViewer.ViewReport(rptFDApPlan.Document)


    End Sub

    ''' <summary>
    ''' Rebinding both grids also resets the goal and revision text boxes from their fields.
    ''' </summary>
    Private Sub ReDrawGrid()
        'Re-draws both action plan goal and note grids - had issues with singles, so did both to keep everything in sync
        grdActions.DataSource = returnActionDT
        grdActions.DataBind()
        uTxtGoalNumber.Text = _GoalNumber
        uTxtRevisionNumber.Text = _RevisionNumber
        grdNotes.DataSource = returnNotesDT
        grdNotes.DataBind()
    End Sub

    ''' <summary>
    ''' Sends one service delete per removed row, using the goal or note key held in the delete
    ''' tables.
    ''' </summary>
    Private Sub DeleteKeys()
        'Delete any grid lines the user removed while in the form
        For Each actionPlanGoalDR As DataRow In actionPlanDelete.Rows
            FDservice.DeleteActionPlan(actionPlanGoalDR("FDActionPlanGoalKey"))
        Next

        For Each actionPlanNoteDR As DataRow In notesDelete.Rows
            FDservice.DeleteActionPlanNote(actionPlanNoteDR("FDActionPlanNoteKey"))
        Next
    End Sub

    ''' <summary>
    ''' Binds cboGoalDuration to the filtered code view, showing CodeName with CodeKey as the value.
    ''' With no goal rows, -1 selects nothing; otherwise the active row's duration is selected.
    ''' </summary>
    Private Sub LoadGoalDurations()
        'Loading for Goal Duration varies based on Grid vs individual row, so handled separately

        DurationInfo.Table = FDservice.LoadMatrixCodeData()
        DurationInfo.RowFilter = "CategoryKey = 55"

        cboGoalDuration.DataSource = DurationInfo
        cboGoalDuration.DisplayMember = "CodeName"
        cboGoalDuration.ValueMember = "CodeKey"

        If grdActions.Rows.Count < 1 Then
            cboGoalDuration.SelectedValue = -1
        Else
            'Set up the dropdown for the first row of the code table
            cboGoalDuration.SelectedValue = grdActions.ActiveRow.Cells("GoalDurationNumber").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' The date controls default to today, and the delete tables receive the working tables'
    ''' columns.
    ''' </summary>
    Private Sub LoadRemainingFields()
        'Loads the data from the required code tables and loads input controls accordingly (does not include Goal Durations)- all loaded together in 1 call

        LoadFamilyDevelopmentCombos()                                               'This will load the two threshold tables and cboLife Area individually

        uccTargetDate.Text = Date.Now.Date
        uccCompleteDate.Text = Date.Now.Date
        uccNoteDate.Text = Date.Now.Date

        ' Merging then clearing leaves each delete table empty but with the working table's
        ' columns, which ImportRow in the delete handlers depends on.
        actionPlanDelete.Merge(returnActionDT)
        notesDelete.Merge(returnNotesDT)
        actionPlanDelete.Clear()
        notesDelete.Clear()
        ' Locks all entry controls again, overriding what the blank-grid loaders enabled.
        ControlActivation()

    End Sub

    ''' <summary>
    ''' Activating a goal row copies its cells into the entry controls. The goal and revision
    ''' numbers come from the fields, not the row.
    ''' </summary>
    Private Sub grdActions_ActiveRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdActions.AfterRowActivate
        uTxtGoalLetter.Text = grdActions.ActiveRow.Cells("GoalLetter").Value.ToString
        uTxtGoal.Text = grdActions.ActiveRow.Cells("GoalNarrative").Value.ToString
        uTxtGoalNumber.Text = _GoalNumber.ToString
        uccTargetDate.Text = grdActions.ActiveRow.Cells("TargetDate").Value.ToString
        uccCompleteDate.Text = grdActions.ActiveRow.Cells("CompletedDate").Value.ToString
        uTxtRevisionNumber.Text = _RevisionNumber.ToString
        cboGoalDuration.SelectedValue = grdActions.ActiveRow.Cells("GoalDurationNumber").Value

    End Sub

    ''' <summary>
    ''' Activating a note row copies its narrative and date into the note controls.
    ''' </summary>
    Private Sub grdNotes_ActiveRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdNotes.AfterRowActivate
        uTxtNote.Text = grdNotes.ActiveRow.Cells("Narrative").Value.ToString
        uccNoteDate.Text = grdNotes.ActiveRow.Cells("NoteDate").Value.ToString

    End Sub

    ''' <summary>
    ''' The life area list is built in code: 13 rows keyed 0 to 12, with key 0 as a blank entry. The
    ''' columns are untyped, so the keys are stored as text.
    ''' </summary>
    Private Sub LoadFamilyDevelopmentCombos()
        'Reduced number of Codes to retrieve from server by loading Matrix Life Area with non-database stored information
        'Need to deal with these fields on an individual basis, so handled separately

        Dim tblFDMatrixLifeAreas As DataTable = New DataTable
        tblFDMatrixLifeAreas.TableName = "FDMatrixLifeAreas"
        tblFDMatrixLifeAreas.Columns.Add.ColumnName = "FDMatrixLifeAreaKey"
        tblFDMatrixLifeAreas.Columns.Add.ColumnName = "MatrixLifeAreaDescription"

        Dim fdMatrixLifeAreas1 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas1("FDMatrixLifeAreaKey") = 0
        fdMatrixLifeAreas1("MatrixLifeAreaDescription") = ""

        Dim fdMatrixLifeAreas2 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas2("FDMatrixLifeAreaKey") = 1
        fdMatrixLifeAreas2("MatrixLifeAreaDescription") = "Income"

        Dim fdMatrixLifeAreas3 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas3("FDMatrixLifeAreaKey") = 2
        fdMatrixLifeAreas3("MatrixLifeAreaDescription") = "Adult Education"

        Dim fdMatrixLifeAreas4 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas4("FDMatrixLifeAreaKey") = 3
        fdMatrixLifeAreas4("MatrixLifeAreaDescription") = "Employment"

        Dim fdMatrixLifeAreas5 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas5("FDMatrixLifeAreaKey") = 4
        fdMatrixLifeAreas5("MatrixLifeAreaDescription") = "Housing"

        Dim fdMatrixLifeAreas6 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas6("FDMatrixLifeAreaKey") = 5
        fdMatrixLifeAreas6("MatrixLifeAreaDescription") = "Food"

        Dim fdMatrixLifeAreas7 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas7("FDMatrixLifeAreaKey") = 6
        fdMatrixLifeAreas7("MatrixLifeAreaDescription") = "Child Care"

        Dim fdMatrixLifeAreas8 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas8("FDMatrixLifeAreaKey") = 7
        fdMatrixLifeAreas8("MatrixLifeAreaDescription") = "Health Care"

        Dim fdMatrixLifeAreas9 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas9("FDMatrixLifeAreaKey") = 8
        fdMatrixLifeAreas9("MatrixLifeAreaDescription") = "Transportation"

        Dim fdMatrixLifeAreas10 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas10("FDMatrixLifeAreaKey") = 9
        fdMatrixLifeAreas10("MatrixLifeAreaDescription") = "Utilities"

        Dim fdMatrixLifeAreas11 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas11("FDMatrixLifeAreaKey") = 10
        fdMatrixLifeAreas11("MatrixLifeAreaDescription") = "Support Systems"

        Dim fdMatrixLifeAreas12 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas12("FDMatrixLifeAreaKey") = 11
        fdMatrixLifeAreas12("MatrixLifeAreaDescription") = "Family Interaction"

        Dim fdMatrixLifeAreas13 As DataRow = tblFDMatrixLifeAreas.NewRow
        fdMatrixLifeAreas13("FDMatrixLifeAreaKey") = 12
        fdMatrixLifeAreas13("MatrixLifeAreaDescription") = "Addictions"


        ' Each row is inserted at an index equal to its key, so row position and key always match.
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas1, 0)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas2, 1)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas3, 2)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas4, 3)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas5, 4)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas6, 5)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas7, 6)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas8, 7)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas9, 8)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas10, 9)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas11, 10)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas12, 11)
        tblFDMatrixLifeAreas.Rows.InsertAt(fdMatrixLifeAreas13, 12)

        cboLifeArea.DataSource = tblFDMatrixLifeAreas
        cboLifeArea.ValueMember = "FDMatrixLifeAreaKey"
        cboLifeArea.DisplayMember = "MatrixLifeAreaDescription"
        ' Setting SelectedValue raises SelectedValueChanged, which loads the threshold combos. The
        ' list's keys are text, and Mono's combo finds an item only by an equal value: a text key.
        cboLifeArea.SelectedValue = _FDMatrixLifeArea.ToString

    End Sub

    ''' <summary>
    ''' Filters the support data by the _FDMatrixLifeArea field, not by the combo's value, so
    ''' callers set the field first. The initial combo gets the view and the goal combo a copied
    ''' table, so they keep separate positions and picking one does not move the other.
    ''' </summary>
    Private Sub cboLifeArea_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLifeArea.SelectedValueChanged
        'Bring down the appropriate Initial and Goal Threshold data based on the selected Life Area
        Dim dvMatrixLifeArea As DataView = New DataView
        Dim dtMatrixLifeArea As DataTable = New DataTable

        dvMatrixLifeArea.Table = _SupportMatrix
        dvMatrixLifeArea.RowFilter = "FDMatrixLifeAreKey = " & _FDMatrixLifeArea.ToString
        dtMatrixLifeArea = dvMatrixLifeArea.ToTable

        Me.cboInitialThreshold.DataSource = dvMatrixLifeArea
        Me.cboInitialThreshold.ValueMember = "FDMatrixThresholdKey"
        Me.cboInitialThreshold.DisplayMember = "ThresholdDescription"
        Me.cboInitialThreshold.SelectedValue = _InitialThreshold

        Me.cboGoalThreshold.DataSource = dtMatrixLifeArea
        Me.cboGoalThreshold.ValueMember = "FDMatrixThresholdKey"
        Me.cboGoalThreshold.DisplayMember = "ThresholdDescription"
        Me.cboGoalThreshold.SelectedValue = _GoalThreshold

    End Sub

    ''' <summary>
    ''' Runs only when the user changes the life area. It stores the new key, refills both threshold
    ''' combos and enables them for a real area; choosing the blank entry (0) leaves their enabled
    ''' state as it was.
    ''' </summary>
    Private Sub cboLifeArea_SelectionChangedCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLifeArea.SelectionChangeCommitted
        'This will fire only when the user selects the combo box and changes its selection
        _FDMatrixLifeArea = CInt(cboLifeArea.SelectedValue)
        ' Mono's combo box tells the new value before the commit: the thresholds are read again.
        cboLifeArea_SelectionChanged(sender, e)
        If _FDMatrixLifeArea > 0 Then
            cboInitialThreshold.Enabled = True
            cboGoalThreshold.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' "Goals" enables only goal controls and "Notes" only note controls. Any other value,
    ''' including the default, disables both sets.
    ''' </summary>
    Private Sub ControlActivation(Optional ByVal ControlString As String = "Deactivate")
        'Reactivates the entry controls

        If ControlString = "Goals" Then
            cboGoalDuration.Enabled = True
            uTxtGoal.Enabled = True
            uTxtGoalLetter.Enabled = True
            uTxtGoalNumber.Enabled = True
            uTxtRevisionNumber.Enabled = True
            uccTargetDate.Enabled = True
            uccCompleteDate.Enabled = True
            cboGoalThreshold.Enabled = True
            cboInitialThreshold.Enabled = True
        Else
            cboGoalDuration.Enabled = False
            uTxtGoal.Enabled = False
            uTxtGoalLetter.Enabled = False
            uTxtGoalNumber.Enabled = False
            uTxtRevisionNumber.Enabled = False
            uccTargetDate.Enabled = False
            uccCompleteDate.Enabled = False
            cboGoalThreshold.Enabled = False
            cboInitialThreshold.Enabled = False

        End If

        If ControlString = "Notes" Then
            uccNoteDate.Enabled = True
            uTxtNote.Enabled = True
        Else
            uccNoteDate.Enabled = False
            uTxtNote.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Puts the goal button into Save mode and fills the controls from the active row. Null
    ''' narrative, letter and dates become empty text.
    ''' </summary>
    Private Sub cmdEditGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditGoal.Click
        'NOTE: _GoalNumber: calling function sends Goal Number- a provided input value only on _NEW_ plans only.  Need to supply this value
        'from private variable regardless if called prior to table existing or renewing the form with an existing table
        'IF provided value is greater than the maximum value for the existing table, then the private variable gets placed in the 
        'appropriate textbox, since this value in the private variable would have been set when renewing the form

        If grdActions.ActiveRow IsNot Nothing Then
            cmdAddGoal.Text = "Save"
            ControlActivation("Goals")
            cboGoalDuration.SelectedValue = grdActions.ActiveRow.Cells("GoalDurationNumber").Value
            uTxtGoal.Text = IIf(IsDBNull(grdActions.ActiveRow.Cells("GoalNarrative").Value), String.Empty, grdActions.ActiveRow.Cells("GoalNarrative").Value.ToString)
            uTxtGoalLetter.Text = IIf(IsDBNull(grdActions.ActiveRow.Cells("GoalLetter").Value), String.Empty, grdActions.ActiveRow.Cells("GoalLetter").Value.ToString)
            uTxtGoalNumber.Text = _GoalNumber
            uTxtRevisionNumber.Text = _RevisionNumber

            If IsDBNull(grdActions.ActiveRow.Cells("TargetDate").Value) Then
                uccTargetDate.Text = ""
            Else
                uccTargetDate.Text = grdActions.ActiveRow.Cells("TargetDate").Value
            End If

            If IsDBNull(grdActions.ActiveRow.Cells("CompletedDate").Value) Then
                uccCompleteDate.Text = ""
            Else
                uccCompleteDate.Text = grdActions.ActiveRow.Cells("CompletedDate").Value
            End If

            ' Reselecting the life area as a text key refills the threshold lists when the value
            ' differs, before both thresholds are selected.
            cboLifeArea.SelectedValue = _FDMatrixLifeArea.ToString
            cboGoalThreshold.SelectedValue = _GoalThreshold
            cboInitialThreshold.SelectedValue = _InitialThreshold

            ControlActivation("Goals")

        Else

            MessageBox.Show("A row must be present and selected for this function!", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Puts the note button into Save mode and fills the note controls from the active row, turning
    ''' nulls into empty text.
    ''' </summary>
    Private Sub cmdEditNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditNote.Click
        If grdNotes.ActiveRow IsNot Nothing Then

            cmdAddNote.Text = "Save"
            ControlActivation("Notes")
            uccNoteDate.Text = IIf(IsDBNull(grdNotes.ActiveRow.Cells("NoteDate").Value), String.Empty, grdNotes.ActiveRow.Cells("NoteDate").Value)
            uTxtNote.Text = IIf(IsDBNull(grdNotes.ActiveRow.Cells("Narrative").Value), String.Empty, grdNotes.ActiveRow.Cells("Narrative").Value)

        Else

            MessageBox.Show("A row must be present and selected for this function!", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub


    ''' <summary>
    ''' Disables every editing button and entry control for users without EditCIApplications. It
    ''' never enables anything; Close and Print stay available.
    ''' </summary>
    Private Sub setSecurity()


        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then

            Me.cmdAddGoal.Enabled = False
            Me.cmdAddNote.Enabled = False

            Me.cmdDeleteGoal.Enabled = False
            Me.cmdDeleteNote.Enabled = False

            Me.cmdEditGoal.Enabled = False
            Me.cmdEditNote.Enabled = False

            Me.cboInitialThreshold.Enabled = False
            Me.cboGoalThreshold.Enabled = False

            Me.uTxtGoal.Enabled = False
            Me.uTxtGoalLetter.Enabled = False
            Me.uTxtGoalNumber.Enabled = False
            Me.uTxtNote.Enabled = False
            Me.uTxtRevisionNumber.Enabled = False

            Me.uccTargetDate.Enabled = False
            Me.uccNoteDate.Enabled = False
            Me.uccCompleteDate.Enabled = False

            Me.cboGoalDuration.Enabled = False
            Me.cboLifeArea.Enabled = False
            Me.cboGoalThreshold.Enabled = False
            Me.cboInitialThreshold.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Binds the entry controls through the base form to the working tables created at
    ''' construction. Later edits replace rows inside those same tables, so the bindings stay
    ''' attached.
    ''' </summary>
    Private Sub Bindfields()

        MyBase.BindField(Me.uTxtGoalLetter, "text", returnActionDT, "GoalLetter")
        MyBase.BindField(Me.uTxtGoal, "text", returnActionDT, "GoalNarrative")
        MyBase.BindField(Me.cboGoalDuration, "SelectedValue", returnActionDT, "GoalDurationNumber")
        MyBase.BindField(Me.uccTargetDate, "text", returnActionDT, "TargetDate")
        MyBase.BindField(Me.uccCompleteDate, "text", returnActionDT, "CompletedDate")
        MyBase.BindField(Me.uccNoteDate, "text", returnNotesDT, "NoteDate")
        MyBase.BindField(Me.uTxtNote, "text", returnNotesDT, "Narrative")

    End Sub
End Class
