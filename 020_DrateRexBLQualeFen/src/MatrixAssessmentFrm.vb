' Shows and edits one family development matrix assessment: twelve life areas, each scored by
' choosing a threshold. The constructor either builds a fresh twelve-row table for a new
' assessment or loads a saved one, then fills the header fields and binds the edit controls to
' that table. Activating a grid row fills the threshold list and the notes for that life area.
' Each column change on the table is copied back into a new table, which replaces the old one, and
' the average score is recomputed. Saving stores the table in the application, keyed by the
' assessment key, which is where LoadMatrix looks first.
Imports DrateRex.BL.Security
Imports DrateRex.BL.GardeRex.rptLifeStyles
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.QualeFen.DietAssessmentFrm
Imports System.Threading
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.QualeFen.ChildAssessmentFrm
Imports DrateRex.BL.EVDELINAgency

''' <summary>
''' Edit form for one matrix assessment; returnDT holds one row per life area and is replaced, not
''' edited in place, by reloadTable and save.
''' </summary>
Public Class MatrixAssessmentFrm
    Inherits RIAAFormBase
    ''' <summary>
    ''' WithEvents lets reloadTable handle ColumnChanging; reassigning the field moves that handler
    ''' to the new table.
    ''' </summary>
    Private WithEvents returnDT As New DataTable
    ''' <summary>
    ''' Rows linking life area and threshold keys to their descriptions, criteria and points;
    ''' reloadTable reads it, reloading it if still Nothing.
    ''' </summary>
    Private supportingTable As DataTable
    Private appkey As Integer
    Private application As BL.App.Application
    Private FDservice As New BL.App.FamilyDevelopmentMatrix
    Private agency As BL.AlleRix.Agency
    Private oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Private assessmentKey As Integer
    ''' <summary>
    ''' Set after any column change and cleared by save; it decides whether closing asks to save.
    ''' </summary>
    Private saveMe As Boolean = False


   
    ''' <summary>
    ''' A key of -1 means a new assessment. The steps run in order: the key comes first because
    ''' LoadGrid names the table with it; the grid must have rows before LoadRemainingFields reads
    ''' its first row; and binding needs returnDT to be set.
    ''' </summary>
    Public Sub New(ByVal FDMatrixAssessmentKey As Integer, ByVal oApplication As BL.App.Application, ByVal oAgency As Agency)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        application = oApplication
        appkey = application.ApplicationKey
        agency = oAgency

        If FDMatrixAssessmentKey = -1 Then
            ' For a new assessment the key comes from the service. It is called while returnDT
            ' still has no columns or rows.
            assessmentKey = FDservice.SaveFDMatrixAssessment(returnDT)
        Else
            assessmentKey = FDMatrixAssessmentKey
        End If

        If FDMatrixAssessmentKey = -1 Then
            LoadGrid()
        Else
            LoadMatrix(FDMatrixAssessmentKey)
        End If

        LoadSupportingTable()
        LoadRemainingFields(FDMatrixAssessmentKey)
        Bindfields()

        'set Security 
        setSecurity()
    End Sub

    ''' <summary>
    ''' Builds the twelve-row table for a new assessment. Each row has a life area key from 1 to 12
    ''' and a group: 1 for areas 1-3, 2 for areas 4-8, 3 for areas 9-12. Each row is dated today and
    ''' starts with 0 points, so the first average is 0.
    ''' </summary>
    Private Sub LoadGrid()
        ' The name matches the key under which save stores the table in the application and under
        ' which LoadMatrix looks for it.
        Me.returnDT.TableName = "FDAssessment - " + assessmentKey.ToString

        returnDT.Columns.Add().ColumnName = "FDMatrixAssessmentKey"
        returnDT.Columns.Add().ColumnName = "FDMatrixLifeAreaKey"
        ' The threshold is a number, as a stored assessment's is and as its list's keys are (Mono's combo
        ' box finds no key "1" for the number 1).
        returnDT.Columns.Add("FDMatrixThresholdKey", GetType(Integer))
        returnDT.Columns.Add().ColumnName = "MatrixLifeAreaDescription"
        returnDT.Columns.Add().ColumnName = "ThresholdDescription"
        returnDT.Columns.Add().ColumnName = "CriteriaDescription"
        returnDT.Columns.Add().ColumnName = "FDMatrixGroupKey"
        returnDT.Columns.Add().ColumnName = "MatrixGroupDescription"
        returnDT.Columns.Add().ColumnName = "AssessmentDate"
        returnDT.Columns.Add().ColumnName = "Score"
        returnDT.Columns.Add().ColumnName = "Description"
        ' The type keeps the type of the codes' keys its list is matched by (Mono's combo box finds
        ' no key 422 for the text "422", and the type chosen was lost at the next change).
        ' A new assessment is an initial one (code 421): every row starts with that type, which the
        ' type box bound to it shows.
        returnDT.Columns.Add("AssessmentTypeKey", GetType(Integer)).DefaultValue = 421
        returnDT.Columns.Add().ColumnName = "Points"
        returnDT.Columns.Add().ColumnName = "Note"
        returnDT.Columns.Add().ColumnName = "ApplicationKey"

        'INCOME
        Dim newRowIncome As DataRow = returnDT.NewRow()
        newRowIncome.Item("FDMatrixLifeAreaKey") = 1
        newRowIncome.Item("MatrixLifeAreaDescription") = "Income"
        newRowIncome.Item("FDMatrixGroupKey") = 1
        newRowIncome.Item("MatrixGroupDescription") = "Dominant Life Areas"
        newRowIncome.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowIncome.Item("Points") = 0

        'AdultEducation
        Dim newRowAdultEducation As DataRow = returnDT.NewRow()
        newRowAdultEducation.Item("FDMatrixLifeAreaKey") = 2
        newRowAdultEducation.Item("MatrixLifeAreaDescription") = "Adult Education"
        newRowAdultEducation.Item("FDMatrixGroupKey") = 1
        newRowAdultEducation.Item("MatrixGroupDescription") = "Dominant Life Areas"
        newRowAdultEducation.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowAdultEducation.Item("Points") = 0

        'Employment 
        Dim newRowEmployment As DataRow = returnDT.NewRow()
        newRowEmployment.Item("FDMatrixLifeAreaKey") = 3
        newRowEmployment.Item("MatrixLifeAreaDescription") = "Employment"
        newRowEmployment.Item("FDMatrixGroupKey") = 1
        newRowEmployment.Item("MatrixGroupDescription") = "Dominant Life Areas"
        newRowEmployment.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowEmployment.Item("Points") = 0

        'Housing 
        Dim newRowHousing As DataRow = returnDT.NewRow()
        newRowHousing.Item("FDMatrixLifeAreaKey") = 4
        newRowHousing.Item("MatrixLifeAreaDescription") = "Housing"
        newRowHousing.Item("FDMatrixGroupKey") = 2
        newRowHousing.Item("MatrixGroupDescription") = "Basic Needs"
        newRowHousing.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowHousing.Item("Points") = 0

        'Food 
        Dim newRowFood As DataRow = returnDT.NewRow()
        newRowFood.Item("FDMatrixLifeAreaKey") = 5
        newRowFood.Item("MatrixLifeAreaDescription") = "Food"
        newRowFood.Item("FDMatrixGroupKey") = 2
        newRowFood.Item("MatrixGroupDescription") = "Basic Needs"
        newRowFood.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowFood.Item("Points") = 0

        'Child Care 
        Dim newRowChildCare As DataRow = returnDT.NewRow()
        newRowChildCare.Item("FDMatrixLifeAreaKey") = 6
        newRowChildCare.Item("MatrixLifeAreaDescription") = "Child Care"
        newRowChildCare.Item("FDMatrixGroupKey") = 2
        newRowChildCare.Item("MatrixGroupDescription") = "Basic Needs"
        newRowChildCare.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowChildCare.Item("Points") = 0

        'Health Care 
        Dim newRowHealthCare As DataRow = returnDT.NewRow()
        newRowHealthCare.Item("FDMatrixLifeAreaKey") = 7
        newRowHealthCare.Item("MatrixLifeAreaDescription") = "Health Care"
        newRowHealthCare.Item("FDMatrixGroupKey") = 2
        newRowHealthCare.Item("MatrixGroupDescription") = "Basic Needs"
        newRowHealthCare.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowHealthCare.Item("Points") = 0

        'Transportation 
        Dim newRowTransportation As DataRow = returnDT.NewRow()
        newRowTransportation.Item("FDMatrixLifeAreaKey") = 8
        newRowTransportation.Item("MatrixLifeAreaDescription") = "Transportation"
        newRowTransportation.Item("FDMatrixGroupKey") = 2
        newRowTransportation.Item("MatrixGroupDescription") = "Basic Needs"
        newRowTransportation.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowTransportation.Item("Points") = 0

        'Utilities 
        Dim newRowUtilities As DataRow = returnDT.NewRow()
        newRowUtilities.Item("FDMatrixLifeAreaKey") = 9
        newRowUtilities.Item("MatrixLifeAreaDescription") = "Utilities"
        newRowUtilities.Item("FDMatrixGroupKey") = 3
        newRowUtilities.Item("MatrixGroupDescription") = "Factors"
        newRowUtilities.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowUtilities.Item("Points") = 0

        'Support Systems 
        Dim newRowSupportSystems As DataRow = returnDT.NewRow()
        newRowSupportSystems.Item("FDMatrixLifeAreaKey") = 10
        newRowSupportSystems.Item("MatrixLifeAreaDescription") = "Support Systems"
        newRowSupportSystems.Item("FDMatrixGroupKey") = 3
        newRowSupportSystems.Item("MatrixGroupDescription") = "Factors"
        newRowSupportSystems.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowSupportSystems.Item("Points") = 0

        'Family Interaction 
        Dim newRowFamilyInteraction As DataRow = returnDT.NewRow()
        newRowFamilyInteraction.Item("FDMatrixLifeAreaKey") = 11
        newRowFamilyInteraction.Item("MatrixLifeAreaDescription") = "Family Interaction"
        newRowFamilyInteraction.Item("FDMatrixGroupKey") = 3
        newRowFamilyInteraction.Item("MatrixGroupDescription") = "Factors"
        newRowFamilyInteraction.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowFamilyInteraction.Item("Points") = 0

        'Addictions 
        Dim newRowAddictions As DataRow = returnDT.NewRow()
        newRowAddictions.Item("FDMatrixLifeAreaKey") = 12
        newRowAddictions.Item("MatrixLifeAreaDescription") = "Addictions"
        newRowAddictions.Item("FDMatrixGroupKey") = 3
        newRowAddictions.Item("MatrixGroupDescription") = "Factors"
        newRowAddictions.Item("AssessmentDate") = Date.Today.ToShortDateString
        newRowAddictions.Item("Points") = 0


        ' The insert positions follow the life area keys, so row index n holds life area n+1.
        returnDT.Rows.InsertAt(newRowIncome, 0)
        returnDT.Rows.InsertAt(newRowAdultEducation, 1)
        returnDT.Rows.InsertAt(newRowEmployment, 2)
        returnDT.Rows.InsertAt(newRowHousing, 3)
        returnDT.Rows.InsertAt(newRowFood, 4)
        returnDT.Rows.InsertAt(newRowChildCare, 5)
        returnDT.Rows.InsertAt(newRowHealthCare, 6)
        returnDT.Rows.InsertAt(newRowTransportation, 7)
        returnDT.Rows.InsertAt(newRowUtilities, 8)
        returnDT.Rows.InsertAt(newRowSupportSystems, 9)
        returnDT.Rows.InsertAt(newRowFamilyInteraction, 10)
        returnDT.Rows.InsertAt(newRowAddictions, 11)

        Me.grdLifeAreas.DataSource = returnDT
        Me.grdLifeAreas.DataBind()
    End Sub

    ''' <summary>
    ''' A saved table is fetched from the service only when online and the application holds no copy
    ''' under this key. Otherwise the copy kept by an earlier save is used.
    ''' </summary>
    Private Sub LoadMatrix(ByVal FDMatrixAssessmentKey As Integer)
        If (application.IsOnline) And (IsNothing(application.FamilyDevelopmentMatrixAssessment("FDAssessment - " + FDMatrixAssessmentKey.ToString))) Then
            returnDT = FDservice.LoadMatrixData(FDMatrixAssessmentKey)
            Me.grdLifeAreas.DataSource = returnDT
        Else
            returnDT = application.FamilyDevelopmentMatrixAssessment("FDAssessment - " + FDMatrixAssessmentKey.ToString)
            Me.grdLifeAreas.DataSource = returnDT
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the threshold list for the activated life area. Each area owns five consecutive
    ''' threshold keys, from 5*key-4 for Thriving down to 5*key for Crisis. For example, life area 3
    ''' (Employment) gets keys 11 to 15, and key 13 is Stable at 6 points.
    ''' </summary>
    Private Sub grdLifeAreas_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdLifeAreas.AfterRowActivate
        Dim rowindex As Integer = grdLifeAreas.ActiveRow.Index

        'set up combo box
        Dim scoreDT As New DataTable
        Dim lifeareakey As Integer = CInt(grdLifeAreas.Rows(rowindex).Cells("FDMatrixLifeAreaKey").Value)
        scoreDT.TableName = "Score"
        scoreDT.Columns.Add("FDMatrixThresholdKey", GetType(Integer))
        scoreDT.Columns.Add().ColumnName = "ThresholdDescription"
        scoreDT.Columns.Add().ColumnName = "Points"

        ' Blank first entry, with key 0 and -1 points, for a row that has no threshold yet.
        Dim newRow0 As DataRow = scoreDT.NewRow()
        newRow0.Item(0) = 0
        newRow0.Item(1) = " "
        newRow0.Item(2) = -1

        Dim newRow1 As DataRow = scoreDT.NewRow()
        newRow1.Item(0) = 5 * lifeareakey - 4
        newRow1.Item(1) = "10 - Thriving"
        newRow1.Item(2) = 10

        Dim newRow2 As DataRow = scoreDT.NewRow()
        newRow2.Item(0) = 5 * lifeareakey - 3
        newRow2.Item(1) = "8 - Self-Sufficient"
        newRow2.Item(2) = 8

        Dim newRow3 As DataRow = scoreDT.NewRow()
        newRow3.Item(0) = 5 * lifeareakey - 2
        newRow3.Item(1) = "6 - Stable"
        newRow3.Item(2) = 6

        Dim newRow4 As DataRow = scoreDT.NewRow()
        newRow4.Item(0) = 5 * lifeareakey - 1
        newRow4.Item(1) = "4 - Vulnerable"
        newRow4.Item(2) = 4

        Dim newRow5 As DataRow = scoreDT.NewRow()
        newRow5.Item(0) = 5 * lifeareakey - 0
        newRow5.Item(1) = "0 - Crisis"
        newRow5.Item(2) = 0

        scoreDT.Rows.InsertAt(newRow0, 0)
        scoreDT.Rows.InsertAt(newRow1, 1)
        scoreDT.Rows.InsertAt(newRow2, 2)
        scoreDT.Rows.InsertAt(newRow3, 3)
        scoreDT.Rows.InsertAt(newRow4, 4)
        scoreDT.Rows.InsertAt(newRow5, 5)

        Me.cboMatrixScore.DataSource = scoreDT
        Me.cboMatrixScore.DisplayMember = "ThresholdDescription"
        Me.cboMatrixScore.ValueMember = "FDMatrixThresholdKey"

        ' ToString turns a DBNull note into an empty string, so empty or null notes both clear the
        ' box.
        If String.IsNullOrEmpty(grdLifeAreas.Rows(rowindex).Cells("Note").Value.ToString()) Then
            Me.UTxtNotes.Text = ""
        Else
            Me.UTxtNotes.Text = CStr(grdLifeAreas.Rows(rowindex).Cells("Note").Value)
        End If

        ' An empty threshold cell sets the selection to -1, a key none of the list's entries has.
        If String.IsNullOrEmpty(grdLifeAreas.Rows(rowindex).Cells("FDMatrixThresholdKey").Value.ToString()) Then
            Me.cboMatrixScore.SelectedValue = -1
        Else
            Me.cboMatrixScore.SelectedValue = grdLifeAreas.Rows(rowindex).Cells("FDMatrixThresholdKey").Value
        End If


        ' Rebinds the controls and redraws the grid so both show the current returnDT, since
        ' handlers may have replaced it.
        Bindfields()
        ReDrawGrid()

    End Sub


    ''' <summary>
    ''' Asks about saving only when a change was made since the last save. The form returns OK
    ''' whether or not the user saves.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        If saveMe Then
            Dim result As DialogResult = MessageBox.Show("Save Changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            If result = DialogResult.Yes Then
                save()
            End If
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        save()

    End Sub

    ''' <summary>
    ''' Requires the EditCIApplications right; without it nothing is stored and the user is told.
    ''' Each row is stamped with the form's description and the application key. The renamed copy
    ''' then replaces returnDT and is stored in the application under its name.
    ''' </summary>
    Private Sub save()
        If oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) Then

            If returnDT IsNot Nothing OrElse returnDT.Rows.Count = 0 Then

                Dim copyDT As DataTable = returnDT.Copy()

                For Each Row As DataRow In copyDT.Rows
                    Row("Description") = Me.uTxtDescription.Text
                    Row("ApplicationKey") = appkey.ToString()
                Next

                copyDT.TableName = "FDAssessment - " + assessmentKey.ToString

                ' The old table is cleared before the field is pointed at the copy.
                returnDT.Clear()
                returnDT = copyDT.Copy()
                ' AcceptChanges marks every row unchanged, so the stored table carries no pending
                ' edits.
                returnDT.AcceptChanges()
                application.FamilyDevelopmentMatrixAssessment(returnDT.TableName) = returnDT
            End If
        Else
            MessageBox.Show("All changes will not be saved! you do not have permission granted by system administrator", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Runs even without permission, so the grid shows returnDT as it stands and the unsaved
        ' flag is cleared.
        ReDrawGrid()
        saveMe = False
    End Sub

    ''' <summary>
    ''' Builds an empty table with the same column names as LoadGrid, but every column is untyped
    ''' and the table name is not keyed by the assessment.
    ''' </summary>
    Private Sub CreateReturnTable()
        returnDT = New DataTable
        returnDT.TableName = "FDMatrixAssessment"

        returnDT.Columns.Add().ColumnName = "FDMatrixAssessmentKey"
        returnDT.Columns.Add().ColumnName = "FDMatrixLifeAreaKey"
        returnDT.Columns.Add().ColumnName = "FDMatrixThresholdKey"
        returnDT.Columns.Add().ColumnName = "MatrixLifeAreaDescription"
        returnDT.Columns.Add().ColumnName = "ThresholdDescription"
        returnDT.Columns.Add().ColumnName = "CriteriaDescription"
        returnDT.Columns.Add().ColumnName = "FDMatrixGroupKey"
        returnDT.Columns.Add().ColumnName = "MatrixGroupDescription"
        returnDT.Columns.Add().ColumnName = "Note"
        returnDT.Columns.Add().ColumnName = "AssessmentDate"
        returnDT.Columns.Add().ColumnName = "Score"
        returnDT.Columns.Add().ColumnName = "Description"
        returnDT.Columns.Add().ColumnName = "AssessmentTypeKey"
        returnDT.Columns.Add().ColumnName = "Points"
        returnDT.Columns.Add().ColumnName = "ApplicationKey"

    End Sub
    Private Sub ReDrawGrid()
        Me.grdLifeAreas.DataSource = returnDT
        Me.grdLifeAreas.DataBind()
    End Sub


    ''' <summary>
    ''' The service's support rows, used by reloadTable to fill in descriptions and points.
    ''' </summary>
    Private Sub LoadSupportingTable()
        supportingTable = FDservice.LoadSupportData()
    End Sub

    ''' <summary>
    ''' Header fields are taken from the grid's first row, so the grid must already have rows.
    ''' Assessment types are codes in category 56, and a new assessment shows type 421.
    ''' </summary>
    Private Sub LoadRemainingFields(ByVal FDAssessmentKey As Integer)

        Dim assessmentTypeDV As New DataView
        Dim total As Integer = 0
        assessmentTypeDV.Table = FDservice.LoadMatrixCodeData()
        assessmentTypeDV.RowFilter = "CategoryKey = 56"
        Me.uTxtDate.Text = CDate(Me.grdLifeAreas.DataSource.Rows(0).Item("AssessmentDate").ToString()).ToShortDateString()
        Me.uTxtDescription.Text = Me.grdLifeAreas.DataSource.Rows(0).Item("Description").ToString()

        Me.cboAssessmentType.DataSource = assessmentTypeDV
        Me.cboAssessmentType.DisplayMember = "CodeDescription"
        Me.cboAssessmentType.ValueMember = "CodeKey"
        Me.cboAssessmentType.SelectedValue = IIf(FDAssessmentKey = -1, "421", Me.grdLifeAreas.DataSource.Rows(0).Item("AssessmentTypeKey").ToString())

        For Each row As DataRow In Me.grdLifeAreas.DataSource.Rows
            ' Every row's Points must convert to an integer here. New rows start at 0, and loaded
            ' rows carry whatever the service returned.
            total = total + CInt(row("Points").ToString())
        Next

        ' The shown score is the mean over the twelve life areas, rounded by CInt. For example, a
        ' total of 70 gives 5.83, shown as 6.
        Me.uLblScore.Text = CInt(total / 12).ToString()

    End Sub

    ''' <summary>
    ''' Prints the table the grid shows, with the first row's date, the head of household, the
    ''' agency and today's date in the header. If there are no rows, it shows a message and builds
    ''' no report.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim rpt As rptFamDevMatrix = New rptFamDevMatrix()
        Dim newDT As DataTable
        newDT = CType(Me.grdLifeAreas.DataSource, DataTable)

        If (Not newDT Is Nothing) AndAlso (newDT.Rows.Count > 0) Then
            rpt.txtAssessmentDate.Text = CDate(newDT.Rows(0)("AssessmentDate").ToString()).ToShortDateString()
            rpt.txtHOH.Text = application.HOH.FullNameReversed.ToString()
            rpt.txtAgencyName.Text = agency.AgencyName
            rpt.txtReportDate.Text = Date.Now.ToShortDateString()
            rpt.LifeAreaTable = newDT
            rpt.DataSource = newDT
            rpt.Run()
            ZennoLio.ReportViewer.ViewReport(rpt.Document)
        Else
            MessageBox.Show("Family Development Matrix report has no data. ", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Without the edit right, every input and Save are disabled. Print and Close stay usable.
    ''' </summary>
    Private Sub setSecurity()
        If oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditCIApplications) = False Then
            cmdSave.Enabled = False
            uTxtDate.Enabled = False
            uTxtDescription.Enabled = False
            UTxtNotes.Enabled = False
            cboAssessmentType.Enabled = False
            cboMatrixScore.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Called again each time returnDT is replaced, so the controls follow the current table and
    ''' not one that was dropped.
    ''' </summary>
    Private Sub Bindfields()
        MyBase.BindField(cboAssessmentType, "SelectedValue", returnDT, "AssessmentTypeKey")
        MyBase.BindField(cboMatrixScore, "SelectedValue", returnDT, "FDMatrixThresholdKey")
        MyBase.BindField(uTxtDate, "text", returnDT, "AssessmentDate")
        MyBase.BindField(UTxtNotes, "text", returnDT, "Note")
        MyBase.BindField(uTxtDescription, "text", returnDT, "Description")
    End Sub

    ''' <summary>
    ''' Runs on each column change of returnDT. It copies the form's fields into the active row of a
    ''' copy, looks up that row's descriptions and points, makes the copy the new returnDT and
    ''' recomputes the average.
    ''' </summary>
    Private Sub reloadTable() Handles returnDT.ColumnChanging
        ' The rows LoadGrid fills before the grid shows them are no edit: there is no active row yet.
        If Me.grdLifeAreas.ActiveRow Is Nothing Then Exit Sub
        Dim index As Integer = Me.grdLifeAreas.ActiveRow.Index
        Dim TotalScore As Integer = 0

        If supportingTable Is Nothing Then
            LoadSupportingTable()
        End If

        ' The edits go to a copy rather than to returnDT, so they raise no further ColumnChanging
        ' event on the table being handled.
        Dim tempDT As DataTable = returnDT.Copy()
        Dim row As DataRow = tempDT.Rows(index)
        ' A row not yet stored has no assessment key; -1 is written in its place.
        If IsDBNull(Me.grdLifeAreas.Rows(index).Cells("FDMatrixAssessmentKey").Value) Then
            row("FDMatrixAssessmentKey") = -1
        Else
            row("FDMatrixAssessmentKey") = Me.grdLifeAreas.Rows(index).Cells("FDMatrixAssessmentKey").Value
        End If
        row("FDMatrixLifeAreaKey") = Me.grdLifeAreas.Rows(index).Cells("FDMatrixLifeAreaKey").Value
        row("FDMatrixThresholdKey") = Me.cboMatrixScore.SelectedValue
        row("Note") = Me.UTxtNotes.Text.ToString()
        ' CDate fails if the date box holds text that is not a date.
        row("AssessmentDate") = CDate(Me.uTxtDate.Text.ToString())
        row("AssessmentTypeKey") = Me.cboAssessmentType.SelectedValue
        row("Description") = Me.uTxtDescription.Text.ToString()
        ' CInt also turns the unrounded average that this handler writes, such as "5.833", into a
        ' whole number.
        row("Score") = CInt(Me.uLblScore.Text)

        ' Keys are compared as strings, so an integer key in one table matches the text form of
        ' the same key in the other. The loop stops at the first threshold match.
        For Each r As DataRow In supportingTable.Rows
            If r("FDMatrixLifeAreKey").ToString().Equals(row("FDMatrixLifeAreaKey").ToString()) Then
                row("MatrixLifeAreaDescription") = r("MatrixLifeAreaDescription").ToString()
            End If
            If r("FDMatrixThresholdKey").ToString().Equals(row("FDMatrixThresholdKey").ToString()) Then
                row("ThresholdDescription") = r("ThresholdDescription").ToString()
                row("CriteriaDescription") = r("CriteriaDescription").ToString()
                row("Points") = r("Points").ToString()
                Exit For
            End If
        Next

        tempDT.AcceptChanges()
        ' The field is pointed at a fresh copy, so the WithEvents handler follows it and the grid
        ' is rebound below.
        returnDT = tempDT.Copy()
        returnDT.AcceptChanges()

        For Each r As DataRow In returnDT.Rows
            ' Points that are not numeric, such as a threshold with no support row, count as 0.
            If IsNumeric(r("Points").ToString()) Then
                TotalScore = TotalScore + CInt(r("Points").ToString())
            Else
                TotalScore = TotalScore + 0
            End If
        Next
        
        ReDrawGrid()
        ' Rebinding resets the grid, so the row the user was editing is activated again by its
        ' index.
        grdLifeAreas.Rows(index).Activate()
        ' Unlike LoadRemainingFields, this average is not rounded. A total of 70 shows as
        ' 5.8333333333333333.
        Me.uLblScore.Text = (TotalScore / 12).ToString()
        Bindfields()


        saveMe = True
    End Sub

End Class
