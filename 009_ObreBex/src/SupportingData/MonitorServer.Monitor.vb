Imports System.Data.SqlClient

Namespace SupportingData
''' <summary>
''' Monitoring and audit setup: pulling applications for audit, the audit questions and answers,
''' monitoring sessions (pulled by criteria, saved with their comments, actions, findings and
''' interview responses), the interview questions and a session's lists and summary letter.
''' </summary>
Partial Public Class MonitorServer

#Region "Applications pulled for audit"
    ''' <summary>
    ''' Pulls applications of the agency's program year for audit on the state side (IsState) or the
    ''' agency's: ApplicationKey, or AppsToReturn at random among those not pulled yet that match the
    ''' filters (0 / "" not filtered). Returns the applications pulled.
    ''' </summary>
    Public Function PullApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, _
                                     ByVal ApplicationKey As Integer, Optional ByVal CountyKey As Integer = 0, Optional ByVal LocationKey As Integer = 0, _
                                     Optional ByVal AppStatusKey As Integer = 0, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", _
                                     Optional ByVal IntakeUserKey As Integer = 0) As Byte()
        ' The pull time is read once and used twice: it goes to the procedure as @PullTime and
        ' then to ApplicationsMonitored as its filter. Reading Date.Now a second time would hand
        ' the read-back a different time from the one this pull sent.
        Dim dPullTime As Date = Date.Now
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationsPull_upd"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
            .Parameters.Add("@IsState", SqlDbType.Bit).Value = IsState
            .Parameters.Add("@AppsToReturn", SqlDbType.Int).Value = AppsToReturn
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@CountyKey", SqlDbType.Int).Value = CountyKey
            .Parameters.Add("@LocationKey", SqlDbType.Int).Value = LocationKey
            .Parameters.Add("@AppStatusKey", SqlDbType.Int).Value = AppStatusKey
            ' The date strings go through Reports.Transmittals.DateParam rather than straight in,
            ' because the parameters are typed DateTime and the optional arguments default to "".
            .Parameters.Add("@dteStart", SqlDbType.DateTime).Value = Reports.Transmittals.DateParam(dteStart)
            .Parameters.Add("@dteEnd", SqlDbType.DateTime).Value = Reports.Transmittals.DateParam(dteEnd)
            .Parameters.Add("@IntakeUserKey", SqlDbType.Int).Value = IntakeUserKey
            ' With no signed-in user object, the pull goes in under user key 0.
            .Parameters.Add("@UserKey", SqlDbType.Int).Value = If(oUser Is Nothing, 0, oUser.UserKey)
            .Parameters.Add("@PullTime", SqlDbType.DateTime).Value = dPullTime
        End With
        runSP(oCmd)
        ' The result is the agency's program-year applications, narrowed to the pull time sent
        ' above.
        Return ApplicationsMonitored(ProgramYear, AgencyKey, dPullTime)
    End Function

    ''' <summary>
    ''' The applications of the agency's program year pulled for audit on either side (oPullTime:
    ''' those of one pull).
    ''' </summary>
    Public Function ApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, Optional ByVal oPullTime As Object = Nothing) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationsMonitored_sel"
            .Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            ' Omitting oPullTime sends NULL. The argument is an Object so that it can be left out;
            ' a caller passing a Date gets only the rows of that pull.
            .Parameters.Add("@PullTime", SqlDbType.DateTime).Value = IIf(oPullTime Is Nothing, DBNull.Value, oPullTime)
        End With
        ' The findings counts are Int32 and the audit dates Date in the auditing screen's typed table,
        ' also when no row gives them a type.
        Dim oDT As DataTable = runSPDS(oCmd, Nothing, True).Tables(0)
        ' Clone copies the columns without the rows. A DataColumn's DataType can only be changed
        ' while its table holds no data, so the types are set on the empty copy and the rows are
        ' imported afterwards.
        Dim oTyped As DataTable = oDT.Clone()
        ' All four columns must be in the procedure's result; Columns("...") gives Nothing for a
        ' missing name, and setting DataType on it throws.
        oTyped.Columns("AgencyFindingsCount").DataType = GetType(Integer)
        oTyped.Columns("StateFindingsCount").DataType = GetType(Integer)
        oTyped.Columns("AgencyAuditDate").DataType = GetType(Date)
        oTyped.Columns("StateAuditDate").DataType = GetType(Date)
        ' ImportRow converts each value to the new column type as it copies the row, so the client
        ' receives Integer counts and Date values.
        For Each oRow As DataRow In oDT.Rows
            oTyped.ImportRow(oRow)
        Next
        Dim oDS As New DataSet
        oDS.Tables.Add(oTyped)
        ' The schema is written along with the data, so the client rebuilds these column types
        ' instead of inferring them from the values.
        Return Normetra.Utils.Compression.CompressDataSet(oDS, XmlWriteMode.WriteSchema)
    End Function

    ''' <summary>
    ''' Reverses a pull for one application, on the side IsState names, for the given agency.
    ''' </summary>
    Public Sub UnPullApplication(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationUnPull_upd"
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@IsState", SqlDbType.Bit).Value = IsState
        End With
        runSP(oCmd)
    End Sub
#End Region

#Region "Audit questions and answers"
    ''' <summary>
    ''' Returns the new question's key from the output parameter. QuestionText &amp; "" turns
    ''' Nothing into "", so the procedure never receives NULL text.
    ''' </summary>
    Public Function AddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, _
                                      ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer) As Integer
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "AuditQuestions_ins"
            .Parameters.Add("@QuestionCategoryKey", SqlDbType.Int).Value = QuestionCategoryKey
            .Parameters.Add("@QuestionText", SqlDbType.VarChar, 500).Value = QuestionText & ""
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@StateOnly", SqlDbType.Bit).Value = StateOnly
            .Parameters.Add("@IsActive", SqlDbType.Bit).Value = IsActive
            .Parameters.Add("@ListOrder", SqlDbType.Int).Value = ListOrder
            .Parameters.Add("@QuestionKey", SqlDbType.Int).Direction = ParameterDirection.Output
        End With
        runSP(oCmd)
        ' The conversion needs the procedure to set @QuestionKey; a NULL output would make CInt
        ' throw.
        Return CInt(oCmd.Parameters("@QuestionKey").Value)
    End Function

    ''' <summary>
    ''' Only the text, flags and order are sent, so neither a question's category nor its agency can
    ''' be changed through this method.
    ''' </summary>
    Public Sub UpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "AuditQuestions_upd"
            .Parameters.Add("@QuestionKey", SqlDbType.Int).Value = QuestionKey
            .Parameters.Add("@QuestionText", SqlDbType.VarChar, 500).Value = QuestionText & ""
            .Parameters.Add("@StateOnly", SqlDbType.Bit).Value = StateOnly
            .Parameters.Add("@IsActive", SqlDbType.Bit).Value = IsActive
            .Parameters.Add("@ListOrder", SqlDbType.Int).Value = ListOrder
        End With
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' The answer text, flag and order come from AnswerCommand. The question key goes in here, and
    ''' the new answer's key comes back out.
    ''' </summary>
    Public Function AddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer) As Integer
        Dim oCmd As SqlCommand = AnswerCommand("AuditQuestionAnswers_ins", Answer, IsPositive, ListOrder)
        oCmd.Parameters.Add("@QuestionKey", SqlDbType.Int).Value = QuestionKey
        oCmd.Parameters.Add("@QuestionAnswerKey", SqlDbType.Int).Direction = ParameterDirection.Output
        runSP(oCmd)
        Return CInt(oCmd.Parameters("@QuestionAnswerKey").Value)
    End Function

    ''' <summary>
    ''' Shares AnswerCommand with the insert, so both send the same three answer fields and differ
    ''' only in the key parameter.
    ''' </summary>
    Public Sub UpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
        Dim oCmd As SqlCommand = AnswerCommand("AuditQuestionAnswers_upd", Answer, IsPositive, ListOrder)
        oCmd.Parameters.Add("@QuestionAnswerKey", SqlDbType.Int).Value = QuestionAnswerKey
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' Deletes a question (with its answers) or an answer by its key.
    ''' </summary>
    Public Sub DeleteByKey(ByVal sProcName As String, ByVal sKeyParam As String, ByVal nKey As Integer)
        ' The caller supplies both the procedure and the parameter name. sKeyParam is used exactly
        ' as given, so it has to match the procedure's parameter, "@" included.
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add(sKeyParam, SqlDbType.Int).Value = nKey
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' Builds the answer fields that the insert and the update share; the callers add the key
    ''' parameter, as input for an update and as output for an insert.
    ''' </summary>
    Private Function AnswerCommand(ByVal sProcName As String, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer) As SqlCommand
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add("@Answer", SqlDbType.VarChar, 100).Value = Answer & ""
        oCmd.Parameters.Add("@IsPositive", SqlDbType.Bit).Value = IsPositive
        oCmd.Parameters.Add("@ListOrder", SqlDbType.Int).Value = ListOrder
        Return oCmd
    End Function
