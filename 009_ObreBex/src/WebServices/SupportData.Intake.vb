Imports System.Threading
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports DrateRex.BL.Security

Namespace WebServices

''' <summary>
''' SupportData.asmx, the application (intake) part: the application itself, the searches and
''' checks the application form makes while one types, family development and auditing an
''' application.
''' </summary>
Partial Public Class SupportData

    ''' <summary>
    ''' The identity the header carried (Nothing without one).
    ''' </summary>
    Private ReadOnly Property HeaderIdentity() As RIAAIdentity
        Get
            ' TryCast yields Nothing, rather than throwing, when the principal's identity is of
            ' another type. Any caller that reads its members must test for Nothing first, as
            ' getClientSearch does.
            Return TryCast(Thread.CurrentPrincipal.Identity, RIAAIdentity)
        End Get
    End Property

#Region "The application"
    ''' <summary>
    ''' LoadExisting must run before CompressedApplicationData is read. The Application instance
    ''' lives only for this request.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetApplicationData(ByVal nApplicationKey As Integer) As Byte()
        UseCredentials()
        Dim o As New Application
        o.LoadExisting(nApplicationKey)
        Return o.CompressedApplicationData
    End Function

    ''' <summary>
    ''' Validates and saves the posted application: the reloaded application, or a DataSet holding
    ''' only the BrokenRules table when the rules block the save.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveApplication(ByVal bData() As Byte, ByVal SkipWarnings As Boolean) As Byte()
        UseCredentials()
        ' The posted bytes go straight to the Application constructor, and whatever Save returns
        ' is sent back unchanged.
        Dim o As New Application(bData)
        Return o.Save()
    End Function

    ''' <summary>
    ''' Deletion takes only the key and runs on a new Application, with no load beforehand.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteApplication(ByVal nApplicationKey As Integer)
        UseCredentials()
        Dim o As New Application
        o.Delete(nApplicationKey)
    End Sub

    ''' <summary>
    ''' The bytes go to SaveSSNViewingInfo on a fresh Application without loading an existing one
    ''' first.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveSSNViewingInfo(ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
        UseCredentials()
        Dim o As New Application
        o.SaveSSNViewingInfo(bData)
    End Sub

    ''' <summary>
    ''' Delegates to a new NotificationsServer and returns nothing.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub IncompleteApplicationNotificationInsert(ByVal ApplicationKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.NotificationsServer
        o.IncompleteApplicationNotificationInsert(ApplicationKey)
    End Sub

    ''' <summary>
    ''' Uses the same NotificationsServer pattern as the insert above, keyed by the application key.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UnsubscribeFromNotifications(ByVal ApplicationKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.NotificationsServer
        o.UnsubscribeFromNotifications(ApplicationKey)
    End Sub

    ''' <summary>
    ''' UserKey and IsState come from the caller, not from the header identity.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        o.UpdApplicationCompleted(ApplicationKey, IsComplete, IsState, UserKey)
    End Sub

    ''' <summary>
    ''' The agency key and program year are both caller-supplied, so the stats are not limited to
    ''' the header agency.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        Return o.GetApplicationStats(AgencyKey, ProgramYear)
    End Function
#End Region

