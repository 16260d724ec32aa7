Imports System.Threading
Imports System.Windows.Forms
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.QualeDor
Imports DrateRex.BL.RIAAActionsSetup
Imports DrateRex.BL.RenvaTor
Imports RIAAUser
Imports SyraBex
Imports Xunit

''' <summary>
''' The setup and administration jobs through the client's supporting-data classes against the
''' running server, signed in as the sample state user: the agency profile, a location, an action, a
''' claim type, a vendor, a poverty guideline, a user with a role and a code.
''' </summary>
<Collection("Desktop")>
Public Class SetupTests

    ' A name no earlier run has used, so a rerun against the same database finds its own rows.
    Private Shared ReadOnly sRun As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    <Fact>
    Public Sub AVendorSavedOnTheVendorsScreenIsReadBack()
        SignIn(1, "admin", "riaa")
        Dim oVendors As New VendorSource
        oVendors.LoadExisting(True, 0, -1, True, True)
        ' The screen adds a vendor by filling in its first row, "-- Add A Vendor --".
        Dim oNew As Vendor = CType(oVendors.Vendors(1), Vendor)
        oNew.VendorCode = "T" & sRun.Substring(0, 3)
        oNew.VendorName = "Fuel " & sRun
        oNew.VendorTypeCK = 301
        oNew.IsHeatingFuel = True
        oNew.IsActive = True
        oNew.AccountNumberMask = "####-####"
        Dim bCompleted, bNewVendor As Boolean

        oVendors.Save(0, bCompleted, bNewVendor)

        Dim oReread As New VendorSource
        oReread.LoadExisting(True, 0, -1, False, True)
        Dim oSaved As Vendor = oReread.Vendors.OfType(Of Vendor)().Single(Function(v) v.VendorName = "Fuel " & sRun)
        Assert.True(oSaved.EAPVendorKey > 0)
        Assert.Equal("T" & sRun.Substring(0, 3), oSaved.VendorCode)
        Assert.True(oSaved.IsHeatingFuel)
        Assert.Equal(1, oSaved.EAPVendorMasterKey)
        Assert.Equal("####-####", oSaved.AccountNumberMask)
    End Sub

    <Fact>
    Public Sub APovertyGuidelineSavedIsUsedByTheLookupFromItsDate()
        SignIn(1, "admin", "riaa")
        Dim oGuidelines As New PovGuidelines
        oGuidelines.LoadExisting(True)
        oGuidelines.addnewyear()
        Dim oNew As PovDetail = CType(oGuidelines.PovertyDetails(oGuidelines.PovertyDetails.Count), PovDetail)
        oNew.Amount = 16320
        oNew.PerPerson = 5680
        oNew.EffectiveDateString = "1/1/2027"

        oGuidelines.Save()

        Dim oLookup As New PovGuidelines
        oLookup.LoadExisting(True)
        Assert.Equal(16320, oLookup.GetItem(#3/1/2027#).Amount)
        Assert.Equal(5680, oLookup.GetItem(#3/1/2027#).PerPerson)
        ' The guideline before it now ends the day before.
        Assert.Equal(15650, oLookup.GetItem(#12/31/2026#).Amount)
    End Sub

    <Fact>
    Public Sub AUserAddedWithARoleSignsInHoldingIt()
        SignIn(1, "admin", "riaa")
        Dim oUsers As New UserSupport
        oUsers.LoadExisting(True)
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

        oUsers.Save(oRow, bCompleted, bNewUser)

        Dim oIdentity = SignIn(1, "tt" & sRun, "Secret9")
        Assert.Equal("Terry", oIdentity.FirstName)
        Assert.True(Thread.CurrentPrincipal.IsInRole("RSS"))
        Assert.False(Thread.CurrentPrincipal.IsInRole("RSU"))
    End Sub

    <Fact>
    Public Sub ACodeChangedOnTheCodesScreenIsReadBack()
        SignIn(1, "admin", "riaa")
        Dim oCodes As New VariousCodesSupport
        oCodes.LoadExisting(True, -1, -1)
        ' The screen lists a category's codes, then saves the one picked (1-based).
        Dim lbCodes As New ListBox With {.Name = "lbCodes"}
        oCodes.LoadListBox(lbCodes, 30)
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
        oActions.AddNew("Energy class " & sRun)
        CType(oActions.Actions(oActions.Actions.Count), Action).EnergyEducation = True

        oActions.Save()

        Dim oReread As New ActionsSupport
        oReread.LoadExisting(True)
        Dim oSaved As Action = oReread.Actions.OfType(Of Action)().Single(Function(a) a.ActionDescription = "Energy class " & sRun)
        Assert.True(oSaved.ActionKey > 0)
        Assert.Equal(1, oSaved.AgencyKey)
        Assert.True(oSaved.EnergyEducation)
        Assert.True(oSaved.IsActive)
    End Sub

    <Fact>
    Public Sub AClaimTypeAddedOnClaimTypeSetupIsPaidByTheFundProgram()
        SignIn(1, "admin", "riaa")
        Dim oClaimTypes As New ClaimTypeSupport
        oClaimTypes.LoadExisting(True)
        oClaimTypes.AddNew("Furnace repair " & sRun)

        ' Saved for the Regular EAP fund program (1), the new claim type selected.
        oClaimTypes.Save(1)

        Dim oReread As New ClaimTypeSupport
        oReread.LoadExisting(True)
        Dim oSaved As AgencyClaimType = oReread.AgencyClaimTypes.OfType(Of AgencyClaimType)().Single(Function(c) c.CodeName = "Furnace repair " & sRun)
        Assert.True(oSaved.AgencyClaimTypeKey > 0)
        Assert.True(oReread.IsFundClaimTypeActive(oSaved.ClaimTypeCK, 1))
        Assert.False(oReread.IsFundClaimTypeActive(oSaved.ClaimTypeCK, 2))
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
        Assert.True(Program(oReread, "Summer Cool").UserCanDelete)
        Assert.False(Program(oReread, "Regular EAP").UserCanDelete)
    End Sub

    Private Shared Function Program(ByVal oFunding As DrateRex.BL.DalvoNex.FundingSource, ByVal sName As String) As DrateRex.BL.DalvoNex.FundProgram
        Return oFunding.FundPrograms.OfType(Of DrateRex.BL.DalvoNex.FundProgram)().Single(Function(p) p.Name = sName)
    End Function

    <Fact>
    Public Sub ANewMainLocationSavedOnLocationsReplacesTheOldMainOne()
        SignIn(1, "admin", "riaa")
        Dim oLocations As New RemoteLocations
        oLocations.LoadExisting(True)
        oLocations.AddNew()
        ' The screen hands its grid rows back to Update, the new one with key 0.
        Dim oGrid As DataTable = oLocations.ObjectData
        Dim oNew As DataRow = oGrid.Select("AgencyLocationKey = 0")(0)
        oNew("LocationDesc") = "Annex " & sRun
        oNew("MainLocationKey") = True
        oLocations.Update(oGrid)

        oLocations.Save()

        Dim oReread As New RemoteLocations
        oReread.LoadExisting(True)
        Dim oRows As DataTable = oReread.ObjectData
        Dim oSaved As DataRow = oRows.Select("LocationDesc = 'Annex " & sRun & "'").Single()
        Assert.True(CInt(oSaved("AgencyLocationKey")) > 0)
        Assert.Equal(1, oRows.Select("MainLocationKey = True").Length)
        Assert.True(CBool(oSaved("MainLocationKey")))
    End Sub

End Class
