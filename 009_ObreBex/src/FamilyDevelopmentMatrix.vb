Imports System.Data.SqlClient

''' <summary>
''' The family development work of an application (Central Intake): matrix assessments (a threshold,
''' points and note per life area) and action plans with their goals and notes.
''' </summary>
Public Class FamilyDevelopmentMatrix
    Inherits Base

    Public Sub New()
        MyBase.New()
    End Sub

    Private Function Command(ByVal sProcName As String, ByVal sKeyName As String, ByVal nKey As Integer) As SqlCommand
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add("@" & sKeyName, SqlDbType.Int).Value = nKey
        Return oCmd
    End Function

    ''' <summary>
    ''' The first result set of a read procedure taking one key, compressed.
    ''' </summary>
    Private Function Read(ByVal sProcName As String, ByVal sKeyName As String, ByVal nKey As Integer, ByVal sTableName As String) As Byte()
        ' The fill runs before CompressedObjectData is read, so the bytes returned hold the result
        ' just loaded under sTableName rather than what the object held before.
        FillFromSP(Command(sProcName, sKeyName, nKey), sTableName)
        Return CompressedObjectData
    End Function

    Private Sub Delete(ByVal sProcName As String, ByVal sKeyName As String, ByVal nKey As Integer)
        ' Runs the procedure with only the key and no transaction, so each delete here stands on
        ' its own rather than joining other saves.
        runSP(Command(sProcName, sKeyName, nKey))
    End Sub

    Public Function GetMatrixAssessmentList(ByVal nApplicationKey As Integer) As Byte()
        ' Every assessment of one application goes into the table FDMatrixAssessments;
        ' GetMatrixAssessment reads a single one by its own key.
        Return Read("FDMatrixAssessmentList_sel", "ApplicationKey", nApplicationKey, "FDMatrixAssessments")
    End Function

    Public Function GetMatrixAssessment(ByVal nFDMatrixAssessmentKey As Integer) As Byte()
        Return Read("FDMatrixAssessment_sel", "FDMatrixAssessmentKey", nFDMatrixAssessmentKey, "FDMatrixAssessment")
    End Function

    ''' <summary>
    ''' Saves one life area of an assessment; a key of 0 or less starts a new assessment. Returns the
    ''' assessment's key.
    ''' </summary>
    Public Function SaveMatrixAssessment(ByVal nFDMatrixAssessmentKey As Integer, ByVal nFDMatrixLifeAreaKey As Integer, ByVal nFDMatrixThresholdKey As Integer, _
                                         ByVal nPoints As Integer, ByVal sNote As String, ByVal nApplicationKey As Integer, ByVal dteAssessment As Date, _
                                         ByVal nScore As Integer, ByVal sDescription As String, ByVal nAssessmentTypeKey As Integer) As Integer
        Dim oCmd As SqlCommand = Command("FDMatrixAssessment_cod", "FDMatrixAssessmentKey", nFDMatrixAssessmentKey)
        With oCmd.Parameters
            ' The key goes in as InputOutput so the procedure can write back the key it used. The
            ' value is read back once runSP has finished, so a caller passing 0 for a new
            ' assessment gets the key the procedure wrote there.
            .Item("@FDMatrixAssessmentKey").Direction = ParameterDirection.InputOutput
            .Add("@FDMatrixLifeAreaKey", SqlDbType.Int).Value = nFDMatrixLifeAreaKey
            .Add("@FDMatrixThresholdKey", SqlDbType.Int).Value = nFDMatrixThresholdKey
            .Add("@Points", SqlDbType.Int).Value = nPoints
            ' Appending "" turns a Nothing note into an empty string, so the parameter is never
            ' null. Text past 4000 characters is cut off by the parameter's Size.
            .Add("@Note", SqlDbType.VarChar, 4000).Value = sNote & ""
            .Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
            .Add("@AssessmentDate", SqlDbType.DateTime).Value = dteAssessment
            .Add("@Score", SqlDbType.Int).Value = nScore
            .Add("@Description", SqlDbType.VarChar, 500).Value = sDescription & ""
            .Add("@AssessmentTypeKey", SqlDbType.Int).Value = nAssessmentTypeKey
        End With
        runSP(oCmd)
        Return CInt(oCmd.Parameters("@FDMatrixAssessmentKey").Value)
    End Function

    Public Sub DeleteMatrixAssessment(ByVal nFDMatrixAssessmentKey As Integer)
        Delete("FDMatrixAssessment_del", "FDMatrixAssessmentKey", nFDMatrixAssessmentKey)
    End Sub

    Public Function GetActionPlanList(ByVal nApplicationKey As Integer) As Byte()
        Return Read("FDActionPlanList_sel", "ApplicationKey", nApplicationKey, "FDActionPlans")
    End Function

    Public Function GetActionPlan(ByVal nFDActionPlanKey As Integer) As Byte()
        Return Read("FDActionPlan_sel", "FDActionPlanKey", nFDActionPlanKey, "FDActionPlan")
    End Function

    ''' <summary>
    ''' Saves an action plan; a key of 0 or less adds one. Returns the plan's key.
    ''' </summary>
    Public Function SaveActionPlan(ByVal nFDActionPlanKey As Integer, ByVal nApplicationKey As Integer, ByVal dteActionPlan As Date, ByVal nGoalNumber As Integer, _
                                   ByVal nRevisionNumber As Integer, ByVal nFDMatrixLifeAreaKey As Integer, ByVal nGoalThresholdNumber As Integer, _
                                   ByVal nInitialThresholdNumber As Integer) As Integer
        Dim oCmd As SqlCommand = Command("FDActionPlan_cod", "FDActionPlanKey", nFDActionPlanKey)
        With oCmd.Parameters
            ' As in SaveMatrixAssessment, the plan key is InputOutput so that a plan added with
            ' key 0 comes back with the key the procedure assigned. That key is what the goal and
            ' note saves take as nFDActionPlanKey.
            .Item("@FDActionPlanKey").Direction = ParameterDirection.InputOutput
            .Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
            .Add("@ActionPlanDate", SqlDbType.DateTime).Value = dteActionPlan
            .Add("@GoalNumber", SqlDbType.Int).Value = nGoalNumber
            .Add("@RevisionNumber", SqlDbType.Int).Value = nRevisionNumber
            .Add("@FDMatrixLifeAreaKey", SqlDbType.Int).Value = nFDMatrixLifeAreaKey
            .Add("@GoalThresholdNumber", SqlDbType.Int).Value = nGoalThresholdNumber
            .Add("@InitialThresholdNumber", SqlDbType.Int).Value = nInitialThresholdNumber
        End With
        runSP(oCmd)
        Return CInt(oCmd.Parameters("@FDActionPlanKey").Value)
    End Function

    Public Sub DeleteActionPlan(ByVal nFDActionPlanKey As Integer)
        Delete("FDActionPlan_del", "FDActionPlanKey", nFDActionPlanKey)
    End Sub

    Public Function GetActionPlanGoals(ByVal nFDActionPlanKey As Integer) As Byte()
        ' Goals are read by the plan's key, not the application's, into the table
        ' FDActionPlanGoals.
        Return Read("FDActionPlanGoals_sel", "FDActionPlanKey", nFDActionPlanKey, "FDActionPlanGoals")
    End Function

    ''' <summary>
    ''' Saves a goal of an action plan; a goal key of 0 or less adds one. A CompletedDate of
    ''' Date.MinValue (not completed) is stored as none.
    ''' </summary>
    Public Sub SaveActionPlanGoal(ByVal nFDActionPlanKey As Integer, ByVal nGoalDurationNumber As Integer, ByVal sGoalLetter As String, ByVal sNarrative As String, _
                                  ByVal dteTarget As Date, ByVal dteCompleted As Date, ByVal nFDActionPlanGoalKey As Integer)
        ' Unlike the plan and assessment saves, the goal key stays a plain input and the method
        ' returns nothing. A caller adding a goal does not learn its new key here and can read the
        ' goals again with GetActionPlanGoals.
        Dim oCmd As SqlCommand = Command("FDActionPlanGoals_cod", "FDActionPlanGoalKey", nFDActionPlanGoalKey)
        With oCmd.Parameters
            .Add("@FDActionPlanKey", SqlDbType.Int).Value = nFDActionPlanKey
            .Add("@GoalDurationNumber", SqlDbType.Int).Value = nGoalDurationNumber
            .Add("@GoalLetter", SqlDbType.VarChar, 5).Value = sGoalLetter & ""
            .Add("@Narrative", SqlDbType.VarChar, 4000).Value = sNarrative & ""
            .Add("@TargetDate", SqlDbType.DateTime).Value = dteTarget
            ' IIf yields an Object, so the parameter gets either DBNull.Value or the boxed date.
            ' Date.MinValue, meaning not completed, becomes NULL; any other completed date is
            ' stored as given.
            .Add("@CompletedDate", SqlDbType.DateTime).Value = IIf(dteCompleted = Date.MinValue, DBNull.Value, dteCompleted)
        End With
        runSP(oCmd)
    End Sub

    Public Sub DeleteActionPlanGoal(ByVal nFDActionPlanGoalKey As Integer)
        Delete("FDActionPlanGoals_del", "FDActionPlanGoalKey", nFDActionPlanGoalKey)
    End Sub

    Public Function GetActionPlanNotes(ByVal nFDActionPlanKey As Integer) As Byte()
        Return Read("FDActionPlanNotes_sel", "FDActionPlanKey", nFDActionPlanKey, "FDActionPlanNotes")
    End Function

    ''' <summary>
    ''' Saves a note of an action plan; a note key of 0 or less adds one.
    ''' </summary>
    Public Sub SaveActionPlanNote(ByVal nFDActionPlanKey As Integer, ByVal dteNote As Date, ByVal nFDActionPlanNoteKey As Integer, ByVal sNarrative As String, ByVal nUserKey As Integer)
        ' The note's user comes from the caller's nUserKey, not from the signed-in user, so the
        ' caller decides whose note it is.
        Dim oCmd As SqlCommand = Command("FDActionPlanNotes_cod", "FDActionPlanNoteKey", nFDActionPlanNoteKey)
        With oCmd.Parameters
            .Add("@FDActionPlanKey", SqlDbType.Int).Value = nFDActionPlanKey
            .Add("@NoteDate", SqlDbType.DateTime).Value = dteNote
            .Add("@Narrative", SqlDbType.VarChar, 4000).Value = sNarrative & ""
            .Add("@UserKey", SqlDbType.Int).Value = nUserKey
        End With
        runSP(oCmd)
    End Sub

    Public Sub DeleteActionPlanNote(ByVal nFDActionPlanNoteKey As Integer)
        ' Removes one note by its own key; the plan it belongs to is not passed.
        Delete("FDActionPlanNotes_del", "FDActionPlanNoteKey", nFDActionPlanNoteKey)
    End Sub
End Class
