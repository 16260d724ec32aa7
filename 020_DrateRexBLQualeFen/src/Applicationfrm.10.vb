#Region "Imports"

Imports System
Imports System.data
Imports System.data.sqlclient
Imports System.Collections.Generic
Imports System.Math
Imports System.xml
Imports System.Xml.Serialization
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports System.io
Imports System.text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinMaskedEdit

Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.DrateRexControls
Imports DrateRex.BL.DrateRexWSP
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.EVDELINSecurity
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.RIAAReportLogic

Imports ActiveReports6
Imports ActiveReports.Document
Imports DrateRex.BL.GardeRex
Imports Utils
Imports DrateRex.BL.LorraVio.EVDELINFunding
Imports DrateRex.BL.ZennoLio

#End Region

Partial Public Class Applicationfrm
    Inherits WelleFen.RIAAFormBase

#Region "Claims"

    Private Sub BindClaimsEnabled()

        ' Each control may already carry an Enabled or readonly binding from an earlier call, and
        ' a control takes only one binding per property. Removing those bindings first lets this
        ' method run again whenever HasNoClaims changes, since the branch below is chosen only
        ' from its value at call time.
        If cboTypeOfClaim.DataBindings.Item("Enabled") IsNot Nothing Then cboTypeOfClaim.DataBindings.Remove(cboTypeOfClaim.DataBindings.Item("Enabled"))
        If cboFundingSource.DataBindings.Item("Enabled") IsNot Nothing Then cboFundingSource.DataBindings.Remove(cboFundingSource.DataBindings.Item("Enabled"))
        If cboVendorName.DataBindings.Item("Enabled") IsNot Nothing Then cboVendorName.DataBindings.Remove(cboVendorName.DataBindings.Item("Enabled"))
        If cboConnectStatus.DataBindings.Item("Enabled") IsNot Nothing Then cboConnectStatus.DataBindings.Remove(cboConnectStatus.DataBindings.Item("Enabled"))
        If txtBillingFirstName.DataBindings.Item("readonly") IsNot Nothing Then txtBillingFirstName.DataBindings.Remove(txtBillingFirstName.DataBindings.Item("readonly"))
        If txtBillingLastName.DataBindings.Item("readonly") IsNot Nothing Then txtBillingLastName.DataBindings.Remove(txtBillingLastName.DataBindings.Item("readonly"))
        If chkIsLandlord.DataBindings.Item("Enabled") IsNot Nothing Then chkIsLandlord.DataBindings.Remove(chkIsLandlord.DataBindings.Item("Enabled"))
        If uceClaimAmount.DataBindings.Item("readonly") IsNot Nothing Then uceClaimAmount.DataBindings.Remove(uceClaimAmount.DataBindings.Item("readonly"))
        If txtClaimAccountNumber.DataBindings.Item("readonly") IsNot Nothing Then txtClaimAccountNumber.DataBindings.Remove(txtClaimAccountNumber.DataBindings.Item("readonly"))
        If txtPremiseCode.DataBindings.Item("readonly") IsNot Nothing Then txtPremiseCode.DataBindings.Remove(txtPremiseCode.DataBindings.Item("readonly"))
        If uneUnitCount.DataBindings.Item("readonly") IsNot Nothing Then uneUnitCount.DataBindings.Remove(uneUnitCount.DataBindings.Item("readonly"))
        If cmdAddClaim.DataBindings.Item("Enabled") IsNot Nothing Then cmdAddClaim.DataBindings.Remove(cmdAddClaim.DataBindings.Item("Enabled"))
        If cmdRemoveClaim.DataBindings.Item("Enabled") IsNot Nothing Then cmdRemoveClaim.DataBindings.Remove(cmdRemoveClaim.DataBindings.Item("Enabled"))
        If ddClaimHHMember.DataBindings.Item("Enabled") IsNot Nothing Then ddClaimHHMember.DataBindings.Remove(ddClaimHHMember.DataBindings.Item("Enabled"))
        If IsPOAChk.DataBindings.Item("Enabled") IsNot Nothing Then IsPOAChk.DataBindings.Remove(IsPOAChk.DataBindings.Item("Enabled"))
        If IsThirdPartyChk.DataBindings.Item("Enabled") IsNot Nothing Then IsThirdPartyChk.DataBindings.Remove(IsThirdPartyChk.DataBindings.Item("Enabled"))

        ' With no claims there is no claim to bind against. These fields follow the application's
        ' HasNoClaims flag instead and stay disabled or read-only until a claim exists.
        If _oApplication.HasNoClaims Then

            BindField(cboTypeOfClaim, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboFundingSource, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboVendorName, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(cboConnectStatus, "Enabled", _oApplication, "NotHasNoClaims")
            BindField(txtBillingFirstName, "readonly", _oApplication, "HasNoClaims")
            BindField(txtBillingLastName, "readonly", _oApplication, "HasNoClaims")
            BindField(chkIsLandlord, "enabled", _oApplication, "NotHasNoClaims")
            BindField(uceClaimAmount, "readonly", _oApplication, "HasNoClaims")
            BindField(txtClaimAccountNumber, "readonly", _oApplication, "HasNoClaims")
            BindField(txtPremiseCode, "readonly", _oApplication, "HasNoClaims")
            BindField(uneUnitCount, "readonly", _oApplication, "HasNoClaims")
            BindField(cmdRemoveClaim, "enabled", _oApplication, "NotHasNoClaims")
            BindField(ddClaimHHMember, "enabled", _oApplication, "NotHasNoClaims")
            BindField(IsPOAChk, "enabled", _oApplication, "NotHasNoClaims")
            BindField(IsThirdPartyChk, "enabled", _oApplication, "NotHasNoClaims")

        Else

            ' Here the flags come from the Claims source rather than the application. Type,
            ' funding source and vendor use EditClaimInfoEnabled, while the remaining fields use
            ' Enabled or ReadOnlyInfo, so they can lock at different points.
            BindField(cboTypeOfClaim, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboFundingSource, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboVendorName, "Enabled", _oApplication.Claims, "EditClaimInfoEnabled")
            BindField(cboConnectStatus, "Enabled", _oApplication.Claims, "Enabled")
            ' The connect status combo is bound twice, once to Enabled and once to ReadOnlyInfo,
            ' so either flag can stop edits to it.
            BindField(cboConnectStatus, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtBillingFirstName, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtBillingLastName, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(chkIsLandlord, "enabled", _oApplication.Claims, "Enabled")
            BindField(ddClaimHHMember, "enabled", _oApplication.Claims, "Enabled")
            BindField(IsPOAChk, "enabled", _oApplication.Claims, "Enabled")
            BindField(IsThirdPartyChk, "enabled", _oApplication.Claims, "Enabled")
            BindField(uceClaimAmount, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtClaimAccountNumber, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(txtPremiseCode, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(uneUnitCount, "readonly", _oApplication.Claims, "ReadOnlyInfo")
            BindField(cmdRemoveClaim, "enabled", _oApplication.Claims, "Enabled")

        End If
        ' Add Claim is bound outside the branch and always to CanClickEAPButtons, so having no
        ' claims never disables adding the first one.
        BindField(cmdAddClaim, "enabled", _oApplication, "CanClickEAPButtons")

    End Sub

#End Region

#Region "Binding"

#Region "Bind Details Binding"

    Private Sub BindAppDetails()
        BindField(grdNotes, "DataSource", _oApplication, "Notes")
        ' DataBind builds the grid's bands from the new source. The Bands(0).Columns lookups below
        ' need those bands to exist, and a missing ReferralCK or ActionKey column fails at that
        ' lookup.
        grdNotes.DataBind()

        BindField(grdReferrals, "DataSource", _oApplication, "Referrals")
        grdReferrals.DataBind()

        cboReferralDropdown.DataSource = _oApplication.PossibleReferralTypes
        cboReferralDropdown.ValueMember = "CodeKey"
        cboReferralDropdown.DisplayMember = "CodeDescription"
        ' The grid stores the CodeKey and the value list shows its CodeDescription. A key with no
        ' matching entry in PossibleReferralTypes has no description to show.
        grdReferrals.DisplayLayout.Bands(0).Columns("ReferralCK").ValueList = cboReferralDropdown

        BindField(grdActions, "DataSource", _oApplication, "Actions")
        grdActions.DataBind()

        cboActionKey.DataSource = _oApplication.PossibleActions
        cboActionKey.ValueMember = "ActionKey"
        cboActionKey.DisplayMember = "ActionDescription"
        grdActions.DisplayLayout.Bands(0).Columns("ActionKey").ValueList = cboActionKey

        ' notes
        BindField(cmdAddNote, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdAddReferral, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveNote, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveReferral, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdAddAction, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(cmdRemoveAction, "enabled", _oApplication, "CanClickSharedButtons")

        ' The grids themselves are disabled along with their add and remove buttons, so notes,
        ' referrals and actions cannot be edited inline either.
        BindField(grdActions, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(grdNotes, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(grdReferrals, "enabled", _oApplication, "CanClickSharedButtons")
    End Sub

#End Region

#Region "Bind Additional Info Binding"

    Private Sub BindAdditionalInfo()
        ' owner information

        ' data sources
        BindField(cboOwnerInfo, "DataSource", _oApplication, "PossibleOwnerInfo")
        cboOwnerInfo.DisplayMember = "CodeDescription"
        cboOwnerInfo.ValueMember = "CodeKey"

        BindField(cboOwnerInfo, "Value", _oApplication, "CentralAppOwnershipType")
        BindField(cboCIDwellingType, "DataSource", _oApplication, "PossibleCIDwellingType")
        cboCIDwellingType.DisplayMember = "CodeDescription"
        cboCIDwellingType.ValueMember = "CodeKey"

        BindField(cboCIDwellingType, "Value", _oApplication, "CentralAppDwellingType")
        BindField(cboCIHeating, "DataSource", _oApplication, "possibleHeatFuelTypes")
        cboCIHeating.DisplayMember = "CodeDescription"
        cboCIHeating.ValueMember = "CodeKey"
        BindField(cboCIHeating, "Value", _oApplication, "HeatFuelType")
        'utility company

        _oVendors.LoadExisting(True, 0, -1, False, False)

        BindField(cboUtilityCo, "DataSource", _oVendors, "Vendors")
        cboUtilityCo.DisplayMember = "VendorName"
        cboUtilityCo.ValueMember = "EAPVendorKey"
        BindField(cboUtilityCo, "Value", _oApplication, "UtilityCompanyKey")

        ' programs
        BindField(chkFoodStamps, "checked", _oApplication, "FoodStamps")
        BindField(chkFoodPantry, "checked", _oApplication, "FoodPantry")
        BindField(chkIDA, "checked", _oApplication, "IDA")
        BindField(chkFSS, "checked", _oApplication, "FSS")
        BindField(chkECWorkshop, "checked", _oApplication, "AttendedEnergyConservationWorkShop")

        BindField(chkMedSelectReceive, "checked", _oApplication, "ReceivedMedicaidSelectInformation")
        BindField(chkMedSelectReturned, "checked", _oApplication, "ReturnedMedicaidSelectInformation")
        ' PossibleReferralOptions also feeds cboAssistanceWhere on the income tab, so both combos
        ' offer the same choices and store CodeKey values.
        BindField(cboMedSelectInfoFrom, "DataSource", _oApplication, "PossibleReferralOptions")
        cboMedSelectInfoFrom.DisplayMember = "CodeDescription"
        cboMedSelectInfoFrom.ValueMember = "CodeKey"
        BindField(cboMedSelectInfoFrom, "Value", _oApplication, "ReceiveMedSelectInfoCK")

        BindField(chkCaseManagement, "checked", _oApplication, "CaseManagement")
        BindField(chkEmergencyShelter, "checked", _oApplication, "EmergencyShelter")
        BindField(chkChildScholarshipprogram, "checked", _oApplication, "ChildScholarshipprogram")
        BindField(chkSafetynet, "checked", _oApplication, "Safetynet")
        BindField(chkCCDF, "checked", _oApplication, "CCDF")


        BindField(chkSection8, "checked", _oApplication, "Section8")
        BindField(chkWIC, "checked", _oApplication, "WIC")
        BindField(chkAddInfoHeadStart, "checked", _oApplication, "ChildAttendsHeadStart")
        BindField(chkWAPApp, "checked", _oApplication, "DwellingPreviouselyWeatherized")
        BindField(chkSalvationArmy, "checked", _oApplication, "SalvationArmy")
        BindField(chkEF_SP, "checked", _oApplication, "EF_SP")

        ' shared
        BindField(cboOwnerInfo, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCIDwellingType, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCIHeating, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(cboUtilityCo, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFoodStamps, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFoodPantry, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkIDA, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkFSS, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkECWorkshop, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkMedSelectReceive, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboMedSelectInfoFrom, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkMedSelectReturned, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkCaseManagement, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEmergencyShelter, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkChildScholarshipprogram, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSafetynet, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkCCDF, "Enabled", _oApplication, "IsSharedEnabled")

        BindField(chkSection8, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkWIC, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkAddInfoHeadStart, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkWAPApp, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSalvationArmy, "Enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEF_SP, "Enabled", _oApplication, "IsSharedEnabled")
    End Sub

#End Region

#Region "Bind Energy Housing Binding"

    Private Sub BindEnergyHousing()
        ' utilities
        BindField(chkUtiltiesOn, "checked", _oApplication, "UtilitiesCurrentlyOn")
        ' DwellingPreviouselyWeatherized is also bound to chkWAPApp on the additional info tab.
        ' Both boxes edit the same property, but this one is gated by IsCIEnabled and the other by
        ' IsSharedEnabled.
        BindField(chkDwellingPreviouslyWeatherized, "checked", _oApplication, "DwellingPreviouselyWeatherized")

        'utility company
        txtUtilityCompany.Text = cboUtilityCo.Text

        ' dwelling safety
        BindField(chkDwellingSafeAndSecure, "checked", _oApplication, "DwellingIsSafeAndSecure")

        BindField(chkAttendedEnergyConservationWorkshop, "checked", _oApplication, "AttendedEnergyClass")
        BindField(txtWorkshopLocation, "text", _oApplication, "EnergyClassAttended")

        BindField(chkReceivedAssistance, "checked", _oApplication, "ReceivedUtilityAssistance")
        BindField(chkDwellingPaymentPaidConsistently, "checked", _oApplication, "PaymentForDwellingPaidConsistantly")

        BindField(uceDwellingMonthlyCost, "value", _oApplication, "DwellingMonthlyCost")

        ' Text and currency editors are locked through IsCIReadOnly, while check boxes use
        ' IsCIEnabled. Both flags have to agree for the tab to lock as a whole.
        BindField(txtWorkshopLocation, "readonly", _oApplication, "IsCIReadOnly")
        BindField(uceDwellingMonthlyCost, "readonly", _oApplication, "IsCIReadOnly")

        BindField(chkUtiltiesOn, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingPreviouslyWeatherized, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingSafeAndSecure, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkReceivedAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDwellingPaymentPaidConsistently, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#Region "Bing Income Binding"

    Private Sub BindIncome()
        ' employment and income

        BindField(txtIncome, "text", _oApplication.HOH, "IncomeTypesString")
        ' The option set's value is written straight to EmploymentType, so its item values must
        ' match what that property accepts.
        BindField(opgWorking, "value", _oApplication, "EmploymentType")
        BindField(chkBenefits, "checked", _oApplication, "HaveBenefits")

        BindField(txtLengthJob, "text", _oApplication, "CurrentJobYears")
        BindField(chkIncomeMeetsBasicExpenses, "checked", _oApplication, "IncomeMeetsBasicExpenses")

        BindField(chkSeekAssistance, "checked", _oApplication, "HasSoughtAssistance")
        BindField(chkLackChildCareTrans, "checked", _oApplication, "LackOfTransportation")
        BindField(chkSpecialSkills, "checked", _oApplication, "HaveSpecialSkills")
        BindField(txtSpecialSkills, "text", _oApplication, "SpecialSkills")

        BindField(cboAssistanceWhere, "DataSource", _oApplication, "PossibleReferralOptions")
        cboAssistanceWhere.DisplayMember = "CodeDescription"
        cboAssistanceWhere.ValueMember = "CodeKey"

        BindField(cboAssistanceWhere, "Value", _oApplication, "SoughtAssistanceFromCK")

        ' set readonly
        BindField(txtLengthJob, "readonly", _oApplication, "IsCIReadOnly")
        BindField(cboAssistanceWhere, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtSpecialSkills, "readonly", _oApplication, "IsCIReadOnly")

        ' set enabled
        BindField(opgWorking, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkBenefits, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkIncomeMeetsBasicExpenses, "enabled", _oApplication, "IsCIEnabled")

        BindField(chkSeekAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkLackChildCareTrans, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#Region "Bing Education Binding"

    Private Sub BindEducation()
        ' highest grade
        BindField(cboDiplomaGED, "DataSource", _oApplication, "PossibleEdTypes")
        cboDiplomaGED.DisplayMember = "CodeDescription"
        cboDiplomaGED.ValueMember = "CodeKey"

        BindField(cboDiplomaGED, "Value", _oApplication, "HighSchoolDiplomaType")

        BindField(chkTechProTraining, "checked", _oApplication, "AttendedProfessionalTraining")

        ' where children schools
        BindField(chkAttendSchool, "checked", _oApplication, "ChildAttendsSchool")
        BindField(chkDayCare, "checked", _oApplication, "ChildAttendsDayCare")
        ' ChildAttendsHeadStart is also bound to chkAddInfoHeadStart. The two boxes share one
        ' value but are enabled by different flags, IsCIEnabled here and IsSharedEnabled there.
        BindField(chkHeadStart, "checked", _oApplication, "ChildAttendsHeadStart")
        BindField(txtSchoolName, "text", _oApplication, "SchoolName")

        BindField(chkReceiveDayCareBooksSchoolLunchAssistance, "checked", _oApplication, "ReceivesAssistanceForDayCareBooksOrSchoolLunch")
        BindField(txtChildSchoolPerformance, "text", _oApplication, "ChildrenSchoolPerformance")
        BindField(chkAttendRegularly, "checked", _oApplication, "ChildrenAttendSchoolRegularly")
        BindField(txtChildConcerns, "text", _oApplication, "ChildDevelopmentConcerns")
        BindField(chkHavePositiveInteractionWithChildren, "checked", _oApplication, "HavePositiveInteractionWithChildren")

        ' language
        BindField(cboPrimaryLanguage, "DataSource", _oApplication, "PossibleLanguages")
        cboPrimaryLanguage.DisplayMember = "CodeDescription"
        cboPrimaryLanguage.ValueMember = "CodeKey"
        ' Value is bound after the language list and its members are set, so the stored CodeKey
        ' resolves to a listed language.
        BindField(cboPrimaryLanguage, "value", _oApplication, "ChildrenPrimaryLanguage")

        ' set enabled
        BindField(cboDiplomaGED, "Enabled", _oApplication, "IsCIEnabled")

        ' set readonly
        BindField(txtSchoolName, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtChildSchoolPerformance, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtChildConcerns, "readonly", _oApplication, "IsCIReadOnly")
        BindField(cboPrimaryLanguage, "readonly", _oApplication, "IsCIReadOnly")

        ' set enabled
        BindField(chkTechProTraining, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAttendSchool, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDayCare, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHeadStart, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkReceiveDayCareBooksSchoolLunchAssistance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAttendRegularly, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHavePositiveInteractionWithChildren, "enabled", _oApplication, "IsCIEnabled")
    End Sub

#End Region

#End Region

End Class
