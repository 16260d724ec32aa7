Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports RiaaReportsLogic
Imports RiaaReports
Imports Utils

Imports DrateRex.BL.App
Imports System.Drawing.Printing
Imports DrateRex.BL

Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " This sections is non-editable "

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim oClaims As DrateRex.BL.App.PrintClaim
        Dim oMember As DrateRex.BL.App.Member
        Dim oNote As DrateRex.BL.App.Note
        Dim dvNotes As DataView = Nothing
        Dim oReferral As DrateRex.BL.App.Referral
        Dim drv1 As DataRowView

        Try

            ' Picture1 and Picture2 are toggled as a pair so exactly one of them shows for any
            ' license.
            If oUser.UserLicense.Equals("RBSioux") Then
                Me.Picture1.Visible = False
                Me.Picture2.Visible = True
            Else
                Me.Picture1.Visible = True
                Me.Picture2.Visible = False
            End If

            ' Replace leaves the label unchanged when its text has no "Indiana". Running it again
            ' on later formats is harmless because "South Dakota" does not contain "Indiana".
            Me.Label87.Text = IIf(oUser.UserLicense.Equals("RBSioux"), Replace(Me.Label87.Text, "Indiana", "South Dakota"), Me.Label87.Text)
            Me.Label89.Text = IIf(oUser.UserLicense.Equals("RBSioux"), Replace(Me.Label89.Text, "Indiana", "South Dakota"), Me.Label89.Text)
            Me.Label45.Text = IIf(oUser.UserLicense.Equals("RBSioux"), "", Me.Label45.Text)

            Me.txtAgencyName.Value = oUser.ActAsAgencyName
            Me.txtCounty.Value = _oApplication.CountyName
            Me.txtSite.Value = _oApplication.IntakeLocationDescription
            Me.lblApplicationKey.Text = "App Key:" & Me._oApplication.ApplicationKeyDisplay

            Me.txtHOH.Value = _oApplication.HOH.FullNameReversed
            Me.txtSSNofHOH.Value = _oApplication.HOH.SSNFormatted
            Me.txtBarCode.Value = "*" & _oApplication.HOH.SSN & "*"
            ' Every part is right-trimmed before joining, so a blank Zip4 still leaves the
            ' trailing hyphen after the ZIP code.
            Me.txtAddressofHOH.Value = RTrim(_oApplication.Address) & " " & RTrim(_oApplication.City) & ", " & RTrim(_oApplication.State) & "  " & RTrim(_oApplication.ZipCode) & "-" & RTrim(_oApplication.Zip4)
            ' Characters 4 to 6 and 7 onward of PhoneNumber are printed after PhoneArea. For
            ' example, area "555" and number "5551234567" print "(555)123-4567 - " followed by the
            ' description.
            Me.txtPhoneofHOH.Value = "(" & _oApplication.PhoneArea & ")" & Mid(_oApplication.PhoneNumber, 4, 3) & "-" & Mid(_oApplication.PhoneNumber, 7, 11) & " - " & Trim(_oApplication.PhoneDesc)
            Me.TxtProgramYear.Value = _oApplication.ProgramYear.ToString

            Me.txtHHMemberH.Value = _oApplication.HOH.FullName
            Me.txtHealthIns.Value = IIf(_oApplication.HOH.HealthInsurance, "X", "")
            Me.txtSexMembers.Value = _oApplication.HOH.Gender
            Me.txtDOBMember.Value = _oApplication.HOH.BirthdateString
            Me.txtAgeMember.Value = _oApplication.HOH.Age
            Me.txtEducationMember.Value = _oApplication.HOH.SchoolYears
            Me.txtDisMember.Value = IIf(_oApplication.HOH.Disabled, "X", "")
            Me.txtSSNMember.Value = _oApplication.HOH.SSNFormatted
            Me.txtVetMember.Value = IIf(_oApplication.HOH.Veteran, "X", "")
            Me.txtIncomeCodeMember.Value = _oApplication.HOH.IncomeTypesString
            Me.txtAnnualIncMember.Value = _oApplication.HOH.AnnualIncome

            Me.txtEthnicity.Value = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Ethnicity)
            Me.txtRaceMember.Value = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Race2)


            Dim iMember As Integer = 0
            ' This must run before the loop below, which indexes the member control arrays.
            SetupControlArrays()

            ' The head of household is filled above and skipped here. Other members fill slots 0
            ' to 6 in collection order.
            For Each oMember In _oApplication.Members
                If oMember.IsHOH = False Then
                    oHHMember.Item(iMember).Value = oMember.FullName
                    oHealthIns.Item(iMember).Value = IIf(oMember.HealthInsurance, "X", "")
                    oSexMember.Item(iMember).Value = oMember.Gender
                    oDOBMember.Item(iMember).Value = oMember.BirthdateString
                    oAgeMember.Item(iMember).Value = oMember.Age
                    oEducationMember.Item(iMember).Value = oMember.SchoolYears
                    oDisMember.Item(iMember).Value = IIf(oMember.Disabled, "X", "")
                    oSSNMember.Item(iMember).Value = oMember.SSNFormatted
                    oVetMember.Item(iMember).Value = IIf(oMember.Veteran, "X", "")
                    oIncomeCodeMember.Item(iMember).Value = oMember.IncomeTypesString
                    oAnnualIncMember.Item(iMember).Value = oMember.AnnualIncome
                    oEthnicityMember.Item(iMember).Value = _oApplication.Codes.CodeNameByKey(oMember.Ethnicity)
                    oRacemember.Item(iMember).Value = _oApplication.Codes.CodeNameByKey(oMember.Race2)
                    iMember += 1
                    ' After slot 6 is filled, iMember is 7 and the loop stops. Any further members
                    ' are not printed, so each control array needs at least seven entries.
                    If iMember > 6 Then Exit For
                End If
            Next

            Me.txtTotalIncome.Value = _oApplication.AnnualIncome
            Select Case True
                ' The string bounds are converted to numbers for the comparison. For example, an
                ' IncomeLevel of 110 prints "101% - 125%".
                Case Convert.ToDouble(_oApplication.IncomeLevel) <= "75"
                    txtPovertyLevel.Value = "Up to 75%"
                Case (Convert.ToDouble(_oApplication.IncomeLevel) >= "76" And Convert.ToDouble(_oApplication.IncomeLevel) <= "100")
                    txtPovertyLevel.Value = "76% - 100%"
                Case (Convert.ToDouble(_oApplication.IncomeLevel) >= "101" And Convert.ToDouble(_oApplication.IncomeLevel) <= "125")
                    txtPovertyLevel.Value = "101% - 125%"
                Case (Convert.ToDouble(_oApplication.IncomeLevel) >= "126" And Convert.ToDouble(_oApplication.IncomeLevel) <= "150")
                    txtPovertyLevel.Value = "126% - 150%"
                Case Convert.ToDouble(_oApplication.IncomeLevel) >= "151"
                    txtPovertyLevel.Value = "151% and over"
            End Select

            Me.lblOfficeX.Value = IIf(_oApplication.AppliedAt = "OFFC", "X", "")
            Me.lblMailInX.Value = IIf(_oApplication.AppliedAt = "MAIL", "X", "")
            Me.lblHomeboundX.Value = IIf(_oApplication.AppliedAt = "HOME", "X", "")
            Me.lblEAPX.Value = IIf(_oApplication.EAPStatus <> 199, "X", "")
            Me.lblSFX.Value = IIf(_oApplication.SummerFillStatus <> 200, "X", "")
            Me.lblSCX.Value = IIf(_oApplication.SummerCoolStatus <> 201, "X", "")
            Me.lblWAPX.Value = IIf(_oApplication.AppliedForWAP, "X", "")
            Me.lblTANFX.Value = IIf(_oApplication.TANF, "X", "")
            ' TANF and Non-TANF are opposites, so exactly one of the two is marked.
            Me.lblNonTANFX.Value = IIf(_oApplication.TANF = False, "X", "")
            Me.lblMobileHomeX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(76), "X", "")
            Me.lblSiteSingleX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(77), "X", "")
            Me.lblSiteMutliX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(78), "X", "")
            Me.lblOwnX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(80), "X", "")
            Me.lblRentX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(81), "X", "")
            Me.lblShelterX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(82), "X", "")
            Me.lblNonSubX.Value = IIf(_oApplication.Subsidized = False, "X", "")

            ' With Subsidized False and HeatIncludedInRent False, none of these three is marked.
            ' Only lblNonSubX is marked above.
            Me.lblNonSubHeatX.Value = IIf(_oApplication.Subsidized = False And _oApplication.HeatIncludedInRent = True, "X", "")
            Me.lblSubNoHeatX.Value = IIf(_oApplication.Subsidized = True And _oApplication.HeatIncludedInRent = False, "X", "")
            Me.lblSubHeatX.Value = IIf(_oApplication.Subsidized = True And _oApplication.HeatIncludedInRent = True, "X", "")

            Me.lblKeroseneX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(12), "X", "")
            Me.lblLPGasX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(13), "X", "")
            Me.lblOilX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(14), "X", "")
            Me.lblWoodX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(15), "X", "")
            Me.lblCoalX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(16), "X", "")
            Me.lblElectricX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(17), "X", "")
            Me.lblNaturalGasX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(2), "X", "")
            Me.txtSecondaryFuel.Value = _oApplication.Codes.CodeDescByInternalID(_oApplication.SecondaryHeatFuelType)

            Me.lblSingleFX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(35), "X", "")
            Me.lblSingleMX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(36), "X", "")
            Me.lbl2AdultsX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(38), "X", "")
            Me.lblSinglePersonX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(39), "X", "")
            Me.lbl2ParentX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(37), "X", "")
            Me.lblOtherX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(40), "X", "")

            ' If several referrals share a code, the last one in the collection sets the date.
            For Each oReferral In _oApplication.Referrals
                If oReferral.ReferralCK = 57 Then
                    Me.txtRefrlWAP.Value = oReferral.dteReferral
                ElseIf oReferral.ReferralCK = 58 Then
                    Me.txtRefrlREACH.Value = oReferral.dteReferral
                End If
            Next


            Me.lblLifelineLinkup.Value = IIf(_oApplication.LifeLineLinkup = True, "X", "")
            Me.lblHoosierRX.Value = IIf(_oApplication.HoosierRX = True, "X", "")
            Me.txtMatrixPoints.Value = _oApplication.MatrixPoints

            ' The paid-separately and paid-in-rent marks are complements, so exactly one of each
            ' pair shows.
            Me.lblHeatPaidSepX.Value = IIf(_oApplication.HeatIncludedInRent = True, "", "X")
            Me.lblPaidInRentX.Value = IIf(_oApplication.HeatIncludedInRent = True, "X", "")
            Me.lblElecPaidSepX.Value = IIf(_oApplication.ElectricIncludedInRent = True, "", "X")
            Me.lblElecPaidInRentX.Value = IIf(_oApplication.ElectricIncludedInRent = True, "X", "")

            ' The WX claim owns the heating vendor, billing and account fields. The CR claim below
            ' writes them only when no WX claim was returned.
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.WX)
            Dim bWeatherizationFound As Boolean = False
            If Not oClaims Is Nothing Then
                Me.txtVendorName.Value = oClaims.VendorName
                ' This prints "LAST, FIRST", or just the last name when the first name is empty.
                Me.txtBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                Me.txtAccountNmbr.Value = oClaims.AccountNmbr & oClaims.PremiseCode
                Me.txtBenefit.Value = oClaims.ClaimAmount
                Me.txtBenefitTax.Value = oClaims.TaxAmount
                Me.txtBenefitDate.Value = oClaims.dteClaim
                bWeatherizationFound = False
            Else
                ' The flag is True only when no WX claim was returned. That is the condition the
                ' CR block checks before taking over the vendor fields.
                bWeatherizationFound = True
            End If

            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.CR)
            If Not oClaims Is Nothing Then
                If bWeatherizationFound = True Then
                    'since there were no weatherization claims able to be used move the vendor name and billing name up
                    Me.txtVendorName.Value = oClaims.VendorName
                    Me.txtBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                    Me.txtAccountNmbr.Value = oClaims.AccountNmbr & oClaims.PremiseCode
                End If

                ' Crisis amount, date and tax always come from the CR claim, whether or not a WX
                ' claim exists.
                Me.txtCrisis.Value = oClaims.ClaimAmount
                Me.txtCrisisDate.Value = oClaims.dteClaim
                Me.txtCrisisTax.Value = oClaims.TaxAmount
            End If

            Dim bElectricFound As Boolean = False
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.EL)
            If Not oClaims Is Nothing Then
                Me.txtElecVendorName.Value = oClaims.VendorName
                Me.txtElecBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                Me.txtElecAccountNmbr.Value = oClaims.AccountNmbr & oClaims.PremiseCode
                Me.txtElecBenefit.Value = oClaims.ClaimAmount
                Me.txtElecBenefitTax.Value = oClaims.TaxAmount
                Me.txtElecDate.Value = oClaims.dteClaim
                bElectricFound = False
            Else
                ' The flag is True only when no EL claim was returned. The ER block then fills the
                ' electric vendor fields.
                bElectricFound = True
            End If
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.ER)
            If Not oClaims Is Nothing Then
                If bElectricFound = True Then
                    'since there were no electric claims able to be used move the vendor name and billing name up
                    Me.txtElecVendorName.Value = oClaims.VendorName
                    Me.txtElecBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                    Me.txtElecAccountNmbr.Value = oClaims.AccountNmbr & oClaims.PremiseCode
                End If

                Me.txtElecCrisis.Value = oClaims.ClaimAmount
                Me.txtElecCrisisTax.Value = oClaims.TaxAmount
                Me.txtElecCrisisDate.Value = oClaims.dteClaim
            End If
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.CL)
            If Not oClaims Is Nothing Then
                Me.txtCooling.Value = oClaims.ClaimAmount
                Me.txtCoolingDate.Value = oClaims.dteClaim
                Me.lblFanX.Value = IIf(oClaims.FansCount > 0, "X", "")
                Me.lblACX.Value = IIf(oClaims.AirConCount > 0, "X", "")
                Me.txtCoolingTax.Value = oClaims.TaxAmount
                ' This holds when neither EL nor ER wrote a vendor name, or they wrote an empty
                ' one. An unset field also compares equal to "" under VB comparison rules.
                If Me.txtElecVendorName.Value = "" Then
                    'no electric claims so if there are air cond. claims put the vendor info in electric section
                    Me.txtElecVendorName.Value = oClaims.VendorName
                    Me.txtElecBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                    Me.txtElecAccountNmbr.Value = oClaims.AccountNmbr & oClaims.PremiseCode
                End If
            End If
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.SF)
            If Not oClaims Is Nothing Then
                Me.txtSummerFillVendor.Value = oClaims.VendorName
                Me.txtSummerFillBillingName.Value = oClaims.BillToLastName + IIf(oClaims.BillToFirstName = "", "", ", " & oClaims.BillToFirstName)
                ' Only AccountNmbr is printed here. The other claim blocks append PremiseCode.
                Me.txtSummerFillAccountNmbr.Value = oClaims.AccountNmbr
                Me.txtSummerFillBenefit.Value = oClaims.ClaimAmount
                Me.txtSummerFillBenefitTax.Value = oClaims.TaxAmount
                Me.txtSummerFillDate.Value = oClaims.dteClaim
            End If


            Me.txtStatus.Value = _oApplication.Codes.CodeNameByKey(_oApplication.EAPStatus)
            Me.txtSignDate.Value = _oApplication.ApplicationDateFormatted
            Me.txtSignRelationship.Value = _oApplication.Codes.CodeNameByKey(_oApplication.HOHRelationShipToSigner)
            '--notes
            dvNotes = New DataView(_oApplication.Notes.objectdata)
            ' An ascending sort on dteNote makes the earliest user notes fill the three note
            ' slots.
            dvNotes.Sort = "dteNote"

            Dim iNotes As Integer = 0
            For Each drv1 In dvNotes
                ' Rows with column 6 set are skipped and do not count toward the three printed
                ' notes.
                If Not drv1.Row(6) Then
                    ' Columns 2 and 3 are joined as "x: y" into one note line. Column 4 supplies
                    ' its date.
                    Me.oNotes(iNotes).Value = drv1.Row(2) + ": " + drv1.Row(3)
                    Me.oNotesDate(iNotes).Value = drv1.Row(4)

                    iNotes += 1
                    ' This stops once slots 0 to 2 are filled, so oNotes and oNotesDate need at
                    ' least three entries.
                    If iNotes >= 3 Then Exit For
                Else
                    'this is a system generated note
                End If
            Next

            ' lblCopy is only ever made visible here, never hidden. Once shown, it stays shown for
            ' later formats of this report instance.
            If bCopyOfReport = True Then
                Me.lblCopy.Visible = True
            End If

        Finally

            oMember = Nothing
            oReferral = Nothing
            oClaims = Nothing
            oNote = Nothing
            drv1 = Nothing
            ' This runs even when a step above throws. With no Catch, the exception still reaches
            ' the caller after the DataView is disposed.
            If Not dvNotes Is Nothing Then
                dvNotes.Dispose()
                dvNotes = Nothing
            End If

        End Try

    End Sub

#End Region

End Class