#End Region

#Region "Monitoring sessions"
    ''' <summary>
    ''' Starts a session of the agency with AppCount applications taken from AppStartDate to
    ''' AppEndDate that match SelectedCriteria ("code~value|..."); SessionKey comes back (0 when no
    ''' application matched).
    ''' </summary>
    Public Sub PullSession(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, _
                           ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, _
                           ByRef SessionKey As Integer)
        ' Everything except SessionKey is input only; the session title and criteria go in as ""
        ' when Nothing.
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPMonitorSession_pull"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@UserKey", SqlDbType.Int).Value = UserKey
            .Parameters.Add("@DateOnSite", SqlDbType.DateTime).Value = DateOnSite
            .Parameters.Add("@SessionTitle", SqlDbType.VarChar, 100).Value = SessionTitle & ""
            .Parameters.Add("@SelectedCriteria", SqlDbType.VarChar, 4000).Value = SelectedCriteria & ""
            .Parameters.Add("@AppCount", SqlDbType.Int).Value = AppCount
            .Parameters.Add("@AppStartDate", SqlDbType.DateTime).Value = AppStartDate
            .Parameters.Add("@AppEndDate", SqlDbType.DateTime).Value = AppEndDate
            ' InputOutput carries the caller's SessionKey in and the procedure's value back out,
            ' which the ByRef argument then hands to the caller.
            .Parameters.Add("@SessionKey", SqlDbType.Int).Direction = ParameterDirection.InputOutput
            .Parameters("@SessionKey").Value = SessionKey
        End With
        runSP(oCmd)
        SessionKey = CInt(oCmd.Parameters("@SessionKey").Value)
    End Sub

    ''' <summary>
    ''' Saves a session as the client sends it (compressed): table SessionHeader, the applications'
    ''' income and points, the transmittals' paid-on-time, and the comments, required actions,
    ''' findings and interview responses, which replace the stored ones, in one transaction.
    ''' </summary>
    Public Sub SaveSession(ByVal SessionData() As Byte)
        ' The client's compressed DataSet is unpacked. It must hold a SessionHeader table with at
        ' least one row, otherwise the next line throws before any transaction is opened.
        Dim oDS As DataSet = Normetra.Utils.Compression.DecompressDataSet(SessionData)
        Dim oHeader As DataRow = oDS.Tables("SessionHeader").Rows(0)
        ' The header's key is the one sent with every procedure below; SaveRow drops any
        ' SessionKey column in the child tables in favour of it.
        Dim nSessionKey As Integer = CInt(oHeader("SessionKey"))
        ' All ten procedure calls share this transaction, so a session is saved whole or not at
        ' all.
        Dim oTr As SqlTransaction = GetTransaction(IsolationLevel.ReadCommitted)
        Try
            ' The header is saved first, with each header column sent as a parameter.
            SaveRow("MonitorSession_upd", oHeader, nSessionKey, oTr)
            ' With no row passed, only @SessionKey is sent. Running this before the inserts below
            ' is what lets the sent lists replace the stored ones; run after them, it would act on
            ' the rows just inserted.
            SaveRow("MonitorSessionDetails_del", Nothing, nSessionKey, oTr)
            ' Applications and transmittals go through update procedures, row by row; any table
            ' the client did not send is skipped.
            SaveRows("MonitorSessionApplications_upd", oDS.Tables("Applications"), nSessionKey, oTr)
            SaveRows("MonitorSessionTransmittals_upd", oDS.Tables("Transmittals"), nSessionKey, oTr)
            SaveRows("MonitorApplicationComments_ins", oDS.Tables("ApplicationComments"), nSessionKey, oTr)
            SaveRows("MonitorTransmittalComments_ins", oDS.Tables("TransmittalComments"), nSessionKey, oTr)
            SaveRows("MonitorRequiredActions_ins", oDS.Tables("RequiredActions"), nSessionKey, oTr)
            SaveRows("MonitorFindings_ins", oDS.Tables("Findings"), nSessionKey, oTr)
            SaveRows("MonitorSessionComments_ins", oDS.Tables("Comments"), nSessionKey, oTr)
            SaveRows("MonitorInterviewResponses_ins", oDS.Tables("Responses"), nSessionKey, oTr)
            oTr.Commit()
        Catch
            ' After the rollback the original exception is rethrown, so the caller sees the
            ' failure and nothing of the session is kept.
            oTr.Rollback()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' An absent table (Tables("...") gives Nothing) is skipped rather than failing, and an empty
    ''' table runs no procedure.
    ''' </summary>
    Private Sub SaveRows(ByVal sProcName As String, ByVal oTable As DataTable, ByVal nSessionKey As Integer, ByVal oTr As SqlTransaction)
        If oTable Is Nothing Then Exit Sub
        For Each oRow As DataRow In oTable.Rows
            SaveRow(sProcName, oRow, nSessionKey, oTr)
        Next
    End Sub

    ''' <summary>
    ''' Runs the procedure with @SessionKey and each column of the row as @ColumnName.
    ''' </summary>
    Private Sub SaveRow(ByVal sProcName As String, ByVal oRow As DataRow, ByVal nSessionKey As Integer, ByVal oTr As SqlTransaction)
        ' Each column goes in through AddWithValue as @ColumnName, with its type taken from the
        ' value. The client's column names must therefore match the procedure's parameters, and a
        ' column the procedure does not declare makes the call fail.
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        If oRow IsNot Nothing Then
            For Each oCol As DataColumn In oRow.Table.Columns
                ' SessionKey is skipped here so that it is added once below, from nSessionKey;
                ' otherwise the command would carry two parameters of that name.
                If oCol.ColumnName <> "SessionKey" Then oCmd.Parameters.AddWithValue("@" & oCol.ColumnName, oRow(oCol))
            Next
        End If
        oCmd.Parameters.Add("@SessionKey", SqlDbType.Int).Value = nSessionKey
        ' Runs inside the caller's transaction, so a failure here rolls back the whole save.
        runSP(oCmd, oTr)
    End Sub

    Public Function GetInterviewQuestions() As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "MonitorInterviewQuestions_sel"
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Saves the interview questions of tables Modified and Added (compressed) in one transaction.
    ''' </summary>
    Public Sub SaveInterviewQuestions(ByVal QuestionsData() As Byte)
        ' The questions are unpacked from the client's compressed DataSet and all written in one
        ' transaction.
        Dim oDS As DataSet = Normetra.Utils.Compression.DecompressDataSet(QuestionsData)
        Dim oTr As SqlTransaction = GetTransaction(IsolationLevel.ReadCommitted)
        Try
            ' Only the tables named Modified and Added are read; any other table in the DataSet is
            ' ignored.
            For Each sTable As String In New String() {"Modified", "Added"}
                ' A table that is missing, or that lacks the key column, is skipped, so an empty
                ' change set commits without writing anything.
                If oDS.Tables.Contains(sTable) AndAlso oDS.Tables(sTable).Columns.Contains("InterviewQuestionKey") Then
                    For Each oRow As DataRow In oDS.Tables(sTable).Rows
                        Dim oCmd As SqlCommand = getRoeCommand()
                        ' Added and modified rows go through the same procedure, each with its
                        ' InterviewQuestionKey as the client set it.
                        oCmd.CommandText = "MonitorInterviewQuestions_cod"
                        oCmd.Parameters.AddWithValue("@InterviewQuestionKey", oRow("InterviewQuestionKey"))
                        oCmd.Parameters.AddWithValue("@QuestionText", oRow("QuestionText"))
                        oCmd.Parameters.AddWithValue("@IsActive", oRow("IsActive"))
                        runSP(oCmd, oTr)
                    Next
                End If
            Next
            oTr.Commit()
        Catch
            oTr.Rollback()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A session's list of applications, list of transmittals (sProcName) or summary letter.
    ''' </summary>
    Public Function SessionReport(ByVal sProcName As String, ByVal SessionKey As Integer) As Byte()
        ' The caller chooses which report procedure runs; each gets only @SessionKey and comes
        ' back compressed.
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        oCmd.Parameters.Add("@SessionKey", SqlDbType.Int).Value = SessionKey
        Return RunSPCompressedDS(oCmd)
    End Function
#End Region

End Class
End Namespace
