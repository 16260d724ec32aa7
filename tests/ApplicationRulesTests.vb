Imports System.Threading
Imports DrateRex.BL
Imports DrateRex.BL.Security
Imports Xunit

''' <summary>
''' The application's own rules through 019's App classes as the application form uses them,
''' signed in as the worker of Monroe Community Action on the sample data: a new application and
''' its members, the poverty percentage and the matrix benefit its income gives, the benefit limit
''' of its claims and the broken rules a save checks.
''' </summary>
<Collection("Desktop")>
Public Class ApplicationRulesTests
    Implements IDisposable

    Private Shared Function SignIn() As RIAAIdentity
        Return StartTests.SignIn("2", "worker", "riaa")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        StartTests.PutBackTheEarlierStart()
    End Sub

    ' A new EAP application of the program year as the intake form starts it (never saved), with
    ' the HOH's gender and race, the address and the home filled in.
    Private Shared Function NewApplication(ByVal oUser As RIAAIdentity, ByVal sSSN As String) As App.Application
        Dim oApp As New App.Application(sSSN, "Gail", "Green", #3/4/1961#, oUser.ProgramCK, "", "", True, 2026)
        IntakeTests.WaitForValidation(oApp)
        oApp.HOH.MyRow("Gender") = "F"
        oApp.HOH.Race2 = 291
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
        IntakeTests.WaitForValidation(oApp)
        Return oApp
    End Function

    ' A yearly income line of the HOH's wages as the income page enters it, then the member's
    ' total updated.
    Private Shared Sub EnterIncome(ByVal oApp As App.Application, ByVal nYearly As Decimal)
        oApp.IncomeDetails.SaveNewDetailRow(oApp.HOH.FullName, "EMP", "Wages", nYearly / 12D, 1D, 1D, "Monthly", #10/1/2025#, #9/30/2026#, 12D, nYearly,
                                            oApp.HOH.AppMemberKey, 20, 3, False)
        oApp.IncomeDetails.UpdateMemberTotalIncome(oApp.HOH.AppMemberKey)
        IntakeTests.WaitForValidation(oApp)
    End Sub

    Private Shared Function Rules(ByVal oApp As App.Application) As List(Of String)
        Return oApp.BrokenRules.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("RuleDesc"))).ToList()
    End Function

    <Fact>
    Public Sub ANewApplicationStartsIncompleteWithTheHOHAsSignerAndTakesAMember()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As New App.Application("301660001", "Gail", "Green", #3/4/1961#, oUser.ProgramCK, "", "", True, 2026)
        IntakeTests.WaitForValidation(oApp)

        oApp.Members.ValidAddNew = True
        Dim oMember As App.Member = CType(oApp.Members.AddNew(), App.Member)
        oMember.FirstName = "Gus"
        oMember.BirthDate = #5/6/2022#

        Assert.Equal("Gail Green", oApp.HOH.FullName)
        Assert.Equal(162, oApp.EAPStatus)
        Assert.Equal(98, oApp.HOHRelationShipToSigner)
        Assert.Equal(2, oApp.CountInHouseHold)
        Assert.Equal(1, oApp.Count0_5)
    End Sub

    <Fact>
    Public Sub IncomeGivesThePovertyPercentageAndTheMatrixBenefitUpTo150PercentOnly()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As App.Application = NewApplication(oUser, "301660002")

        EnterIncome(oApp, 6000D)

        ' One person: 6000 of the 2025 guideline's 15650. Points: 6 for an income up to 50%, 2 on
        ' the income-source row (wages), 3 for an elderly HOH; the sample matrix pays no amount per
        ' point, so the benefit is the adders.
        Assert.Equal(Math.Round(6000D / 15650D * 100D, 2), oApp.IncomeLevel)
        Assert.Equal(160, oApp.EAPStatus)
        Assert.Equal(11, oApp.MatrixPoints)
        Assert.Equal(25D, oApp.ElectricAdder)
        Assert.Equal(oApp.MatrixPoints * oApp.MatrixAmountPer + oApp.MatrixAdder + oApp.ElectricAdder, oApp.BenefitRegular)
        EnterIncome(oApp, 30000D)
        Assert.Equal(161, oApp.EAPStatus)
        Assert.Equal(0, oApp.MatrixPoints)
        Assert.Equal(0D, oApp.BenefitRegular)
    End Sub

    <Fact>
    Public Sub AClaimWithinTheBenefitPassesAndOnePastItBreaksTheTotalClaimRule()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As App.Application = NewApplication(oUser, "301660003")
        EnterIncome(oApp, 6000D)

        oApp.Claims.ValidAddNew = True
        Dim oClaim As App.Claim = CType(oApp.Claims.AddNew(), App.Claim)
        IntakeTests.WaitForValidation(oApp)

        ' The first claim is the electric one, for the electric adder.
        Assert.Equal(45, oClaim.ClaimTypeCK)
        Assert.Equal(25.0, oClaim.ClaimAmount)
        Assert.DoesNotContain("Invalid total claim amount.", Rules(oApp))
        oClaim.ClaimAmount = oApp.BenefitEAP + 1D
        Assert.Contains("Invalid total claim amount.", Rules(oApp))
        ' The account number of a claim on application 1502: its rule is there once validated again.
        oClaim.AccountNmbr = "E-2002"
        oApp.ReValidate()
        Assert.Contains("Duplication Claim Account Numbers found on different Applications.", Rules(oApp))
    End Sub

    <Fact>
    Public Sub ASaveIsBlockedByTheMissingGenderOfTheHOHOnly()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oGood As App.Application = NewApplication(oUser, "301660004")
        EnterIncome(oGood, 6000D)
        Dim oMissing As App.Application = NewApplication(oUser, "301660005")
        EnterIncome(oMissing, 6000D)
        oMissing.HOH.MyRow("Gender") = ""

        ' As the save does: validated again with the warnings acknowledged.
        For Each oApp As App.Application In {oGood, oMissing}
            oApp.AcknowledgeAllBrokenRules = True
            oApp.ReValidate()
        Next

        Assert.False(oGood.HasNonUploadableBrokenRules, String.Join("; ", Rules(oGood)))
        Assert.False(oGood.HasNonAcknowledgedUploadableBrokenRules)
        Assert.True(oMissing.HasNonUploadableBrokenRules)
        Assert.Equal({"The HOH's gender is not specified."}, Rules(oMissing).Except(Rules(oGood)))
    End Sub

    <Fact>
    Public Sub ACFLProgramNeedsBothTheYearBuiltAndTheElectricAccountNumber()
        Dim oUser As RIAAIdentity = SignIn()
        Dim oApp As App.Application = NewApplication(oUser, "301660006")
        Const sRule As String = "If CFL Program is checked, year built and an electric account number are required."

        ' The program checked with the year built given but no electric account number.
        oApp.VendorSponsoredProgramKey = 1
        oApp.YearDwellingBuilt = 1990
        oApp.ElectricAccountNumber = ""
        oApp.ReValidate()
        Assert.Contains(sRule, Rules(oApp))

        oApp.ElectricAccountNumber = "E-1990"
        oApp.ReValidate()
        Assert.DoesNotContain(sRule, Rules(oApp))
    End Sub

End Class
