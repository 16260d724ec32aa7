#Region " Option Statements "

Option Explicit On
Option Strict On

#End Region

#Region " Imports Statements "

Imports System
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
#End Region

#Region " rptCentralIntakeReport "

Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Report Event Handlers "

    Private Sub InitializeComponentData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
    End Sub

    ''' <summary>
    ''' Runs each time the page header is formatted, so every page repeats the same fields from
    ''' _oApplication. The vendor load below also runs again for each page.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        Dim oMember As DrateRex.BL.App.Member
        Dim iPos As Integer

        ' The header line shows the head of household's name reversed. The member row below shows
        ' it in normal order.
        txtHOH.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).FullNameReversed

        ' Prints as "Address City, ST  Zip-Zip4", with two spaces before the ZIP. The hyphen is
        ' always added, whatever Zip4 holds.
        txtAddressofHOH.Value = RTrim(_oApplication.Address) & " " & RTrim(_oApplication.City) & ", " & _
            RTrim(_oApplication.State) & "  " & RTrim(_oApplication.ZipCode) & "-" & RTrim(_oApplication.Zip4)

        ' Mid$ takes characters 4–6 and then everything from character 7 on, because a length of
        ' 11 past the end just returns the rest. The first three characters are skipped in favour
        ' of PhoneArea. A ten-character "aaapppnnnn" prints as "(" & PhoneArea & ")ppp-nnnn - " &
        ' description.
        txtPhoneofHOH.Value = "(" & _oApplication.PhoneArea & ")" & Mid$(_oApplication.PhoneNumber, 4, 3) & "-" & Mid$(_oApplication.PhoneNumber, 7, 11) & " - " & Trim$(_oApplication.PhoneDesc)

        txtHHMemberH.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).FullName
        ' This lookup is by internal ID and returns a description, while Ethnicity and Race2 are
        ' looked up by key. Each field has to keep the lookup that matches the kind of value it
        ' stores.
        txtHealthIns.Value = oCodes.CodeDescByInternalID(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).InsuranceType)
        ' Only "M" and "F" are mapped. Any other gender value prints blank.
        txtSexMembers.Value = IIf(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Gender = "M", "Male", _
            IIf(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Gender = "F", "Female", ""))
        txtDOBMember.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).BirthdateString
        txtEducationMember.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).SchoolYears
        txtDisMember.Value = IIf(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Disabled = True, "X", "")
        txtSSNMember.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).SSNFormatted
        txtVetMember.Value = IIf(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Veteran = True, "X", "")
        txtEthnicity.Value = oCodes.CodeNameByKey(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Ethnicity)
        txtRaceMember.Value = oCodes.CodeNameByKey(DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).Race2)

        ' iPos is the next free member row, from 0 to 6. It only advances when a non-HOH member is
        ' written.
        iPos = 0

        ' Must run before the loop, which writes through these arrays. Slot 0 is bound to the
        ' controls ending in 2, because the first row holds the head of household.
        SetupControlArrays()

        'Right now, Max number of members is 7 on the form so if werwe reached that we just need to stop filling up the fields.
        For Each oMember In _oApplication.Members
            ' The head of household was already written to the first row above, so it is skipped
            ' here. Slots are filled in the order Members returns them.
            If oMember.IsHOH = False Then
                oHHMember(iPos).Value = oMember.FullName
                oHealthIns(iPos).Value = oCodes.CodeDescByInternalID(oMember.InsuranceType)
                oSexMember(iPos).Value = IIf(oMember.Gender = "M", "Male", IIf(oMember.Gender = "F", "Female", ""))
                oDOBMember(iPos).Value = oMember.BirthdateString
                oEducationMember(iPos).Value = oMember.SchoolYears
                oDisMember(iPos).Value = IIf(oMember.Disabled = True, "X", "")
                oSSNMember(iPos).Value = oMember.SSNFormatted
                oVetMember(iPos).Value = IIf(oMember.Veteran = True, "X", "")
                oEthnicityMember(iPos).Value = oCodes.CodeNameByKey(oMember.Ethnicity)
                oRacemember(iPos).Value = oCodes.CodeNameByKey(oMember.Race2)
                iPos += 1
                ' The arrays are only bound for slots 0–6, so filling stops after seven members.
                ' Anyone past the seventh non-HOH member is not printed.
                If iPos >= 7 Then Exit For
            End If
        Next oMember

        txtOwnership.Value = oCodes.CodeNameByKey(_oApplication.OwnershipType)
        txtTownship.Value = _oApplication.Township

        txtHouseholdWithinCityLimits.Value = IIf(_oApplication.IsHouseholdWithinCityLimits = True, "Yes", "No")

        txtDwelling.Value = oCodes.CodeDescByInternalID(_oApplication.DwellingType)
        txtFoodStamps.Value = IIf(_oApplication.FoodStamps = True, "Yes", "No")
        txtFoodPantry.Value = IIf(_oApplication.FoodPantry = True, "Yes", "No")
        txtMedSelect.Value = IIf(_oApplication.ReceivedMedicaidSelectInformation = True, "Yes", "No")
        txtMedSelectFrom.Value = oCodes.CodeNameByKey(_oApplication.ReceiveMedSelectInfoCK)
        txtReturnMedSelectInfo.Value = IIf(_oApplication.ReturnedMedicaidSelectInformation = True, "Yes", "No")
        txtWorkshop.Value = IIf(_oApplication.AttendedEnergyConservationWorkShop = True, "Yes", "No")
        txtHeatingFuel.Value = oCodes.CodeNameByInternalID(_oApplication.HeatFuelType)

        ' Vendors must be loaded before VendorNameByKey is called on the next line.
        _oVendors.LoadExisting(True, 0, -1, False, False)
        txtHeatingVendor.Value = _oVendors.VendorNameByKey(_oApplication.UtilityCompanyKey)
        txtUtilitiesIncluded.Value = IIf(_oApplication.HeatIncludedInRent = True, "Yes", "No")
        txtFSS.Value = IIf(_oApplication.FSS = True, "Yes", "No")
        txtIDA.Value = IIf(_oApplication.IDA = True, "Yes", "No")
        txtUtilitiesOn.Value = IIf(_oApplication.UtilitiesCurrentlyOn = True, "Yes", "No")
        txtWeatherized.Value = IIf(_oApplication.DwellingPreviouselyWeatherized = True, "Yes", "No")
        txtSafeSecure.Value = IIf(_oApplication.DwellingIsSafeAndSecure = True, "Yes", "No")
        txtAttendedWorkshop.Value = IIf(_oApplication.AttendedEnergyClass = True, "Yes", "No")
        txtWhereAttended.Value = _oApplication.EnergyClassAttended
        txtReceiveUtilAssistance.Value = IIf(_oApplication.ReceivedUtilityAssistance = True, "Yes", "No")
        txtPayRent.Value = IIf(_oApplication.PaymentForDwellingPaidConsistantly = True, "Yes", "No")
        ' The monthly cost goes to the control as is, with no currency formatting here.
        txtAmount.Value = _oApplication.DwellingMonthlyCost
        ' Income types come from the head of household only, not from the other members.
        txtIncome.Value = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).IncomeTypesString
        txtWorking.Value = oCodes.CodeNameByKey(_oApplication.EmploymentType)
        txtBenefits.Value = IIf(_oApplication.HaveBenefits = True, "Yes", "No")
        ' Job length is also assigned raw, with no formatting or unit added.
        txtLenJob.Value = _oApplication.CurrentJobYears
        txtBasicNeeds.Value = IIf(_oApplication.IncomeMeetsBasicExpenses = True, "Yes", "No")
        txtSeekAssistance.Value = IIf(_oApplication.HasSoughtAssistance = True, "Yes", "No")
        txtSeekAssistanceFrom.Value = oCodes.CodeNameByKey(_oApplication.SoughtAssistanceFromCK)
        txtLackCCTrans.Value = IIf(_oApplication.LackOfTransportation = True, "Yes", "No")
        txtSpecialSkills.Value = IIf(_oApplication.HaveSpecialSkills = True, "Yes", "No")
        txtSpecialSkillsList.Value = _oApplication.SpecialSkills
        txtEducation.Value = oCodes.CodeNameByInternalID(_oApplication.HighSchoolDiplomaType)
        txtAttendedProfessionalTraining.Value = IIf(_oApplication.AttendedProfessionalTraining = True, "Yes", "No")
        txtChildAttendSchool.Value = IIf(_oApplication.ChildAttendsSchool = True, "Yes", "No")
        txtChildAttendDayCare.Value = IIf(_oApplication.ChildAttendsDayCare = True, "Yes", "No")
        txtChildAttendHeadStart.Value = IIf(_oApplication.ChildAttendsHeadStart = True, "Yes", "No")
        txtSchoolName.Value = _oApplication.SchoolName
        txtReceiveAssistanceBooks.Value = IIf(_oApplication.ReceivesAssistanceForDayCareBooksOrSchoolLunch = True, "Yes", "No")
        txtChildDoInSchool.Value = _oApplication.ChildrenSchoolPerformance
        txtAttendsRegularly.Value = IIf(_oApplication.ChildrenAttendSchoolRegularly = True, "Yes", "No")
        txtConcerns.Value = _oApplication.ChildDevelopmentConcerns
        txtPositiveInteraction.Value = IIf(_oApplication.HavePositiveInteractionWithChildren = True, "Yes", "No")
        txtPrimaryLanguage.Value = oCodes.CodeNameByKey(_oApplication.ChildrenPrimaryLanguage)
        txtImmunizationsCurrent.Value = IIf(_oApplication.ChildrenImmunizationsCurrent = True, "Yes", "No")
        txtChildPrimaryDoctor.Value = IIf(_oApplication.ChildrenHavePrimaryCareDoctor = True, "Yes", "No")
        txtSlidingFeeClinic.Value = IIf(_oApplication.UseFreeClinics = True, "Yes", "No")
        txtMedicalTreatmentSought.Value = IIf(_oApplication.ImmediateMedicalAttentionMet = True, "Yes", "No")
        txtHavePrimaryDoctor.Value = IIf(_oApplication.HOHHasPrimaryCareDoctor = True, "Yes", "No")
        txtCoPaymentsPaid.Value = IIf(_oApplication.CoPaymentsPaid = True, "Yes", "No")
        txtObtainPrescriptions.Value = IIf(_oApplication.CanObtainPrescriptions = True, "Yes", "No")
        txtTransportationAvailable.Value = IIf(_oApplication.PublicTransportationAvailable = True, "Yes", "No")
        txtHasLicense.Value = IIf(_oApplication.HaveDriversLicence = True, "Yes", "No")
        txtLicenseCurrent.Value = IIf(_oApplication.DriversLicenseCurrent = True, "Yes", "No")
        txtDrive.Value = IIf(_oApplication.DoesDrive = True, "Yes", "No")
        txtOwnsCar.Value = IIf(_oApplication.OwnVehicle = True, "Yes", "No")
        txtCarReliableSafe.Value = IIf(_oApplication.VehiclesReliable = True, "Yes", "No")
        txtHasCarInsurance.Value = IIf(_oApplication.HaveVehicleInsurance = True, "Yes", "No")
        txtHasCurrentPlates.Value = IIf(_oApplication.VehiclesCurrentlyRegistered = True, "Yes", "No")
        txtRegisteredInHOHName.Value = IIf(_oApplication.VehicleRegisteredByHOH = True, "Yes", "No")
        txtTransportationNeedsMet.Value = IIf(_oApplication.MostTransportationNeedsMet = True, "Yes", "No")
        txtNeedsNotMet.Value = _oApplication.TransportationNeedsDescription
        txtAccessServices.Value = IIf(_oApplication.CanAccessServices = True, "Yes", "No")
        txtRelyOnOthers.Value = IIf(_oApplication.RelyOnOthersToAccessServices = True, "Yes", "No")
        txtSocialGroups.Value = _oApplication.SocialGroups
        txtInvolvedSubstanceAbuse.Value = IIf(_oApplication.BeenInvolvedInSubstanceAbuse = True, "Yes", "No")
        txtRecourseFromSubstanceAbuse.Value = IIf(_oApplication.HadRecourseFromSubstanceAbuse = True, "Yes", "No")
        txtUseIllegalDrugs.Value = IIf(_oApplication.AnyoneUseIllegalDrugs, "Yes", "No")
        txtExperiencedNeglect.Value = IIf(_oApplication.BeenExposedToDomesticViolence = True, "Yes", "No")
        txtNeglectAbuse.Value = IIf(_oApplication.FamilyBeenExposedToDomesticViolence = True, "Yes", "No")
        txtSeekCounseling.Value = IIf(_oApplication.HaveSoughtCounselingForAbuse = True, "Yes", "No")

    End Sub

    ''' <summary>
    ''' Binds slot n of each array to the designer control with suffix n+2, for n from 0 to 6. Every
    ''' array must bind all seven slots, because the member loop writes to every array at the same
    ''' index.
    ''' </summary>
    Private Sub SetupControlArrays()

        'I had to setup the arary's manually.  Doesn't look like we can do this in designer
        oHHMember(0) = txtHHMember2
        oHHMember(1) = txtHHMember3
        oHHMember(2) = txtHHMember4
        oHHMember(3) = txtHHMember5
        oHHMember(4) = txtHHMember6
        oHHMember(5) = txtHHMember7
        oHHMember(6) = txtHHMember8

        oHealthIns(0) = txtHealthIns2
        oHealthIns(1) = txtHealthIns3
        oHealthIns(2) = txtHealthIns4
        oHealthIns(3) = txtHealthIns5
        oHealthIns(4) = txtHealthIns6
        oHealthIns(5) = txtHealthIns7
        oHealthIns(6) = txtHealthIns8

        oSexMember(0) = txtSexMembers2
        oSexMember(1) = txtSexMembers3
        oSexMember(2) = txtSexMembers4
        oSexMember(3) = txtSexMembers5
        oSexMember(4) = txtSexMembers6
        oSexMember(5) = txtSexMembers7
        oSexMember(6) = txtSexMembers8

        oDOBMember(0) = txtDOBMember2
        oDOBMember(1) = txtDOBMember3
        oDOBMember(2) = txtDOBMember4
        oDOBMember(3) = txtDOBMember5
        oDOBMember(4) = txtDOBMember6
        oDOBMember(5) = txtDOBMember7
        oDOBMember(6) = txtDOBMember8

        oEducationMember(0) = txtEducationMember2
        oEducationMember(1) = txtEducationMember3
        oEducationMember(2) = txtEducationMember4
        oEducationMember(3) = txtEducationMember5
        oEducationMember(4) = txtEducationMember6
        oEducationMember(5) = txtEducationMember7
        oEducationMember(6) = txtEducationMember8

        oDisMember(0) = txtDisMember2
        oDisMember(1) = txtDisMember3
        oDisMember(2) = txtDisMember4
        oDisMember(3) = txtDisMember5
        oDisMember(4) = txtDisMember6
        oDisMember(5) = txtDisMember7
        oDisMember(6) = txtDisMember8

        oSSNMember(0) = txtSSNMember2
        oSSNMember(1) = txtSSNMember3
        oSSNMember(2) = txtSSNMember4
        oSSNMember(3) = txtSSNMember5
        oSSNMember(4) = txtSSNMember6
        oSSNMember(5) = txtSSNMember7
        oSSNMember(6) = txtSSNMember8

        oVetMember(0) = txtVetMember2
        oVetMember(1) = txtVetMember3
        oVetMember(2) = txtVetMember4
        oVetMember(3) = txtVetMember5
        oVetMember(4) = txtVetMember6
        oVetMember(5) = txtVetMember7
        oVetMember(6) = txtVetMember8

        oEthnicityMember(0) = txtEthnicity2
        oEthnicityMember(1) = txtEthnicity3
        oEthnicityMember(2) = txtEthnicity4
        oEthnicityMember(3) = txtEthnicity5
        oEthnicityMember(4) = txtEthnicity6
        oEthnicityMember(5) = txtEthnicity7
        oEthnicityMember(6) = txtEthnicity8

        oRacemember(0) = txtRaceMember2
        oRacemember(1) = txtRaceMember3
        oRacemember(2) = txtRaceMember4
        oRacemember(3) = txtRaceMember5
        oRacemember(4) = txtRaceMember6
        oRacemember(5) = txtRaceMember7
        oRacemember(6) = txtRaceMember8
    End Sub

#End Region


End Class

#End Region
