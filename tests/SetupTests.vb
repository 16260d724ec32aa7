Imports System.Threading
Imports System.Windows.Forms
Imports Timer = System.Windows.Forms.Timer
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.QualeDor
Imports DrateRex.BL.RIAAActionsSetup
Imports DrateRex.BL.RenvaTor
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Normetra.Utils
Imports RIAAUser
Imports SyraBex
Imports Xunit

''' <summary>
''' The setup and administration jobs through the client's supporting-data classes against the
''' running server, signed in as the sample state user: the agency profile, a location, an action, a
''' claim type, a vendor, a poverty guideline, a user with a role, a code, a document type, a fund
''' program's DMS line item and (as the agency's worker) a county's budget; and the system
''' utilities' screens: restricted SSNs, messages, application exceptions and ineligible clients.
''' </summary>
<Collection("Desktop")>
Public Class SetupTests

    ' A name no earlier run has used, so a rerun against the same database finds its own rows.
    Private Shared ReadOnly sRun As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    ''' <summary>
    ''' Adds a vendor through VendorSource as the screen does, then reads it back through a second,
    ''' fresh VendorSource, so the checks see what the server stored rather than the edited object.
    ''' </summary>
    <Fact>
    Public Sub AVendorSavedOnTheVendorsScreenIsReadBack()
        SignIn(1, "admin", "riaa")
        Dim oVendors As New VendorSource
        oVendors.LoadExisting(True, 0, -1, True, True)
        ' The screen adds a vendor by filling in its first row, "-- Add A Vendor --".
        Dim oNew As Vendor = CType(oVendors.Vendors(1), Vendor)
        ' The code is "T" and the first three characters of the run suffix, four characters in
        ' all; with a suffix of "a3f9c2" it is "Ta3f".
        oNew.VendorCode = "T" & sRun.Substring(0, 3)
        oNew.VendorName = "Fuel " & sRun
        oNew.VendorTypeCK = 301
        oNew.IsHeatingFuel = True
        oNew.IsActive = True
        oNew.AccountNumberMask = "####-####"
        ' A five-digit zip without Zip4 is taken as it is.
        oNew.ZipCode = "47429"
        Dim bCompleted, bNewVendor As Boolean

        ' Save's two flags are not checked here; the reread below is what shows the vendor was
        ' stored.
        oVendors.Save(0, bCompleted, bNewVendor)

        Dim oReread As New VendorSource
        oReread.LoadExisting(True, 0, -1, False, True)
        Dim oSaved As Vendor = oReread.Vendors.OfType(Of Vendor)().Single(Function(v) v.VendorName = "Fuel " & sRun)
        Assert.True(oSaved.EAPVendorKey > 0)
        Assert.Equal("T" & sRun.Substring(0, 3), oSaved.VendorCode)
        Assert.True(oSaved.IsHeatingFuel)
        ' The test never sets the master key, so the 1 read back is a value the save supplies.
        Assert.Equal(1, oSaved.EAPVendorMasterKey)
        Assert.Equal("####-####", oSaved.AccountNumberMask)
        Assert.Equal("47429", oSaved.ZipCode)
    End Sub

    ''' <summary>
    ''' Opens the vendor screen on its first vendor and presses OK without an edit; the stored type
    ''' key and zip must come back as the screen showed them.
    ''' </summary>
    <Fact>
    Public Sub AVendorOpenedOnTheVendorsScreenIsSavedUnchanged()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oForm As New DrateRex.BL.DorvaTor.VendorFrm, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            ' It opens on Central Gas Utility, a utility of Monroe county at zip 47404.
            Assert.Equal("Utility", oForm.Controls.Find("cboVendorType", True)(0).Text)
            Assert.Equal("Monroe", oForm.Controls.Find("cboCounty", True)(0).Text)
            ' StartsWith because the box's text may go on past the five digits, while the zip read
            ' back below is the five digits alone.
            Assert.StartsWith("47404", oForm.Controls.Find("meZip", True)(0).Text)
            CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
        End Using

        ' An empty oShown means no message box came up during the save.
        Assert.Empty(oShown)
        Dim oReread As New VendorSource
        oReread.LoadExisting(True, 0, -1, False, True)
        Dim oSaved As Vendor = oReread.Vendors.OfType(Of Vendor)().Single(Function(v) v.VendorName = "Central Gas Utility")
        ' The type shown as "Utility" is stored as key 300.
        Assert.Equal(300, oSaved.VendorTypeCK)
        Assert.Equal("47404", oSaved.ZipCode)
    End Sub

    <Fact>
    Public Sub ThePovertyScreensFamilyArrowsRecomputeTheAmounts()
        SignIn(1, "admin", "riaa")
        Using oForm As New DrateRex.BL.MileRio.PovertyGuidelinesFrm
            oForm.Show()
            ' The 2024 guideline (15060, 5380 a member); the arrow's up button twice: a family of 3.
            Dim oFamily As NumericUpDown = CType(oForm.Controls.Find("cboFamily", True)(0), NumericUpDown)
            ' UpButton changes Value as a click on the arrow would, which raises ValueChanged and
            ' makes the screen recompute both amounts.
            oFamily.UpButton()
            oFamily.UpButton()
            ' Annual is 15060 + 2 × 5380 = 25820, and monthly is 25820 / 12 = 2151.666…, shown
            ' rounded to two places as 2151.67.
            Assert.Equal("2151.67", oForm.Controls.Find("txtMonthly", True)(0).Text)
            Assert.Equal("25820", oForm.Controls.Find("txtAnnual", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub APovertyGuidelineAddedOnItsScreenIsUsedByTheLookupFromItsDate()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oForm As New DrateRex.BL.MileRio.PovertyGuidelinesFrm, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            CType(oForm.Controls.Find("cmdAddNew", True)(0), Button).PerformClick()
            oForm.Controls.Find("txtNewEffDate", True)(0).Text = "1/1/2027"
            oForm.Controls.Find("txtAmount", True)(0).Text = "16320"
            oForm.Controls.Find("txtPerPerson", True)(0).Text = "5680"
            ' ValidateChildren raises Validating and Validated on each box, as leaving it would,
            ' so the typed values reach their bindings before OK is pressed.
            oForm.ValidateChildren()
            CType(oForm.Controls.Find("cmdOk", True)(0), Button).PerformClick()
        End Using

        Assert.Empty(oShown)
        Dim oLookup As New PovGuidelines
        oLookup.LoadExisting(True)
        ' #3/1/2027# is a VB date literal, always month/day/year: March 1, 2027, two months after
        ' the new guideline takes effect.
        Assert.Equal(16320, oLookup.GetItem(#3/1/2027#).Amount)
        Assert.Equal(5680, oLookup.GetItem(#3/1/2027#).PerPerson)
        ' The guideline before it now ends the day before.
        Assert.Equal(15650, oLookup.GetItem(#12/31/2026#).Amount)
        ' A day-first culture does not change which date the lookup reads.
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-GB a text "12/31/2026" could not be read as a date, since there is no month 31;
        ' the Finally puts the thread's culture back so the tests after it run under the old one.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Assert.Equal(15650, oLookup.GetItem(#12/31/2026#).Amount)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
        End Try
    End Sub

    ''' <summary>
    ''' Signed in as the agency-2 worker, the list must include an inactive user of that agency and
    ''' leave out the state user.
    ''' </summary>
    <Fact>
    Public Sub TheUsersScreenListsTheAgencysOwnUsersTheInactiveToo()
        SignIn(2, "worker", "riaa")
        Using oForm As New DrateRex.BL.MileRio.MaintainUsersFrm
            oForm.Show()
            ' Cast(Of User) throws if the list holds any item of another type; the names compared
            ' are each user's FullName.
            Dim aNames As List(Of String) = CType(oForm.Controls.Find("lbUsers", True)(0), ListBox).Items.Cast(Of User)().Select(Function(u) u.FullName).ToList()
            Assert.Contains("Ina Inactive", aNames)
            Assert.DoesNotContain("Sam State", aNames)
        End Using
    End Sub

    <Fact>
    Public Sub AUserAddedWithARoleSignsInHoldingIt()
        SignIn(1, "admin", "riaa")
        Dim oUsers As New UserSupport
        oUsers.LoadExisting(True)
        ' The new user is the placeholder entry the screen shows for adding; First throws if it is
        ' missing.
        Dim oNew As User = oUsers.Users.OfType(Of User)().First(Function(u) u.FullName = "-- Add A User --")
        oNew.FirstName = "Terry"
        oNew.LastName = "Tester"
        oNew.Login = "tt" & sRun
        oNew.PWD = "Secret9"
        oNew.Roles = "RSS"
        oNew.IsActive = True
        oNew.IsEAPUser = True
        Dim oRow As DataRow = oNew.MyRow
        Dim bCompleted, bNewUser As Boolean

        ' Save is handed the placeholder's row; the password set as plain text must be stored so
        ' that signing in with "Secret9" below succeeds.
        oUsers.Save(oRow, bCompleted, bNewUser)

        Dim oIdentity = SignIn(1, "tt" & sRun, "Secret9")
        Assert.Equal("Terry", oIdentity.FirstName)
        Assert.True(Thread.CurrentPrincipal.IsInRole("RSS"))
        ' RSU shares two letters with RSS; its false result shows the role is matched whole.
        Assert.False(Thread.CurrentPrincipal.IsInRole("RSU"))
    End Sub

    <Fact>
    Public Sub ACodeChangedOnTheCodesScreenIsReadBack()
        SignIn(1, "admin", "riaa")
        Dim oCodes As New VariousCodesSupport
        oCodes.LoadExisting(True, -1, -1)
        ' The screen lists a category's codes, then saves the one picked (1-based).
        Dim lbCodes As New ListBox With {.Name = "lbCodes"}
        ' Category 30 is loaded into a list box that is never shown, as the screen loads it before
        ' a code is picked; the reread expects the code still in category 30.
        oCodes.LoadListBox(lbCodes, 30)
        ' FindIndex is 0-based and the collection 1-based: if code 301 is the third code,
        ' FindIndex gives 2 and nIndex is 3; a missing code gives -1 + 1 = 0.
        Dim nIndex As Integer = oCodes.Codes.OfType(Of ACode)().ToList().FindIndex(Function(c) c.CodeKey = 301) + 1
        CType(oCodes.Codes(nIndex), ACode).CodeDescription = "Bulk fuel dealer " & sRun
        Dim bCompleted, bNewCode As Boolean

        oCodes.Save(nIndex, bCompleted, bNewCode)

        Dim oReread As New VariousCodesSupport
        oReread.LoadExisting(True, -1, -1)
        Dim oSaved As ACode = oReread.Codes.OfType(Of ACode)().Single(Function(c) c.CodeKey = 301)
        Assert.Equal("Bulk fuel dealer " & sRun, oSaved.CodeDescription)
        Assert.Equal(30, oSaved.CategoryKey)
    End Sub

    <Fact>
    Public Sub TheAgencyProfileSavedOnEAPSetupIsReadBack()
        SignIn(1, "admin", "riaa")
        ' The name is left as loaded; reading back "State Energy Office" shows the save of the two
        ' edited fields keeps the rest of the profile.
        Dim oAgency As New Agency(True)
        oAgency.EAPContact = "Contact " & sRun
        oAgency.EnforceBudget = True

        oAgency.Save()

        Dim oReread As New Agency()
        oReread.LoadExisting(True)
        Assert.Equal("Contact " & sRun, oReread.EAPContact)
        Assert.True(oReread.EnforceBudget)
        Assert.Equal("State Energy Office", oReread.AgencyName)
    End Sub

    <Fact>
    Public Sub AnActionAddedOnActionsSetupIsReadBackWithItsKey()
        SignIn(1, "admin", "riaa")
        Dim oActions As New ActionsSupport
        oActions.LoadExisting(True)
        ' AddNew appends, so the new action is the last item, at Actions(Count) in the 1-based
        ' collection.
        oActions.AddNew("Energy class " & sRun)
        CType(oActions.Actions(oActions.Actions.Count), Action).EnergyEducation = True

        ' The reread with a fresh ActionsSupport finds the saved action by its description, which
        ' the run suffix makes unique.
        oActions.Save()

        Dim oReread As New ActionsSupport
        oReread.LoadExisting(True)
        Dim oSaved As Action = oReread.Actions.OfType(Of Action)().Single(Function(a) a.ActionDescription = "Energy class " & sRun)
        Assert.True(oSaved.ActionKey > 0)
        ' AgencyKey 1 is the agency the test signs in under; IsActive comes back true though the
        ' test never set it.
        Assert.Equal(1, oSaved.AgencyKey)
        Assert.True(oSaved.EnergyEducation)
        Assert.True(oSaved.IsActive)
        ' The flags not given are stored as 0 (they were stored NULL).
        Assert.False(CBool(oReread.GetActiveAgencyActions().Cast(Of DataRowView)().Single(Function(r) r("ActionDescription") = "Energy class " & sRun)("EnergyKits")))
    End Sub

    <Fact>
    Public Sub AClickOnTheBoxOfAStateWideActionOnActionsSetupLeavesItUnticked()
        SignIn(1, "admin", "riaa")
        Using oForm As New DrateRex.BL.MileRio.ActionsSetupFrm
            oForm.Show()
            ' DoEvents lets the shown form handle its pending messages, so the grid has its rows
            ' before they are read.
            System.Windows.Forms.Application.DoEvents()
            ' "Client called" is state-wide: its row is Disabled. A click of the left button on its Energy Kits box.
            Dim oView As DataGridView = oForm.Controls.Find("ugdActions", True)(0).Controls.OfType(Of DataGridView)().First()
            ' The rows are those of a DataGridView the grid control holds; Rows(1) is the second
            ' row.
            Dim oCell As DataGridViewCheckBoxCell = CType(oView.Rows(1).Cells("EnergyKits"), DataGridViewCheckBoxCell)
            IntakeFormTests.ClickRow(oView, 1, MouseButtons.Left, "EnergyKits")

            Assert.Equal("Client called", CStr(oView.Rows(1).Cells("ActionDescription").Value))
            ' EditingCellFormattedValue is the box's value as shown during the edit, so False
            ' means the click left it unticked.
            Assert.Equal(False, oCell.EditingCellFormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub AClaimTypeAddedOnClaimTypeSetupIsPaidByTheFundProgram()
        SignIn(1, "admin", "riaa")
        Dim oClaimTypes As New ClaimTypeSupport
        oClaimTypes.LoadExisting(True)
        ' As the screen on Regular EAP (1) ticks the state agency's claim types the fund pays.
        oClaimTypes.LoadFunds(1)
        ' Each agency claim type whose ClaimTypeCK matches one the fund pays is marked selected,
        ' so the save for fund 1 is handed the selection the screen shows plus the new type.
        For Each oPaid As AgencyClaimType In oClaimTypes.ClaimsSelected
            For Each oType As AgencyClaimType In oClaimTypes.AgencyClaimTypes
                If oType.ClaimTypeCK = oPaid.ClaimTypeCK Then oType.IsSelected = True
            Next
        Next
        oClaimTypes.AddNew("Furnace repair " & sRun)

        ' Saved for the Regular EAP fund program (1), the new claim type selected.
        oClaimTypes.Save(1)

        Dim oReread As New ClaimTypeSupport
        oReread.LoadExisting(True)
        Dim oSaved As AgencyClaimType = oReread.AgencyClaimTypes.OfType(Of AgencyClaimType)().Single(Function(c) c.CodeName = "Furnace repair " & sRun)
        Assert.True(oSaved.AgencyClaimTypeKey > 0)
        ' Active for fund 1 and not for fund 2: the selection belongs only to the fund program
        ' passed to Save.
        Assert.True(oReread.IsFundClaimTypeActive(oSaved.ClaimTypeCK, 1))
        Assert.False(oReread.IsFundClaimTypeActive(oSaved.ClaimTypeCK, 2))
    End Sub

    <Fact>
    Public Sub ClaimTypeSetupOpensOnTheStateAgencysClaimTypesAndAddsOne()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        ' Here the guard is declared first, so the form is disposed before it, and a message box
        ' raised while the form closes is still caught.
        Using oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown), oForm As New DrateRex.BL.MileRio.ClaimTypeSetupFrm
            oForm.Show()
            Dim grdTypes As UltraGrid = CType(oForm.Controls.Find("ugdClaimTypes", True)(0), UltraGrid)
            Dim aNames As List(Of String) = grdTypes.Rows.Cast(Of UltraGridRow)().Select(Function(r) r.Cells("CodeName").Text).ToList()
            ' ELC and HF are code names the grid must list from the start.
            Assert.Contains("ELC", aNames)
            Assert.Contains("HF", aNames)
            ' Add moves the form's manager of the claim types to the new one, then binds the grid.
            CType(oForm.Controls.Find("cmdAdd", True)(0), Button).PerformClick()
            Assert.Equal("New Claim Type", grdTypes.Rows(grdTypes.Rows.Count - 1).Cells("CodeName").Text)
            Assert.Empty(oShown)
        End Using
    End Sub

    <Fact>
    Public Sub AFundProgramsCalculationMethodIsSavedAndOneWithClaimsCannotBeDeleted()
        SignIn(1, "admin", "riaa")
        Dim oFunding As New DrateRex.BL.DalvoNex.FundingSource
        oFunding.LoadExisting(True)
        Program(oFunding, "Summer Cool").CalculationMethod = "MTRXR"

        oFunding.Save()

        Dim oReread As New DrateRex.BL.DalvoNex.FundingSource
        oReread.LoadExisting(True)
        Assert.Equal("MTRXR", Program(oReread, "Summer Cool").CalculationMethod)
        ' UserCanDelete comes back per program, not as one setting: the two programs give opposite
        ' answers.
        Assert.True(Program(oReread, "Summer Cool").UserCanDelete)
        Assert.False(Program(oReread, "Regular EAP").UserCanDelete)
    End Sub

    <Fact>
    Public Sub AnAnnualBudgetAddedOnFundingSourcesIsSaved()
        SignIn(2, "worker", "riaa")
        Dim oFunding As New DrateRex.BL.DalvoNex.FundingSource
        oFunding.LoadExisting(True)
        ' As Add Budget does for the agency's own program; the new row has the client's key -1.
        Dim oBudgets As DrateRex.BL.DalvoNex.AnnualBudgetCollection = Program(oFunding, "Monroe Local Fund").AnnualBudgets
        ' ValidAddNew and InsertAgencyKeys are set before AddNew, as Add Budget sets them;
        ' InsertAgencyKeys carries the worker's agency, 2.
        oBudgets.ValidAddNew = True
        oBudgets.InsertAgencyKeys = "2"
        Dim oNew As DrateRex.BL.DalvoNex.AnnualBudget = CType(oBudgets.AddNew(), DrateRex.BL.DalvoNex.AnnualBudget)
        oNew.TANFBudgetAmount = 2500 : oNew.NonTANFBudgetAmount = 7500 : oNew.MaxBenefitAmount = 300

        oFunding.Save()

        Dim oReread As New DrateRex.BL.DalvoNex.FundingSource
        oReread.LoadExisting(True)
        ' The test never sets ProgramYear, so AddNew supplies it, and the reread finds the saved
        ' budget by that same year.
        Dim oSaved = Program(oReread, "Monroe Local Fund").AnnualBudgets.OfType(Of DrateRex.BL.DalvoNex.AnnualBudget)().Single(Function(b) b.ProgramYear = oNew.ProgramYear)
        Assert.Equal({2500.0, 7500.0, 300.0}, {oSaved.TANFBudgetAmount, oSaved.NonTANFBudgetAmount, oSaved.MaxBenefitAmount})
        ' A positive key shows the server's key replaced the new row's -1.
        Assert.True(oSaved.EAPAFPKey > 0)
    End Sub

    <Fact>
    Public Sub ABudgetRowClickedOnFundingSourcesShowsItsAwardAndItsAmountIsEditedAsANumber()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        ' The screen is an MDI child, so the test gives it a new MDI container and finds it by its
        ' form Name.
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            DrateRex.BL.MileRio.FundingSourcesV4.ShowFundingSources(oMain)
            Dim oForm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "FundingSourcesV4")
            Dim oView As DataGridView = CType(oForm.Controls.Find("grdAnnualBudgets", True)(0).Controls(0), DataGridView)
            ' The screen opens on Crisis; the user clicks its 2027 row, then the 2026 row's TANF budget twice.
            oView.CurrentCell = oView.Rows(1).Cells("TANFBudgetAmount")
            oView.CurrentCell = oView.Rows(0).Cells("TANFBudgetAmount")
            ' BeginEdit(True) selects the cell's text; reading EditingControl.Text shows the value
            ' as the user would edit it, "10000" with no currency sign or separators.
            oView.BeginEdit(True)
            Dim sEdited As String = oView.EditingControl.Text
            oView.EndEdit()

            Assert.StartsWith("DMS Award EA-2026-101", oForm.Controls.Find("DMSAwardLbl", True)(0).Text)
            Assert.Equal("10000", sEdited)
            Assert.Empty(oShown)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAnsweredToTheSavePromptOfFundingSourcesKeepsItOpenWithTheEdit()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Using oMain As New Form With {.IsMdiContainer = True}, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oMain.Show()
            DrateRex.BL.MileRio.FundingSourcesV4.ShowFundingSources(oMain)
            Dim oForm As Form = oMain.MdiChildren.Single(Function(f) f.Name = "FundingSourcesV4")
            ' FindStringExact gives -1 if no item is named Monroe Local Fund, which leaves no
            ' program selected.
            CType(oForm.Controls.Find("lbFundPrograms", True)(0), ListBox).SelectedIndex = CType(oForm.Controls.Find("lbFundPrograms", True)(0), ListBox).FindStringExact("Monroe Local Fund")
            oForm.Controls.Find("txtProgramDescription", True)(0).Text = "Edited " & sRun

            ' Close asks to save; the user answers Cancel (the message box is closed).
            CType(oForm.Controls.Find("cmdCancel", True)(0), Button).PerformClick()

            ' Exactly one message box came up, with this text.
            Assert.Equal({"RIAA: Save Changes?"}, oShown)
            Assert.False(oForm.IsDisposed)
            Assert.Equal("Edited " & sRun, oForm.Controls.Find("txtProgramDescription", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AFundProgramEditedBeforeAKeyIsLookedUpIsSaved()
        SignIn(1, "admin", "riaa")
        Dim oFunding As New DrateRex.BL.DalvoNex.FundingSource
        oFunding.LoadExisting(True)
        Program(oFunding, "Summer Fill").Description = "Summer Fill " & sRun
        ' The claims look fund programs up by their internal IDs in the fund source they hold.
        Assert.Equal(1, oFunding(DrateRex.BL.DalvoNex.FundingSource.CommonInternalIDs.Regular))

        ' The key lookup came between the edit and the Save; the reread checks the save still
        ' carries that earlier edit.
        oFunding.Save()

        Dim oReread As New DrateRex.BL.DalvoNex.FundingSource
        oReread.LoadExisting(True)
        Assert.Equal("Summer Fill " & sRun, Program(oReread, "Summer Fill").Description)
    End Sub

    <Fact>
    Public Sub AnAnnualBudgetSavedTwiceIsAddedOnce()
        SignIn(1, "admin", "riaa")
        Dim oFunding As New DrateRex.BL.DalvoNex.FundingSource
        oFunding.LoadExisting(True)
        Dim oBudgets As DrateRex.BL.DalvoNex.AnnualBudgetCollection = Program(oFunding, "State Office Fund").AnnualBudgets
        oBudgets.ValidAddNew = True
        oBudgets.InsertAgencyKeys = "1"
        Dim oNew As DrateRex.BL.DalvoNex.AnnualBudget = CType(oBudgets.AddNew(), DrateRex.BL.DalvoNex.AnnualBudget)

        ' The second Save on the same object must not insert the budget again: the reread finds
        ' exactly one budget for the new year.
        oFunding.Save()
        oFunding.Save()

        Dim oReread As New DrateRex.BL.DalvoNex.FundingSource
        oReread.LoadExisting(True)
        Assert.Single(Program(oReread, "State Office Fund").AnnualBudgets.OfType(Of DrateRex.BL.DalvoNex.AnnualBudget)().Where(Function(b) b.ProgramYear = oNew.ProgramYear))
    End Sub

    <Fact>
    Public Sub TheProgramsAreFoundByTheirInternalIDsAfterAFundProgramIsAdded()
        SignIn(1, "admin", "riaa")
        Dim oFunding As New DrateRex.BL.DalvoNex.FundingSource
        oFunding.LoadExisting(True)
        ' As Add does; the new program has no internal ID.
        oFunding.FundPrograms.ValidAddNew = True
        ' ValidAddNew is set before AddNew, as the screen's Add does; the new program gets only a
        ' name.
        CType(oFunding.FundPrograms.AddNew(), DrateRex.BL.DalvoNex.FundProgram).Name = "Other Fund " & sRun
        oFunding.Save()

        Dim oReread As New DrateRex.BL.DalvoNex.FundingSource
        oReread.LoadExisting(True)
        ' Crisis must still resolve to program 2 with a program of no internal ID in the list.
        Assert.Equal(2, oReread(DrateRex.BL.DalvoNex.FundingSource.CommonInternalIDs.Crisis))
    End Sub

    Private Shared Function Program(ByVal oFunding As DrateRex.BL.DalvoNex.FundingSource, ByVal sName As String) As DrateRex.BL.DalvoNex.FundProgram
        ' Single throws when no program or more than one has the name, so a duplicate name fails
        ' the calling test here.
        Return oFunding.FundPrograms.OfType(Of DrateRex.BL.DalvoNex.FundProgram)().Single(Function(p) p.Name = sName)
    End Function

    <Fact>
    Public Sub ACountysBudgetSavedOnCountyBudgetsIsReadBack()
        SignIn(2, "worker", "riaa")
        Dim oCountyBudgets As New DrateRex.BL.DalvoNex.CountyBudgetSupport
        oCountyBudgets.LoadExisting(True)
        ' The screen shows Crisis (2) of 2026: the county's row, then the totals row it sums into.
        oCountyBudgets.dsdataview(2, 2026)
        oCountyBudgets.oBudgets(1).TANFBudget = 12500
        ' With one county the total equals the county's amount, so both rows are set to 12500.
        oCountyBudgets.oBudgets(oCountyBudgets.oBudgets.Count).TANFBudget = 12500

        oCountyBudgets.Save(2)

        Dim oReread As New DrateRex.BL.DalvoNex.CountyBudgetSupport
        oReread.LoadExisting(True)
        oReread.dsdataview(2, 2026)
        Assert.Equal(2, oReread.oBudgets.Count)
        Assert.Equal(12500.0, oReread.oBudgets(1).TANFBudget)
        ' NonTANFBudget was not edited, so 40000 is the value already stored.
        Assert.Equal(40000.0, oReread.oBudgets(1).NonTANFBudget)

        ' The county's row edited alone, its totals row left as it was, is saved too; then put back.
        For Each nNonTANF As Double In {39000, 40000}
            oReread.oBudgets(1).NonTANFBudget = nNonTANF
            oReread.Save(2)
            Dim oAgain As New DrateRex.BL.DalvoNex.CountyBudgetSupport
            oAgain.LoadExisting(True)
            oAgain.dsdataview(2, 2026)
            Assert.Equal(nNonTANF, oAgain.oBudgets(1).NonTANFBudget)
        Next
    End Sub

    <Fact>
    Public Sub ATaxRateIsFoundAgainAfterADateWithoutOne()
        SignIn(2, "worker", "riaa")
        Dim oRates As New DrateRex.BL.DalvoNex.TaxRates
        ' The sample rate is in effect from 2008 on; 2000 has none.
        Dim fRate As Single = oRates(New Date(2026, 1, 15))
        Assert.Equal(0.0F, oRates(New Date(2000, 1, 15)))
        Assert.NotEqual(0.0F, fRate)
        Assert.Equal(fRate, oRates(New Date(2026, 6, 15)))
    End Sub

    <Fact>
    Public Sub ACountysBudgetTypedOnCountyBudgetsIsTotalledAndSaved()
        SignIn(2, "worker", "riaa")
        Dim oShown As New List(Of String)
        Dim nProgram, nYear As Integer
        Dim nBudget As Double
        Using oForm As New DrateRex.BL.MileRio.CountyBudgetsFrm, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            nProgram = CInt(CType(oForm.Controls.Find("lbFundPrograms", True)(0), ListBox).SelectedValue)
            nYear = CInt(CType(oForm.Controls.Find("lbEffectiveYear", True)(0), ListBox).SelectedValue)
            ' The budget box shows a leading "$", trimmed before CDbl reads the number, e.g.
            ' "$10000" gives 10000.
            nBudget = CDbl(oForm.Controls.Find("umeTANFBudget", True)(0).Text.TrimStart("$"c))
            Dim oView As DataGridView = CType(oForm.Controls.Find("ugdCountiesServedBudgets", True)(0).Controls(0), DataGridView)
            ' As the user types the county's TANF budget and tabs on, first one over the year's budget.
            For Each nTyped As Double In {nBudget + 1234, nBudget}
                oView.CurrentCell = oView.Rows(0).Cells("TANFBudget")
                oView.BeginEdit(True)
                oView.EditingControl.Text = nTyped.ToString()
                ' Moving CurrentCell to the next column commits the typed text, as a tab would,
                ' and row 1, the totals row, must then show it.
                oView.CurrentCell = oView.Rows(0).Cells("NonTANFBudget")
                Assert.Equal(nTyped, CDbl(oView.Rows(1).Cells("TANFBudget").Value))
            Next
            ' OK saves the grid; the reread below, on the program and year the screen showed, must
            ' hold the last value typed.
            CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
        End Using

        Dim oReread As New DrateRex.BL.DalvoNex.CountyBudgetSupport
        oReread.LoadExisting(True)
        oReread.dsdataview(nProgram, nYear)
        Assert.Equal(nBudget, oReread.oBudgets(1).TANFBudget)
        Assert.Empty(oShown)
    End Sub

    <Fact>
    Public Sub ALineItemPickedOnDMSLineItemsIsListedForTheFundProgramsYear()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown), oList As New DrateRex.BL.MileRio.LineItemMgmtFrm
            oList.Show()
            Dim cboProgram As ComboBox = CType(oList.Controls.Find("cboEVDELINFundingProgram", True)(0), ComboBox)
            Dim grdList As UltraGrid = CType(oList.Controls.Find("grdLineItems", True)(0), UltraGrid)
            ' The list opens on Crisis (2), first by name, and lists a program's years once one is picked.
            cboProgram.SelectedValue = 1
            cboProgram.SelectedValue = 2
            ' Clicking the 2026 row enables Search, which opens the picker of its line items.
            grdList.ActiveRow = grdList.Rows.Cast(Of UltraGridRow)().Single(Function(r) CInt(r.Cells("ProgramYear").Value) = 2026)
            ' OnMouseClick is protected, so reflection calls it to raise the grid's MouseClick as
            ' a user's click would; setting ActiveRow alone raises no click.
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grdList, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            CType(oList.Controls.Find("btnSearch", True)(0), Button).PerformClick()
            ' The picker is found among the open forms by its Name; Single fails if it did not
            ' open or if two are open.
            Dim oPicker As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "LineItemSearchFrm")
            Dim grdPicker As UltraGrid = CType(oPicker.Controls.Find("grdLineItems", True)(0), UltraGrid)
            grdPicker.ActiveRow = grdPicker.Rows.Cast(Of UltraGridRow)().Single(Function(r) CInt(r.Cells("ProgramLineItemKey").Value) = 601)

            CType(oPicker.Controls.Find("btnSave", True)(0), Button).PerformClick()

            oPicker.Close()
            cboProgram.SelectedValue = 1
            ' Switching to 1 and then 2 again reloads the years, so the 2026 row shows what the
            ' picker saved.
            cboProgram.SelectedValue = 2
            Dim oSaved As UltraGridRow = grdList.Rows.Cast(Of UltraGridRow)().Single(Function(r) CInt(r.Cells("ProgramYear").Value) = 2026)
            Assert.Equal(601, CInt(oSaved.Cells("ProgramLineItemKey").Value))
            Assert.Equal("Energy Assistance Benefits", oSaved.Cells("LineItemTypeDesc").Text)
            ' The other years (2027 on a database made after September 2026) keep their own line item.
            Assert.All(grdList.Rows.Cast(Of UltraGridRow)().Where(Function(r) CInt(r.Cells("ProgramYear").Value) <> 2026), Sub(r) Assert.Equal(602, CInt(r.Cells("ProgramLineItemKey").Value)))
        End Using
    End Sub

    <Fact>
    Public Sub SearchOnDMSLineItemsAfterAnotherProgramIsPickedPreselectsThatProgramsLineItem()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown), oList As New DrateRex.BL.MileRio.LineItemMgmtFrm
            oList.Show()
            Dim cboProgram As ComboBox = CType(oList.Controls.Find("cboEVDELINFundingProgram", True)(0), ComboBox)
            Dim grdList As UltraGrid = CType(oList.Controls.Find("grdLineItems", True)(0), UltraGrid)
            ' The user clicks a Crisis row of crisis benefits, then picks Regular EAP, whose first row is then active, and clicks Search.
            cboProgram.SelectedValue = 1
            cboProgram.SelectedValue = 2
            grdList.ActiveRow = grdList.Rows.Cast(Of UltraGridRow)().First(Function(r) r.Cells("LineItemTypeDesc").Text = "Crisis Benefits")
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grdList, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            ' Switching to Regular EAP after the Crisis click, without another click, is the case
            ' checked: the picker must follow the program now picked.
            cboProgram.SelectedValue = 1
            CType(oList.Controls.Find("btnSearch", True)(0), Button).PerformClick()

            Dim oPicker As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "LineItemSearchFrm")
            Dim grdPicker As UltraGrid = CType(oPicker.Controls.Find("grdLineItems", True)(0), UltraGrid)
            ' Exactly one row is preselected, the Regular EAP line item's, not that of the Crisis
            ' row clicked before.
            Assert.Equal({"Energy Assistance Benefits"}, grdPicker.Selected.Rows.Cast(Of UltraGridRow)().Select(Function(r) r.Cells("LineItemTypeDesc").Text))
            oPicker.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ADocumentTypeAddedOnDocumentTypesIsReadBackAndACopyKeepsItsEntityTypes()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oGuard As System.Windows.Forms.Timer = ReportLogicTests.CloseMessageBoxes(oShown), oForm As New DrateRex.BL.AlvaLia.DocumentTypesFrm
            oForm.Show()
            ' As a user fills in the grid's new row.
            Dim oNew As DataRow = CType(CType(oForm.Controls.Find("grdDocumentTypes", True)(0), DataGridView).DataSource, DataTable).Rows.Add()
            oNew("DocumentTypeName") = "Lease " & sRun
            oNew("IsActive") = True

            CType(oForm.Controls.Find("cmdSave", True)(0), Button).PerformClick()
        End Using
        ' Utility bill (2) is for applications and vendors.
        Dim nCopy As Integer = RIAAWServiceProxy.CopyDocumentType(2, "Bill copy " & sRun)

        Assert.Empty(oShown)
        Dim oTypes As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.GetDocumentTypes()).Tables("DocumentTypes")
        ' sRun is hexadecimal, so no apostrophe can break the quoted filter text.
        Assert.True(CInt(oTypes.Select("DocumentTypeName = 'Lease " & sRun & "'").Single()("DocumentTypeKey")) > 0)
        Assert.Equal("Bill copy " & sRun, oTypes.Select("DocumentTypeKey = " & nCopy).Single()("DocumentTypeName"))
        Dim oEntityTypes As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.GetDocumentTypeEntityTypes(nCopy)).Tables(0)
        ' The keys are sorted before comparing, so the order the service returns them in does not
        ' matter.
        Assert.Equal({1, 2}, oEntityTypes.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("EntityTypeKey"))).OrderBy(Function(k) k))
    End Sub

    <Fact>
    Public Sub ANewMainLocationSavedOnLocationsReplacesTheOldMainOne()
        SignIn(1, "admin", "riaa")
        Dim oLocations As New RemoteLocations
        oLocations.LoadExisting(True)
        oLocations.AddNew()
        ' The screen hands its grid rows back to Update, the new one with key 0.
        Dim oGrid As DataTable = oLocations.ObjectData
        ' The added row is the only one with key 0 before the save.
        Dim oNew As DataRow = oGrid.Select("AgencyLocationKey = 0")(0)
        oNew("LocationDesc") = "Annex " & sRun
        ' MainLocationKey is a true/false flag in this table.
        oNew("MainLocationKey") = True
        oLocations.Update(oGrid)

        oLocations.Save()

        Dim oReread As New RemoteLocations
        oReread.LoadExisting(True)
        Dim oRows As DataTable = oReread.ObjectData
        Dim oSaved As DataRow = oRows.Select("LocationDesc = 'Annex " & sRun & "'").Single()
        Assert.True(CInt(oSaved("AgencyLocationKey")) > 0)
        ' Exactly one row is flagged main after the save, so the old main location lost its flag.
        Assert.Equal(1, oRows.Select("MainLocationKey = True").Length)
        Assert.True(CBool(oSaved("MainLocationKey")))
    End Sub

    <Fact>
    Public Sub ALocationSavedWithoutADescriptionKeepsNone()
        SignIn(1, "admin", "riaa")
        Dim oLocations As New RemoteLocations
        oLocations.LoadExisting(True)
        oLocations.AddNew()
        ' Saved after the locations that have a description.
        Dim oGrid As DataTable = oLocations.ObjectData
        oGrid.Select("AgencyLocationKey = 0")(0)("LocationDesc") = DBNull.Value
        oLocations.Update(oGrid)

        oLocations.Save()

        Dim oReread As New RemoteLocations
        oReread.LoadExisting(True)
        ' The empty filter takes every row, sorted by key descending, so (0) is the row with the
        ' highest key, taken as the one just inserted.
        Dim oSaved As DataRow = oReread.ObjectData.Select("", "AgencyLocationKey DESC")(0)
        Assert.True(IsDBNull(oSaved("LocationDesc")))

        ' Named again for the tests that read every location's description.
        Dim oGridBack As DataTable = oReread.ObjectData
        oGridBack.Select("AgencyLocationKey = " & CStr(oSaved("AgencyLocationKey")))(0)("LocationDesc") = "Outreach " & sRun
        oReread.Update(oGridBack)
        oReread.Save()
    End Sub

    ' A nine-digit SSN no earlier run has used.
    Private Shared ReadOnly sSSN As String = (300000000 + New Random().Next(99999999)).ToString()

    ' Presses the button of that text on each message box the screen shows, as a user answers it.
    Private Shared Function AnswerMessageBoxes(ByVal sButton As String, ByVal oShown As List(Of String)) As Timer
        ' Ticks every 100 ms; a modal message box runs its own message loop, so ticks keep coming
        ' while the box is up.
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick,
            Sub()
                ' ToList takes a snapshot of OpenForms, since pressing a button closes a box and
                ' changes the live collection during the loop.
                For Each oForm As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    If oForm.GetType().Name = "MessageBoxForm" AndAlso oForm.Visible Then
                        ' The box's text is read from a private field of the message box form by
                        ' reflection and recorded before the box is answered.
                        oShown.Add(CStr(oForm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oForm)))
                        ' Ampersands are stripped because a button's text may mark its access key
                        ' with one, e.g. "&Yes"; First throws if no button matches.
                        oForm.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = sButton).PerformClick()
                    End If
                Next
            End Sub
        oTimer.Start()
        ' The timer is returned running; the caller's Using disposes it, which ends the ticks.
        Return oTimer
    End Function

    <Fact>
    Public Sub AnSSNAddedOrChangedOnRestrictedApplicantsIsRestrictedAtIntakeUntilRemoved()
        SignIn(1, "admin", "riaa")
        Dim bAdded, bEdited, bRemoved As Boolean
        ' sSSN lies from 300000000 to 399999998, so sSSN + 1 and + 2 stay nine digits and fit an
        ' Integer: 312345678 gives 312345679.
        Dim sEdited As String = (CInt(sSSN) + 1).ToString()
        Dim oShown As New List(Of String)
        Using oForm As New DrateRex.BL.CaltaTro.RestrictedApplicantsFrm, oGuard As Timer = ReportLogicTests.CloseMessageBoxes(oShown)
            oForm.Show()
            CType(oForm.Controls.Find("cmdAddNew", True)(0), Button).PerformClick()
            oForm.Controls.Find("umeSSN", True)(0).Text = sSSN
            oForm.ValidateChildren()
            CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
            ' The intake checks a new applicant against the cached list (App.Application).
            bAdded = New ZalvaRio.RestrictedSSN(False).IsRestricted(sSSN)
            ' An SSN picked in the list and typed over is changed, not added.
            Dim lbRestApps As ListBox = CType(oForm.Controls.Find("lbRestApps", True)(0), ListBox)
            lbRestApps.SelectedIndex = lbRestApps.FindStringExact(sSSN)
            oForm.Controls.Find("umeSSN", True)(0).Text = sEdited
            oForm.ValidateChildren()
            CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
            bEdited = Not New ZalvaRio.RestrictedSSN(False).IsRestricted(sSSN) AndAlso New ZalvaRio.RestrictedSSN(False).IsRestricted(sEdited)

            ' The list's popup menu removes the SSN selected in it.
            lbRestApps.SelectedIndex = lbRestApps.FindStringExact(sEdited)
            ' The popup manager is a private field, and its tool handler is called directly with a
            ' click event for the RemoveRestricted tool, as choosing that menu item would.
            Dim utmPopUps As UltraToolbarsManager = CType(oForm.GetType().GetField("_utmPopUps", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oForm), UltraToolbarsManager)
            oForm.GetType().GetMethod("utmPopUps_ToolClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oForm, New Object() {utmPopUps, New ToolClickEventArgs(utmPopUps.Tools("RemoveRestricted"))})
            bRemoved = Not New ZalvaRio.RestrictedSSN(False).IsRestricted(sEdited)
        End Using

        Assert.Empty(oShown)
        Assert.True(bAdded)
        Assert.True(bEdited)
        Assert.True(bRemoved)
        ' The SSN 123456789 stays restricted through the add, the change and the removal.
        Assert.True(New ZalvaRio.RestrictedSSN(False).IsRestricted("123456789"))
    End Sub

    <Fact>
    Public Sub AnSSNAddedToTheRestrictedListBeforeItsFileIsDownloadedIsSaved()
        Dim oIdentity = SignIn(1, "admin", "riaa")
        Dim sAdded As String = (CInt(sSSN) + 2).ToString()
        ' The client has no list file: none has been downloaded to it.
        IO.File.Delete(FileSystem.ApplicationPath() & oIdentity.ApplicationSettings("RestrictedSSN"))
        Dim oList As New ZalvaRio.RestrictedSSN(False)
        oList.LoadExisting(False)
        ' Loaded with no file, the list starts with nothing to save.
        Assert.False(oList.NeedsToSave)
        oList.AddNew()
        ' As the screen's SSN box, bound to the list's SSN, sets it.
        oList.a(1).SSN = CInt(sAdded)

        oList.Save()

        ' The save must leave the new SSN restricted while 123456789 stays restricted too.
        Assert.True(New ZalvaRio.RestrictedSSN(False).IsRestricted(sAdded))
        Assert.True(New ZalvaRio.RestrictedSSN(False).IsRestricted("123456789"))
    End Sub

    <Fact>
    Public Sub AMessageSentToAnAgencyIsReadByItsUser()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        ' No is the answer given to the send-another question, which is recorded once in oShown.
        Using oForm As New DrateRex.BL.CaltaTro.SendMessageFrm, oGuard As Timer = AnswerMessageBoxes("No", oShown)
            oForm.Show()
            ' Agency 2 is the one the worker signs in under below.
            CType(oForm.Controls.Find("cboAgencyKey", True)(0), UltraCombo).Value = 2
            oForm.Controls.Find("txtSubject", True)(0).Text = "Meeting " & sRun
            oForm.Controls.Find("txtMessage", True)(0).Text = "Staff meeting moved to Monday."

            CType(oForm.Controls.Find("cmdSend", True)(0), Button).PerformClick()
        End Using

        ' Signing in again as the agency-2 worker reads the messages as that agency's user.
        SignIn(2, "worker", "riaa")
        Dim oMessages As New Messages
        oMessages.LoadExisting(True)
        Dim oRead As DataRow = oMessages.ObjectData.Select("Subject = 'Meeting " & sRun & "'").Single()
        Assert.Equal("Staff meeting moved to Monday.", CStr(oRead("MessageText")))
        ' The sender is the admin who sent the message, shown by full name.
        Assert.Equal("Sam State", CStr(oRead("UserFullName")))
        Assert.Equal(Today, CDate(oRead("dteSent")).Date)
        Assert.True(oMessages.HasActiveMessages)
        Assert.Equal({"Message sent successfully would you like to sent another?"}, oShown)
    End Sub

    <Fact>
    Public Sub TheMessageSelectedOnViewMessagesIsTheOneShownBelowTheList()
        SignIn(2, "worker", "riaa")
        Using oForm As New DrateRex.BL.CaltaTro.ViewMessagesFrm
            oForm.Show()
            Dim oGrid As UltraGrid = CType(oForm.Controls.Find("grdMessages", True)(0), UltraGrid)
            ' First throws unless the grid has a row besides the active one, so this test needs at
            ' least two messages.
            Dim oOther As UltraGridRow = oGrid.Rows.Cast(Of UltraGridRow)().First(Function(r) r IsNot oGrid.ActiveRow)

            oGrid.ActiveRow = oOther

            Assert.Equal(CStr(oOther.Cells("Subject").Value), oForm.Controls.Find("txtSubject", True)(0).Text)
            Assert.Equal(CStr(oOther.Cells("MessageText").Value), oForm.Controls.Find("txtMessageText", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AQuestionTypedIntoTheEmptyLastRowOfInterviewQuestionsIsSavedOnce()
        SignIn(1, "admin", "riaa")
        Dim sQuestion As String = "Is the lease on file " & sRun & "?"
        Using oForm As New DrateRex.BL.CaltaTro.InterviewQuestionsFrm
            oForm.Show()
            Dim oView As DataGridView = CType(oForm.Controls.Find("grdQuestions", True)(0).Controls(0), DataGridView)
            ' As the user clicks the grid's empty last row, types the question and clicks Save.
            oView.CurrentCell = oView.Rows(oView.NewRowIndex).Cells("QuestionText")
            oView.BeginEdit(True)
            oView.EditingControl.Text = sQuestion
            oView.EndEdit()
            Dim cmdSave As Button = CType(oForm.Controls.Find("cmdSave", True)(0), Button)
            ' Focus moves to Save before the click, as a user's mouse click would, taking focus
            ' off the grid first.
            cmdSave.Focus()
            cmdSave.PerformClick()
        End Using

        Dim oSaved As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.oSupp.getMonitorInterviewQuestions()).Tables(0)
        ' Single fails on none or on two copies, so the question must be saved exactly once.
        Assert.Single(oSaved.Select("QuestionText = '" & sQuestion & "'"))
    End Sub

    <Fact>
    Public Sub AnApplicationExceptionAddedIsListedWithAnEightCharacterCode()
        SignIn(1, "admin", "riaa")
        Using oForm As New DrateRex.BL.MileRio.ApplicationExceptionsFrm
            oForm.Show()
            oForm.Controls.Find("ApplicationNumberTxt", True)(0).Text = "1503"
            oForm.Controls.Find("ReasonTxt", True)(0).Text = "Reason " & sRun
            oForm.ValidateChildren()

            CType(oForm.Controls.Find("AddBtn", True)(0), Button).PerformClick()

            Dim oGrid As UltraGrid = CType(oForm.Controls.Find("grdExceptions", True)(0), UltraGrid)
            Dim oRow As UltraGridRow = oGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) CStr(r.Cells("ExceptionReason").Value) = "Reason " & sRun)
            Assert.Equal(1503, CInt(oRow.Cells("ApplicationKey").Value))
            ' Exactly eight upper-case letters or digits: "AB12CD34" passes, while a code with a
            ' lower-case letter or of seven characters fails.
            Assert.Matches("^[A-Z0-9]{8}$", CStr(oRow.Cells("ExceptionCode").Value))
            Assert.Equal("Sam State", CStr(oRow.Cells("UserFullName").Value))
            ' AgencyKey 1 and "Sam State" are the signed-in admin's agency and name.
            Assert.Equal(1, CInt(oRow.Cells("AgencyKey").Value))
            Assert.True(CInt(oRow.Cells("EAPApplicationExceptionKey").Value) > 0)
            Assert.IsType(Of Date)(oRow.Cells("CreatedDate").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AnIneligibleClientSavedIsListedForTheAgencyUntilRemoved()
        SignIn(1, "admin", "riaa")
        Dim oShown As New List(Of String)
        Using oForm As New DrateRex.BL.MileRio.IneligibleClientsFrm, oGuard As Timer = AnswerMessageBoxes("Yes", oShown)
            oForm.Show()
            Dim oGrid As UltraGrid = CType(oForm.Controls.Find("ClientGrd", True)(0), UltraGrid)
            ' My Agency, as the screen opens, lists none of the local agency's clients to the state user.
            Assert.DoesNotContain("Sample", CType(oGrid.Controls(0), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("LastName").FormattedValue)))
            ' The local agency's client, viewed state-wide first, keeps its values when the new client is typed.
            Dim oFilter As ComboBox = CType(oForm.Controls.Find("FilterCbo", True)(0), ComboBox)
            oFilter.SelectedIndex = 1
            Assert.Equal("Pat", oForm.Controls.Find("FirstNameTxt", True)(0).Text)
            ' A new client is a new row of the grid, which the user clicks to fill in.
            CType(oForm.Controls.Find("NewUpdateClientBtn", True)(0), Button).PerformClick()
            ' The new client is the grid's last row, which is made active as the user's click
            ' would.
            oGrid.ActiveRow = oGrid.Rows(oGrid.Rows.Count - 1)
            oForm.Controls.Find("FirstNameTxt", True)(0).Text = "Ivy"
            oForm.Controls.Find("LastNameTxt", True)(0).Text = "Ineligible " & sRun
            oForm.Controls.Find("SSNMtb", True)(0).Text = sSSN
            oForm.Controls.Find("ReasonTxt", True)(0).Text = "Fraud finding"
            ' ValidateChildren pushes each typed box into its binding before Save, as leaving the
            ' boxes would.
            oForm.ValidateChildren()
            CType(oForm.Controls.Find("SaveBtn", True)(0), Button).PerformClick()
            ' Back on My Agency, the view the screen opens on, the state user's new client must be
            ' listed.
            oFilter.SelectedIndex = 0

            Dim oSaved As UltraGridRow = oGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) CStr(r.Cells("LastName").Value) = "Ineligible " & sRun)
            Assert.True(CInt(oSaved.Cells("IneligiblePersonKey").Value) > 0)
            Assert.Equal(sSSN, CStr(oSaved.Cells("SSN").Value))
            Assert.Equal("State Energy Office", CStr(oSaved.Cells("AgencyName").Value))
            ' Hidden False means the row is shown in this view, not only present in the grid's
            ' data.
            Assert.False(oSaved.Hidden)

            oGrid.ActiveRow = oSaved
            CType(oForm.Controls.Find("RemoveClientBtn", True)(0), Button).PerformClick()

            Assert.Empty(oGrid.Rows.Cast(Of UltraGridRow)().Where(Function(r) CStr(r.Cells("LastName").Value) = "Ineligible " & sRun))
            ' The other agency's Pat Sample is still listed exactly once: neither the new client
            ' nor the removal overwrote or copied it.
            Assert.Equal(1, oGrid.Rows.Cast(Of UltraGridRow)().Count(Function(r) CStr(r.Cells("LastName").Value) = "Sample" AndAlso CStr(r.Cells("FirstName").Value) = "Pat"))
            ' The only message box was the removal confirmation, answered Yes by the guard.
            Assert.Equal({"Are you sure you want to remove: Ivy Ineligible " & sRun & " from the ineligible clients list?"}, oShown)
        End Using
    End Sub

End Class