#Region "Searches and checks"
    ''' <summary>
    ''' The one search that also sends a state flag to ValidationServer, alongside the search fields
    ''' and HeaderAgencyKey.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, _
                                    ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean) As Byte()
        UseCredentials()
        ' The identity is read once into a local, so the Nothing test and the IsState read below
        ' use the same object.
        Dim oIdentity As RIAAIdentity = HeaderIdentity
        Dim o As New ValidationServer
        ' AndAlso short-circuits, so IsState is read only when an RIAAIdentity is present. With no
        ' such identity the flag is False. Example: an identity of another type passes False.
        Return o.GetClientSearch(sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH, _
                                 HeaderAgencyKey, oIdentity IsNot Nothing AndAlso oIdentity.IsState)
    End Function

    ''' <summary>
    ''' HeaderAgencyKey is inserted between the SSN and the program year.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetApplicationByHOH(SSN, HeaderAgencyKey, ProgramYear)
    End Function

    ''' <summary>
    ''' This and the HOH and member lookups below share one shape. The search values come first,
    ''' then HeaderAgencyKey, then JustThisAgency, ApplicationKeyToSkip and the program year, all
    ''' forwarded in that order to a new ValidationServer.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetHOHBySSN(SSN, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' The name search follows the shared lookup shape, with first and last name as the search
    ''' values.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetHOHByName(FirstName, LastName, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' The address search follows the shared lookup shape, with house number, address and city as
    ''' the search values.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, _
                                    ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetHOHByAddress(HouseNmbr, Address, City, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' Takes a typed Date of birth. The string variant below converts its text and calls this
    ''' method.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, _
                                         ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetHOHByDemographics(FirstName, LastName, DOB, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' CDate converts DOB with the server's culture before delegating. Unreadable text throws
    ''' before UseCredentials runs in the typed method.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHByDemographics2(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, _
                                          ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Return GetHOHByDemographics(FirstName, LastName, CDate(DOB), JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' Follows the shared lookup shape, keyed by an SSN that is matched through
    ''' ValidationServer.GetHOHByMembersSSN.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetHOHByMembersSSN(SSN, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' Follows the shared lookup shape; returns whatever ValidationServer.GetMembersBySSN produces
    ''' as bytes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetMembersBySSN(SSN, HeaderAgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' Loads the header agency's RestrictedSSN data first. The check below filters that loaded
    ''' table, so LoadExisting must come before the Select.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SSNOnRestrictedList(ByVal SSN As String) As Boolean
        UseCredentials()
        Dim o As New RestrictedSSN
        o.LoadExisting(HeaderAgencyKey)
        ' Dashes are removed and Val turns the rest into a number, so the filter compares
        ' numerically. Example: "123-45-6789" becomes "SSN = 123456789". Val drops leading zeros
        ' and stops at the first non-digit, so "012-34-5678" filters on 12345678. Any matching row
        ' makes the result True.
        Return o.ObjectData.Select("SSN = " & Val(SSN.Replace("-", "")).ToString).Length > 0
    End Function

    ''' <summary>
    ''' No agency is passed. LoadIneligibleClients must fill the object before CompressedObjectData
    ''' is read.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetIneligibleClients() As Byte()
        UseCredentials()
        Dim o As New IneligibleClientsServer
        o.LoadIneligibleClients()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Returns a Date from ValidationServer, with the header agency inserted first.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String) As Date
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetPreviousAirConditioner(HeaderAgencyKey, ApplicationKey, SSN)
    End Function

    ''' <summary>
    ''' The date as text, "" when the household had no air conditioner.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String) As String
        ' Calls the Date version, so UseCredentials runs there.
        Dim dte As Date = GetPreviousAirConditioner(ApplicationKey, SSN)
        ' Date.MinValue is the value mapped to an empty string, so callers get "" rather than a
        ' minimum date.
        If dte = Date.MinValue Then Return ""
        ' ToShortDateString formats with the server's current culture, so the text follows the
        ' server's short date pattern.
        Return dte.ToShortDateString
    End Function

    ''' <summary>
    ''' Takes a typed application date. The header agency goes first in the call to
    ''' ValidationServer.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
        UseCredentials()
        Dim o As New ValidationServer
        Return o.GetPreviousClaimAccountNmbr(HeaderAgencyKey, ApplicationKey, dteApplication, AccountNmbr, AppProgramYear)
    End Function

    ''' <summary>
    ''' CDate converts dteApplication with the server's culture before delegating to the typed
    ''' version.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetPreviousClaimAccountNmbr2(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
        Return GetPreviousClaimAccountNmbr(ApplicationKey, CDate(dteApplication), AccountNmbr, AppProgramYear)
    End Function

    ''' <summary>
    ''' The member SSNs arrive as one string and are forwarded unchanged. CDbl converts
    ''' ValidationServer's result to the Double the reply declares.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer) As Double
        UseCredentials()
        Dim o As New ValidationServer
        Return CDbl(o.GetPreviousSummerFill(HeaderAgencyKey, HOHSSN, MemberSSNs, ProgramYear))
    End Function

    ''' <summary>
    ''' Calls Claims.ChkCurrentParticipationVendorSponsoredProgram with the header identity, which
    ''' may be Nothing. The resulting DataTable is compressed to bytes with CompressDataTable.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function ChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer) As Byte()
        UseCredentials()
        Dim o As New Claims
        Return Normetra.Utils.Compression.CompressDataTable(o.ChkCurrentParticipationVendorSponsoredProgram(HeaderIdentity, ApplicationID))
    End Function
#End Region

#Region "Family development"
    ''' <summary>
    ''' Each family development method runs UseCredentials, builds a fresh FamilyDevelopmentMatrix
    ''' and forwards its arguments in the order received.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetMatrixAssessmentList(ByVal ApplicationKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetMatrixAssessmentList(ApplicationKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetMatrixAssessment(FDMatrixAssessmentKey)
    End Function

    ''' <summary>
    ''' Returns the Integer that SaveMatrixAssessment produces. The web method name differs from the
    ''' class method it calls.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function UpdateMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, _
                                           ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, _
                                           ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer) As Integer
        UseCredentials()
        Return New FamilyDevelopmentMatrix().SaveMatrixAssessment(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, _
                                                                 ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey)
    End Function

    ''' <summary>
    ''' Call is needed because a Visual Basic statement cannot begin with New. It lets the method
    ''' run on a throwaway instance.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().DeleteMatrixAssessment(FDMatrixAssessmentKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetActionPlanList(ByVal ApplicationKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetActionPlanList(ApplicationKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetActionPlan(ByVal FDActionPlanKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetActionPlan(FDActionPlanKey)
    End Function

    ''' <summary>
    ''' Returns the Integer from FamilyDevelopmentMatrix.SaveActionPlan. All eight values are
    ''' forwarded in the order of the parameter list.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveActionPlan(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, _
                                   ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, _
                                   ByVal InitialThresholdNumber As Integer) As Integer
        UseCredentials()
        Return New FamilyDevelopmentMatrix().SaveActionPlan(FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, _
                                                           FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber)
    End Function

    ''' <summary>
    ''' The parameter FDAssessmentPlanKey is passed as the key to DeleteActionPlan.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteFDActionPlan(ByVal FDAssessmentPlanKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().DeleteActionPlan(FDAssessmentPlanKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetActionPlanGoals(ByVal FDActionPlanKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetActionPlanGoals(FDActionPlanKey)
    End Function

    ''' <summary>
    ''' The goal key comes last, after both dates, and is forwarded to SaveActionPlanGoal in that
    ''' same position.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, _
                                   ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().SaveActionPlanGoal(FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteActionPlanGoals(ByVal FDActionPlanGoalKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().DeleteActionPlanGoal(FDActionPlanGoalKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetActionPlanNotes(ByVal FDActionPlanKey As Integer) As Byte()
        UseCredentials()
        Return New FamilyDevelopmentMatrix().GetActionPlanNotes(FDActionPlanKey)
    End Function

    ''' <summary>
    ''' The note key sits third, between the note date and the narrative. UserKey comes from the
    ''' caller.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().SaveActionPlanNote(FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteActionPlanNotes(ByVal FDActionPlanNoteKey As Integer)
        UseCredentials()
        Call New FamilyDevelopmentMatrix().DeleteActionPlanNote(FDActionPlanNoteKey)
    End Sub
#End Region

#Region "Auditing an application"
    ''' <summary>
    ''' Takes no arguments; a new MonitorServer returns the categories as bytes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetAuditQuestionCategories() As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetAuditQuestionCategories()
    End Function

    ''' <summary>
    ''' The agency key and IsState come from the caller, not from the header.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetAuditQuestions(AgencyKey, IsState, ActiveOnly)
    End Function

    ''' <summary>
    ''' Uses the same argument order as GetAuditQuestions: agency, IsState, then ActiveOnly.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetAuditQuestionAnswers(AgencyKey, IsState, ActiveOnly)
    End Function

    ''' <summary>
    ''' The order here is ActiveOnly then IsState, the reverse of the two calls above, and
    ''' MonitorServer receives them in this order.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetAuditQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean) As Byte()
        UseCredentials()
        Return New SupportingData.MonitorServer().GetAuditQuestionsAnswered(ApplicationKey, AgencyKey, ActiveOnly, IsState)
    End Function

    ''' <summary>
    ''' The agency's and the state's answer keys and comments travel together in one call to
    ''' MonitorServer.UpdQuestionsAnswered.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, _
                                    ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String)
        UseCredentials()
        Call New SupportingData.MonitorServer().UpdQuestionsAnswered(ApplicationKey, QuestionKey, AgencyQuestionAnswerKey, StateQuestionAnswerKey, AgencyComment, StateComment)
    End Sub
#End Region
End Class

End Namespace
