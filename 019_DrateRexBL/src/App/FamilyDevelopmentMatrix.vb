' Loads and saves family development matrix assessments, action plans, their goals and notes, and
' report data. Reads come either from a local DataSet file, whose path is AppPath joined to an
' application setting, or from service proxy calls whose results go through
' Compression.DecompressDataTable or DecompressDataSet. Save methods walk the rows of a
' caller-supplied DataTable, convert each column from its string form, and make one proxy call per
' row. SaveFDMatrixAssessment carries the key returned by the first inserted row into every later
' row, so one save groups all its rows under one assessment.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports Normetra.Utils

Namespace App

  Public Class FamilyDevelopmentMatrix
    Inherits [Base]

    Public Function LoadSupportData() As DataTable


      ' The path is AppPath joined to the "matrixdata" setting; LoadSupportDataSet reads the same
      ' file.
      Dim ds As DataSet = GetDS(AppPath & oUser.ApplicationSettings("matrixdata"))
      Dim dt As DataTable = ds.Tables("FamilyDevelopmentSupportMatrix")

      ' When the local file lacks a table by that name, the service copy is fetched and
      ' decompressed instead.
      If dt Is Nothing Then
        dt = Compression.DecompressDataTable(RIAAWServiceProxy.getFamilyDevelopmentMatrix(True), "")
      End If

      Return dt

    End Function
    ''' <summary>
    ''' Returns the whole DataSet from the "matrixdata" file, so callers can reach tables besides
    ''' FamilyDevelopmentSupportMatrix.
    ''' </summary>
    Public Function LoadSupportDataSet() As DataSet
      Dim ds As DataSet = GetDS(AppPath & oUser.ApplicationSettings("matrixdata"))
      Return ds
    End Function

    Public Function LoadMatrixData(ByVal FDMatrixAssessmentKey As Integer) As DataTable

      Dim dt As DataTable

      dt = Compression.DecompressDataTable(RIAAWServiceProxy.GetFDMatrixAssessment(FDMatrixAssessmentKey), "")
      Return dt

    End Function

    Public Function LoadMatrixCodeData() As DataTable
      Dim dt As DataTable
      ' Only the first table of the "CodesData" file is returned, whatever its name.
      dt = GetDS(AppPath & oUser.ApplicationSettings("CodesData")).Tables(0)
      Return dt
    End Function
    Public Function LoadActionPlanGoalsData(ByVal FDActionPlanKey As Integer) As DataTable
      'This data is served by the web service, which sends compressed DataTables.
      Dim dt As DataTable
      dt = Compression.DecompressDataTable(RIAAWServiceProxy.GetFDActionPlanGoals(FDActionPlanKey), "")
      Return dt
    End Function
    Public Function LoadNoteData(ByVal FDActionPlanKey As Integer) As DataTable
      Dim dt As DataTable

      dt = Compression.DecompressDataTable(RIAAWServiceProxy.GetFDActionPlanNotes(FDActionPlanKey), "")

      Return dt
    End Function
    Public Sub DeleteActionPlan(ByVal ActionPlanKey As Integer)
      RIAAWServiceProxy.DeleteFDActionPlan(ActionPlanKey)
    End Sub
    Public Sub DeleteActionPlanNote(ByVal ActionPlanNoteKey As Integer)
      RIAAWServiceProxy.DeleteFDActionPlanNotes(ActionPlanNoteKey)
    End Sub

    ''' <summary>
    ''' Returns the assessment key produced by an insert, or 0 when every stored row was an update
    ''' or no row was stored.
    ''' </summary>
    Public Function SaveFDMatrixAssessment(ByVal returnDT As DataTable) As Integer
      Dim returnValue As Integer = 0
      Dim ApplicationKey As Integer
      Dim AssessmentDate As DateTime
      Dim AssessmentTypeKey As Integer
      Dim FDMatrixAssessmentKey As Integer
      Dim FDMatrixLifeAreaKey As Integer
      Dim FDMatrixThresholdKey As Integer
      Dim Note As String
      Dim Description As String
      Dim Score As Integer
      Dim Points As Integer

      For Each oRow As DataRow In returnDT.Rows
        ' A life area left without a score is not stored (its threshold and score are empty).
        If String.IsNullOrEmpty(oRow("FDMatrixThresholdKey").ToString.Trim) Then Continue For
        ' Once a save has returned a key, every later row uses it. Example: rows A and B both
        ' without a key: A is sent with -1, the service returns 57, and B is then sent with 57 and
        ' updated.
        If returnValue > 0 Then
          FDMatrixAssessmentKey = returnValue
        ElseIf String.IsNullOrEmpty(oRow("FDMatrixAssessmentKey").ToString.Trim) Then
          ' -1 routes the row to the branch below that keeps the service's return value.
          FDMatrixAssessmentKey = -1
        Else
          FDMatrixAssessmentKey = CInt(oRow("FDMatrixAssessmentKey").ToString)
        End If
        FDMatrixLifeAreaKey = CInt(oRow("FDMatrixLifeAreaKey").ToString)
        FDMatrixThresholdKey = CInt(oRow("FDMatrixThresholdKey").ToString)
        Points = CInt(oRow("Points").ToString)
        Note = IIf(IsDBNull(oRow("Note").ToString), "", oRow("Note").ToString)
        Description = IIf(IsDBNull(oRow("Description").ToString), "", oRow("Description").ToString)
        ApplicationKey = CInt(oRow("ApplicationKey").ToString)
        AssessmentDate = CDate(oRow("AssessmentDate").ToString)
        Score = CInt(oRow("Score").ToString)
        AssessmentTypeKey = CInt(oRow("AssessmentTypeKey").ToString)

        ' Only the branch for a non-positive key keeps the service result; updates of existing
        ' keys discard it.
        If FDMatrixAssessmentKey > 0 Then
          RIAAWServiceProxy.UpdateFDMatrixAssessment(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey)
        Else
          returnValue = RIAAWServiceProxy.UpdateFDMatrixAssessment(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey)
        End If

      Next
      'If we have just updated data then we need to return 0 and not the AssessmentKey
      If returnValue = 0 AndAlso FDMatrixAssessmentKey > 0 Then
        ' Here FDMatrixAssessmentKey holds the key of the last stored row, which is positive for
        ' an all-update save.
        Return 0
      Else
        ' Also 0 when the table is empty or every row was skipped, since neither variable changed.
        Return returnValue
      End If


    End Function
    Public Sub UpdateActionPlanGoals(ByVal returnDT As DataTable)
      Dim goalkey As Integer
      Dim FDActionPlanKey As Integer
      Dim GoalDurationNumber As Integer
      Dim GoalLetter As String
      Dim GoalNarrative As String
      Dim TargetDate As DateTime
      Dim CompletedDate As DateTime

      For Each oRow As DataRow In returnDT.Rows

        ' An empty or negative plan key is sent as 0. Example: -3 becomes 0, while 12 is sent as
        ' 12.
        If String.IsNullOrEmpty(oRow("FDActionPlanKey").ToString) OrElse oRow("FDActionPlanKey") < 0 Then
          FDActionPlanKey = 0
        Else
          FDActionPlanKey = CInt(oRow("FDActionPlanKey").ToString)
        End If

        ' An empty goal key is sent as 0.
        If String.IsNullOrEmpty(oRow("FDActionPlanGoalKey").ToString) Then
          goalkey = 0
        Else
          goalkey = CInt(oRow("FDActionPlanGoalKey").ToString)
        End If

        If String.IsNullOrEmpty(oRow("GoalDurationNumber").ToString) Then
          GoalDurationNumber = 0
        Else
          GoalDurationNumber = CInt(oRow("GoalDurationNumber").ToString)
        End If

        GoalLetter = IIf(IsDBNull(oRow("GoalLetter").ToString), "", oRow("GoalLetter").ToString)
        GoalNarrative = IIf(IsDBNull(oRow("GoalNarrative").ToString), "", oRow("GoalNarrative").ToString)
        ' An empty TargetDate becomes Nothing, which for a DateTime is its default value; any
        ' other text is converted to a date on assignment.
        TargetDate = IIf(oRow("TargetDate").ToString = "", Nothing, oRow("TargetDate").ToString)
        ' CompletedDate follows the same rule, but converts the column value itself rather than
        ' its string.
        If oRow("CompletedDate").ToString = "" Then
          CompletedDate = Nothing
        Else
          CompletedDate = CDate(oRow("CompletedDate"))
        End If
        RIAAWServiceProxy.SaveFDActionPlanGoals(FDActionPlanKey, GoalDurationNumber, GoalLetter, GoalNarrative, TargetDate, CompletedDate, goalkey)

      Next

    End Sub
    ''' <summary>
    ''' Unlike the goals, no column is checked for emptiness, so an empty key, date or user value
    ''' makes CInt or CDate throw and stops the loop, with earlier rows already sent.
    ''' </summary>
    Public Sub UpdateActionPlanNotes(ByVal returnDT As DataTable)
      Dim FDActionPlanKey As Integer
      Dim FDActionPlanNoteKey As Integer
      Dim NoteDate As DateTime
      Dim UserKey As Integer
      Dim Narrative As String = ""

      For Each oRow As DataRow In returnDT.Rows
        FDActionPlanNoteKey = CInt(oRow("FDActionPlanNoteKey").ToString)
        NoteDate = CDate(oRow("NoteDate").ToString)
        UserKey = CInt(oRow("UserKey").ToString)
        FDActionPlanKey = CInt(oRow("FDActionPlanKey").ToString)
        Narrative = IIf(IsDBNull(oRow("Narrative").ToString), "", oRow("Narrative").ToString)
        RIAAWServiceProxy.SaveFDActionPlanNotes(FDActionPlanKey, NoteDate, UserKey, Narrative, FDActionPlanNoteKey)
      Next
    End Sub
    ''' <summary>
    ''' Passes every argument to SaveFDActionPlan and returns its integer result unchanged.
    ''' </summary>
    Public Function SaveNewActionPlan(ByVal FDActionPlanKey As Integer, ByVal Applicationkey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer) As Integer
      Dim returnValue As Integer = RIAAWServiceProxy.SaveFDActionPlan(FDActionPlanKey, Applicationkey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber)

      Return returnValue
    End Function

    ''' <summary>
    ''' Makes the same service call as LoadMatrixData.
    ''' </summary>
    Public Function rptFamilyDevelopmentMatrix(ByVal MatrixAssessmentKey As Integer) As DataTable
      Return Compression.DecompressDataTable(RIAAWServiceProxy.GetFDMatrixAssessment(MatrixAssessmentKey), "")
    End Function
    Public Function rptActionPlanReport(ByVal ActionPlanKey As Integer) As DataTable
      ' Uses RIAAReportProxy rather than RIAAWServiceProxy.
      Return Compression.DecompressDataTable(RIAAReportProxy.GetActionPlanReport(ActionPlanKey), "")
    End Function

    Public Function rptMatrixAScoreSheet(ByVal MatrixAssessmentKey1 As Integer, Optional ByVal MatrixAssessmentKey2 As Integer = 0, Optional ByVal MatrixAssessmentKey3 As Integer = 0, Optional ByVal MatrixAssessmentKey4 As Integer = 0) As DataSet
      ' Keys left out are sent as 0.
      Return Compression.DecompressDataSet(RIAAReportProxy.GetFamilyMatrixScoreSheet(MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4))
    End Function
    Public Function GetActionPlan(ByVal ActionPlanKey As Integer) As DataTable
      Return Compression.DecompressDataTable(RIAAWServiceProxy.GetFDActionPlan(ActionPlanKey), "")
    End Function
  End Class

End Namespace
