Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace WebServices

''' <summary>
''' SupportData.asmx, the monitoring part: applications pulled for audit, the audit questions and
''' answers, monitoring sessions with their criteria, interview questions and reports.
''' </summary>
Partial Public Class SupportData

#Region "Applications pulled for audit"
    ''' <summary>
    ''' Pulls applications for audit from only agency, program year, state flag, count and one
    ''' application key; the byte array from MonitorServer.PullApplications goes back to the client
    ''' as is.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function PullApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer) As Byte()
        ' UseCredentials runs before any MonitorServer is created, here and at the top of every
        ' other web method in these files, so header handling always happens ahead of data access.
        UseCredentials()
        Return New SupportingData.MonitorServer().PullApplications(AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey)
    End Function

    ''' <summary>
    ''' The multi-filter pull calls a longer overload of the same PullApplications, adding county,
    ''' location, status, intake user and a date range. The dates stay strings and are passed on as
    ''' received, so their parsing happens in MonitorServer.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function PullMultiApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().PullApplications(AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart, dteEnd, IntakeUserKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UnPullApplication(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        ' The state flag comes from the header identity, not from a parameter. With no identity,
        ' AndAlso short-circuits and False is passed, so IsState is never read on Nothing.
        o.UnPullApplication(ApplicationKey, AgencyKey, HeaderIdentity IsNot Nothing AndAlso HeaderIdentity.IsState)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().ApplicationsMonitored(ProgramYear, AgencyKey)
    End Function
#End Region

#Region "Audit questions and answers"
    ''' <summary>
    ''' Returns the Integer that MonitorServer.AddAuditQuestions gives back. Updates and deletes
    ''' later address a question by QuestionKey, and answers are attached to a question through the
    ''' QuestionKey given to AddAuditQuestionAnswers.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function AddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer) As Integer
        UseCredentials()
        Return New SupportingData.MonitorServer().AddAuditQuestions(QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.UpdAuditQuestions(QuestionKey, QuestionText, StateOnly, IsActive, ListOrder)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DelAuditQuestions(ByVal QuestionKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        ' DeleteByKey gets the routine name and its key parameter name as plain strings, so a
        ' misspelling shows up only when the call runs, not at compile time.
        ' DelAuditQuestionAnswers uses the same helper with its own pair of names.
        o.DeleteByKey("AuditQuestions_del", "@QuestionKey", QuestionKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function AddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer) As Integer
        UseCredentials()
        Return New SupportingData.MonitorServer().AddAuditQuestionAnswers(QuestionKey, Answer, IsPositive, ListOrder)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.UpdAuditQuestionAnswers(QuestionAnswerKey, Answer, IsPositive, ListOrder)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.DeleteByKey("AuditQuestionAnswers_del", "@QuestionAnswerKey", QuestionAnswerKey)
    End Sub
#End Region

#Region "Monitoring sessions"
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorCriteria(ByVal AgencyKeyFor As Integer) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetMonitorCriteria(AgencyKeyFor)
    End Function

    ''' <summary>
    ''' Loads one session by session key and agency key; the bytes it returns come straight from
    ''' GetSessionData.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorSession(ByVal SessionKey As Integer, ByVal AgencyKey As Integer) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetSessionData(SessionKey, AgencyKey)
    End Function

    ''' <summary>
    ''' SessionKey is ByRef, so ASP.NET web services send its final value back in the SOAP response.
    ''' That is how a key set during o.PullSession can reach the client.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub PullSession(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, ByRef SessionKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.PullSession(AgencyKey, UserKey, DateOnSite, SessionTitle, SelectedCriteria, AppCount, AppStartDate, AppEndDate, SessionKey)
    End Sub

    ''' <summary>
    ''' The whole session arrives as one byte array and is handed to SaveSession unchanged;
    ''' unpacking and writing happen there.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveSession(ByVal SessionData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.SaveSession(SessionData)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorInterviewQuestions() As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetInterviewQuestions()
    End Function

    ''' <summary>
    ''' Same shape as SaveSession: the interview questions arrive as one byte array and only
    ''' SaveInterviewQuestions interprets it.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveMonitorInterviewQuestions(ByVal QuestionsData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.SaveInterviewQuestions(QuestionsData)
    End Sub

    ''' <summary>
    ''' The three session reports below differ only in the routine name given to SessionReport.
    ''' Adding a report means a new routine name and another wrapper of this form.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorSessionListofApplications(ByVal SessionKey As Integer) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().SessionReport("MonitorSessionListofApplications_sel", SessionKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorSessionListofTransmittals(ByVal SessionKey As Integer) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().SessionReport("MonitorSessionListofTransmittals_sel", SessionKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMonitorSessionSummaryLetter(ByVal SessionKey As Integer) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().SessionReport("MonitorSessionSummaryLetter_sel", SessionKey)
    End Function
#End Region

End Class

End Namespace
