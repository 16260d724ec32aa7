Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape12, Me.Shape19, Me.Picture1, Me.lblHeading, Me.Shape1, Me.lblAppliedAt, Me.lblAgencyName, Me.txtAgencyName, Me.lblHOHName, Me.lblCounty, Me.lblSite, Me.txtCounty, Me.txtSite, Me.txtHOH, Me.lblSSN, Me.txtSSNofHOH, Me.lblAddress, Me.txtAddressofHOH, Me.lblPhone, Me.txtPhoneofHOH, Me.Shape2, Me.lblAppliedFor, Me.lblEAP, Me.lblWAP, Me.lblSummerFill, Me.lblSummerCool, Me.lblEAPX, Me.lblWAPX, Me.lblSFX, Me.lblSCX, Me.lblHHMembers, Me.txtHHMemberH, Me.lblH, Me.lblSexMember, Me.txtSexMembers, Me.txtAgeMember, Me.txtDOBMember, Me.lblAgeMember, Me.lblDOBMember, Me.lblEducationMember, Me.txtEducationMember, Me.lblDisMember, Me.txtDisMember, Me.lblSSNMember, Me.txtSSNMember, Me.txtVetMember, Me.lblVetMember, Me.lblIncomeCodeMemb, Me.txtIncomeCodeMember, Me.lblAnnualIncomeMember, Me.lblRaceMember, Me.txtAnnualIncMember, Me.txtRaceMember, Me.txtHHMember2, Me.lbl2, Me.txtSexMembers2, Me.txtAgeMember2, Me.txtDOBMember2, Me.txtEducationMember2, Me.txtDisMember2, Me.txtSSNMember2, Me.txtVetMember2, Me.txtIncomeCodeMember2, Me.txtAnnualIncMember2, Me.txtRaceMember2, Me.txtHHMember3, Me.lbl3, Me.txtSexMembers3, Me.txtAgeMember3, Me.txtDOBMember3, Me.txtEducationMember3, Me.txtDisMember3, Me.txtSSNMember3, Me.txtVetMember3, Me.txtIncomeCodeMember3, Me.txtAnnualIncMember3, Me.txtRaceMember3, Me.txtHHMember4, Me.lbl4, Me.txtSexMembers4, Me.txtAgeMember4, Me.txtDOBMember4, Me.txtEducationMember4, Me.txtDisMember4, Me.txtSSNMember4, Me.txtVetMember4, Me.txtIncomeCodeMember4, Me.txtAnnualIncMember4, Me.txtRaceMember4, Me.txtHHMember5, Me.lbl5, Me.txtSexMembers5, Me.txtAgeMember5, Me.txtDOBMember5, Me.txtEducationMember5, Me.txtDisMember5, Me.txtSSNMember5, Me.txtVetMember5, Me.txtIncomeCodeMember5, Me.txtAnnualIncMember5, Me.txtRaceMember5, Me.txtHHMember6, Me.lbl6, Me.txtSexMembers6, Me.txtAgeMember6, Me.txtDOBMember6, Me.txtEducationMember6, Me.txtDisMember6, Me.txtSSNMember6, Me.txtVetMember6, Me.txtIncomeCodeMember6, Me.txtAnnualIncMember6, Me.txtRaceMember6, Me.txtHHMember7, Me.lbl7, Me.txtSexMembers7, Me.txtAgeMember7, Me.txtDOBMember7, Me.txtEducationMember7, Me.txtDisMember7, Me.txtSSNMember7, Me.txtVetMember7, Me.txtIncomeCodeMember7, Me.txtAnnualIncMember7, Me.txtRaceMember7, Me.txtHHMember8, Me.lbl8, Me.txtSexMembers8, Me.txtAgeMember8, Me.txtDOBMember8, Me.txtEducationMember8, Me.txtDisMember8, Me.txtSSNMember8, Me.txtVetMember8, Me.txtIncomeCodeMember8, Me.txtAnnualIncMember8, Me.txtRaceMember8, Me.Shape3, Me.lblIncomeCodes, Me.lblVeteransBenefit, Me.lblEmployment, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.lblInterest, Me.lblSelfEmployment, Me.lblOtherIncome, Me.txtTotalIncome, Me.lblTotalIncome, Me.Shape5, Me.lblTANF, Me.lblTANFCurrent, Me.lblNonTANF, Me.lblNonTANFX, Me.Shape6, Me.lblDwelling, Me.Shape7, Me.Shape8, Me.lblHousing, Me.lblHeatFuel, Me.lblMobileHome, Me.lblSiteSingle, Me.lblSiteMulti, Me.lblOwn, Me.lblRent, Me.lblElectric, Me.lblShelter, Me.lblMobileHomeX, Me.lblSiteSingleX, Me.lblSiteMutliX, Me.lblOwnX, Me.lblRentX, Me.lblShelterX, Me.lblNonSubX, Me.lblNonSub, Me.lblNonSubHeatX, Me.lblNonSubHeat, Me.lblSubNoHeatX, Me.lblSubNoHeat, Me.lblSubHeat, Me.lblSubHeatX, Me.lblKerosene, Me.lblKeroseneX, Me.lblLPGasX, Me.lblLPGas, Me.lblOilX, Me.lblOil, Me.lblWoodX, Me.lblWood, Me.lblElectricX, Me.lblNaturalGas, Me.lblNaturalGasX, Me.lblCoalX, Me.lblCoal, Me.Label35, Me.lblTANFX, Me.Label38, Me.Label39, Me.txtSecondaryFuel, Me.lblHeatIncludedNon, Me.lblNotIncludedSub, Me.lblIncluded, Me.Shape13, Me.Shape14, Me.Label42, Me.Shape15, Me.Label43, Me.Shape16, Me.Shape17, Me.Label45, Me.Shape18, Me.Label46, Me.txtMatrixPoints, Me.txtRefrlWAP, Me.txtRefrlREACH, Me.Shape20, Me.Shape21, Me.lblHeatBill, Me.Line1, Me.lblHeatPaidSepX, Me.lblPaidSeparately, Me.lblVendorName, Me.lblPaidInRentX, Me.lblPaidInRent, Me.Line2, Me.txtVendorName, Me.Label48, Me.Line3, Me.txtBillingName, Me.Label49, Me.txtAccountNmbr, Me.Line4, Me.lblBenefit, Me.txtBenefit, Me.Line5, Me.lblDateBenefit, Me.lblCrisis, Me.lblDateCrisis, Me.txtCrisis, Me.txtBenefitDate, Me.txtCrisisDate, Me.lblElectricBill, Me.Line6, Me.lblElecPaidSepX, Me.Label52, Me.Label53, Me.lblElecPaidInRentX, Me.Label55, Me.Line7, Me.txtElecVendorName, Me.Label56, Me.Line8, Me.txtElecBillingName, Me.Label57, Me.txtElecAccountNmbr, Me.Line9, Me.Label58, Me.txtElecBenefit, Me.Line10, Me.Label59, Me.Label61, Me.Label62, Me.txtElecCrisis, Me.txtElecDate, Me.txtElecCrisisDate, Me.lblCooling, Me.Label65, Me.txtCooling, Me.txtCoolingDate, Me.Line11, Me.Label67, Me.lblFanX, Me.Label69, Me.lblACX, Me.Label71, Me.Line12, Me.Line13, Me.lblSFLabel, Me.Line14, Me.Label73, Me.txtSummerFillVendor, Me.Label74, Me.txtSummerFillBillingName, Me.Label75, Me.txtSummerFillAccountNmbr, Me.Label76, Me.txtSummerFillBenefit, Me.Label77, Me.txtSummerFillDate, Me.Shape22, Me.Label79, Me.Line15, Me.Line17, Me.Label80, Me.Line18, Me.Line19, Me.Shape23, Me.Label81, Me.Label83, Me.Shape24, Me.Label84, Me.Label85, Me.Shape25, Me.Label86, Me.Label87, Me.Shape26, Me.Label88, Me.Label89, Me.Shape27, Me.Label90, Me.txtStatus, Me.Shape28, Me.Label91, Me.Shape29, Me.Label92, Me.Line20, Me.Label93, Me.Shape30, Me.Label94, Me.Line21, Me.Line22, Me.lblCopy, Me.txtComment1, Me.txtCommentDate1, Me.txtCommentDate2, Me.txtComment2, Me.txtCommentDate3, Me.txtComment3, Me.txtSignDate, Me.txtSignRelationship, Me.Label40, Me.lblSingleFX, Me.lblSingleF, Me.lblSingleMX, Me.lblSingleM, Me.lbl2ParentX, Me.lbl2Parent, Me.lblSinglePersonX, Me.lblSinglePerson, Me.lbl2AdultsX, Me.lbl2Adults, Me.lblNoChildren, Me.lblOtherX, Me.lblOther, Me.Label95, Me.lblEthnicity, Me.txtEthnicity, Me.txtEthnicity2, Me.txtEthnicity3, Me.txtEthnicity4, Me.txtEthnicity5, Me.txtEthnicity6, Me.txtEthnicity7, Me.txtEthnicity8, Me.txtPovertyLevel, Me.Label44, Me.lblLifelineLinkup, Me.lblHoosierRX, Me.Label98, Me.Shape31, Me.Label99, Me.Label100, Me.Label101, Me.Line23, Me.txtBarCode, Me.Line24, Me.lblInsurance, Me.txtHealthIns, Me.txtHealthIns2, Me.txtHealthIns3, Me.txtHealthIns4, Me.txtHealthIns5, Me.txtHealthIns6, Me.txtHealthIns7, Me.txtHealthIns8, Me.Shape4, Me.lblRaceCodes, Me.lblBlack, Me.lblAsian, Me.lblWhite, Me.lblHispanic, Me.Label102, Me.lblOfficeX, Me.lblOffice, Me.lblMailInX, Me.lblMailIN, Me.lblHomeboundX, Me.lblHomebound, Me.txtBenefitTax, Me.txtCrisisTax, Me.txtElecCrisisTax, Me.txtCoolingTax, Me.txtElecBenefitTax, Me.txtSummerFillBenefitTax, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Label107, Me.Label108, Me.lblAdditionalMembers, Me.ShpProgramYear, Me.LblProgramYear, Me.TxtProgramYear, Me.Picture2, Me.lblApplicationKey})
        Me.Detail.Height = 8.03125!
        Me.Detail.Name = "Detail"
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SRMembers})
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Shape12
        '
        Me.Shape12.Height = 0.3125!
        Me.Shape12.Left = 6.0625!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = 9.999999!
        Me.Shape12.Top = 4.0!
        Me.Shape12.Width = 1.6875!
        '
        'Shape19
        '
        Me.Shape19.Height = 1.5!
        Me.Shape19.Left = 7.75!
        Me.Shape19.LineWeight = 4.0!
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = 9.999999!
        Me.Shape19.Top = 1.375!
        Me.Shape19.Width = 2.625!
        '
        'Picture1
        '
        Me.Picture1.Height = 0.438!
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.1770833!
        Me.Picture1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Picture1.LineWeight = 0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.Picture1.Top = 0!
        Me.Picture1.Width = 0.4479167!
        '
        'lblHeading
        '
        Me.lblHeading.Height = 0.25!
        Me.lblHeading.HyperLink = Nothing
        Me.lblHeading.Left = 0.875!
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Style = "ddo-char-set: 1; font-weight: bold; font-size: 12pt"
        Me.lblHeading.Text = "ENERGY PROGRAMS APPLICATION"
        Me.lblHeading.Top = 0!
        Me.lblHeading.Width = 3.0!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.6875!
        Me.Shape1.Left = 5.4375!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 0.6875!
        '
        'lblAppliedAt
        '
        Me.lblAppliedAt.Height = 0.1875!
        Me.lblAppliedAt.HyperLink = Nothing
        Me.lblAppliedAt.Left = 5.5!
        Me.lblAppliedAt.Name = "lblAppliedAt"
        Me.lblAppliedAt.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 7pt"
        Me.lblAppliedAt.Text = "Applied At"
        Me.lblAppliedAt.Top = 0.0625!
        Me.lblAppliedAt.Width = 0.5625!
        '
        'lblAgencyName
        '
        Me.lblAgencyName.Height = 0.125!
        Me.lblAgencyName.HyperLink = Nothing
        Me.lblAgencyName.Left = 0.0625!
        Me.lblAgencyName.Name = "lblAgencyName"
        Me.lblAgencyName.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblAgencyName.Text = "Agency"
        Me.lblAgencyName.Top = 0.4375!
        Me.lblAgencyName.Width = 0.5!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Height = 0.1875!
        Me.txtAgencyName.Left = 0.0625!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.5625!
        Me.txtAgencyName.Width = 3.5!
        '
        'lblHOHName
        '
        Me.lblHOHName.Height = 0.125!
        Me.lblHOHName.HyperLink = Nothing
        Me.lblHOHName.Left = 0.0625!
        Me.lblHOHName.Name = "lblHOHName"
        Me.lblHOHName.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblHOHName.Text = "Name of head of household (last, first, middle initial)"
        Me.lblHOHName.Top = 0.75!
        Me.lblHOHName.Width = 2.8125!
        '
        'lblCounty
        '
        Me.lblCounty.Height = 0.125!
        Me.lblCounty.HyperLink = Nothing
        Me.lblCounty.Left = 3.625!
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblCounty.Text = "County"
        Me.lblCounty.Top = 0.4375!
        Me.lblCounty.Width = 0.75!
        '
        'lblSite
        '
        Me.lblSite.Height = 0.125!
        Me.lblSite.HyperLink = Nothing
        Me.lblSite.Left = 4.4375!
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.lblSite.Text = "Site"
        Me.lblSite.Top = 0.4375!
        Me.lblSite.Width = 0.375!
        '
        'txtCounty
        '
        Me.txtCounty.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtCounty.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtCounty.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtCounty.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtCounty.CanGrow = False
        Me.txtCounty.Height = 0.1875!
        Me.txtCounty.Left = 3.625!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtCounty.Text = "County"
        Me.txtCounty.Top = 0.5625!
        Me.txtCounty.Width = 0.75!
        '
        'txtSite
        '
        Me.txtSite.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.CanGrow = False
        Me.txtSite.Height = 0.1875!
        Me.txtSite.Left = 4.4375!
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtSite.Text = "Site"
        Me.txtSite.Top = 0.5625!
        Me.txtSite.Width = 0.9375!
        '
        'txtHOH
        '
        Me.txtHOH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHOH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHOH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHOH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHOH.Height = 0.1875!
        Me.txtHOH.Left = 0.0625!
        Me.txtHOH.Name = "txtHOH"
        Me.txtHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtHOH.Text = "Name of HOH"
        Me.txtHOH.Top = 0.875!
        Me.txtHOH.Width = 3.5!
        '
        'lblSSN
        '
        Me.lblSSN.Height = 0.125!
        Me.lblSSN.HyperLink = Nothing
        Me.lblSSN.Left = 3.625!
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblSSN.Text = "Social Security Number (head of household)"
        Me.lblSSN.Top = 0.75!
        Me.lblSSN.Width = 2.414!
        '
        'txtSSNofHOH
        '
        Me.txtSSNofHOH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNofHOH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNofHOH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNofHOH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNofHOH.Height = 0.1875!
        Me.txtSSNofHOH.Left = 3.625!
        Me.txtSSNofHOH.Name = "txtSSNofHOH"
        Me.txtSSNofHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtSSNofHOH.Text = "SSN of HOH"
        Me.txtSSNofHOH.Top = 0.875!
        Me.txtSSNofHOH.Width = 2.3125!
        '
        'lblAddress
        '
        Me.lblAddress.Height = 0.125!
        Me.lblAddress.HyperLink = Nothing
        Me.lblAddress.Left = 0.0625!
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblAddress.Text = "Address(number and street, city and ZIP code)"
        Me.lblAddress.Top = 1.0625!
        Me.lblAddress.Width = 2.5625!
        '
        'txtAddressofHOH
        '
        Me.txtAddressofHOH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAddressofHOH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAddressofHOH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAddressofHOH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAddressofHOH.Height = 0.1875!
        Me.txtAddressofHOH.Left = 0.0625!
        Me.txtAddressofHOH.Name = "txtAddressofHOH"
        Me.txtAddressofHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtAddressofHOH.Text = "Address of HOH"
        Me.txtAddressofHOH.Top = 1.1875!
        Me.txtAddressofHOH.Width = 3.5!
        '
        'lblPhone
        '
        Me.lblPhone.Height = 0.125!
        Me.lblPhone.HyperLink = Nothing
        Me.lblPhone.Left = 3.625!
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.lblPhone.Text = "Telephone number / Type"
        Me.lblPhone.Top = 1.0625!
        Me.lblPhone.Width = 1.6875!
        '
        'txtPhoneofHOH
        '
        Me.txtPhoneofHOH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtPhoneofHOH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtPhoneofHOH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtPhoneofHOH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtPhoneofHOH.Height = 0.1875!
        Me.txtPhoneofHOH.Left = 3.625!
        Me.txtPhoneofHOH.Name = "txtPhoneofHOH"
        Me.txtPhoneofHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtPhoneofHOH.Text = "Phone of HOH"
        Me.txtPhoneofHOH.Top = 1.1875!
        Me.txtPhoneofHOH.Width = 2.3125!
        '
        'Shape2
        '
        Me.Shape2.Height = 1.0625!
        Me.Shape2.Left = 6.125!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 0!
        Me.Shape2.Width = 0.75!
        '
        'lblAppliedFor
        '
        Me.lblAppliedFor.Height = 0.1875!
        Me.lblAppliedFor.HyperLink = Nothing
        Me.lblAppliedFor.Left = 6.1875!
        Me.lblAppliedFor.Name = "lblAppliedFor"
        Me.lblAppliedFor.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 7pt"
        Me.lblAppliedFor.Text = "Applied For"
        Me.lblAppliedFor.Top = 0.0625!
        Me.lblAppliedFor.Width = 0.625!
        '
        'lblEAP
        '
        Me.lblEAP.Height = 0.1875!
        Me.lblEAP.HyperLink = Nothing
        Me.lblEAP.Left = 6.3125!
        Me.lblEAP.Name = "lblEAP"
        Me.lblEAP.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblEAP.Text = "EAP"
        Me.lblEAP.Top = 0.25!
        Me.lblEAP.Width = 0.3125!
        '
        'lblWAP
        '
        Me.lblWAP.Height = 0.1875!
        Me.lblWAP.HyperLink = Nothing
        Me.lblWAP.Left = 6.3125!
        Me.lblWAP.Name = "lblWAP"
        Me.lblWAP.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblWAP.Text = "WAP"
        Me.lblWAP.Top = 0.4375!
        Me.lblWAP.Width = 0.3125!
        '
        'lblSummerFill
        '
        Me.lblSummerFill.Height = 0.1875!
        Me.lblSummerFill.HyperLink = Nothing
        Me.lblSummerFill.Left = 6.3125!
        Me.lblSummerFill.Name = "lblSummerFill"
        Me.lblSummerFill.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSummerFill.Text = "Summer Fill"
        Me.lblSummerFill.Top = 0.625!
        Me.lblSummerFill.Width = 0.515!
        '
        'lblSummerCool
        '
        Me.lblSummerCool.Height = 0.1875!
        Me.lblSummerCool.HyperLink = Nothing
        Me.lblSummerCool.Left = 6.3125!
        Me.lblSummerCool.Name = "lblSummerCool"
        Me.lblSummerCool.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSummerCool.Text = "Summer Cool"
        Me.lblSummerCool.Top = 0.8125!
        Me.lblSummerCool.Width = 0.5425!
        '
        'lblEAPX
        '
        Me.lblEAPX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblEAPX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblEAPX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblEAPX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblEAPX.Height = 0.125!
        Me.lblEAPX.HyperLink = Nothing
        Me.lblEAPX.Left = 6.1875!
        Me.lblEAPX.Name = "lblEAPX"
        Me.lblEAPX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblEAPX.Text = ""
        Me.lblEAPX.Top = 0.25!
        Me.lblEAPX.Width = 0.125!
        '
        'lblWAPX
        '
        Me.lblWAPX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWAPX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWAPX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWAPX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWAPX.Height = 0.125!
        Me.lblWAPX.HyperLink = Nothing
        Me.lblWAPX.Left = 6.1875!
        Me.lblWAPX.Name = "lblWAPX"
        Me.lblWAPX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblWAPX.Text = ""
        Me.lblWAPX.Top = 0.4375!
        Me.lblWAPX.Width = 0.125!
        '
        'lblSFX
        '
        Me.lblSFX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSFX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSFX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSFX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSFX.Height = 0.125!
        Me.lblSFX.HyperLink = Nothing
        Me.lblSFX.Left = 6.1875!
        Me.lblSFX.Name = "lblSFX"
        Me.lblSFX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSFX.Text = ""
        Me.lblSFX.Top = 0.625!
        Me.lblSFX.Width = 0.125!
        '
        'lblSCX
        '
        Me.lblSCX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSCX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSCX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSCX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSCX.Height = 0.125!
        Me.lblSCX.HyperLink = Nothing
        Me.lblSCX.Left = 6.1875!
        Me.lblSCX.Name = "lblSCX"
        Me.lblSCX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSCX.Text = ""
        Me.lblSCX.Top = 0.8125!
        Me.lblSCX.Width = 0.125!
        '
        'lblHHMembers
        '
        Me.lblHHMembers.Height = 0.125!
        Me.lblHHMembers.HyperLink = Nothing
        Me.lblHHMembers.Left = 0.3125!
        Me.lblHHMembers.Name = "lblHHMembers"
        Me.lblHHMembers.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblHHMembers.Text = "Household Members"
        Me.lblHHMembers.Top = 1.5!
        Me.lblHHMembers.Width = 1.3125!
        '
        'txtHHMemberH
        '
        Me.txtHHMemberH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.CanGrow = False
        Me.txtHHMemberH.Height = 0.1875!
        Me.txtHHMemberH.Left = 0.1875!
        Me.txtHHMemberH.Name = "txtHHMemberH"
        Me.txtHHMemberH.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMemberH.Top = 1.625!
        Me.txtHHMemberH.Width = 1.5!
        '
        'lblH
        '
        Me.lblH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Height = 0.1875!
        Me.lblH.HyperLink = Nothing
        Me.lblH.Left = 0.0625!
        Me.lblH.Name = "lblH"
        Me.lblH.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertica" & _
            "l-align: bottom"
        Me.lblH.Text = "H"
        Me.lblH.Top = 1.625!
        Me.lblH.Width = 0.125!
        '
        'lblSexMember
        '
        Me.lblSexMember.Height = 0.125!
        Me.lblSexMember.HyperLink = Nothing
        Me.lblSexMember.Left = 1.6875!
        Me.lblSexMember.Name = "lblSexMember"
        Me.lblSexMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblSexMember.Text = "Sex"
        Me.lblSexMember.Top = 1.5!
        Me.lblSexMember.Width = 0.25!
        '
        'txtSexMembers
        '
        Me.txtSexMembers.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.CanGrow = False
        Me.txtSexMembers.Height = 0.1875!
        Me.txtSexMembers.Left = 1.6875!
        Me.txtSexMembers.Name = "txtSexMembers"
        Me.txtSexMembers.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers.Top = 1.625!
        Me.txtSexMembers.Width = 0.25!
        '
        'txtAgeMember
        '
        Me.txtAgeMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember.CanGrow = False
        Me.txtAgeMember.Height = 0.1875!
        Me.txtAgeMember.Left = 2.6875!
        Me.txtAgeMember.Name = "txtAgeMember"
        Me.txtAgeMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember.Top = 1.625!
        Me.txtAgeMember.Width = 0.25!
        '
        'txtDOBMember
        '
        Me.txtDOBMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.CanGrow = False
        Me.txtDOBMember.Height = 0.1875!
        Me.txtDOBMember.Left = 1.9375!
        Me.txtDOBMember.Name = "txtDOBMember"
        Me.txtDOBMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember.Top = 1.625!
        Me.txtDOBMember.Width = 0.75!
        '
        'lblAgeMember
        '
        Me.lblAgeMember.Height = 0.125!
        Me.lblAgeMember.HyperLink = Nothing
        Me.lblAgeMember.Left = 2.675!
        Me.lblAgeMember.Name = "lblAgeMember"
        Me.lblAgeMember.Style = "ddo-char-set: 1; text-align: center; font-weight: normal; font-size: 8pt"
        Me.lblAgeMember.Text = "Age"
        Me.lblAgeMember.Top = 1.5!
        Me.lblAgeMember.Width = 0.26!
        '
        'lblDOBMember
        '
        Me.lblDOBMember.Height = 0.125!
        Me.lblDOBMember.HyperLink = Nothing
        Me.lblDOBMember.Left = 2.0!
        Me.lblDOBMember.Name = "lblDOBMember"
        Me.lblDOBMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblDOBMember.Text = "Date of Birth"
        Me.lblDOBMember.Top = 1.5!
        Me.lblDOBMember.Width = 0.6875!
        '
        'lblEducationMember
        '
        Me.lblEducationMember.Height = 0.125!
        Me.lblEducationMember.HyperLink = Nothing
        Me.lblEducationMember.Left = 2.9375!
        Me.lblEducationMember.Name = "lblEducationMember"
        Me.lblEducationMember.Style = "ddo-char-set: 1; text-align: center; font-weight: normal; font-size: 8pt"
        Me.lblEducationMember.Text = "Edu"
        Me.lblEducationMember.Top = 1.5!
        Me.lblEducationMember.Width = 0.26!
        '
        'txtEducationMember
        '
        Me.txtEducationMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.CanGrow = False
        Me.txtEducationMember.Height = 0.1875!
        Me.txtEducationMember.Left = 2.9375!
        Me.txtEducationMember.Name = "txtEducationMember"
        Me.txtEducationMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember.Top = 1.625!
        Me.txtEducationMember.Width = 0.25!
        '
        'lblDisMember
        '
        Me.lblDisMember.Height = 0.125!
        Me.lblDisMember.HyperLink = Nothing
        Me.lblDisMember.Left = 3.25!
        Me.lblDisMember.Name = "lblDisMember"
        Me.lblDisMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblDisMember.Text = "Dis"
        Me.lblDisMember.Top = 1.5!
        Me.lblDisMember.Width = 0.1975!
        '
        'txtDisMember
        '
        Me.txtDisMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.CanGrow = False
        Me.txtDisMember.Height = 0.1875!
        Me.txtDisMember.Left = 3.1875!
        Me.txtDisMember.Name = "txtDisMember"
        Me.txtDisMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember.Top = 1.625!
        Me.txtDisMember.Width = 0.25!
        '
        'lblSSNMember
        '
        Me.lblSSNMember.Height = 0.125!
        Me.lblSSNMember.HyperLink = Nothing
        Me.lblSSNMember.Left = 3.5625!
        Me.lblSSNMember.Name = "lblSSNMember"
        Me.lblSSNMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblSSNMember.Text = "SSN"
        Me.lblSSNMember.Top = 1.5!
        Me.lblSSNMember.Width = 0.4375!
        '
        'txtSSNMember
        '
        Me.txtSSNMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.CanGrow = False
        Me.txtSSNMember.Height = 0.1875!
        Me.txtSSNMember.Left = 3.4375!
        Me.txtSSNMember.Name = "txtSSNMember"
        Me.txtSSNMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember.Top = 1.625!
        Me.txtSSNMember.Width = 0.8125!
        '
        'txtVetMember
        '
        Me.txtVetMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.CanGrow = False
        Me.txtVetMember.Height = 0.1875!
        Me.txtVetMember.Left = 4.25!
        Me.txtVetMember.Name = "txtVetMember"
        Me.txtVetMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember.Top = 1.625!
        Me.txtVetMember.Width = 0.25!
        '
        'lblVetMember
        '
        Me.lblVetMember.Height = 0.125!
        Me.lblVetMember.HyperLink = Nothing
        Me.lblVetMember.Left = 4.25!
        Me.lblVetMember.Name = "lblVetMember"
        Me.lblVetMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblVetMember.Text = "Vet"
        Me.lblVetMember.Top = 1.5!
        Me.lblVetMember.Width = 0.25!
        '
        'lblIncomeCodeMemb
        '
        Me.lblIncomeCodeMemb.Height = 0.125!
        Me.lblIncomeCodeMemb.HyperLink = Nothing
        Me.lblIncomeCodeMemb.Left = 4.5625!
        Me.lblIncomeCodeMemb.Name = "lblIncomeCodeMemb"
        Me.lblIncomeCodeMemb.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblIncomeCodeMemb.Text = "Inc. Code"
        Me.lblIncomeCodeMemb.Top = 1.5!
        Me.lblIncomeCodeMemb.Width = 0.5625!
        '
        'txtIncomeCodeMember
        '
        Me.txtIncomeCodeMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember.CanGrow = False
        Me.txtIncomeCodeMember.Height = 0.1875!
        Me.txtIncomeCodeMember.Left = 4.5!
        Me.txtIncomeCodeMember.Name = "txtIncomeCodeMember"
        Me.txtIncomeCodeMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember.Top = 1.625!
        Me.txtIncomeCodeMember.Width = 0.625!
        '
        'lblAnnualIncomeMember
        '
        Me.lblAnnualIncomeMember.Height = 0.125!
        Me.lblAnnualIncomeMember.HyperLink = Nothing
        Me.lblAnnualIncomeMember.Left = 5.125!
        Me.lblAnnualIncomeMember.Name = "lblAnnualIncomeMember"
        Me.lblAnnualIncomeMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblAnnualIncomeMember.Text = "Annual Inc."
        Me.lblAnnualIncomeMember.Top = 1.5!
        Me.lblAnnualIncomeMember.Width = 0.625!
        '
        'lblRaceMember
        '
        Me.lblRaceMember.Height = 0.125!
        Me.lblRaceMember.HyperLink = Nothing
        Me.lblRaceMember.Left = 6.3125!
        Me.lblRaceMember.Name = "lblRaceMember"
        Me.lblRaceMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblRaceMember.Text = "Race"
        Me.lblRaceMember.Top = 1.5!
        Me.lblRaceMember.Width = 0.3125!
        '
        'txtAnnualIncMember
        '
        Me.txtAnnualIncMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember.CanGrow = False
        Me.txtAnnualIncMember.Height = 0.1875!
        Me.txtAnnualIncMember.Left = 5.125!
        Me.txtAnnualIncMember.Name = "txtAnnualIncMember"
        Me.txtAnnualIncMember.OutputFormat = resources.GetString("txtAnnualIncMember.OutputFormat")
        Me.txtAnnualIncMember.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember.Top = 1.625!
        Me.txtAnnualIncMember.Width = 0.6875!
        '
        'txtRaceMember
        '
        Me.txtRaceMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.CanGrow = False
        Me.txtRaceMember.Height = 0.1875!
        Me.txtRaceMember.Left = 6.25!
        Me.txtRaceMember.Name = "txtRaceMember"
        Me.txtRaceMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember.Top = 1.625!
        Me.txtRaceMember.Width = 0.375!
        '
        'txtHHMember2
        '
        Me.txtHHMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.CanGrow = False
        Me.txtHHMember2.Height = 0.1875!
        Me.txtHHMember2.Left = 0.1875!
        Me.txtHHMember2.Name = "txtHHMember2"
        Me.txtHHMember2.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember2.Top = 1.8125!
        Me.txtHHMember2.Width = 1.5!
        '
        'lbl2
        '
        Me.lbl2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.1875!
        Me.lbl2.HyperLink = Nothing
        Me.lbl2.Left = 0.0625!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl2.Text = "2"
        Me.lbl2.Top = 1.8125!
        Me.lbl2.Width = 0.125!
        '
        'txtSexMembers2
        '
        Me.txtSexMembers2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
