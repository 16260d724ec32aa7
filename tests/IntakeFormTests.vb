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
''' form on a new application and its navigation bar, the income codes form, the application letter.
''' </summary>
<Collection("Desktop")>
Public Class IntakeFormTests

    ' The sample state user signed in as the program starts (ClientStart).
    Private Shared Function SignIn() As RIAAIdentity
        Return ClientStart.SignIn(1, "admin", "riaa")
    End Function

    ' What a user's click on a control, or leaving it, raises (OnClick, OnValidated).
    Private Shared Sub Raise(ByVal oControl As Control, ByVal sOn As String)
        GetType(Control).GetMethod(sOn, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, New Object() {EventArgs.Empty})
    End Sub

    ' What a user's press of the mouse button on a row of a grid's view raises: down, then up, on
    ' its first shown cell.
    Private Shared Sub ClickRow(ByVal oView As DataGridView, ByVal nRow As Integer, ByVal eButton As MouseButtons)
        Dim oCell As DataGridViewCell = oView.Rows(nRow).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Dim oRect As Drawing.Rectangle = oView.GetCellDisplayRectangle(oCell.ColumnIndex, nRow, False)
        Dim oArgs As New MouseEventArgs(eButton, 1, oRect.X + oRect.Width \ 2, oRect.Y + oRect.Height \ 2, 0)
        For Each sOn As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(sOn, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oView, New Object() {oArgs})
        Next
    End Sub

    ' The search form after a search for the last name, as the agency's worker.
    Private Shared Function SearchFor(ByVal sLastName As String) As QualeFen.ApplicantSearchFrm
        ClientStart.SignIn(2, "worker", "riaa")
        Dim oForm As New QualeFen.ApplicantSearchFrm(True)
        oForm.Show()
        oForm.Controls.Find("txtLastName", True)(0).Text = sLastName
        CType(oForm.Controls.Find("cmdFind", True)(0), Button).PerformClick()
        System.Windows.Forms.Application.DoEvents()
        Return oForm
    End Function

    <Fact>
    Public Sub TheApplicationFormTakesTheHeadOfHouseholdsBirthDateAndItsNavigationBarShowsTheMembersPage()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oShown As New List(Of String)
        Using oForm As New QualeFen.Applicationfrm("301550101", "Nora", "Nash", #2/3/1970#, oUser.ProgramCK, "", "", 2026),
              oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            System.Windows.Forms.Application.DoEvents()

            Dim oDOB As Control = oForm.Controls.Find("txtDOB", True)(0)
            oDOB.Text = "02/03/1980"
            Raise(oDOB, "OnValidated")
            Dim sAge As String = oForm.Controls.Find("lblAge", True)(0).Text
            Raise(oForm.Controls.Find("uebNavigation", True)(0).Controls.OfType(Of CheckBox)().First(Function(b) b.Text = "Members"), "OnClick")

            Assert.Empty(oShown)
            Assert.Equal("Nora", oForm.Controls.Find("txtFirstName", True)(0).Text)
            Assert.Equal(CInt(Math.Floor(Today.Subtract(#2/3/1980#).Days / 365.25)).ToString(), sAge)
            Assert.Equal("tpcMembers", CType(oForm.Controls.Find("utcApp", True)(0), UltraTabControl).SelectedTab.TabPage.Name)
            Assert.Equal("Nash", oForm.Controls.Find("txtMembLastName", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSearchFormListsTheApplicantsOfTheName()
        SignIn()
        Dim oShown As New List(Of String)
        Using oForm As New QualeFen.ApplicantSearchFrm(True), oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            oForm.Controls.Find("txtLastName", True)(0).Text = "Able"

            CType(oForm.Controls.Find("cmdFind", True)(0), Button).PerformClick()

            Assert.Empty(oShown)
            Dim oRow As UltraGridRow = CType(oForm.Controls.Find("grdClientSearch", True)(0), UltraGrid).Rows(0)
            Assert.Equal("Able", CStr(oRow.Cells("LastName").Value))
            Assert.Equal("Ann", CStr(oRow.Cells("FirstName").Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheApplicationClickedUnderTheFoundApplicantOpensOnSelect()
        Dim oShown As New List(Of String)
        Dim oShownBefore As List(Of String) = Nothing
        Dim oYear As Object = Nothing
        Using oForm As QualeFen.ApplicantSearchFrm = SearchFor("Able"), oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown),
              oAnswer As New Timer With {.Interval = 100}
            ' The application form opens as a dialog: what it shows is read, and it is put away.
            AddHandler oAnswer.Tick,
                Sub()
                    For Each oApp As Form In System.Windows.Forms.Application.OpenForms.OfType(Of QualeFen.Applicationfrm)().ToList()
                        If oShownBefore Is Nothing Then
                            oShownBefore = oShown.ToList()
                            oYear = CType(oApp.Controls.Find("cboCurrentProgramYear", True)(0), UltraCombo).Value
                        End If
                        oApp.Hide()
                    Next
                End Sub
            oAnswer.Start()
            ' The grid shows the people above and, below, the applications of the one clicked.
            Dim aViews As List(Of DataGridView) = oForm.Controls.Find("grdClientSearch", True)(0).Controls.OfType(Of DataGridView)().ToList()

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
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(sFile)))
        IO.File.Delete(sFile)
        Using oForm As QualeFen.ApplicantSearchFrm = SearchFor("Baker")
            ClickRow(oForm.Controls.Find("grdClientSearch", True)(0).Controls.OfType(Of DataGridView)().First(), 0, MouseButtons.Right)
        End Using

        Dim aLines As String() = IO.File.ReadAllLines(sFile)
        IO.File.Delete(sFile)
        Assert.Equal(2, aLines.Length)
        Assert.Equal("LastName" & vbTab & "FirstName" & vbTab & "DOB", aLines(0))
        Assert.StartsWith("Baker" & vbTab & "Bob" & vbTab & "07/07/1985", aLines(1))
    End Sub

    <Fact>
    Public Sub TheIncomeCodeTickedOnTheIncomeTypesFormIsTheMembersIncomeType()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As New App.Application("301550102", "Otto", "Olds", #7/8/1965#, oUser.ProgramCK, "", "", True, 2026)
        Dim oType As App.IncomeType
        Using oForm As New QualeFen.IncomeTypes(oApp.HOH)
            oForm.Show()
            Dim oGrid As UltraGrid = CType(oForm.Controls.Find("grdIncomeCodes", True)(0), UltraGrid)
            oType = CType(oGrid.Rows(0).ListObject, App.IncomeType)

            oGrid.Rows(0).Cells("IsSelected").Value = True
            CType(oForm.Controls.Find("cmdSave", True)(0), Button).PerformClick()
        End Using

        Assert.Equal(oType.IncomeName, oApp.HOH.IncomeTypesString)
        Assert.Equal(oType.IncomeTypeCK.ToString(), oApp.HOH.IncomeTypeKeysString)
    End Sub

    <Fact>
    Public Sub TheApplicationLetterPrintsTheHeadOfHouseholdAndTheIncome()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As New App.Application("301550103", "Rita", "Reed", #3/4/1961#, oUser.ProgramCK, "", "", True, 2026)
        oApp.HOH.AnnualIncome = 6000D
        ' The application validates itself on a thread of its own after a change.
        Do While oApp.Validating : Threading.Thread.Sleep(20) : Loop

        Using oReport As New QualeFen.rptEAPApplicationLetterReport(oApp, False)
            oReport.Run()
            Dim sPage As String = oReport.Document.Pages(0).Text

            Assert.Contains(oApp.HOH.FullNameReversed, sPage)
            Assert.Contains((6000D).ToString("c"), sPage)
        End Using
    End Sub

End Class
