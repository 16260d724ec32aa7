#Region "Imports"

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.SystemIcons
Imports DrateRex.RIAAStructures
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports DrateRex.BL.WelleFen
Imports RIAAAgency.DL
Imports DrateRex.DL
Imports RIAACodes.DL
Imports RIAAException.BL
Imports Infragistics.Win.UltraWinToolbars
Imports RIAAReportLogic.BL
Imports RIAAFundSrc.BL
Imports RIAAFundSrc.DL
Imports RIAACodes.BL
Imports RIAAVendors.BL

#End Region

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

    ''' <summary>
    ''' Binds the head of household, address, contact, income and program year fields, then picks
    ''' which editability flags the HOH fields follow.
    ''' </summary>
    Private Sub BindHOH()
        Dim bHohHasInfo As Boolean = False
        Dim bAppIsNew As Boolean = False
        For Each o As Object In _oApplication.Members
            'Loop through members to see if hoh has info
            If (o.AppMemberKey > 0) Then
                bHohHasInfo = True
                Exit For
            End If
        Next
        For Each o As Object In _oApplication.Members
            'Loop through members to see if hoh has info
            If (o.PersonKey > 0) Then
                bHohHasInfo = True
                Exit For
            End If
        Next

        ' This licensee only hides or relabels controls and changes no binding, so hidden fields
        ' keep their bindings and values.
        If oUser.UserLicense.Equals("EvvaRex") Then
            lblCongressionalDistrict.Visible = False
            nedCongDist.Visible = False
            lblDisabled.Text = "Handicapped"
            lblEthnicityHH.Text = "Tribal Member"
            lblEducation.Visible = False
            txtEducation.Visible = False
            lblHOHHasHealthIns.Visible = False
            chkHOHInsurance2.Visible = False
            lblInsuranceType.Visible = False
            cboInsuranceType.Visible = False
            lblLifelineLinkup.Visible = False
            chkLifeline.Visible = False
            chkFoodPantry.Text = "Do you receive commodities?"
            chkMedSelectReceive.Visible = False
            UltraLabel2.Visible = False
            chkMedSelectReceive.Visible = False
            chkDwellingSafeAndSecure.Text = "3.  Do you have a monthly water bill?"
            chkReceivedAssistance.Text = "5.  Have you ever received utility assistance?"
            chkDwellingPaymentPaidConsistently.Text = "6.  Do you pay rent?"
            chkIncomeMeetsBasicExpenses.Visible = False
            chkSeekAssistance.Text = "3.  Do you ever seek assistance with rent, utilities, medical travel or food pantries?"
            chkLackChildCareTrans.Visible = False
            chkSpecialSkills.Visible = False
            lblSkills.Visible = False
            txtSpecialSkills.Visible = False
            uebNavigation.Groups(1).Items(5).Visible = False
            uebNavigation.Groups(1).Items(6).Visible = False
            uebNavigation.Groups(1).Items(7).Visible = False
            uebNavigation.Groups(1).Items(8).Visible = False
            uebNavigation.Groups(1).Items(9).Visible = False
            uebNavigation.Groups(1).Items(10).Visible = False
        End If
        ' From here on only the HOH's own PersonKey decides bHohHasInfo.
        bHohHasInfo = IIf(_oApplication.HOH.PersonKey > 0, True, False)
        ' True when the application already has a key above zero; with bHohHasInfo this picks the
        ' HoHIsEditable branch below.
        bAppIsNew = IIf(_oApplication.ApplicationKey > 0, True, False)

        BindField(txtLastName, "text", _oApplication.HOH, "LastName")
        BindField(txtFirstName, "text", _oApplication.HOH, "FirstName")
        BindField(txtMI, "text", _oApplication.HOH, "MiddleInitial")
        BindField(txtSuffix, "text", _oApplication.HOH, "Suffix")
        BindField(txtHouseNmbr, "text", _oApplication, "HouseNumber")
        BindField(txtAddress1, "text", _oApplication, "Address1")
        BindField(txtAddress2, "text", _oApplication, "Address2")
        BindField(txtCity, "text", _oApplication, "City")
        BindField(chkMobileNotification, "Checked", _oApplication, "OptInSMS")
        BindField(chkEmailNotify, "Checked", _oApplication, "OptInEmail")
        BindField(mskMobileNumber, "text", _oApplication, "SMSPhoneNumber")
        BindField(AppNotificationEmailTxt, "text", _oApplication, "NotificationEmail")
        ' Uses the same licensee check as above, so this label matches the other relabelled
        ' fields.
        lblCounty.Text = IIf(oUser.UserLicense.Equals("EvvaRex"), "Community", "County")
        BindField(txtState, "text", _oApplication, "State")
        BindField(txtTownship, "text", _oApplication, "Township")
        BindField(chkIsHouseholdWithinCityLimits, "checked", _oApplication, "IsHouseholdWithinCityLimits")
        BindField(txtSSN, "value", _oApplication.HOH, "SSNMasked")
        ' The list and its members are set before the Value binding so a stored CountyKey can be
        ' matched to a row.
        BindField(cboCounty, "DataSource", _oApplication, "AgencyCounties")
        cboCounty.DisplayMember = "CountyName"
        cboCounty.ValueMember = "CountyKey"
        BindField(cboCounty, "Value", _oApplication, "County")
        BindField(nedZipCode, "text", _oApplication, "ZipCode")
        BindField(nedZip4, "text", _oApplication, "Zip4")
        BindField(lblCountyName, "text", _oApplication, "CountyName")
        BindField(mskPhone, "text", _oApplication, "PhoneNumber")
        BindField(txtPhoneType, "text", _oApplication, "PhoneDesc")
        BindField(nedCongDist, "text", _oApplication, "CongressionalDistrict")
        BindField(chkDisabled2, "checked", _oApplication.HOH, "Disabled")
        BindField(chkTANF, "checked", _oApplication, "TANF")
        BindField(cboGender, "DataSource", _oApplication, "PossibleGenderTypes")
        cboGender.DisplayMember = "GenderDescription"
        cboGender.ValueMember = "Gender"
        BindField(cboGender, "Value", _oApplication.HOH, "Gender")
        ' With no gender on the HOH, the selection is cleared so the combo shows no row.
        If _oApplication.HOH.Gender = Nothing Then
            cboGender.SelectedRow = Nothing
        End If
        BindField(cboRace, "DataSource", _oApplication, "PossibleRaceTypes")
        cboRace.DisplayMember = "CodeDescription"
        cboRace.ValueMember = "CodeKey"
        BindField(cboRace, "Value", _oApplication.HOH, "Race2")
        ' A Race2 of 0 means none chosen, so the combo is cleared instead of showing a row.
        If _oApplication.HOH.Race2 = 0 Then
            cboRace.SelectedRow = Nothing
        End If
        BindField(cboEthnicityHH, "DataSource", _oApplication, "PossibleEthnicityTypes")
        cboEthnicityHH.DisplayMember = "CodeDescription"
        cboEthnicityHH.ValueMember = "CodeKey"
        BindField(cboEthnicityHH, "Value", _oApplication.HOH, "Ethnicity")
        BindField(chkVeteran2, "checked", _oApplication.HOH, "veteran")
        BindField(chkSpecialReview, "checked", _oApplication, "SpecialReview")
        BindField(txtDOB, "text", _oApplication.HOH, "BirthdateString")
        BindField(lblAge, "text", _oApplication.HOH, "AgeString")
        BindField(txtEducation, "value", _oApplication.HOH, "SchoolYears")
        BindField(chkHOHInsurance2, "checked", _oApplication.HOH, "HealthInsurance")
        ' Set once here, not bound, so it does not follow later changes to HasEAPApp.
        chkSpecialReview.Visible = _oApplication.HasEAPApp
        BindField(cboInsuranceType, "DataSource", _oApplication, "PossibleInsuranceTypes")
        cboInsuranceType.DisplayMember = "CodeDescription"
        cboInsuranceType.ValueMember = "CodeKey"
        BindField(cboInsuranceType, "Value", _oApplication.HOH, "InsuranceType")
        BindField(txtAnnualIncome, "value", _oApplication.HOH, "AnnualIncome")
        ' This total is the application's income, not the HOH's, and the members tab shows the
        ' same value.
        BindField(txtTotalAnnualIncome, "text", _oApplication, "AnnualIncome")
        BindField(lblHOHIncomeCodes, "text", _oApplication.HOH, "IncomeTypesString")
        BindField(PreviousIncomeCodesLbl, "text", _oApplication, "PrevAppIncomeCodes")
        BindField(cboCurrentProgramYear, "DataSource", _ProgramYears, "YearsList")
        cboCurrentProgramYear.DisplayMember = "ProgramYear"
        cboCurrentProgramYear.ValueMember = "ProgramYear"
        BindField(cboCurrentProgramYear, "Value", _oApplication, "ProgramYear")
        ' Each call inserts another "No Carrier" row into the table MobileCarriers returns.
        Dim carrierTable As DataTable = _oApplication.MobileCarriers
        Dim NewRow As DataRow = carrierTable.NewRow()
        ' The key -1 gives a SMSCarrierKey of -1 a row to show; index 0 puts it first in the list.
        NewRow("SMSCarrierKey") = -1
        NewRow("CarrierName") = "No Carrier"
        NewRow("CarrierGateway") = "@NoService.org"
        carrierTable.Rows.InsertAt(NewRow, 0)
        ' The data source and members are set before the SelectedValue binding so the stored key
        ' can be matched to a row.
        cboMobileCarrier.DataSource = carrierTable
        cboMobileCarrier.DisplayMember = "CarrierName"
        cboMobileCarrier.ValueMember = "SMSCarrierKey"
        BindField(cboMobileCarrier, "SelectedValue", _oApplication, "SMSCarrierKey")
        ' Text boxes follow the read-only flag, while checks, combos and buttons follow the
        ' enabled flag.
        BindField(txtHouseNmbr, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtAddress1, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtAddress2, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtCity, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtState, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtTownship, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(chkIsHouseholdWithinCityLimits, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboCounty, "enabled", _oApplication, "IsSharedEnabled")
        BindField(nedZipCode, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(nedZip4, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(mskPhone, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(txtPhoneType, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(nedCongDist, "readonly", _oApplication, "IsSharedReadOnly")
        BindField(chkTANF, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkSpecialReview, "enabled", _oApplication, "IsSharedEnabled")
        BindField(txtAnnualIncome, "enabled", _oApplication, "IsSharedEnabled")
        ' The program year follows its own flag, not the shared one, so it can be locked or open
        ' apart from the rest.
        BindField(cboCurrentProgramYear, "enabled", _oApplication, "CanChangeProgramYear")
        BindField(chkMobileNotification, "enabled", _oApplication, "IsSharedEnabled")
        BindField(chkEmailNotify, "enabled", _oApplication, "IsSharedEnabled")
        BindField(txtMemberEmailAddress, "enabled", _oApplication, "IsSharedEnabled")
        BindField(mskMobileNumber, "enabled", _oApplication, "IsSharedEnabled")
        BindField(cboMobileCarrier, "enabled", _oApplication, "IsSharedEnabled")
        BindField(AppNotificationEmailTxt, "enabled", _oApplication, "IsSharedEnabled")
        'HoH is always editable on a old or new application
        If bAppIsNew Or bHohHasInfo Then
            ' The application has a key or the HOH has a person key, so the HOH fields follow
            ' HoHIsEditable.
            BindField(txtAnnualIncome, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtSSN, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtLastName, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtFirstName, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtMI, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtSuffix, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtDOB, "enabled", _oApplication, "HoHIsEditable")
            BindField(txtEducation, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboGender, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboRace, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboEthnicityHH, "enabled", _oApplication, "HoHIsEditable")
            BindField(cboInsuranceType, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkDisabled2, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkVeteran2, "enabled", _oApplication, "HoHIsEditable")
            BindField(chkHOHInsurance2, "enabled", _oApplication, "HoHIsEditable")
            BindField(cmdSelectHOHIncomeCodes, "enabled", _oApplication, "HoHIsEditable")
        Else
            ' Neither holds, so the HOH fields follow the same shared flags as the address fields.
            BindField(txtSSN, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtLastName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtFirstName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMI, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtSuffix, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtDOB, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtEducation, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(cboGender, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboRace, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboEthnicityHH, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboInsuranceType, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkDisabled2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkVeteran2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkHOHInsurance2, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cmdSelectHOHIncomeCodes, "enabled", _oApplication, "IsSharedEnabled")
        End If

    End Sub
    ''' <summary>
    ''' Binds the members grid and the member detail fields to the same Members list.
    ''' </summary>
    Private Sub BindMembers()
        ugdMembers.DataSource = _oApplication.Members
        BindField(txtMembFirstName, "text", _oApplication.Members, "FirstName")
        BindField(txtMembLastName, "text", _oApplication.Members, "LastName")
        BindField(txtMembMI, "text", _oApplication.Members, "MiddleInitial")
        BindField(txtMembSuffix, "text", _oApplication.Members, "Suffix")
        ' The masked or full SSN is chosen only at bind time, so a change to cbViewSSN shows only
        ' after this runs again.
        If cbViewSSN.Checked Then
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSN")
        Else
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSNMasked")
        End If
        BindField(cboMembGender, "DataSource", _oApplication, "PossibleGenderTypes")
        cboMembGender.DisplayMember = "GenderDescription"
        cboMembGender.ValueMember = "Gender"
        BindField(cboMembGender, "Value", _oApplication.Members, "Gender")

        BindField(cboMembRace, "DataSource", _oApplication, "PossibleRaceTypes")
        cboMembRace.DisplayMember = "CodeDescription"
        cboMembRace.ValueMember = "CodeKey"
        BindField(cboMembRace, "Value", _oApplication.Members, "Race2")
        BindField(cboMembEthnicity, "DataSource", _oApplication, "PossibleEthnicityTypes")
        cboMembEthnicity.DisplayMember = "CodeDescription"
        cboMembEthnicity.ValueMember = "CodeKey"
        BindField(cboMembEthnicity, "Value", _oApplication.Members, "Ethnicity")
        BindField(chkHealthInsurance, "checked", _oApplication.Members, "HealthInsurance")

        BindField(chkMembDisabled, "checked", _oApplication.Members, "Disabled")
        BindField(chkMembVeteran, "checked", _oApplication.Members, "Veteran")
        BindField(txtMembDOB, "value", _oApplication.Members, "BirthDateString")
        BindField(lblMembAge, "text", _oApplication.Members, "AgeString")
        BindField(txtMembEducation, "value", _oApplication.Members, "SchoolYears")
        BindField(txtMembAnnualIncome, "value", _oApplication.Members, "AnnualIncome")
        ' Bound to the application total, the same value as the HOH tab's total.
        BindField(txtMembTotalAnnualIncome, "text", _oApplication, "AnnualIncome")
        BindField(lblMemberIncomeCodes, "text", _oApplication.Members, "IncomeTypesString")
        BindField(PreviousIncomeCodesMemberLbl, "text", _oApplication, "PrevAppIncomeCodes")
        BindField(cboMembInsuranceType, "DataSource", _oApplication, "PossibleInsuranceTypes")
        cboMembInsuranceType.DisplayMember = "CodeDescription"
        cboMembInsuranceType.ValueMember = "CodeKey"
        BindField(cboMembInsuranceType, "Value", _oApplication.Members, "InsuranceType")
        BindField(cbHoH, "checked", _oApplication.Members, "IsHOH")
        ' Must run after the value bindings above, because it adds editability bindings to the
        ' same controls.
        BindMembersEnabled()
    End Sub
    ''' <summary>
    ''' Sets which member fields can be edited. The branch is chosen once per call, so after the
    ''' first member is added this must run again to switch to the shared flags.
    ''' </summary>
    Private Sub BindMembersEnabled()
        If _oApplication.HasNoMembers Then
            ' With no members, text boxes are read-only through HasNoMembers, and the other
            ' controls are disabled through HasNoMembersOpposite.
            BindField(txtMembFirstName, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembLastName, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembMI, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembSuffix, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembSSN, "readonly", _oApplication, "HasNoMembers")
            BindField(cboMembGender, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembRace, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembEthnicity, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(txtMembDOB, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembEducation, "readonly", _oApplication, "HasNoMembers")
            BindField(txtMembAnnualIncome, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cboMembInsuranceType, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkHealthInsurance, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkMembDisabled, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(chkMembVeteran, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cmdSelectMemberIncomeCodes, "enabled", _oApplication, "HasNoMembersOpposite")
            BindField(cbHoH, "enabled", _oApplication, "HasNoMembersOpposite")
        Else
            BindField(txtMembFirstName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembLastName, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembMI, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembSuffix, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembSSN, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(cboMembGender, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembRace, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembEthnicity, "enabled", _oApplication, "IsSharedEnabled")
            BindField(txtMembDOB, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembEducation, "readonly", _oApplication, "IsSharedReadOnly")
            BindField(txtMembAnnualIncome, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cboMembInsuranceType, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkHealthInsurance, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkMembDisabled, "enabled", _oApplication, "IsSharedEnabled")
            BindField(chkMembVeteran, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cmdSelectMemberIncomeCodes, "enabled", _oApplication, "IsSharedEnabled")
            BindField(cbHoH, "enabled", _oApplication, "IsSharedEnabled")
        End If

        ' Add and remove follow CanClickSharedButtons in both branches, so a first member can
        ' still be added while the detail fields are locked.
        BindField(btnAddMember, "enabled", _oApplication, "CanClickSharedButtons")
        BindField(btnRemoveMember, "enabled", _oApplication, "CanClickSharedButtons")

        ' Set only after all member bindings are in place.
        g = True
    End Sub

End Class
