Imports System.Reflection
Imports System.Windows.Forms
Imports Timer = System.Windows.Forms.Timer
Imports DrateRex.BL
Imports DrateRex.BL.Security
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Xunit

''' <summary>
''' The intake screens (020) run as a user drives them, against the running server: the application
''' form on a new application and its navigation bar, a new household entered and saved, its Edit
''' Codes buttons and problem details, the add screen, the import of an earlier application, the
''' print and audit report items (the viewers' text), the application letter.
''' </summary>
<Collection("Desktop")>
Public Class IntakeFormTests

    ' The sample state user signed in as the program starts (ClientStart).
    Private Shared Function SignIn() As RIAAIdentity
        ' Each call repeats the whole client start (settings file, identity, principal, login,
        ' download) as agency 1's administrator. Tests that must act as agency 2's worker call
        ' ClientStart.SignIn directly.
        Return ClientStart.SignIn(1, "admin", "riaa")
    End Function

    ' What a user's click on a control, or leaving it, raises (OnClick, OnValidated).
    Private Shared Sub Raise(ByVal oControl As Control, ByVal sOn As String)
        ' The protected On method named by sOn is found on Control and invoked by reflection with
        ' EventArgs.Empty, so the control's own handlers run without real focus or input. It only
        ' fits On methods that take a plain EventArgs; OnValidating takes CancelEventArgs and is
        ' invoked separately in Enter and Leave.
        GetType(Control).GetMethod(sOn, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, New Object() {EventArgs.Empty})
    End Sub

    ' What a user's click of the mouse button on a row of a grid's view raises: down, up, click, on
    ' its first shown cell (or the cell of the column named).
    Friend Shared Sub ClickRow(ByVal oView As DataGridView, ByVal nRow As Integer, ByVal eButton As MouseButtons, Optional ByVal sColumn As String = Nothing)
        ' With no column named, the row's first visible cell is clicked, and with one named, that
        ' column's cell. The point is the centre of its displayed rectangle, using integer halves:
        ' a rectangle at X 100, width 81, gives x 140.
        Dim oCell As DataGridViewCell = If(sColumn Is Nothing, oView.Rows(nRow).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible), oView.Rows(nRow).Cells(sColumn))
        Dim oRect As Drawing.Rectangle = oView.GetCellDisplayRectangle(oCell.ColumnIndex, nRow, False)
        Dim oArgs As New MouseEventArgs(eButton, 1, oRect.X + oRect.Width \ 2, oRect.Y + oRect.Height \ 2, 0)
        ' The same arguments go through down, up and click in the order a real click raises them,
        ' so handlers that note the pressed button on MouseDown have seen it before MouseClick
        ' runs.
        For Each sOn As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(sOn, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oView, New Object() {oArgs})
        Next
    End Sub

    ' The search form after a search for the last name, as the agency's worker.
    Private Shared Function SearchFor(ByVal sLastName As String) As QualeFen.ApplicantSearchFrm
        ' The sign-in comes first so the search runs under agency 2's worker. DoEvents lets the
        ' messages queued by the Find click be handled before the form is handed back.
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oForm As New QualeFen.ApplicantSearchFrm(True)
        oForm.Show()
        oForm.Controls.Find("txtLastName", True)(0).Text = sLastName
        CType(oForm.Controls.Find("cmdFind", True)(0), Button).PerformClick()
        System.Windows.Forms.Application.DoEvents()
        Return oForm
    End Function

    ' Answers the form of that type once it shows, as a user would (a dialog the code waits on).
    Private Shared Function WhenShown(ByVal sFormName As String, ByVal oAnswer As Action(Of Form)) As Timer
        ' This version differs from ClientStart's: it takes the first visible form whose type name
        ' matches, stops itself and only then answers, so each timer answers at most once. The
        ' caller's Using disposes it, which also ends the wait when the form never appears.
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick,
            Sub()
                Dim oShown As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = sFormName AndAlso f.Visible)
                If oShown Is Nothing Then Return
                ' The answer often clicks buttons, closes forms or pumps messages, and while it
                ' does the timer would keep ticking. Stopping first keeps it from answering the
                ' same form twice.
                oTimer.Stop()
                oAnswer(oShown)
            End Sub
        oTimer.Start()
        Return oTimer
    End Function

    ' The application checks its rules on a thread of its own after a change; the user waits for
    ' the list of problems.
    Private Shared Sub WaitForValidation(ByVal oForm As Form)
        ' The Application object is read from Applicationfrm's non-public _oApplication property,
        ' so only that form type can be passed. The loop pumps messages and sleeps 20 ms until
        ' Validating turns false, letting the results posted to the UI thread be applied. The last
        ' DoEvents handles what the final pass posted. The loop has no time limit.
        Dim oApp As App.Application = CType(GetType(QualeFen.Applicationfrm).GetProperty("_oApplication", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oForm), App.Application)
        Do While oApp.Validating
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ' What a user's entry in a box of the form does when the box is left: the value written back.
    Private Shared Sub Enter(ByVal oForm As Form, ByVal sControl As String, ByVal oValue As Object)
        ' oControl is typed Object, so .Value is bound at run time and the control found must have
        ' a Value property. Validating and then Validated are raised in the order WinForms uses
        ' when focus leaves a box. The Cancel flag of the CancelEventArgs is never read.
        Dim oControl As Object = oForm.Controls.Find(sControl, True)(0)
        oControl.Value = oValue
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, New Object() {New System.ComponentModel.CancelEventArgs()})
        Raise(CType(oControl, Control), "OnValidated")
    End Sub

    ' A click on an item of the navigation bar, its group opened first.
    Private Shared Sub ClickItem(ByVal oForm As Form, ByVal sGroup As String, ByVal sItem As String)
        ' Group headers are Buttons and items are CheckBoxes, each found by its text; First throws
        ' when no control has that text. DoEvents after opening the group lets it lay out its
        ' items before the item is clicked.
        Dim oBar As Control = oForm.Controls.Find("uebNavigation", True)(0)
        Raise(oBar.Controls.OfType(Of Button)().First(Function(b) b.Text = sGroup), "OnClick")
        System.Windows.Forms.Application.DoEvents()
        Raise(oBar.Controls.OfType(Of CheckBox)().First(Function(b) b.Text = sItem), "OnClick")
    End Sub

    ' Reads the text each report viewer shows (027's and the Reporting Services one of 026), and
    ' closes it as the user would.
    Friend Shared Function ReadReports(ByVal oTexts As List(Of String)) As Timer
        ' The timer runs for as long as its Using block, reading every viewer that appears, not
        ' just the first. Each tick takes a ToList snapshot of the visible forms because Close
        ' changes OpenForms during the loop. Forms that are neither viewer are skipped without
        ' being closed. Texts are appended in the order the viewers are read, and the tests index
        ' oTexts by that order.
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick,
            Sub()
                For Each oViewer As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
                    If oViewer.GetType().Name = "ReportViewerFrm" Then
                        oTexts.Add(CType(oViewer.Controls.Find("oViewer", True)(0), DataDynamics.ActiveReports.Viewer.Viewer).Document.ToString())
                    ElseIf TypeOf oViewer Is GardeRex.SSRS.ReportViewer Then
                        oTexts.Add(oViewer.Controls.Find("rptView", True)(0).Controls(0).Text)
                    Else
                        Continue For
                    End If
                    oViewer.Close()
                Next
            End Sub
        oTimer.Start()
        Return oTimer
    End Function

    <Fact>
    Public Sub TheApplicationFormTakesTheHeadOfHouseholdsBirthDateAndItsNavigationBarShowsTheMembersPage()
        ' The application form is built from the SSN, name, birth date, program and year given to
        ' its constructor. A changed birth date must move into the age label and into the head of
        ' household's row on the Members page.
        Dim oUser As RIAAIdentity = SignIn()
        Dim oShown As New List(Of String)
        Using oForm As New QualeFen.Applicationfrm("301550101", "Nora", "Nash", #2/3/1970#, oUser.ProgramCK, "", "", 2026),
              oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            System.Windows.Forms.Application.DoEvents()

            Dim oDOB As Control = oForm.Controls.Find("txtDOB", True)(0)
            Assert.Equal("02/03/1970", oDOB.Text)
            ' Only Validated is raised, with no Validating before it. That is enough for the form
            ' to take the new text into the age and the member.
            oDOB.Text = "02/03/1980"
            Raise(oDOB, "OnValidated")
            Dim sAge As String = oForm.Controls.Find("lblAge", True)(0).Text
            Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = "Members"), "OnClick")

            Assert.Empty(oShown)
            Assert.Equal("Nora", oForm.Controls.Find("txtFirstName", True)(0).Text)
            ' The expected age is the number of days since the new birth date, divided by 365.25
            ' and floored. For example, 16,000 days gives 43.8, so the label must read "43".
            Assert.Equal(CInt(Math.Floor(Today.Subtract(#2/3/1980#).Days / 365.25)).ToString(), sAge)
            Assert.Equal("tpcMembers", CType(oForm.Controls.Find("utcApp", True)(0), UltraTabControl).SelectedTab.TabPage.Name)
            Assert.Equal("Nash", oForm.Controls.Find("txtMembLastName", True)(0).Text)
            Assert.Equal("02/03/1980", oForm.Controls.Find("txtMembDOB", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSearchFormListsTheApplicantsOfTheName()
        SignIn()
        Dim oShown As New List(Of String)
        ' The guard's list must stay empty through the search, so the Find click may raise no
        ' message box. The first row of the grid is then read.
        Using oForm As New QualeFen.ApplicantSearchFrm(True), oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            oForm.Controls.Find("txtLastName", True)(0).Text = "Able"

            CType(oForm.Controls.Find("cmdFind", True)(0), Button).PerformClick()

            Assert.Empty(oShown)
            Dim oRow As UltraGridRow = CType(oForm.Controls.Find("grdClientSearch", True)(0), UltraGrid).Rows(0)
            Assert.Equal("Able", CStr(oRow.Cells("LastName").Value))
            Assert.Equal("Ann", CStr(oRow.Cells("FirstName").Value))
            ' The SSN shows masked but for its last four digits.
            Assert.Equal("***-**-3333", CStr(oRow.Cells("MaskedSSN").Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheApplicationClickedUnderTheFoundApplicantOpensOnSelect()
        Dim oShown As New List(Of String)
        Dim oShownBefore As List(Of String) = Nothing
        Dim oYear As Object = Nothing
        ' cmdSelect opens the application form as a dialog, so PerformClick only returns once that
        ' form goes away. oAnswer ticks inside the dialog's message loop and hides each
        ' Applicationfrm it finds, which ends the dialog.
        Using oForm As QualeFen.ApplicantSearchFrm = SearchFor("Able"), oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown),
              oAnswer As New Timer With {.Interval = 100}
            ' The application form opens as a dialog: what it shows is read, and it is put away.
            AddHandler oAnswer.Tick,
                Sub()
                    For Each oApp As Form In System.Windows.Forms.Application.OpenForms.OfType(Of QualeFen.Applicationfrm)().ToList()
                        If oShownBefore Is Nothing Then
                            ' The guard's list and the year combo are captured the first time a
                            ' form is seen, so a message raised after the form came up does not
                            ' count. If no form was ever seen, the assert falls back to the whole
                            ' list.
                            oShownBefore = oShown.ToList()
                            oYear = CType(oApp.Controls.Find("cboCurrentProgramYear", True)(0), UltraCombo).Value
                        End If
                        oApp.Hide()
                    Next
                End Sub
            oAnswer.Start()
            ' The grid shows the people above and, below, the applications of the one clicked.
            Dim aViews As List(Of DataGridView) = oForm.Controls.Find("grdClientSearch", True)(0).Controls.OfType(Of DataGridView)().ToList()

            ' The first inner view holds the applicants and the second the applications of the
            ' clicked applicant. Row index 1 is the second application listed, and the year
            ' expected from it comes from that order.
            ClickRow(aViews(0), 0, MouseButtons.Left)
            ClickRow(aViews(1), 1, MouseButtons.Left)
            CType(oForm.Controls.Find("cmdSelect", True)(0), Button).PerformClick()
        End Using

        Assert.Empty(If(oShownBefore, oShown))
        ' Ann Able's applications, newest first: 1501 of program year 2026, 1503 of 2025.
        Assert.Equal(2025, CInt(oYear))
    End Sub

    <Fact>
    Public Sub ARightClickOnTheSearchGridExportsItsApplicantsToExcel()
        ' The form's own file, at the root of drive C: (under Mono a folder "c:" in the working folder).
        Dim sFile As String = "c:\clientsearch.xls"
        ' GetFullPath roots the name before its folder is created, so the same code works where
        ' "c:" is a drive and where it is a folder. The old file is deleted first so that the
        ' lines read later come from this run's export only.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(sFile)))
        IO.File.Delete(sFile)
        Using oForm As QualeFen.ApplicantSearchFrm = SearchFor("Baker")
            ' The right-button click on the first applicant row makes the export. The file is read
            ' after the form is disposed and must hold a tab-separated header line and one
            ' applicant line, with the birth date in the current culture's short date form.
            ClickRow(oForm.Controls.Find("grdClientSearch", True)(0).Controls.OfType(Of DataGridView)().First(), 0, MouseButtons.Right)
        End Using

        Dim aLines As String() = IO.File.ReadAllLines(sFile)
        IO.File.Delete(sFile)
        Assert.Equal(2, aLines.Length)
        Assert.Equal("LastName" & vbTab & "FirstName" & vbTab & "MaskedSSN" & vbTab & "DOB", aLines(0))
        Assert.StartsWith("Baker" & vbTab & "Bob" & vbTab & "***-**-6666" & vbTab & #7/7/1985#.ToShortDateString(), aLines(1))
    End Sub

    <Fact>
    Public Sub TheIncomeCodesTickedAfterEditCodesAreTheMembersIncomeTypes()
        Dim oUser As RIAAIdentity = SignIn()
        Dim aTicked As New List(Of String)
        ' Edit Codes opens the income codes of the member; the user ticks the next code and saves.
        Dim Tick = Function() WhenShown("IncomeTypes",
            Sub(oCodes)
                Dim oRow As UltraGridRow = CType(oCodes.Controls.Find("grdIncomeCodes", True)(0), UltraGrid).Rows(aTicked.Count)
                aTicked.Add(CType(oRow.ListObject, App.IncomeType).IncomeName)
                oRow.Cells("IsSelected").Value = True
                CType(oCodes.Controls.Find("cmdSave", True)(0), Button).PerformClick()
            End Sub)
        Using oForm As New QualeFen.Applicationfrm("301550102", "Otto", "Olds", #7/8/1965#, oUser.ProgramCK, "", "", 2026)
            oForm.Show()

            ' The codes form is answered while PerformClick runs, so the timer is only disposed
            ' after the form has been saved and closed.
            Using oAnswer As Timer = Tick()
                CType(oForm.Controls.Find("cmdSelectHOHIncomeCodes", True)(0), Button).PerformClick()
            End Using
            Assert.Equal(aTicked(0), oForm.Controls.Find("lblHOHIncomeCodes", True)(0).Text)

            ' The head of household is the first row of the Members page.
            Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = "Members"), "OnClick")
            Dim oMembers As UltraGrid = CType(oForm.Controls.Find("ugdMembers", True)(0), UltraGrid)
            ' Making row 0 the active row ties the member's Edit Codes button to the head of
            ' household, whose code was ticked by the first call.
            oMembers.ActiveRow = oMembers.Rows(0)
            Using oAnswer As Timer = Tick()
                CType(oForm.Controls.Find("cmdSelectMemberIncomeCodes", True)(0), Button).PerformClick()
            End Using
            Assert.Equal(String.Join(", ", aTicked), oForm.Controls.Find("lblMemberIncomeCodes", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheDetailsButtonOfAProblemShowsThatBrokenRule()
        Dim oUser As RIAAIdentity = SignIn()
        Dim sShown As String = Nothing
        ' The Details form is answered as soon as it shows: its rule text is kept and the form is
        ' closed.
        Using oForm As New QualeFen.Applicationfrm("301550104", "Pia", "Park", #5/6/1975#, oUser.ProgramCK, "", "", 2026),
              oAnswer As Timer = WhenShown("BrokenRulesDetailsFrm",
                Sub(oDetails)
                    sShown = oDetails.Controls.Find("lblRuleDesc", True)(0).Text
                    oDetails.Close()
                End Sub)
            oForm.Show()
            ' The problem grid is only filled once the form's own validation has finished, so it
            ' is read after the wait.
            WaitForValidation(oForm)
            Dim oProblems As UltraGrid = CType(oForm.Controls.Find("grdProblems", True)(0), UltraGrid)

            ' The user's click on the Details button of the second problem.
            Dim oView As DataGridView = oProblems.Controls.OfType(Of DataGridView)().First()
            Dim nButton As Integer = oView.Columns.OfType(Of DataGridViewButtonColumn)().First().Index
            ' CellContentClick on the first button column at row index 1 is what the grid raises
            ' when a user clicks a Details button, so the application needs at least two problems.
            ' The shown text must match that row's RuleDesc.
            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oView, New Object() {New DataGridViewCellEventArgs(nButton, 1)})

            Assert.Equal(CStr(oProblems.Rows(1).Cells("RuleDesc").Value), sShown)
        End Using
    End Sub

    <Fact>
    Public Sub TheAddScreenAsksForTheWholeHeadOfHouseholdAndThenOpensItsApplication()
        Dim oUser As RIAAIdentity = SignIn()
        Dim aOpened As New List(Of String)
        ' ShowAddNewAppFrm needs an MDI container, and the add screen is then found among its
        ' children. The answer records the opened application's name, waits for its validation and
        ' closes it, while a nested answer presses No on the message box the close brings up.
        Using oMain As New Form With {.IsMdiContainer = True},
              oAnswer As Timer = WhenShown("Applicationfrm",
                Sub(oApp)
                    aOpened.Add(oApp.Controls.Find("txtFirstName", True)(0).Text & " " & oApp.Controls.Find("txtLastName", True)(0).Text)
                    ' The user closes it without saving, once it has checked the new household.
                    WaitForValidation(oApp)
                    Using oNoSave As Timer = WhenShown("MessageBoxForm", Sub(oBox) oBox.Controls.OfType(Of Button)().First(Function(b) b.Text = "No").PerformClick())
                        oApp.Close()
                    End Using
                End Sub)
            oMain.Show()
            QualeFen.LoadAppForm.ShowAddNewAppFrm(oMain, oUser.ProgramCK)
            Dim oAdd As Form = oMain.MdiChildren.Single(Function(f) f.Name = "AddNewAppFrm")
            oAdd.Controls.Find("txtFirstName", True)(0).Text = "Quinn"
            oAdd.Controls.Find("txtLastName", True)(0).Text = "Quill"
            Dim oButton As Button = CType(oAdd.Controls.Find("cmdAdd", True)(0), Button)

            ' The first Add click has no SSN or birth date: the screen fills lblNotComplete and
            ' opens nothing, so nOpenedBefore must be 0. With all four fields filled, the second
            ' click opens one application form and the add screen is cleared.
            oButton.PerformClick()
            Dim sNotComplete As String = oAdd.Controls.Find("lblNotComplete", True)(0).Text
            Dim nOpenedBefore As Integer = aOpened.Count
            oAdd.Controls.Find("txtSSN", True)(0).Text = "301550105"
            oAdd.Controls.Find("txtDOB", True)(0).Text = "09/10/1972"
            oButton.PerformClick()

            Assert.StartsWith("You must enter information for first and last name, date of birth and the SSN", sNotComplete)
            Assert.Equal(0, nOpenedBefore)
            Assert.Equal({"Quinn Quill"}, aOpened)
            ' Back on the emptied add screen for the next household.
            Assert.True(oAdd.Visible)
            Assert.Equal("", oAdd.Controls.Find("txtLastName", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AHeadOfHouseholdWithAnEarlierApplicationGetsItsHouseholdImported()
        ' Opening the Dwelling / HH page for a head of household whose SSN and birth date match an
        ' earlier application brings up the import form. The answer records each offered row,
        ' ticks DoImport on the first and confirms, and the imported city and house number must
        ' appear on the page.
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim aOffered As New List(Of String)
        ' Eve Evans's application 1401 has the same SSN and birth date; the user picks it to import.
        Using oAnswer As Timer = WhenShown("ImportApplicationFrm",
                Sub(oImport)
                    Dim oGrid As UltraGrid = CType(oImport.Controls.Find("ugdApplications", True)(0), UltraGrid)
                    aOffered.AddRange(oGrid.Rows.Cast(Of UltraGridRow)().Select(Function(r) CStr(r.Cells("ApplicationKey").Value) & " " & CStr(r.Cells("FullAddress").Value)))
                    oGrid.Rows(0).Cells("DoImport").Value = True
                    CType(oImport.Controls.Find("Button1", True)(0), Button).PerformClick()
                End Sub),
              oForm As New QualeFen.Applicationfrm("222334444", "Evelyn", "Evans", #2/2/1955#, oUser.ProgramCK, "", "", 2026)
            oForm.Show()
            Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = "Dwelling / HH"), "OnClick")

            Assert.Equal({"1401 14 Maple Ct  Ellettsville, IN 47429-"}, aOffered)
            Assert.Equal("Ellettsville", oForm.Controls.Find("txtCity", True)(0).Text)
            Assert.Equal("14", oForm.Controls.Find("txtHouseNmbr", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachPrintItemShowsItsReportOnTheApplicationsData()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Dim oTexts As New List(Of String)
        ' The reader and the guard cover the whole block. The expected eight texts are, in order,
        ' the five print items, the score sheet and one audit report from each of the two audit
        ' passes.
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown), oReader As Timer = ReadReports(oTexts)
            oMain.Show()
            ' Bob Baker's application 1502 as the search opens it, and its print items.
            QualeFen.LoadAppForm.ShowApplicationFrm(oMain, oUser.ProgramCK, 1502)
            Dim oForm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "Applicationfrm")
            For Each sItem As String In {"Notes", "Actions", "Cooling Voucher", "EAP Application (Letter Size)", "Landlord Affidavit"}
                ClickItem(oForm, "Print", sItem)
            Next
            ' Disposing each application form removes it from MdiChildren, so Single finds only
            ' the next one opened.
            oForm.Dispose()
            ' Ann Able's application 1501: its family development page's Print Score with no row picked.
            QualeFen.LoadAppForm.ShowApplicationFrm(oMain, oUser.ProgramCK, 1501)
            oForm = oMain.MdiChildren.Single(Function(f) f.Name = "Applicationfrm")
            ' The family development page is selected through the tab control before Print Score
            ' is clicked, with no assessment row picked.
            CType(oForm.Controls.Find("utcApp", True)(0), UltraTabControl).SelectedTab = CType(oForm.Controls.Find("tcpFamilyDevelopment", True)(0), UltraTabPageControl).Tab
            Raise(oForm.Controls.Find("uBtnPrintScoreSheet", True)(0), "OnClick")
            oForm.Dispose()

            ' Ann Able's application 1501 pulled for audit (unless a run before pulled it on this
            ' database), opened from the auditing screen's list as the pull leaves it and as the server
            ' gives it again, and the report item of its Audit group.
            CaltaTro.SysUtils.ShowAuditingFrm(oMain)
            Dim oAuditing As Form = oMain.MdiChildren.Single(Function(f) f.Name = "AuditingFrm")
            CType(oAuditing.Controls.Find("cboYear", True)(0), UltraCombo).Value = 2026
            Dim oApps As UltraGrid = CType(oAuditing.Controls.Find("grdApps", True)(0), UltraGrid)
            ' The pull only happens when 1501 is not already on the year's list, so reruns on the
            ' same database do not pull it twice.
            If Not oApps.Rows.Cast(Of UltraGridRow)().Any(Function(r) CInt(r.Cells("ApplicationKey").Value) = 1501) Then
                oAuditing.Controls.Find("txtApplicationKey", True)(0).Text = "1501"
                CType(oAuditing.Controls.Find("cmdPull", True)(0), Button).PerformClick()
            End If
            ' The first pass uses the list as the pull left it, and the second reloads it with
            ' Refresh. Each pass selects 1501's row and opens it, giving audit report texts 6 and
            ' 7.
            For Each bReread As Boolean In {False, True}
                If bReread Then CType(oAuditing.Controls.Find("cmdRefresh", True)(0), Button).PerformClick()
                oApps.ActiveRow = oApps.Rows.Cast(Of UltraGridRow)().Single(Function(r) CInt(r.Cells("ApplicationKey").Value) = 1501)
                Using oAudit As Timer = WhenShown("Applicationfrm",
                        Sub(oApp)
                            ' Finally makes sure that, even if the Audit report item throws, the
                            ' form finishes validating and DialogResult is set, which ends the
                            ' dialog so cmdSelect's PerformClick returns.
                            Try
                                ClickItem(oApp, "Audit", "Report")
                            Finally
                                WaitForValidation(oApp)
                                oApp.DialogResult = DialogResult.Cancel
                            End Try
                        End Sub)
                    CType(oAuditing.Controls.Find("cmdSelect", True)(0), Button).PerformClick()
                End Using
            Next
        End Using

        ' The property of a landlord (ownership 81) asks for the affidavit.
        Assert.Equal({"Warning: Landlord affidavit or lease required and received"}, oShown)
        ' Eight texts: five from the Print group, one from Print Score and one from each audit
        ' pass.
        Assert.Equal(8, oTexts.Count)
        Assert.Contains("Bob Baker", oTexts(0))
        Assert.Contains("Home visit  Furnace pilot out; landlord called", oTexts(0))
        ' Each recorded action with its own date.
        Assert.Contains("Application mailed  " & #2/10/2026#.ToShortDateString(), oTexts(1))
        Assert.Contains("Home visit  " & #2/11/2026#.ToShortDateString(), oTexts(1))
        Assert.Contains("Baker, Bob", oTexts(2))
        Assert.Contains("20 Oak Ave, Ellettsville, IN 47429", oTexts(2))
        Assert.Contains("(812) 555-1502", oTexts(2))
        ' The letter's members and its note.
        Assert.Contains("Bea Baker", oTexts(3))
        Assert.Contains("Bo Baker", oTexts(3))
        Assert.Contains("Home visit: Furnace pilot out; landlord called", oTexts(3))
        ' The affidavit: two adults and a child, heated by LP gas.
        Assert.Contains("Bob Baker  20 Oak Ave", oTexts(4))
        Assert.Contains("(812) 555-1502  2  1", oTexts(4))
        Assert.Contains("LP Gas  True", oTexts(4))
        ' The score sheet of both assessments: the second's heading, a life area's thresholds and points, its total.
        Assert.Contains("Assessment 2  02/01/2026 Follow-up", oTexts(5))
        Assert.Contains("Income  Self-Sufficient  8  Thriving  10", oTexts(5))
        Assert.Contains("Total Assessment 2  10", oTexts(5))
        ' Skip(6) leaves both audit texts, and each must show the same client and the same
        ' question.
        For Each sAudit As String In oTexts.Skip(6)
            Assert.Contains("Client  Ann Able", sAudit)
            Assert.Contains("Was household income verified for all members?", sAudit)
        Next
    End Sub

    ' Bob Baker's application 1502 opened as the search opens it, on the page the user clicks by
    ' its tab's header, in edit mode if asked (the user waits for the rules the edit checks).
    Private Shared Function OpenBakersApplication(ByVal oMain As Form, ByVal sPage As String, ByVal bEdit As Boolean) As Form
        ' Each call signs in again as agency 2's worker and opens 1502 as an MDI child. Single
        ' throws if an earlier Applicationfrm is still a child, so callers dispose each form
        ' before opening the next. The page is chosen through its tab, and Edit is followed by a
        ' wait for the rules it checks.
        QualeFen.LoadAppForm.ShowApplicationFrm(oMain, ClientStart.SignIn(2, "worker", "riaa").ProgramCK, 1502)
        Dim oForm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "Applicationfrm")
        CType(oForm.Controls.Find("utcApp", True)(0), UltraTabControl).SelectedTab = CType(oForm.Controls.Find(sPage, True)(0), UltraTabPageControl).Tab
        If bEdit Then
            Raise(oForm.Controls.Find("cmdEdit", True)(0), "OnClick")
            WaitForValidation(oForm)
        End If
        Return oForm
    End Function

    ' A value put in a field and the field left, as the user does.
    Private Shared Sub Enter(ByVal oControl As Control, ByVal sProperty As String, ByVal oValue As Object)
        ' This overload sets the property by name with CallByName, so one helper covers Value,
        ' Text, Checked and SelectedIndex. It then raises Leave and Validating, while the
        ' form-name overload raises Validating and Validated.
        CallByName(oControl, sProperty, CallType.Let, oValue)
        Leave(oControl)
    End Sub

    ' A field left as the user leaves it (Leave, then Validating).
    Private Shared Sub Leave(ByVal oControl As Control)
        ' Leave and then Validating is the order WinForms uses when focus moves on; Validated is
        ' not raised.
        Raise(oControl, "OnLeave")
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, New Object() {New System.ComponentModel.CancelEventArgs()})
    End Sub

    ' The user's choice of an item in the drop-down cell of a grid's current row.
    Private Shared Sub Choose(ByVal oGrid As Control, ByVal sColumn As String, ByVal sItem As String)
        ' BeginEdit creates the ComboBox editing control for the current cell. FindStringExact
        ' returns -1 when no item has that exact text, which clears the selection. Marking the
        ' cell dirty before EndEdit makes the grid commit the choice.
        Dim oView As DataGridView = oGrid.Controls.OfType(Of DataGridView)().First()
        oView.CurrentCell = oView.CurrentRow.Cells(sColumn)
        oView.BeginEdit(True)
        Dim oList As ComboBox = CType(oView.EditingControl, ComboBox)
        oList.SelectedIndex = oList.FindStringExact(sItem)
        oView.NotifyCurrentCellDirty(True)
        oView.EndEdit()
    End Sub

    ' Every warning's box ticked and Save clicked; the user returns to the saved application (or
    ' clicks the success dialog's other button).
    Private Shared Sub AcknowledgeAndSave(ByVal oForm As Form, Optional ByVal sAnswer As String = "cmdReturn")
        ' Each row's Acknowledged cell is ticked through the editing cell and committed one row at
        ' a time. With an empty problem grid, Rows(0) below throws, so callers need at least one
        ' problem row.
        Dim oView As DataGridView = oForm.Controls.Find("grdProblems", True)(0).Controls.OfType(Of DataGridView)().First()
        For Each oRow As DataGridViewRow In oView.Rows
            oView.CurrentCell = oRow.Cells("Acknowledged")
            oView.BeginEdit(True)
            CType(oView.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = True
            oView.NotifyCurrentCellDirty(True)
            oView.EndEdit()
        Next
        oView.CurrentCell = oView.Rows(0).Cells("Acknowledged")
        ' The answer presses sAnswer on the success dialog, cmdReturn by default. Disposing the
        ' timer after the Save click ends the wait even when no dialog appeared.
        Using oReturn As Timer = WhenShown("SuccessfulSaveFrm", Sub(f) CType(f.Controls.Find(sAnswer, True)(0), Button).PerformClick())
            Raise(oForm.Controls.Find("cmdSave", True)(0), "OnClick")
        End Using
    End Sub

    <Fact>
    Public Sub AQueuedApplicationSavedFromItsEditButtonAndClosedFromTheSuccessDialogLeavesTheQueue()
        ' The application is saved while ForceOffLine is set, so it waits in the queue the main
        ' form lists. Finally clears the flag even if the save throws, so the rest of the test
        ' runs online.
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        oUser.ForceOffLine = True
        Try
            Dim oApp As App.Application = IntakeTests.NewApplication(oUser, "301660021", "Quinta", "Quill")
            oApp.HeatEAPVendorKey = 2 : oApp.ElectricEAPVendorKey = 1401
            IntakeTests.Save(oApp)
        Finally
            oUser.ForceOffLine = False
        End Try
        Dim sOpened As String = Nothing
        Dim exThrown As Exception = Nothing
        ' On the screen the queue's Edit button opens: Edit, the warnings ticked, Save, the success
        ' dialog's Close and No to saving the changes.
        Using oMain As New AlvaLia.MainForm,
              oScreen As Timer = WhenShown("Applicationfrm",
                Sub(oForm)
                    ' The answer records the head of household's name, clicks Edit, waits, and
                    ' saves through the success dialog's Close, with a nested answer pressing No
                    ' on the message box that follows. An exception inside a Tick handler would
                    ' not reach the test, so it is kept in exThrown and asserted null.
                    sOpened = oForm.Controls.Find("lblHOHName", True)(0).Text
                    Raise(oForm.Controls.Find("cmdEdit", True)(0), "OnClick")
                    WaitForValidation(oForm)
                    Using oNo As Timer = WhenShown("MessageBoxForm", Sub(oBox) oBox.Controls.OfType(Of Button)().First(Function(b) b.Text = "No").PerformClick())
                        Try
                            AcknowledgeAndSave(oForm, "cmdClose")
                        Catch ex As Exception
                            exThrown = ex
                        End Try
                    End Using
                End Sub)
            oMain.Show()
            Dim oView As DataGridView = oMain.Controls.Find("grdApplicationQueue", True)(0).Controls.OfType(Of DataGridView)().First()
            ' Queued reads the grid again on every call, so after the save it shows the queue as
            ' it then stands. IndexOf gives -1 when the name is missing, and ClickRow then throws
            ' on row -1.
            Dim Queued = Function() oView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("HOHName").Value)).ToList()
            ClickRow(oView, Queued().IndexOf("Quill, Quinta"), MouseButtons.Left, "Edit")
            ' The Edit click opens the screen by way of the timer, so messages are pumped until
            ' the answer has set sOpened or 60 seconds pass.
            Dim dUntil As Date = Now.AddSeconds(60)
            Do While sOpened Is Nothing AndAlso Now < dUntil
                System.Windows.Forms.Application.DoEvents()
            Loop

            Assert.Null(exThrown)
            Assert.Equal("Quinta Quill", sOpened)
            Assert.DoesNotContain("Quill, Quinta", Queued())
        End Using
    End Sub

    <Fact>
    Public Sub TheClaimsTabOfAnOpenedApplicationListsItsClaims()
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            ' The page is opened without Edit. Both the claim keys and the visible column headers
            ' are checked in order.
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcEapClaims", False)
            Dim oClaims As UltraGrid = CType(oForm.Controls.Find("grdClaims", True)(0), UltraGrid)

            Assert.Empty(oShown)
            Assert.Equal({1503, 1504, 1601}, oClaims.Rows.Cast(Of UltraGridRow)().Select(Function(r) CInt(r.Cells("ClaimKey").Value)))
            ' The columns of the grid's layout, not every property of a claim.
            Assert.Equal({"Claim Date", "Vendor", "Amount", "Fund Source", "Date Paid", "Account #"},
                         oClaims.Controls.OfType(Of DataGridView)().First().Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
            oForm.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub AClaimAddedOnTheClaimsTabOfAnOpenedApplicationIsSaved()
        Dim oShown As New List(Of String)
        Dim nRowsShown As Integer
        ' The removal's confirmation text is passed to the guard, and oShown must still be empty
        ' at the end.
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown, "Do you really want to remove the claim")
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcEapClaims", True)

            Raise(oForm.Controls.Find("cmdAddClaim", True)(0), "OnClick")
            ' The first new claim gets type 45, vendor 1, member 1503, amount "25" and an account
            ' number, each entered and left as a user would.
            Enter(oForm.Controls.Find("cboTypeOfClaim", True)(0), "Value", 45)
            Enter(oForm.Controls.Find("cboVendorName", True)(0), "Value", 1)
            Enter(oForm.Controls.Find("ddClaimHHMember", True)(0), "Value", 1503)
            Enter(oForm.Controls.Find("uceClaimAmount", True)(0), "Text", "25")
            Enter(oForm.Controls.Find("txtClaimAccountNumber", True)(0), "Text", "E-2002")
            ' A second claim added, clicked in the grid and removed leaves the grid with the others.
            Raise(oForm.Controls.Find("cmdAddClaim", True)(0), "OnClick")
            Dim oView As DataGridView = oForm.Controls.Find("grdClaims", True)(0).Controls.OfType(Of DataGridView)().First()
            ' The second, empty claim is the last row; it is clicked and removed. The expected
            ' four rows are the three existing claims plus the one kept.
            ClickRow(oView, oView.Rows.Count - 1, MouseButtons.Left)
            Raise(oForm.Controls.Find("cmdRemoveClaim", True)(0), "OnClick")
            nRowsShown = oView.Rows.Count
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal(4, nRowsShown)
        ' The new claim is the single one whose key is above 1601, the highest key the claims test
        ' lists. The four values are compared as Doubles because the array literal with 45.0 makes
        ' a Double array.
        Dim oClaim As App.Claim = IntakeTests.Opened(1502).Claims.Cast(Of App.Claim)().Single(Function(c) c.ClaimKey > 1601)
        Assert.Equal({45.0, 1.0, 25.0, 1503.0}, {oClaim.ClaimTypeCK, oClaim.EAPVendorKey, oClaim.ClaimAmount, oClaim.BillToAppMemberKey})
    End Sub

    <Fact>
    Public Sub AReferralAndAnActionChosenOnTheApplicationDetailsAreSaved()
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcAppDet", True)

            Raise(oForm.Controls.Find("cmdAddReferral", True)(0), "OnClick")
            ' Both new rows take their value from the drop-down of their key column, chosen by the
            ' item's shown text.
            Choose(oForm.Controls.Find("grdReferrals", True)(0), "ReferralCK", "Reach")
            Raise(oForm.Controls.Find("cmdAddAction", True)(0), "OnClick")
            Choose(oForm.Controls.Find("grdActions", True)(0), "ActionKey", "Client called")
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Dim oRead As App.Application = IntakeTests.Opened(1502)
        ' The referral added after the one 1502 has (which another test may change).
        Assert.Equal({58}, oRead.Referrals.Cast(Of App.Referral)().Skip(1).Select(Function(r) r.ReferralCK))
        ' Contains is used because the application's other actions stay on the list.
        Assert.Contains(2, oRead.Actions.Cast(Of App.Action)().Select(Function(a) a.ActionKey))
    End Sub

    <Fact>
    Public Sub TheReferralChangedToWeatherizationIsSavedOnceTheWarningsLeftAreAcknowledged()
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcAppDet", True)
            Dim oReferrals As Control = oForm.Controls.Find("grdReferrals", True)(0)
            Dim oProblems As DataGridView = oForm.Controls.Find("grdProblems", True)(0).Controls.OfType(Of DataGridView)().First()

            ' Chosen and chosen back, "WAP Referral Required" is the last problem; the user is on it
            ' as Weatherization takes it out of the list.
            Choose(oReferrals, "ReferralCK", "Weatherization") : WaitForValidation(oForm)
            Choose(oReferrals, "ReferralCK", "Reach") : WaitForValidation(oForm)
            ClickRow(oProblems, oProblems.Rows.Count - 1, MouseButtons.Left)
            Choose(oReferrals, "ReferralCK", "Weatherization") : WaitForValidation(oForm)
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        ' The first referral must now hold Weatherization's key.
        Assert.Equal(57, IntakeTests.Opened(1502).Referrals(0).ReferralCK)
    End Sub

    <Fact>
    Public Sub APhoneNumberTypedOnAnOpenedApplicationIsSavedAsAreaCodeAndNumber()
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcHoh", True)

            ' The number typed again over the one shown, which the box shows as (812)555-1502.
            Enter(oForm.Controls.Find("mskPhone", True)(0), "Text", "8125551502")
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Dim oRead As App.Application = IntakeTests.Opened(1502)
        Assert.Equal({"812", "8125551502"}, {oRead.PhoneArea, oRead.PhoneNumber})
    End Sub

    <Fact>
    Public Sub ACrisisAmountOfAThousandOrMoreTypedOnTheMatrixReachesTheTotal()
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcMatrix", True)
            ' The other amounts are the total minus the crisis amount. For example, a total of
            ' 2,300.00 with a crisis amount of 300.00 gives 2,000.00 others, so after "1500" the
            ' total must read 3,500.00 and the crisis box "1,500.00".
            Dim oCrisis As Control = oForm.Controls.Find("txtCrisisEAP", True)(0), oTotal As Control = oForm.Controls.Find("txtTotalEAP", True)(0)
            Dim nOthers As Decimal = CDec(oTotal.Text) - CDec(oCrisis.Text)

            Enter(oCrisis, "Text", "1500")
            Assert.Equal({"1,500.00", nOthers + 1500D}, {oCrisis.Text, CDec(oTotal.Text)})
            oForm.Dispose()
        End Using
        Assert.Empty(oShown)
    End Sub

    <Fact>
    Public Sub AMembersMaskedSSNShowsItsLastFourDigitsAndIsSavedUnchangedOnceLeft()
        Dim oShown As New List(Of String)
        Dim sSSN As String
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcMembers", True)

            ' Bob's box, given " *****6666", is entered and left without an edit.
            Dim oSSN As MaskedTextBox = CType(oForm.Controls.Find("txtMembSSN", True)(0), MaskedTextBox)
            sSSN = oSSN.MaskedTextProvider.ToDisplayString()
            Leave(oSSN)
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal("***-**-6666", sSSN)
        Assert.Equal("444556666", IntakeTests.Opened(1502).HOH.SSN)
    End Sub

    <Fact>
    Public Sub AFamilyDevelopmentAssessmentAddedInEditModeIsSavedWithTheApplication()
        Dim oShown As New List(Of String), sOpened As String = Nothing, aAreas As New List(Of Integer)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown),
              oAssess As Timer = WhenShown("MatrixAssessmentFrm",
                Sub(oFrm)
                    ' The user gives the first two life areas (rows of the grid) the score "6 -
                    ' Stable", leaving the type the new assessment shows and the other areas unscored,
                    ' describes the assessment, saves and closes.
                    Dim oGrid As UltraGrid = CType(oFrm.Controls.Find("grdLifeAreas", True)(0), UltraGrid)
                    ' Rows 0 and 1 are clicked in turn, and each gets SelectedIndex 3 in the score
                    ' combo.
                    For nArea As Integer = 1 To 2
                        ClickRow(oGrid.Controls.OfType(Of DataGridView)().First(), nArea - 1, MouseButtons.Left)
                        Enter(oFrm.Controls.Find("cboMatrixScore", True)(0), "SelectedIndex", 3)
                    Next
                    Enter(oFrm.Controls.Find("uTxtDescription", True)(0), "Text", "First visit")
                    Raise(oFrm.Controls.Find("cmdSave", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdClose", True)(0), "OnClick")
                End Sub)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tcpFamilyDevelopment", True)
            ' The Add button opens the assessment form, which the answer fills, saves and closes
            ' before the application itself is saved.
            Raise(oForm.Controls.Find("AddAssessmentbtn", True)(0), "OnClick")
            AcknowledgeAndSave(oForm)
            ' Edited again, the Edit button of 1502's stored assessment opens it with its area's threshold.
            Raise(oForm.Controls.Find("cmdEdit", True)(0), "OnClick")
            WaitForValidation(oForm)
            ' After the save the list's row 0 is 1502's stored assessment, which is why the score
            ' read from its first area is "10 - Thriving" and not the new "6 - Stable".
            Dim oList As DataGridView = oForm.Controls.Find("FDAssessmentgrd", True)(0).Controls.OfType(Of DataGridView)().First()
            Using oOpened As Timer = WhenShown("MatrixAssessmentFrm",
                Sub(oFrm)
                    ClickRow(oFrm.Controls.Find("grdLifeAreas", True)(0).Controls.OfType(Of DataGridView)().First(), 0, MouseButtons.Left)
                    sOpened = oFrm.Controls.Find("cboMatrixScore", True)(0).Text
                    aAreas.Add(CType(oFrm.Controls.Find("grdLifeAreas", True)(0), UltraGrid).Rows.Count)
                    Raise(oFrm.Controls.Find("cmdSave", True)(0), "OnClick")
                    oFrm.Close()
                End Sub)
                ClickRow(oList, 0, MouseButtons.Left, "Edit")
            End Using
            ' Opened again, the saved assessment gets another score for its first area and is closed
            ' with the window's X; the assessment opens once more with all its areas.
            For Each nScore As Integer In {4, -1}
                Dim nPick As Integer = nScore
                Using oAgain As Timer = WhenShown("MatrixAssessmentFrm",
                    Sub(oFrm)
                        ClickRow(oFrm.Controls.Find("grdLifeAreas", True)(0).Controls.OfType(Of DataGridView)().First(), 0, MouseButtons.Left)
                        aAreas.Add(CType(oFrm.Controls.Find("grdLifeAreas", True)(0), UltraGrid).Rows.Count)
                        If nPick >= 0 Then Enter(oFrm.Controls.Find("cboMatrixScore", True)(0), "SelectedIndex", nPick)
                        oFrm.Close()
                    End Sub)
                    ClickRow(oList, 0, MouseButtons.Left, "Edit")
                End Using
            Next
            oForm.Dispose()
        End Using
        Assert.Equal("10 - Thriving", sOpened)
        Assert.Equal({aAreas(0), aAreas(0), aAreas(0)}, aAreas)

        Assert.Empty(oShown)
        ' The application's assessments as the form lists them when the application is opened again.
        Dim oRead As DataRow = Normetra.Utils.Compression.DecompressDataSet(CymeNia.RIAAWServiceProxy.oSupp.GetMatrixAssessmentList(1502)).Tables(0).Select("Description = 'First visit'").Single()
        Assert.Equal("Initial", CStr(oRead("AssessmentType")))
        ' Each scored area as the assessment opens again: its life area, criteria, threshold and points.
        Assert.Equal({"Income, Income: Stable, Stable, 6", "Adult Education, Adult Education: Stable, Stable, 6"}, New App.FamilyDevelopmentMatrix().LoadMatrixData(CInt(oRead("FDMatrixAssessmentKey"))).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(", ", {"MatrixLifeAreaDescription", "CriteriaDescription", "ThresholdDescription", "Points"}.Select(Function(c) r(c)))))
    End Sub

    <Fact>
    Public Sub AnActionPlanAddedInEditModeIsListedSavedWithItsGoalAndNoteAndOpensAgain()
        Dim oShown As New List(Of String)
        Dim aListed, aOpened As String()
        Dim dNoteDate As Date
        Dim aStored As Integer()
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown, "Save Changes?"),
              oPlan As Timer = WhenShown("ActionPlanFrm",
                Sub(oFrm)
                    ' Housing, from Vulnerable to Stable, with goal A in 90 days (not completed) and a
                    ' note; closed and saved.
                    Dim Pick = Sub(sCombo As String, nItem As Integer) CType(oFrm.Controls.Find(sCombo, True)(0), ComboBox).SelectedIndex = nItem
                    ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so it
                    ' is raised by reflection to let the form react to the chosen life area as it
                    ' does for a user. The first Add Goal click opens the goal's entry and the
                    ' second adds it.
                    Pick("cboLifeArea", 4)
                    GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oFrm.Controls.Find("cboLifeArea", True)(0), New Object() {EventArgs.Empty})
                    Pick("cboInitialThreshold", 3) : Pick("cboGoalThreshold", 2)
                    Raise(oFrm.Controls.Find("cmdAddGoal", True)(0), "OnClick")
                    oFrm.Controls.Find("uTxtGoalLetter", True)(0).Text = "A" : Pick("cboGoalDuration", 2)
                    oFrm.Controls.Find("uTxtGoal", True)(0).Text = "Pay the rent on time"
                    oFrm.Controls.Find("uccTargetDate", True)(0).Text = "01/15/2027"
                    Raise(oFrm.Controls.Find("cmdAddGoal", True)(0), "OnClick")
                    ' A note of the day the emptied Note Date box's calendar highlights, clicked there.
                    Raise(oFrm.Controls.Find("cmdAddNote", True)(0), "OnClick")
                    ' The calendar is read from the DateTimePicker's non-public month_calendar
                    ' field, so this step depends on a DateTimePicker that has that field. The
                    ' highlighted day is kept as dNoteDate, and OnDateSelected is raised with that
                    ' one-day range as a click on it would.
                    Dim oCalendar As MonthCalendar = CType(GetType(DateTimePicker).GetField("month_calendar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oFrm.Controls.Find("uccNoteDate", True)(0)), MonthCalendar)
                    dNoteDate = oCalendar.SelectionStart.Date
                    GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oCalendar, New Object() {New DateRangeEventArgs(dNoteDate, dNoteDate)})
                    oFrm.Controls.Find("uTxtNote", True)(0).Text = "Rent paid"
                    Raise(oFrm.Controls.Find("cmdAddNote", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdClose", True)(0), "OnClick")
                End Sub)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tcpFamilyDevelopment", True)
            Raise(oForm.Controls.Find("AddActionPlanbtn", True)(0), "OnClick")
            ' The new plan as the list shows it.
            Dim oPlans As UltraGrid = CType(oForm.Controls.Find("FDActionPlangrd", True)(0), UltraGrid)
            ' The new plan is the list's last row. Its goal number, revision and life area are
            ' read as text.
            aListed = {"GoalNumber", "RevisionNumber", "MatrixLifeAreaDescription"}.Select(Function(c) oPlans.Rows(oPlans.Rows.Count - 1).Cells(c).Value.ToString()).ToArray()
            AcknowledgeAndSave(oForm)

            ' Edited again, its Edit button opens it with its goal, note and life area.
            Raise(oForm.Controls.Find("cmdEdit", True)(0), "OnClick")
            WaitForValidation(oForm)
            Using oOpened As Timer = WhenShown("ActionPlanFrm",
                Sub(oFrm)
                    aOpened = {CType(oFrm.Controls.Find("grdActions", True)(0), UltraGrid).Rows(0).Cells("GoalNarrative").Value.ToString(),
                               CType(oFrm.Controls.Find("grdNotes", True)(0), UltraGrid).Rows(0).Cells("Narrative").Value.ToString(),
                               CDate(CType(oFrm.Controls.Find("grdNotes", True)(0), UltraGrid).Rows(0).Cells("NoteDate").Value).ToString("d"),
                               oFrm.Controls.Find("cboLifeArea", True)(0).Text}
                    oFrm.Close()
                End Sub)
                ' Clicking the Edit cell of the last row opens that plan in the form.
                ClickRow(oPlans.Controls.OfType(Of DataGridView)().First(), oPlans.Rows.Count - 1, MouseButtons.Left, "Edit")
            End Using
            ' Saved a second time: the goal and the note are stored once.
            AcknowledgeAndSave(oForm)
            ' The plan key is read after the second save, and its stored goals and notes are
            ' counted. A count of 1 each shows the second save did not store them again.
            Dim nPlan As Integer = CInt(oPlans.Rows(oPlans.Rows.Count - 1).Cells("FDActionPlanKey").Value)
            aStored = {New App.FamilyDevelopmentMatrix().LoadActionPlanGoalsData(nPlan).Rows.Count, New App.FamilyDevelopmentMatrix().LoadNoteData(nPlan).Rows.Count}
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal({"1", "1", "Housing"}, aListed)
        Assert.Equal({"Pay the rent on time", "Rent paid", dNoteDate.ToString("d"), "Housing"}, aOpened)
        Assert.Equal({1, 1}, aStored)
    End Sub

    <Fact>
    Public Sub ANewActionPlanSavedOnCloseWithoutALifeAreaStaysOpenWithItsGoal()
        Dim oShown As New List(Of String)
        Dim bOpen As Boolean, nGoals As Integer
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown, "Save Changes?"),
              oPlan As Timer = WhenShown("ActionPlanFrm",
                Sub(oFrm)
                    ' Delete on the empty grids first; then goal A in 90 days, no life area chosen; closed and saved, then closed with the X.
                    Raise(oFrm.Controls.Find("cmdDeleteGoal", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdDeleteNote", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdAddGoal", True)(0), "OnClick")
                    oFrm.Controls.Find("uTxtGoalLetter", True)(0).Text = "A"
                    CType(oFrm.Controls.Find("cboGoalDuration", True)(0), ComboBox).SelectedIndex = 2
                    oFrm.Controls.Find("uTxtGoal", True)(0).Text = "Pay the rent on time"
                    oFrm.Controls.Find("uccTargetDate", True)(0).Text = "01/15/2027"
                    Raise(oFrm.Controls.Find("cmdAddGoal", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdClose", True)(0), "OnClick")
                    bOpen = oFrm.Visible
                    nGoals = CType(oFrm.Controls.Find("grdActions", True)(0), UltraGrid).Rows.Count
                    oFrm.Close()
                End Sub)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tcpFamilyDevelopment", True)
            Raise(oForm.Controls.Find("AddActionPlanbtn", True)(0), "OnClick")
            oForm.Dispose()
        End Using

        Assert.Equal({"EVDELIN: A goal must be present and all information must be filled in!"}, oShown)
        Assert.True(bOpen)
        Assert.Equal(1, nGoals)
    End Sub

    <Fact>
    Public Sub AnActionPlanPrintedStillOffersEveryGoalDuration()
        Dim oShown As New List(Of String), oTexts As New List(Of String)
        Dim aDurations As String() = Nothing
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown), oReader As Timer = ReadReports(oTexts)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tcpFamilyDevelopment", True)
            Dim oPlans As UltraGrid = CType(oForm.Controls.Find("FDActionPlangrd", True)(0), UltraGrid)
            Using oOpened As Timer = WhenShown("ActionPlanFrm",
                Sub(oFrm)
                    ' The sample plan printed, then its goal edited: the durations to choose from.
                    Raise(oFrm.Controls.Find("cmdPrintRpt", True)(0), "OnClick")
                    Raise(oFrm.Controls.Find("cmdEditGoal", True)(0), "OnClick")
                    aDurations = CType(oFrm.Controls.Find("cboGoalDuration", True)(0), ComboBox).Items.Cast(Of DataRowView)().Select(Function(r) r("CodeName").ToString()).ToArray()
                    oFrm.Close()
                End Sub)
                ClickRow(oPlans.Controls.OfType(Of DataGridView)().First(), 0, MouseButtons.Left, "Edit")
            End Using
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal({"30 Days", "60 Days", "90 Days"}, aDurations)
    End Sub

    <Fact>
    Public Sub AnIncomeLineComputedOnTheIncomeCalculatorIsSavedAndPrinted()
        Dim oShown As New List(Of String)
        Dim oTexts As New List(Of String)
        Dim aShown As String()
        Dim sFirstFrequency As String
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown), oReader As Timer = ReadReports(oTexts)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcIncomeCalculator", True)
            Dim Find = Function(sName As String) oForm.Controls.Find(sName, True)(0)
            ' The frequency combo's text is read before anything is entered, as the page first
            ' shows it.
            sFirstFrequency = Find("cboTimeType").Text
            ' Bea Baker, $500.00 paid 1 time every 1 Month (frequency 3) over the page's period; the "thru"
            ' date left.
            Enter(Find("cboMemberForIncome"), "Value", 1504)
            Enter(Find("ucePaymentAmount"), "Value", 500D)
            Enter(Find("cboTimeType"), "Value", 3)
            Enter(Find("cboIncomeType"), "Value", 20)
            Enter(Find("txtIncomeDescription"), "Text", "Wages")
            Leave(Find("dteEndIncomePeriod"))
            aShown = {Find("lblIncomePeriod").Text, Find("lblNumPayments").Text, CStr(CType(Find("uceTotalThisLine"), Object).Value)}
            Raise(Find("btnAddIncomeLine"), "OnClick")
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
            ' The application is opened again without Edit so Income Calc prints what was saved,
            ' and oTexts.Single requires exactly one viewer text.
            oForm = OpenBakersApplication(oMain, "tpcHoh", False)
            ClickItem(oForm, "Print", "Income Calc")
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal("Day", sFirstFrequency)
        Assert.Equal({"Income Period 02/10/2025 to 02/09/2026", "12.00", "6000.00"}, aShown)
        Assert.Contains("Bea Baker  EMP  Wages  $500.00  1  Month  2/10/2025  2/9/2026  12  $6,000.00", oTexts.Single())
    End Sub

    <Fact>
    Public Sub TheEducationPagesAnswersAreSavedAndPrintedAndTheWaterProgramShowsTheWaterTab()
        Dim oShown As New List(Of String)
        Dim oTexts As New List(Of String)
        Dim sWaterTab As String
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown), oReader As Timer = ReadReports(oTexts)
            oMain.Show()
            Dim oForm As Form = OpenBakersApplication(oMain, "tpcEducation", True)
            ' Each answer is entered and left as a user would before the save, so the Print
            ' Central Intake report read later shows the saved values.
            Enter(oForm.Controls.Find("txtChildConcerns", True)(0), "Text", "Speech is slow")
            Enter(oForm.Controls.Find("chkHavePositiveInteractionWithChildren", True)(0), "Checked", True)
            ' Spanish.
            Enter(oForm.Controls.Find("cboPrimaryLanguage", True)(0), "Value", 1139)
            AcknowledgeAndSave(oForm)
            oForm.Dispose()
            oForm = OpenBakersApplication(oMain, "tpcHoh", False)
            ' The Water Program item must select the tab whose text is "Water".
            ClickItem(oForm, "Central Intake", "Water Program")
            sWaterTab = CType(oForm.Controls.Find("utcApp", True)(0), UltraTabControl).SelectedTab.Text
            ClickItem(oForm, "Central Intake", "Print Central Intake")
            oForm.Dispose()
        End Using

        Assert.Empty(oShown)
        Assert.Equal("Water", sWaterTab)
        Assert.Contains("5.  List of Concerns:  Speech is slow", oTexts.Single())
        Assert.Contains("6.  Interact in positive manner with child(ren)?  Yes  7.  Primary Language child speaks:  SPA", oTexts.Single())
    End Sub

    <Fact>
    Public Sub TheApplicationLetterPrintsTheHeadOfHouseholdAndTheIncome()
        Dim oUser As RIAAIdentity = SignIn()
        ' The application is built directly, not through a form. After its own validation has
        ' finished, the head's income is set so the letter shows it in the current culture's
        ' currency form, such as "$6,000.00" under en-US.
        Dim oApp As New App.Application("301550103", "Rita", "Reed", #3/4/1961#, oUser.ProgramCK, "", "", True, 2026)
        ' The application validates itself on a thread of its own once made.
        IntakeTests.WaitForValidation(oApp)
        oApp.HOH.AnnualIncome = 6000D

        Using oReport As New QualeFen.rptEAPApplicationLetterReport(oApp, False)
            oReport.Run()
            Dim sPage As String = oReport.Document.Pages(0).Text

            Assert.Contains(oApp.HOH.FullNameReversed, sPage)
            Assert.Contains((6000D).ToString("c"), sPage)
        End Using
    End Sub

    <Fact>
    Public Sub TheAnnualIncomeBoxKeepsItsPlaceAndTakesTheAmountsOfItsCalculatorAndZeroButtons()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown),
              oForm As New QualeFen.Applicationfrm("301550108", "Gil", "Gray", #5/6/1961#, oUser.ProgramCK, "", "", New AlleRix.ProgramYears().ProgramYearFromDate(Today))
            ' The user's click on a button of an income box, then into another box.
            Dim ClickButton = Sub(oBox As Control, sText As String) Raise(oBox.Parent.Controls.OfType(Of Label)().First(Function(l) l.Text = sText AndAlso l.Top = oBox.Top), "OnClick")
            Dim ClickInto = Sub(sBox As String) oForm.Controls.Find(sBox, True)(0).Focus()
            oForm.Show()
            WaitForValidation(oForm)
            Dim oIncome As Control = oForm.Controls.Find("txtAnnualIncome", True)(0)
            Dim oPage As ScrollableControl = CType(oIncome.Parent, ScrollableControl)
            Dim nLeft As Integer = oIncome.Left
            ' The page scrolled down and up again: the box stands where it stood.
            oPage.AutoScrollPosition = New Drawing.Point(0, 40)
            oPage.AutoScrollPosition = New Drawing.Point(0, 0)
            Assert.Equal(nLeft, oIncome.Left)

            ' "v" opens the calculator: 7 + 8 = is the HOH's income.
            Dim oKeys As Control = oForm.Controls.Find("oHOHCalculator", True)(0).Controls.OfType(Of TableLayoutPanel)().Single()
            ClickButton(oIncome, "v")
            For Each sKey As String In {"7", "+", "8", "="}
                oKeys.Controls.OfType(Of Button)().First(Function(b) b.Text = sKey).PerformClick()
            Next
            ClickInto("txtTownship")
            Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = "Members"), "OnClick")
            Dim sTotal As String = oForm.Controls.Find("txtMembTotalAnnualIncome", True)(0).Text
            ' "Zero" on the member's income: the household has none.
            ClickButton(oForm.Controls.Find("txtMembAnnualIncome", True)(0), "Zero")
            ClickInto("txtMembFirstName")

            Assert.Empty(oShown)
            Assert.Equal("$15.00", sTotal)
            Assert.Equal("$0.00", oForm.Controls.Find("txtMembTotalAnnualIncome", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ANewHouseholdEnteredOnTheFormIsSavedWithItsMemberAndClaimAndFoundInTheCurrentYear()
        Dim oUser As RIAAIdentity = ClientStart.SignIn(2, "worker", "riaa")
        ' The household is entered in today's program year, and the search afterwards must find it
        ' in that year.
        Dim nYear As Integer = New AlleRix.ProgramYears().ProgramYearFromDate(Today)
        Dim oShown As New List(Of String)
        Dim aErrors As List(Of String)
        Using oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown),
              oSaved As Timer = WhenShown("SuccessfulSaveFrm", Sub(oDone) CType(oDone.Controls.Find("cmdClose", True)(0), Button).PerformClick()),
              oForm As New QualeFen.Applicationfrm("301550106", "Flo", "Fisk", #5/6/1961#, oUser.ProgramCK, "", "", nYear)
            Dim Visit = Sub(sItem As String) Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = sItem), "OnClick")
            oForm.Show()
            WaitForValidation(oForm)
            ' These calls use the form-name overload, which sets Value by late binding and raises
            ' Validating and Validated.
            Enter(oForm, "cboGender", "M") : Enter(oForm, "cboRace", 7) : Enter(oForm, "cboCounty", 4)
            Visit("Dwelling / HH")
            Enter(oForm, "cboDwellingtype", 77) : Enter(oForm, "cboOwnership", 80) : Enter(oForm, "cboHeatingFuel", 2)
            Visit("Members")
            CType(oForm.Controls.Find("btnAddMember", True)(0), Button).PerformClick()
            Enter(oForm, "txtMembFirstName", "Fred") : Enter(oForm, "txtMembSSN", "301550107")
            Enter(oForm, "txtMembDOB", "03/04/1965") : Enter(oForm, "txtMembAnnualIncome", 12000D)
            Visit("Utilities")
            Enter(oForm, "cboHeatingUtility", 2) : Enter(oForm, "cboElectricUtility", 1)
            Visit("Claims")
            CType(oForm.Controls.Find("cmdAddClaim", True)(0), Button).PerformClick()
            Enter(oForm, "cboVendorName", 1) : Enter(oForm, "txtClaimAccountNumber", "E0106")
            Dim oBillTo As ComboBox = CType(oForm.Controls.Find("ddClaimHHMember", True)(0), ComboBox)
            ' The second entry of the bill-to list is picked, and its SelectedValue is then
            ' entered so the box's validation writes it back.
            oBillTo.SelectedIndex = 1
            Enter(oForm, "ddClaimHHMember", oBillTo.SelectedValue)
            Dim oProblems As UltraGrid = CType(oForm.Controls.Find("grdProblems", True)(0), UltraGrid)
            ' The rows with status "Error" are collected before saving and must be none; warnings
            ' do not block the save.
            aErrors = oProblems.Rows.Cast(Of UltraGridRow)().Where(Function(r) CStr(r.Cells("Status").Value) = "Error").Select(Function(r) CStr(r.Cells("RuleDesc").Value)).ToList()
            ' Back on the HOH page the user ticks the warnings and saves; the server's own (the HOH's
            ' income is not the highest) come into the grid, are ticked and the application is saved
            ' again.
            Visit("HOH")
            ' Two rounds: the first ticks and saves with the form's own warnings. The second ticks
            ' the warnings the server added and saves again. UpdateData commits the ticked cells
            ' to the grid's data source before Save is clicked.
            For nSave As Integer = 1 To 2
                For Each oRow As UltraGridRow In oProblems.Rows
                    oRow.Cells("Acknowledged").Value = True
                Next
                ' The grid writes the ticks when the user leaves it for Save.
                oProblems.UpdateData()
                CType(oForm.Controls.Find("cmdSave", True)(0), Button).PerformClick()
            Next
        End Using

        Assert.Empty(aErrors)
        Using oFind As New QualeFen.ApplicantSearchFrm(False)
            oFind.Show()
            oFind.Controls.Find("txtLastName", True)(0).Text = "Fisk"
            CType(oFind.Controls.Find("cmdFind", True)(0), Button).PerformClick()
            ' The search grid's DataSource is a DataSet, and its Applications table gives the new
            ' key. The application is then read back through that key.
            Dim oFound As DataTable = CType(CType(oFind.Controls.Find("grdClientSearch", True)(0), UltraGrid).DataSource, DataSet).Tables("Applications")
            Dim oApp As App.Application = IntakeTests.Opened(CInt(oFound.Rows(0)("ApplicationKey")))

            Assert.Equal(nYear, CInt(oFound.Rows(0)("ProgramYear")))
            ' The head's income is 0 because none was entered for the head, while Fred's 12000
            ' comes from the member box.
            Assert.Equal({"Flo 0", "Fred 12000"}, oApp.Members.Cast(Of App.Member)().Select(Function(m) m.FirstName & " " & CInt(m.AnnualIncome)).ToArray())
            Assert.Equal("1 E0106", String.Join(",", oApp.Claims.Cast(Of App.Claim)().Select(Function(c) c.EAPVendorKey & " " & c.AccountNmbr)))
        End Using
    End Sub

End Class
