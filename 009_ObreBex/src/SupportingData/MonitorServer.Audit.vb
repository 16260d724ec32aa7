Imports System.Data.SqlClient

Namespace SupportingData
''' <summary>
''' Auditing an application: the audit questions, their categories and answers, the answers an
''' application's audit gave, its completion, and the audit statistics of a program year.
''' </summary>
Partial Public Class MonitorServer

    ''' <summary>
    ''' The procedure's first result set, compressed as a DataSet (the client reads Tables(0)).
    ''' </summary>
    Private Function AuditData(ByVal oCmd As SqlCommand) As Byte()
        Return RunSPCompressedDS(oCmd)
    End Function

    Private Function AuditCommand(ByVal sProcName As String, ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As SqlCommand
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
        oCmd.Parameters.Add("@IsState", SqlDbType.Bit).Value = IsState
        oCmd.Parameters.Add("@ActiveOnly", SqlDbType.Bit).Value = ActiveOnly
        Return oCmd
    End Function

    Public Function GetAuditQuestionCategories() As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "AuditQuestionCategories_sel"
        Return AuditData(oCmd)
    End Function

    Public Function GetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As Byte()
        Return AuditData(AuditCommand("AuditQuestions_sel", AgencyKey, IsState, ActiveOnly))
    End Function

    Public Function GetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As Byte()
        Return AuditData(AuditCommand("AuditQuestionAnswers_sel", AgencyKey, IsState, ActiveOnly))
    End Function

    Public Function GetAuditQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean) As Byte()
        Dim oCmd As SqlCommand = AuditCommand("AuditQuestionsAnswered_sel", AgencyKey, IsState, ActiveOnly)
        oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
        Return AuditData(oCmd)
    End Function

    ''' <summary>
    ''' Keeps the answers and comments an application's audit gives a question; an answer key of -1
    ''' keeps the stored answer.
    ''' </summary>
    Public Sub UpdQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, _
                                    ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "AuditQuestionsAnswered_upd"
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@QuestionKey", SqlDbType.Int).Value = QuestionKey
            .Parameters.Add("@AgencyQuestionAnswerKey", SqlDbType.Int).Value = AgencyQuestionAnswerKey
            .Parameters.Add("@StateQuestionAnswerKey", SqlDbType.Int).Value = StateQuestionAnswerKey
            .Parameters.Add("@AgencyComment", SqlDbType.VarChar, 500).Value = AgencyComment & ""
            .Parameters.Add("@StateComment", SqlDbType.VarChar, 500).Value = StateComment & ""
        End With
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' Marks an application's audit complete or not, on the state side (IsState) or the agency's.
    ''' </summary>
    Public Sub UpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationCompleted_upd"
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@IsComplete", SqlDbType.Bit).Value = IsComplete
            .Parameters.Add("@IsState", SqlDbType.Bit).Value = IsState
            .Parameters.Add("@UserKey", SqlDbType.Int).Value = UserKey
        End With
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' The audit statistics of an agency's program year (ListOrder, Descr, LongDescr, AppCount,
    ''' PercentEAP, Show, IsState).
    ''' </summary>
    Public Function GetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "ApplicationStats_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
        oCmd.Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
        Return AuditData(oCmd)
    End Function
End Class
End Namespace
