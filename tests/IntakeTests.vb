Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports DrateRex.BL
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' The intake jobs through the client's application classes (019 App) against the running server:
''' a new application saved and read back, a save the server's rules block, the client search,
''' a delete.
''' </summary>
<Collection("Desktop")>
Public Class IntakeTests

    ' A new EAP application for a head of household as the intake form starts it, with the address,
    ' a second member and the HOH's income filled in.
    Friend Shared Function NewApplication(ByVal oUser As RIAAIdentity, ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String) As App.Application
        Dim oApp As New App.Application(sSSN, sFirstName, sLastName, #3/4/1961#, oUser.ProgramCK, "", "", True, 2026)
        WaitForValidation(oApp)
        oApp.HouseNumber = "12"
        oApp.Address1 = "Maple St"
        oApp.City = "Bloomington"
        oApp.ZipCode = "47404"
        oApp.County = 4
        oApp.AppliedAt = "MAIL"
        oApp.DwellingType = 77
        oApp.OwnershipType = 80
        oApp.HeatFuelType = 2
        oApp.BudgetBilling = 0
        oApp.HOH.Race2 = 291
        oApp.HOH.MyRow("Gender") = "F"
        WaitForValidation(oApp)
        oApp.Members.ValidAddNew = True
        Dim oMember As App.Member = CType(oApp.Members.AddNew(), App.Member)
        oMember.FirstName = "Sam"
        oMember.LastName = sLastName
        oMember.SSN = "3" & sSSN.Substring(1, 7) & "9"
        oMember.BirthDate = #5/6/2010#
        oApp.IncomeDetails.SaveNewDetailRow(oApp.HOH.FullName, "EMP", "Wages", 500D, 1D, 1D, "Monthly", #10/1/2025#, #9/30/2026#, 12D, 6000D,
                                            oApp.HOH.AppMemberKey, 20, 3, False)
        WaitForValidation(oApp)
        Return oApp
    End Function

    ' A 20-dollar claim of the HOH to the electric vendor from the regular fund, as the Claims tab
    ' adds it.
    Private Shared Sub AddElectricClaim(ByVal oApp As App.Application, ByVal sAccount As String)
        oApp.Claims.ValidAddNew = True
        Dim oClaim As App.Claim = CType(oApp.Claims.AddNew(), App.Claim)
        oClaim.ClaimTypeCK = 45
        oClaim.EAPFPKey = 1
        oClaim.EAPVendorKey = 1
        oClaim.AccountNmbr = sAccount
        oClaim.BillToAppMemberKey = oApp.HOH.AppMemberKey
        oClaim.ClaimAmount = 20
    End Sub

    ' The application validates in the background once loaded or saved (and writes its rows meanwhile).
    Friend Shared Sub WaitForValidation(ByVal oApp As App.Application)
        Thread.Sleep(300)
        Do While oApp.Validating
            Thread.Sleep(50)
        Loop
    End Sub

    ' An application opened by key, as the form has it: once its rules are done.
    Friend Shared Function Opened(ByVal nApplicationKey As Integer) As App.Application
        Dim oApp As New App.Application(nApplicationKey)
        WaitForValidation(oApp)
        Return oApp
    End Function

    ' As the user saves: the problems validated again (Re-Validate) with the warnings acknowledged, then
    ' Save; warnings the server adds are acknowledged too and the application saved again. SaveEAPApp
    ' tells its outcome with a RIAAInformationException (Halt = False: saved); the problems left go
    ' into the message.
    Friend Shared Function Save(ByVal oApp As App.Application) As RIAAInformationException
        WaitForValidation(oApp)
        oApp.AcknowledgeAllBrokenRules = True
        oApp.ReValidate()
        Dim exSave As RIAAInformationException = Nothing
        For nTry As Integer = 1 To 2
            Try
                oApp.SaveEAPApp()
            Catch ex As RIAAInformationException
                exSave = ex
            End Try
            If Not exSave.Halt OrElse oApp.BrokenRules.Select("IsUploadable = False").Length > 0 Then Exit For
            For Each oRow As DataRow In oApp.BrokenRules.Rows
                oRow("Acknowledged") = True
            Next
        Next
        WaitForValidation(oApp)
        If Not exSave.Halt Then Return exSave
        Dim sRules As String = ""
        For Each oRow As DataRow In oApp.BrokenRules.Rows
            sRules &= vbCrLf & CStr(oRow("RuleDesc")) & " (uploadable " & CStr(oRow("IsUploadable")) & ")"
        Next
        Return New RIAAInformationException(exSave.Message & sRules, "", MessageBoxIcon.Error, True)
    End Function

    <Fact>
    Public Sub ANewApplicationIsSavedAndReadBackWithItsMembersIncomeAndClaim()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oApp As App.Application = NewApplication(oUser, "301550001", "Rita", "Rowe")

        AddElectricClaim(oApp, "E-3015")
        ' A note and an action, as the Application Details tab adds them.
        oApp.Notes.ValidAddNew = True
        CType(oApp.Notes.AddNew(), App.Note).Topic = "Intake"
        oApp.Actions.ValidAddNew = True
        CType(oApp.Actions.AddNew(), App.Action).ActionKey = 2
        Dim exSaved = Save(oApp)

        Assert.False(exSaved.Halt, exSaved.Message)
        Assert.True(oApp.ApplicationKey > 0)
        Dim oRead As App.Application = Opened(oApp.ApplicationKey)
        Assert.Equal("Rita Rowe", oRead.HOH.FullName)
        Assert.Equal(2, oRead.Members.Count)
        Assert.Equal(6000D, oRead.HOH.AnnualIncome)
        ' The income calculator's "Add" line is not stored: the wages are the only stored line.
        Assert.Equal({"Wages"}, oRead.IncomeDetails.IncomeDtlList.ToTable().Select("ApplicationMemberIncomeDetailKey > 0").Select(Function(r) CStr(r("IncomeDesc"))))
        Assert.Equal(1, oRead.Claims.Count)
        Assert.Equal(20.0, CType(oRead.Claims(0), App.Claim).ClaimAmount)
        Assert.Equal("Hoosier Power & Light", CType(oRead.Claims(0), App.Claim).VendorName)
        ' The note and the action are stored with the signed-in worker (user 2).
        Assert.Equal(2, CInt(CType(oRead.Notes(0), App.Note).MyRow("UserKey")))
        Assert.Equal(2, CInt(CType(oRead.Actions(0), App.Action).MyRow("UserKey")))
    End Sub

    <Fact>
    Public Sub AMemberAndAClaimRemovedFromASavedApplicationAreGoneWhenItIsReadBack()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oApp As App.Application = NewApplication(oUser, "301550006", "Rosa", "Ruiz")
        AddElectricClaim(oApp, "E-3016")
        Assert.False(Save(oApp).Halt)

        ' Opened again, as from the search: the second member and the claim are removed.
        Dim oOpened As App.Application = Opened(oApp.ApplicationKey)
        ' A binder's AddNew, not armed by the Claims tab's Add button, adds no claim.
        Assert.Null(oOpened.Claims.AddNew())
        For Each oMember As App.Member In oOpened.Members
            If oMember.FirstName = "Sam" Then oOpened.Members.Remove(oMember) : Exit For
        Next
        oOpened.Claims.Remove(CType(oOpened.Claims(0), App.Claim))
        Dim exSaved = Save(oOpened)

        Assert.False(exSaved.Halt, exSaved.Message)
        Dim oRead As App.Application = Opened(oApp.ApplicationKey)
        Assert.Equal(1, oRead.Members.Count)
        Assert.Equal("Rosa Ruiz", oRead.HOH.FullName)
        Assert.Equal(0, oRead.Claims.Count)
        ' The audit trails of the application (its Print menu): the claim added and deleted by the
        ' worker, the matrix score of its first save.
        Dim dtClaims As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getEAPClaimsAuditTrailReport(2, "", "", oApp.ApplicationKey)).Tables(0)
        Assert.Equal({"Added 20 Lee Local", "Deleted 20 Lee Local"}, dtClaims.Rows.Cast(Of DataRow).Select(Function(r) r("AuditAction") & " " & CInt(r("ClaimAmount")) & " " & r("UserName")))
        Assert.Equal("Lee Local", Compression.DecompressDataSet(RIAAReportProxy.getEAPMatrixAuditTrailReport(2, oApp.ApplicationKey)).Tables(0).Rows.Cast(Of DataRow).Single()("UserName"))
    End Sub

    <Fact>
    Public Sub ASaveTheServersRulesRefuseComesBackWithTheirBrokenRulesAndStoresNothing()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' Two households take the electric vendor's sponsored program while its one place is free.
        Dim oFirst As App.Application = NewApplication(oUser, "301550002", "Rick", "Rowe")
        oFirst.ElectricEAPVendorKey = 1201
        oFirst.ElectricAccountNumber = "R-1"
        oFirst.YearDwellingBuilt = 1970
        oFirst.SetVendorSponsoredProgram(True)
        Dim oSecond As App.Application = NewApplication(oUser, "301550004", "Ruth", "Rhee")
        oSecond.ElectricEAPVendorKey = 1201
        oSecond.ElectricAccountNumber = "R-2"
        oSecond.YearDwellingBuilt = 1970
        oSecond.SetVendorSponsoredProgram(True)
        Dim exFirst = Save(oFirst)
        Assert.False(exFirst.Halt, exFirst.Message)

        Dim exRefused = Save(oSecond)

        Assert.True(exRefused.Halt)
        Assert.Contains("Program completely filled.", exRefused.Message)
        Assert.True(oSecond.ApplicationKey < 0)
    End Sub

    <Fact>
    Public Sub TheClientSearchFindsASavedApplicationByNameAndBySSNAndADeleteRemovesIt()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oApp As App.Application = NewApplication(oUser, "301550003", "Rosa", "Rudd")
        Dim exSaved = Save(oApp)
        Assert.False(exSaved.Halt, exSaved.Message)
        Dim oSearch As New QualeFen.SearchApp

        Dim oByName As DataSet = oSearch.Search("Rudd", "Rosa", "", "", "", False, True)
        Dim oBySSN As DataSet = oSearch.Search("", "", "301550003", "", "", False, False)
        oApp.Delete()
        Dim oAfterDelete As DataSet = oSearch.Search("Rudd", "Rosa", "", "", "", False, True)

        Assert.Equal(oApp.ApplicationKey, CInt(oByName.Tables(1).Rows(0)("ApplicationKey")))
        Assert.Equal("301550003", CStr(oBySSN.Tables(0).Rows(0)("SSN")))
        Assert.Equal(0, oAfterDelete.Tables(1).Rows.Count)
    End Sub

    <Fact>
    Public Sub AnApplicationImportedFromAnotherAgencyIsSavedUnderTheUsersAgencyAndFoundByTheUser()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' Dee Dunn's application 1504 of agency 1, imported for 2027 with what the import leaves blank.
        Dim oApp As New App.Application(1504, False, oUser.ProgramCK, 2027)
        WaitForValidation(oApp)
        oApp.County = 4
        oApp.DwellingType = 77
        oApp.AppliedAt = "OFFC"
        oApp.ElectricEAPVendorKey = 1
        oApp.ElectricAccountNumber = "E-7788"
        Dim exSaved = Save(oApp)

        Assert.False(exSaved.Halt, exSaved.Message)
        Dim oFound As DataSet = New QualeFen.SearchApp().Search("Dunn", "Dee", "", "", "", False, True)
        Assert.Contains(oApp.ApplicationKey, oFound.Tables(1).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("ApplicationKey"))))
    End Sub

    <Fact>
    Public Sub AnApplicationSavedOffLineIsUploadedFromTheQueueOfTheMainWindow()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' Test > OnLine unticked: the application is saved into the queue's folder.
        oUser.ForceOffLine = True
        Dim exSaved As RIAAInformationException
        Try
            exSaved = Save(NewApplication(oUser, "301660011", "Olga", "Offly"))
        Finally
            oUser.ForceOffLine = False
        End Try

        ' The main window's queue, as it is read at its start, and its Upload.
        Dim oQueue As New App.QueuedApplications
        Dim aQueued As String() = oQueue.Cast(Of App.QueuedApplication)().Select(Function(q) q.HOHName).ToArray()
        oQueue.UploadQueuedApplications()

        Assert.Equal("Local Save Complete", exSaved.Header)
        Assert.Contains("Offly, Olga", aQueued)
        Assert.Equal(aQueued.Length, oQueue.NumberSaved)
        Assert.Equal(0, New App.QueuedApplications().Count)
        Assert.Equal(1, New QualeFen.SearchApp().Search("Offly", "Olga", "", "", "", False, True).Tables(1).Rows.Count)
    End Sub

    <Fact>
    Public Sub AnUploadedApplicationWithAMemberWhoseSSNIsLeftBlankIsRefusedForTheMissingSSN()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' A third member added with a name but no SSN or birth date, saved off line (its "SSN is
        ' required" error does not stop a local save), then ticked for upload in the queue.
        oUser.ForceOffLine = True
        Try
            Dim oApp As App.Application = NewApplication(oUser, "301660012", "Nina", "Noble")
            oApp.Members.ValidAddNew = True
            Dim oMember As App.Member = CType(oApp.Members.AddNew(), App.Member)
            oMember.FirstName = "Ned"
            Save(oApp)
        Finally
            oUser.ForceOffLine = False
        End Try
        Dim oQueue As New App.QueuedApplications
        Dim oRefused As App.QueuedApplication = oQueue.Cast(Of App.QueuedApplication)().Single(Function(q) q.SSN = "301660012")
        oRefused.Upload = True
        oQueue.UploadQueuedApplications()
        Dim dtRules As DataTable = Compression.DecompressDataSet(oRefused.FileName).Tables("BrokenRules")
        oRefused.DeleteFile()

        Assert.Equal(1, oQueue.NumberIncorrect)
        Assert.Contains("The member's SSN is required.", dtRules.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("RuleDesc"))))
    End Sub

    <Fact>
    Public Sub AMembersSSNUsedForTheHOHOfAnotherApplicationIsAmongTheSavedWarnings()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Assert.False(Save(NewApplication(oUser, "301770001", "Hal", "Hart")).Halt)
        ' A second household whose member has the first household's HOH's SSN.
        Dim oApp As App.Application = NewApplication(oUser, "301770002", "Ivy", "Ives")
        For Each oMember As App.Member In oApp.Members
            If Not oMember.IsHOH Then oMember.SSN = "301770001"
        Next
        Dim exSaved = Save(oApp)

        Assert.False(exSaved.Halt, exSaved.Message)
        ' The application's Print > Validation History.
        Dim dtHistory As DataTable = Compression.DecompressDataSet(RIAAReportProxy.getApplicationValidationHistoryReport(oApp.ApplicationKey)).Tables(0)
        Assert.Contains("Member's SSN was used for the ***Head of Household*** on at least 1 prior application.", dtHistory.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("RuleDesc"))))
    End Sub

    <Fact>
    Public Sub AnUploadedApplicationWhoseHOHHasAnApplicationAtAnotherAgencyGivesThatAgencysContact()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' Saved off line with the SSN of Dee Dunn, HOH of the state agency's application 1504, then uploaded.
        oUser.ForceOffLine = True
        Try
            Save(NewApplication(oUser, "777889999", "Dora", "Dale"))
        Finally
            oUser.ForceOffLine = False
        End Try
        Dim oQueue As New App.QueuedApplications
        oQueue.UploadQueuedApplications()
        Dim oRefused As App.QueuedApplication = oQueue.Cast(Of App.QueuedApplication)().Single(Function(q) q.SSN = "777889999")
        Dim dtRules As DataTable = Compression.DecompressDataSet(oRefused.FileName).Tables("BrokenRules")
        oRefused.DeleteFile()

        Dim sDetail As String = CStr(dtRules.Select("RuleDesc = 'HOH''s SSN was used for the ***Head of Household*** on at least 1 prior application.'")(0)("LongDesc"))
        Assert.Contains("State Contact" & vbCrLf & "State Energy Office", sDetail)
    End Sub

    <Fact>
    Public Sub AnApplicationSavedMeanwhileByAnotherUserIsNotOverwritten()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oApp As App.Application = NewApplication(oUser, "301550005", "Rhea", "Ross")
        Assert.False(Save(oApp).Halt)
        ' Two users open it; the first saves a change, then the second.
        Dim oFirst As App.Application = Opened(oApp.ApplicationKey)
        Dim oSecond As App.Application = Opened(oApp.ApplicationKey)
        oFirst.City = "Ellettsville"
        Assert.False(Save(oFirst).Halt)
        oSecond.City = "Spencer"

        Dim ex As ConcurrencyException = Assert.Throws(Of ConcurrencyException)(Sub() Save(oSecond))

        Assert.False(ex.IsDeleted)
        Assert.Equal("Ellettsville", Opened(oApp.ApplicationKey).City)
    End Sub

    <Fact>
    Public Sub AFamilyDevelopmentAssessmentAndActionPlanWithGoalAndNoteAreSavedAndReadBack()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oFD As New App.FamilyDevelopmentMatrix
        ' The housing life area of application 1501 assessed "at risk" (the form's table of an assessment).
        Dim dtAssessment As DataTable = oFD.LoadMatrixData(0)
        dtAssessment.Rows.Add(dtAssessment.NewRow())
        With dtAssessment.Rows(0)
            .Item("ApplicationKey") = 1501 : .Item("AssessmentDate") = #11/20/2025# : .Item("Score") = 1
            .Item("Description") = "Intake" : .Item("AssessmentTypeKey") = 1 : .Item("FDMatrixLifeAreaKey") = 1
            .Item("FDMatrixThresholdKey") = 2 : .Item("Points") = 1 : .Item("Note") = "Behind on rent"
        End With
        ' A second life area of the same new assessment: the key of the assessment comes back.
        dtAssessment.Rows.Add(dtAssessment.NewRow())
        dtAssessment.Rows(1).ItemArray = dtAssessment.Rows(0).ItemArray
        With dtAssessment.Rows(1)
            .Item("FDMatrixLifeAreaKey") = 2 : .Item("Note") = "Heat shut off"
        End With

        Dim nAssessmentKey As Integer = oFD.SaveFDMatrixAssessment(dtAssessment)
        Assert.True(nAssessmentKey > 0)
        Dim nPlanKey As Integer = oFD.SaveNewActionPlan(-1, 1501, #11/21/2025#, 1, 0, 1, 3, 1)
        Dim dtGoals As DataTable = oFD.LoadActionPlanGoalsData(nPlanKey)
        dtGoals.Rows.Add(dtGoals.NewRow())
        With dtGoals.Rows(0)
            .Item("FDActionPlanKey") = nPlanKey : .Item("GoalDurationNumber") = 3 : .Item("GoalLetter") = "A"
            .Item("GoalNarrative") = "Pay the rent arrears" : .Item("TargetDate") = #2/1/2026#
        End With
        oFD.UpdateActionPlanGoals(dtGoals)
        Dim dtNotes As DataTable = oFD.LoadNoteData(nPlanKey)
        dtNotes.Rows.Add(dtNotes.NewRow())
        With dtNotes.Rows(0)
            .Item("FDActionPlanNoteKey") = 0 : .Item("FDActionPlanKey") = nPlanKey : .Item("NoteDate") = #12/1/2025#
            .Item("UserKey") = oUser.UserKey : .Item("Narrative") = "First payment made"
        End With
        oFD.UpdateActionPlanNotes(dtNotes)

        Dim dtRead As DataTable = oFD.LoadMatrixData(nAssessmentKey)
        Assert.Equal(2, CInt(dtRead.Rows(0)("FDMatrixThresholdKey")))
        Assert.Equal("Behind on rent", CStr(dtRead.Rows(0)("Note")))
        Assert.Equal(3, CInt(oFD.GetActionPlan(nPlanKey).Rows(0)("GoalThresholdNumber")))
        Assert.Equal("Pay the rent arrears", CStr(oFD.LoadActionPlanGoalsData(nPlanKey).Rows(0)("GoalNarrative")))
        Assert.Equal("First payment made", CStr(oFD.LoadNoteData(nPlanKey).Rows(0)("Narrative")))
        oFD.DeleteActionPlan(nPlanKey)
        Assert.Equal(0, oFD.LoadNoteData(nPlanKey).Rows.Count)
    End Sub

    <Fact>
    Public Sub AnAuditAnswerIsKeptForTheApplicationAndItsCompletionCounts()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim nCompletedBefore As Integer = AgencyAuditsCompleted()
        ' As the audit tab of the application form saves a question's answer and the auditing screen
        ' marks the audit complete.
        RIAAWServiceProxy.oSupp.UpdQuestionsAnswered(1503, 1, 2, -1, "Pay stubs missing", "")
        RIAAWServiceProxy.UpdApplicationCompleted(1503, True, False, oUser.UserKey)

        Dim dtQuestions As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetAuditQuestionsAnswered(1503, 2, True, False)).Tables(0)
        Dim oAnswered As DataRow = dtQuestions.Select("QuestionKey = 1")(0)

        Assert.Equal(2, CInt(oAnswered("AgencyQuestionAnswerKey")))
        Assert.Equal("No", CStr(oAnswered("AgencyAnswer")))
        Assert.Equal("Pay stubs missing", CStr(oAnswered("AgencyComment")))
        Assert.Equal(nCompletedBefore + 1, AgencyAuditsCompleted())
    End Sub

    ' The agency's completed audits of program year 2025 in the auditing screen's statistics.
    Private Shared Function AgencyAuditsCompleted() As Integer
        Dim dtStats As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.GetApplicationStats(2, 2025)).Tables(0)
        Return CInt(dtStats.Select("Descr = 'Agency completed'")(0)("AppCount"))
    End Function

End Class
