Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.ReportHeader = New DataDynamics.ActiveReports.ReportHeader()
        Me.ReportFooter = New DataDynamics.ActiveReports.ReportFooter()
        Me.Shape12 = New DataDynamics.ActiveReports.Shape()
        Me.Shape19 = New DataDynamics.ActiveReports.Shape()
        Me.Picture1 = New DataDynamics.ActiveReports.Picture()
        Me.lblHeading = New DataDynamics.ActiveReports.Label()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.lblAppliedAt = New DataDynamics.ActiveReports.Label()
        Me.lblAgencyName = New DataDynamics.ActiveReports.Label()
        Me.txtAgencyName = New DataDynamics.ActiveReports.TextBox()
        Me.lblHOHName = New DataDynamics.ActiveReports.Label()
        Me.lblCounty = New DataDynamics.ActiveReports.Label()
        Me.lblSite = New DataDynamics.ActiveReports.Label()
        Me.txtCounty = New DataDynamics.ActiveReports.TextBox()
        Me.txtSite = New DataDynamics.ActiveReports.TextBox()
        Me.txtHOH = New DataDynamics.ActiveReports.TextBox()
        Me.lblSSN = New DataDynamics.ActiveReports.Label()
        Me.txtSSNofHOH = New DataDynamics.ActiveReports.TextBox()
        Me.lblAddress = New DataDynamics.ActiveReports.Label()
        Me.txtAddressofHOH = New DataDynamics.ActiveReports.TextBox()
        Me.lblPhone = New DataDynamics.ActiveReports.Label()
        Me.txtPhoneofHOH = New DataDynamics.ActiveReports.TextBox()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.lblAppliedFor = New DataDynamics.ActiveReports.Label()
        Me.lblEAP = New DataDynamics.ActiveReports.Label()
        Me.lblWAP = New DataDynamics.ActiveReports.Label()
        Me.lblSummerFill = New DataDynamics.ActiveReports.Label()
        Me.lblSummerCool = New DataDynamics.ActiveReports.Label()
        Me.lblEAPX = New DataDynamics.ActiveReports.Label()
        Me.lblWAPX = New DataDynamics.ActiveReports.Label()
        Me.lblSFX = New DataDynamics.ActiveReports.Label()
        Me.lblSCX = New DataDynamics.ActiveReports.Label()
        Me.lblHHMembers = New DataDynamics.ActiveReports.Label()
        Me.txtHHMemberH = New DataDynamics.ActiveReports.TextBox()
        Me.lblH = New DataDynamics.ActiveReports.Label()
        Me.lblSexMember = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember = New DataDynamics.ActiveReports.TextBox()
        Me.lblAgeMember = New DataDynamics.ActiveReports.Label()
        Me.lblDOBMember = New DataDynamics.ActiveReports.Label()
        Me.lblEducationMember = New DataDynamics.ActiveReports.Label()
        Me.txtEducationMember = New DataDynamics.ActiveReports.TextBox()
        Me.lblDisMember = New DataDynamics.ActiveReports.Label()
        Me.txtDisMember = New DataDynamics.ActiveReports.TextBox()
        Me.lblSSNMember = New DataDynamics.ActiveReports.Label()
        Me.txtSSNMember = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember = New DataDynamics.ActiveReports.TextBox()
        Me.lblVetMember = New DataDynamics.ActiveReports.Label()
        Me.lblIncomeCodeMemb = New DataDynamics.ActiveReports.Label()
        Me.txtIncomeCodeMember = New DataDynamics.ActiveReports.TextBox()
        Me.lblAnnualIncomeMember = New DataDynamics.ActiveReports.Label()
        Me.lblRaceMember = New DataDynamics.ActiveReports.Label()
        Me.txtAnnualIncMember = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl2 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl3 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl4 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl5 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl6 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl7 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHHMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.lbl8 = New DataDynamics.ActiveReports.Label()
        Me.txtSexMembers8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAgeMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDOBMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEducationMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtDisMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSSNMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtVetMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtIncomeCodeMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtAnnualIncMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtRaceMember8 = New DataDynamics.ActiveReports.TextBox()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.lblIncomeCodes = New DataDynamics.ActiveReports.Label()
        Me.lblVeteransBenefit = New DataDynamics.ActiveReports.Label()
        Me.lblEmployment = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.lblInterest = New DataDynamics.ActiveReports.Label()
        Me.lblSelfEmployment = New DataDynamics.ActiveReports.Label()
        Me.lblOtherIncome = New DataDynamics.ActiveReports.Label()
        Me.txtTotalIncome = New DataDynamics.ActiveReports.TextBox()
        Me.lblTotalIncome = New DataDynamics.ActiveReports.Label()
        Me.Shape5 = New DataDynamics.ActiveReports.Shape()
        Me.lblTANF = New DataDynamics.ActiveReports.Label()
        Me.lblTANFCurrent = New DataDynamics.ActiveReports.Label()
        Me.lblNonTANF = New DataDynamics.ActiveReports.Label()
        Me.lblNonTANFX = New DataDynamics.ActiveReports.Label()
        Me.Shape6 = New DataDynamics.ActiveReports.Shape()
        Me.lblDwelling = New DataDynamics.ActiveReports.Label()
        Me.Shape7 = New DataDynamics.ActiveReports.Shape()
        Me.Shape8 = New DataDynamics.ActiveReports.Shape()
        Me.lblHousing = New DataDynamics.ActiveReports.Label()
        Me.lblHeatFuel = New DataDynamics.ActiveReports.Label()
        Me.lblMobileHome = New DataDynamics.ActiveReports.Label()
        Me.lblSiteSingle = New DataDynamics.ActiveReports.Label()
        Me.lblSiteMulti = New DataDynamics.ActiveReports.Label()
        Me.lblOwn = New DataDynamics.ActiveReports.Label()
        Me.lblRent = New DataDynamics.ActiveReports.Label()
        Me.lblElectric = New DataDynamics.ActiveReports.Label()
        Me.lblShelter = New DataDynamics.ActiveReports.Label()
        Me.lblMobileHomeX = New DataDynamics.ActiveReports.Label()
        Me.lblSiteSingleX = New DataDynamics.ActiveReports.Label()
        Me.lblSiteMutliX = New DataDynamics.ActiveReports.Label()
        Me.lblOwnX = New DataDynamics.ActiveReports.Label()
        Me.lblRentX = New DataDynamics.ActiveReports.Label()
        Me.lblShelterX = New DataDynamics.ActiveReports.Label()
        Me.lblNonSubX = New DataDynamics.ActiveReports.Label()
        Me.lblNonSub = New DataDynamics.ActiveReports.Label()
        Me.lblNonSubHeatX = New DataDynamics.ActiveReports.Label()
        Me.lblNonSubHeat = New DataDynamics.ActiveReports.Label()
        Me.lblSubNoHeatX = New DataDynamics.ActiveReports.Label()
        Me.lblSubNoHeat = New DataDynamics.ActiveReports.Label()
        Me.lblSubHeat = New DataDynamics.ActiveReports.Label()
        Me.lblSubHeatX = New DataDynamics.ActiveReports.Label()
        Me.lblKerosene = New DataDynamics.ActiveReports.Label()
        Me.lblKeroseneX = New DataDynamics.ActiveReports.Label()
        Me.lblLPGasX = New DataDynamics.ActiveReports.Label()
        Me.lblLPGas = New DataDynamics.ActiveReports.Label()
        Me.lblOilX = New DataDynamics.ActiveReports.Label()
        Me.lblOil = New DataDynamics.ActiveReports.Label()
        Me.lblWoodX = New DataDynamics.ActiveReports.Label()
        Me.lblWood = New DataDynamics.ActiveReports.Label()
        Me.lblElectricX = New DataDynamics.ActiveReports.Label()
        Me.lblNaturalGas = New DataDynamics.ActiveReports.Label()
        Me.lblNaturalGasX = New DataDynamics.ActiveReports.Label()
        Me.lblCoalX = New DataDynamics.ActiveReports.Label()
        Me.lblCoal = New DataDynamics.ActiveReports.Label()
        Me.Label35 = New DataDynamics.ActiveReports.Label()
        Me.lblTANFX = New DataDynamics.ActiveReports.Label()
        Me.Label38 = New DataDynamics.ActiveReports.Label()
        Me.Label39 = New DataDynamics.ActiveReports.Label()
        Me.txtSecondaryFuel = New DataDynamics.ActiveReports.TextBox()
        Me.lblHeatIncludedNon = New DataDynamics.ActiveReports.Label()
        Me.lblNotIncludedSub = New DataDynamics.ActiveReports.Label()
        Me.lblIncluded = New DataDynamics.ActiveReports.Label()
        Me.Shape13 = New DataDynamics.ActiveReports.Shape()
        Me.Shape14 = New DataDynamics.ActiveReports.Shape()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Shape15 = New DataDynamics.ActiveReports.Shape()
        Me.Label43 = New DataDynamics.ActiveReports.Label()
        Me.Shape16 = New DataDynamics.ActiveReports.Shape()
        Me.Shape17 = New DataDynamics.ActiveReports.Shape()
        Me.Label45 = New DataDynamics.ActiveReports.Label()
        Me.Shape18 = New DataDynamics.ActiveReports.Shape()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.txtMatrixPoints = New DataDynamics.ActiveReports.TextBox()
        Me.txtRefrlWAP = New DataDynamics.ActiveReports.TextBox()
        Me.txtRefrlREACH = New DataDynamics.ActiveReports.TextBox()
        Me.Shape20 = New DataDynamics.ActiveReports.Shape()
        Me.Shape21 = New DataDynamics.ActiveReports.Shape()
        Me.lblHeatBill = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.lblHeatPaidSepX = New DataDynamics.ActiveReports.Label()
        Me.lblPaidSeparately = New DataDynamics.ActiveReports.Label()
        Me.lblVendorName = New DataDynamics.ActiveReports.Label()
        Me.lblPaidInRentX = New DataDynamics.ActiveReports.Label()
        Me.lblPaidInRent = New DataDynamics.ActiveReports.Label()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.txtVendorName = New DataDynamics.ActiveReports.TextBox()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.txtBillingName = New DataDynamics.ActiveReports.TextBox()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.txtAccountNmbr = New DataDynamics.ActiveReports.TextBox()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.lblBenefit = New DataDynamics.ActiveReports.Label()
        Me.txtBenefit = New DataDynamics.ActiveReports.TextBox()
        Me.Line5 = New DataDynamics.ActiveReports.Line()
        Me.lblDateBenefit = New DataDynamics.ActiveReports.Label()
        Me.lblCrisis = New DataDynamics.ActiveReports.Label()
        Me.lblDateCrisis = New DataDynamics.ActiveReports.Label()
        Me.txtCrisis = New DataDynamics.ActiveReports.TextBox()
        Me.txtBenefitDate = New DataDynamics.ActiveReports.TextBox()
        Me.txtCrisisDate = New DataDynamics.ActiveReports.TextBox()
        Me.lblElectricBill = New DataDynamics.ActiveReports.Label()
        Me.Line6 = New DataDynamics.ActiveReports.Line()
        Me.lblElecPaidSepX = New DataDynamics.ActiveReports.Label()
        Me.Label52 = New DataDynamics.ActiveReports.Label()
        Me.Label53 = New DataDynamics.ActiveReports.Label()
        Me.lblElecPaidInRentX = New DataDynamics.ActiveReports.Label()
        Me.Label55 = New DataDynamics.ActiveReports.Label()
        Me.Line7 = New DataDynamics.ActiveReports.Line()
        Me.txtElecVendorName = New DataDynamics.ActiveReports.TextBox()
        Me.Label56 = New DataDynamics.ActiveReports.Label()
        Me.Line8 = New DataDynamics.ActiveReports.Line()
        Me.txtElecBillingName = New DataDynamics.ActiveReports.TextBox()
        Me.Label57 = New DataDynamics.ActiveReports.Label()
        Me.txtElecAccountNmbr = New DataDynamics.ActiveReports.TextBox()
        Me.Line9 = New DataDynamics.ActiveReports.Line()
        Me.Label58 = New DataDynamics.ActiveReports.Label()
        Me.txtElecBenefit = New DataDynamics.ActiveReports.TextBox()
        Me.Line10 = New DataDynamics.ActiveReports.Line()
        Me.Label59 = New DataDynamics.ActiveReports.Label()
        Me.Label61 = New DataDynamics.ActiveReports.Label()
        Me.Label62 = New DataDynamics.ActiveReports.Label()
        Me.txtElecCrisis = New DataDynamics.ActiveReports.TextBox()
        Me.txtElecDate = New DataDynamics.ActiveReports.TextBox()
        Me.txtElecCrisisDate = New DataDynamics.ActiveReports.TextBox()
        Me.lblCooling = New DataDynamics.ActiveReports.Label()
        Me.Label65 = New DataDynamics.ActiveReports.Label()
        Me.txtCooling = New DataDynamics.ActiveReports.TextBox()
        Me.txtCoolingDate = New DataDynamics.ActiveReports.TextBox()
        Me.Line11 = New DataDynamics.ActiveReports.Line()
        Me.Label67 = New DataDynamics.ActiveReports.Label()
        Me.lblFanX = New DataDynamics.ActiveReports.Label()
        Me.Label69 = New DataDynamics.ActiveReports.Label()
        Me.lblACX = New DataDynamics.ActiveReports.Label()
        Me.Label71 = New DataDynamics.ActiveReports.Label()
        Me.Line12 = New DataDynamics.ActiveReports.Line()
        Me.Line13 = New DataDynamics.ActiveReports.Line()
        Me.lblSFLabel = New DataDynamics.ActiveReports.Label()
        Me.Line14 = New DataDynamics.ActiveReports.Line()
        Me.Label73 = New DataDynamics.ActiveReports.Label()
        Me.txtSummerFillVendor = New DataDynamics.ActiveReports.TextBox()
        Me.Label74 = New DataDynamics.ActiveReports.Label()
        Me.txtSummerFillBillingName = New DataDynamics.ActiveReports.TextBox()
        Me.Label75 = New DataDynamics.ActiveReports.Label()
        Me.txtSummerFillAccountNmbr = New DataDynamics.ActiveReports.TextBox()
        Me.Label76 = New DataDynamics.ActiveReports.Label()
        Me.txtSummerFillBenefit = New DataDynamics.ActiveReports.TextBox()
        Me.Label77 = New DataDynamics.ActiveReports.Label()
        Me.txtSummerFillDate = New DataDynamics.ActiveReports.TextBox()
        Me.Shape22 = New DataDynamics.ActiveReports.Shape()
        Me.Label79 = New DataDynamics.ActiveReports.Label()
        Me.Line15 = New DataDynamics.ActiveReports.Line()
        Me.Line17 = New DataDynamics.ActiveReports.Line()
        Me.Label80 = New DataDynamics.ActiveReports.Label()
        Me.Line18 = New DataDynamics.ActiveReports.Line()
        Me.Line19 = New DataDynamics.ActiveReports.Line()
        Me.Shape23 = New DataDynamics.ActiveReports.Shape()
        Me.Label81 = New DataDynamics.ActiveReports.Label()
        Me.Label83 = New DataDynamics.ActiveReports.Label()
        Me.Shape24 = New DataDynamics.ActiveReports.Shape()
        Me.Label84 = New DataDynamics.ActiveReports.Label()
        Me.Label85 = New DataDynamics.ActiveReports.Label()
        Me.Shape25 = New DataDynamics.ActiveReports.Shape()
        Me.Label86 = New DataDynamics.ActiveReports.Label()
        Me.Label87 = New DataDynamics.ActiveReports.Label()
        Me.Shape26 = New DataDynamics.ActiveReports.Shape()
        Me.Label88 = New DataDynamics.ActiveReports.Label()
        Me.Label89 = New DataDynamics.ActiveReports.Label()
        Me.Shape27 = New DataDynamics.ActiveReports.Shape()
        Me.Label90 = New DataDynamics.ActiveReports.Label()
        Me.txtStatus = New DataDynamics.ActiveReports.TextBox()
        Me.Shape28 = New DataDynamics.ActiveReports.Shape()
        Me.Label91 = New DataDynamics.ActiveReports.Label()
        Me.Shape29 = New DataDynamics.ActiveReports.Shape()
        Me.Label92 = New DataDynamics.ActiveReports.Label()
        Me.Line20 = New DataDynamics.ActiveReports.Line()
        Me.Label93 = New DataDynamics.ActiveReports.Label()
        Me.Shape30 = New DataDynamics.ActiveReports.Shape()
        Me.Label94 = New DataDynamics.ActiveReports.Label()
        Me.Line21 = New DataDynamics.ActiveReports.Line()
        Me.Line22 = New DataDynamics.ActiveReports.Line()
        Me.lblCopy = New DataDynamics.ActiveReports.Label()
        Me.txtComment1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCommentDate1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCommentDate2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtComment2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCommentDate3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtComment3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtSignDate = New DataDynamics.ActiveReports.TextBox()
        Me.txtSignRelationship = New DataDynamics.ActiveReports.TextBox()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.lblSingleFX = New DataDynamics.ActiveReports.Label()
        Me.lblSingleF = New DataDynamics.ActiveReports.Label()
        Me.lblSingleMX = New DataDynamics.ActiveReports.Label()
        Me.lblSingleM = New DataDynamics.ActiveReports.Label()
        Me.lbl2ParentX = New DataDynamics.ActiveReports.Label()
        Me.lbl2Parent = New DataDynamics.ActiveReports.Label()
        Me.lblSinglePersonX = New DataDynamics.ActiveReports.Label()
        Me.lblSinglePerson = New DataDynamics.ActiveReports.Label()
        Me.lbl2AdultsX = New DataDynamics.ActiveReports.Label()
        Me.lbl2Adults = New DataDynamics.ActiveReports.Label()
        Me.lblNoChildren = New DataDynamics.ActiveReports.Label()
        Me.lblOtherX = New DataDynamics.ActiveReports.Label()
        Me.lblOther = New DataDynamics.ActiveReports.Label()
        Me.Label95 = New DataDynamics.ActiveReports.Label()
        Me.lblEthnicity = New DataDynamics.ActiveReports.Label()
        Me.txtEthnicity = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtEthnicity8 = New DataDynamics.ActiveReports.TextBox()
        Me.txtPovertyLevel = New DataDynamics.ActiveReports.TextBox()
        Me.Label44 = New DataDynamics.ActiveReports.Label()
        Me.lblLifelineLinkup = New DataDynamics.ActiveReports.Label()
        Me.lblHoosierRX = New DataDynamics.ActiveReports.Label()
        Me.Label98 = New DataDynamics.ActiveReports.Label()
        Me.Shape31 = New DataDynamics.ActiveReports.Shape()
        Me.Label99 = New DataDynamics.ActiveReports.Label()
        Me.Label100 = New DataDynamics.ActiveReports.Label()
        Me.Label101 = New DataDynamics.ActiveReports.Label()
        Me.Line23 = New DataDynamics.ActiveReports.Line()
        Me.txtBarCode = New DataDynamics.ActiveReports.TextBox()
        Me.Line24 = New DataDynamics.ActiveReports.Line()
        Me.lblInsurance = New DataDynamics.ActiveReports.Label()
        Me.txtHealthIns = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns6 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns7 = New DataDynamics.ActiveReports.TextBox()
        Me.txtHealthIns8 = New DataDynamics.ActiveReports.TextBox()
        Me.Shape4 = New DataDynamics.ActiveReports.Shape()
        Me.lblRaceCodes = New DataDynamics.ActiveReports.Label()
        Me.lblBlack = New DataDynamics.ActiveReports.Label()
        Me.lblAsian = New DataDynamics.ActiveReports.Label()
        Me.lblWhite = New DataDynamics.ActiveReports.Label()
        Me.lblHispanic = New DataDynamics.ActiveReports.Label()
        Me.Label102 = New DataDynamics.ActiveReports.Label()
        Me.lblOfficeX = New DataDynamics.ActiveReports.Label()
        Me.lblOffice = New DataDynamics.ActiveReports.Label()
        Me.lblMailInX = New DataDynamics.ActiveReports.Label()
        Me.lblMailIN = New DataDynamics.ActiveReports.Label()
        Me.lblHomeboundX = New DataDynamics.ActiveReports.Label()
        Me.lblHomebound = New DataDynamics.ActiveReports.Label()
        Me.txtBenefitTax = New DataDynamics.ActiveReports.TextBox()
        Me.txtCrisisTax = New DataDynamics.ActiveReports.TextBox()
        Me.txtElecCrisisTax = New DataDynamics.ActiveReports.TextBox()
        Me.txtCoolingTax = New DataDynamics.ActiveReports.TextBox()
        Me.txtElecBenefitTax = New DataDynamics.ActiveReports.TextBox()
        Me.txtSummerFillBenefitTax = New DataDynamics.ActiveReports.TextBox()
        Me.Label103 = New DataDynamics.ActiveReports.Label()
        Me.Label104 = New DataDynamics.ActiveReports.Label()
        Me.Label105 = New DataDynamics.ActiveReports.Label()
        Me.Label106 = New DataDynamics.ActiveReports.Label()
        Me.Label107 = New DataDynamics.ActiveReports.Label()
        Me.Label108 = New DataDynamics.ActiveReports.Label()
        Me.lblAdditionalMembers = New DataDynamics.ActiveReports.Label()
        Me.ShpProgramYear = New DataDynamics.ActiveReports.Shape()
        Me.LblProgramYear = New DataDynamics.ActiveReports.Label()
        Me.TxtProgramYear = New DataDynamics.ActiveReports.TextBox()
        Me.Picture2 = New DataDynamics.ActiveReports.Picture()
        Me.lblApplicationKey = New DataDynamics.ActiveReports.Label()
        Me.SRMembers = New DataDynamics.ActiveReports.SubReport()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppliedAt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHOHName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNofHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddressofHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneofHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppliedFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSummerFill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSummerCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEAPX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWAPX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSFX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSCX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHHMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMemberH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSexMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgeMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDOBMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEducationMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDisMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSSNMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVetMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncomeCodeMemb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAnnualIncomeMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRaceMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCodeMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualIncMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncomeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVeteransBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInterest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSelfEmployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOtherIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTANF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTANFCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonTANF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonTANFX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDwelling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHousing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeatFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMobileHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteSingle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOwn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblElectric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShelter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMobileHomeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteSingleX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSiteMutliX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOwnX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRentX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShelterX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonSubX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonSubHeatX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNonSubHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubNoHeatX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubNoHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubHeatX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKerosene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeroseneX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLPGasX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLPGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOilX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWoodX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblElectricX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaturalGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaturalGasX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCoalX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTANFX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeatIncludedNon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNotIncludedSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncluded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMatrixPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefrlWAP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefrlREACH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeatBill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeatPaidSepX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidSeparately, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVendorName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidInRentX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidInRent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendorName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBillingName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountNmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCrisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateCrisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCrisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBenefitDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCrisisDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblElectricBill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblElecPaidSepX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblElecPaidInRentX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecVendorName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecBillingName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecAccountNmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecCrisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecCrisisDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCooling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCooling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoolingDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFanX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblACX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSFLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillBillingName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillAccountNmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommentDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommentDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommentDate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSignDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSignRelationship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSingleFX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSingleF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSingleMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSingleM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2ParentX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2Parent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSinglePersonX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSinglePerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2AdultsX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2Adults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNoChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOtherX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEthnicity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPovertyLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLifelineLinkup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoosierRX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRaceCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAsian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHispanic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOfficeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOffice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMailInX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMailIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHomeboundX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHomebound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBenefitTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCrisisTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecCrisisTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoolingTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElecBenefitTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummerFillBenefitTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdditionalMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblApplicationKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Detail.ColumnSpacing = 0.0!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
#End Region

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

#Region "ActiveReport Designer generated code"
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.txtSexMembers2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.CanGrow = False
        Me.txtSexMembers2.Height = 0.1875!
        Me.txtSexMembers2.Left = 1.6875!
        Me.txtSexMembers2.Name = "txtSexMembers2"
        Me.txtSexMembers2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers2.Top = 1.8125!
        Me.txtSexMembers2.Width = 0.25!
        Me.txtAgeMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember2.CanGrow = False
        Me.txtAgeMember2.Height = 0.1875!
        Me.txtAgeMember2.Left = 2.6875!
        Me.txtAgeMember2.Name = "txtAgeMember2"
        Me.txtAgeMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember2.Top = 1.8125!
        Me.txtAgeMember2.Width = 0.25!
        Me.txtDOBMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.CanGrow = False
        Me.txtDOBMember2.Height = 0.1875!
        Me.txtDOBMember2.Left = 1.9375!
        Me.txtDOBMember2.Name = "txtDOBMember2"
        Me.txtDOBMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember2.Top = 1.8125!
        Me.txtDOBMember2.Width = 0.75!
        Me.txtEducationMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.CanGrow = False
        Me.txtEducationMember2.Height = 0.1875!
        Me.txtEducationMember2.Left = 2.9375!
        Me.txtEducationMember2.Name = "txtEducationMember2"
        Me.txtEducationMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember2.Top = 1.8125!
        Me.txtEducationMember2.Width = 0.25!
        Me.txtDisMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.CanGrow = False
        Me.txtDisMember2.Height = 0.1875!
        Me.txtDisMember2.Left = 3.1875!
        Me.txtDisMember2.Name = "txtDisMember2"
        Me.txtDisMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember2.Top = 1.8125!
        Me.txtDisMember2.Width = 0.25!
        Me.txtSSNMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.CanGrow = False
        Me.txtSSNMember2.Height = 0.1875!
        Me.txtSSNMember2.Left = 3.4375!
        Me.txtSSNMember2.Name = "txtSSNMember2"
        Me.txtSSNMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember2.Top = 1.8125!
        Me.txtSSNMember2.Width = 0.8125!
        Me.txtVetMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.CanGrow = False
        Me.txtVetMember2.Height = 0.1875!
        Me.txtVetMember2.Left = 4.25!
        Me.txtVetMember2.Name = "txtVetMember2"
        Me.txtVetMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember2.Top = 1.8125!
        Me.txtVetMember2.Width = 0.25!
        Me.txtIncomeCodeMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember2.CanGrow = False
        Me.txtIncomeCodeMember2.Height = 0.1875!
        Me.txtIncomeCodeMember2.Left = 4.5!
        Me.txtIncomeCodeMember2.Name = "txtIncomeCodeMember2"
        Me.txtIncomeCodeMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember2.Top = 1.8125!
        Me.txtIncomeCodeMember2.Width = 0.625!
        Me.txtAnnualIncMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember2.CanGrow = False
        Me.txtAnnualIncMember2.Height = 0.1875!
        Me.txtAnnualIncMember2.Left = 5.125!
        Me.txtAnnualIncMember2.Name = "txtAnnualIncMember2"
        Me.txtAnnualIncMember2.OutputFormat = resources.GetString("txtAnnualIncMember2.OutputFormat")
        Me.txtAnnualIncMember2.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember2.Top = 1.8125!
        Me.txtAnnualIncMember2.Width = 0.6875!
        Me.txtRaceMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.CanGrow = False
        Me.txtRaceMember2.Height = 0.1875!
        Me.txtRaceMember2.Left = 6.25!
        Me.txtRaceMember2.Name = "txtRaceMember2"
        Me.txtRaceMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember2.Top = 1.8125!
        Me.txtRaceMember2.Width = 0.375!
        Me.txtHHMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.CanGrow = False
        Me.txtHHMember3.Height = 0.1875!
        Me.txtHHMember3.Left = 0.1875!
        Me.txtHHMember3.Name = "txtHHMember3"
        Me.txtHHMember3.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember3.Top = 2.0!
        Me.txtHHMember3.Width = 1.5!
        Me.lbl3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Height = 0.1875!
        Me.lbl3.HyperLink = Nothing
        Me.lbl3.Left = 0.0625!
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl3.Text = "3"
        Me.lbl3.Top = 2.0!
        Me.lbl3.Width = 0.125!
        Me.txtSexMembers3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.CanGrow = False
        Me.txtSexMembers3.Height = 0.1875!
        Me.txtSexMembers3.Left = 1.6875!
        Me.txtSexMembers3.Name = "txtSexMembers3"
        Me.txtSexMembers3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers3.Top = 2.0!
        Me.txtSexMembers3.Width = 0.25!
        Me.txtAgeMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember3.CanGrow = False
        Me.txtAgeMember3.Height = 0.1875!
        Me.txtAgeMember3.Left = 2.6875!
        Me.txtAgeMember3.Name = "txtAgeMember3"
        Me.txtAgeMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember3.Top = 2.0!
        Me.txtAgeMember3.Width = 0.25!
        Me.txtDOBMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.CanGrow = False
        Me.txtDOBMember3.Height = 0.1875!
        Me.txtDOBMember3.Left = 1.9375!
        Me.txtDOBMember3.Name = "txtDOBMember3"
        Me.txtDOBMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember3.Top = 2.0!
        Me.txtDOBMember3.Width = 0.75!
        Me.txtEducationMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.CanGrow = False
        Me.txtEducationMember3.Height = 0.1875!
        Me.txtEducationMember3.Left = 2.9375!
        Me.txtEducationMember3.Name = "txtEducationMember3"
        Me.txtEducationMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember3.Top = 2.0!
        Me.txtEducationMember3.Width = 0.25!
        Me.txtDisMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.CanGrow = False
        Me.txtDisMember3.Height = 0.1875!
        Me.txtDisMember3.Left = 3.1875!
        Me.txtDisMember3.Name = "txtDisMember3"
        Me.txtDisMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember3.Top = 2.0!
        Me.txtDisMember3.Width = 0.25!
        Me.txtSSNMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.CanGrow = False
        Me.txtSSNMember3.Height = 0.1875!
        Me.txtSSNMember3.Left = 3.4375!
        Me.txtSSNMember3.Name = "txtSSNMember3"
        Me.txtSSNMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember3.Top = 2.0!
        Me.txtSSNMember3.Width = 0.8125!
        Me.txtVetMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.CanGrow = False
        Me.txtVetMember3.Height = 0.1875!
        Me.txtVetMember3.Left = 4.25!
        Me.txtVetMember3.Name = "txtVetMember3"
        Me.txtVetMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember3.Top = 2.0!
        Me.txtVetMember3.Width = 0.25!
        Me.txtIncomeCodeMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember3.CanGrow = False
        Me.txtIncomeCodeMember3.Height = 0.1875!
        Me.txtIncomeCodeMember3.Left = 4.5!
        Me.txtIncomeCodeMember3.Name = "txtIncomeCodeMember3"
        Me.txtIncomeCodeMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember3.Top = 2.0!
        Me.txtIncomeCodeMember3.Width = 0.625!
        Me.txtAnnualIncMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember3.CanGrow = False
        Me.txtAnnualIncMember3.Height = 0.1875!
        Me.txtAnnualIncMember3.Left = 5.125!
        Me.txtAnnualIncMember3.Name = "txtAnnualIncMember3"
        Me.txtAnnualIncMember3.OutputFormat = resources.GetString("txtAnnualIncMember3.OutputFormat")
        Me.txtAnnualIncMember3.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember3.Top = 2.0!
        Me.txtAnnualIncMember3.Width = 0.6875!
        Me.txtRaceMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.CanGrow = False
        Me.txtRaceMember3.Height = 0.1875!
        Me.txtRaceMember3.Left = 6.25!
        Me.txtRaceMember3.Name = "txtRaceMember3"
        Me.txtRaceMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember3.Top = 2.0!
        Me.txtRaceMember3.Width = 0.375!
        Me.txtHHMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.CanGrow = False
        Me.txtHHMember4.Height = 0.1875!
        Me.txtHHMember4.Left = 0.1875!
        Me.txtHHMember4.Name = "txtHHMember4"
        Me.txtHHMember4.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember4.Top = 2.1875!
        Me.txtHHMember4.Width = 1.5!
        Me.lbl4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Height = 0.1875!
        Me.lbl4.HyperLink = Nothing
        Me.lbl4.Left = 0.0625!
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl4.Text = "4"
        Me.lbl4.Top = 2.1875!
        Me.lbl4.Width = 0.125!
        Me.txtSexMembers4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.CanGrow = False
        Me.txtSexMembers4.Height = 0.1875!
        Me.txtSexMembers4.Left = 1.6875!
        Me.txtSexMembers4.Name = "txtSexMembers4"
        Me.txtSexMembers4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers4.Top = 2.1875!
        Me.txtSexMembers4.Width = 0.25!
        Me.txtAgeMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember4.CanGrow = False
        Me.txtAgeMember4.Height = 0.1875!
        Me.txtAgeMember4.Left = 2.6875!
        Me.txtAgeMember4.Name = "txtAgeMember4"
        Me.txtAgeMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember4.Top = 2.1875!
        Me.txtAgeMember4.Width = 0.25!
        Me.txtDOBMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.CanGrow = False
        Me.txtDOBMember4.Height = 0.1875!
        Me.txtDOBMember4.Left = 1.9375!
        Me.txtDOBMember4.Name = "txtDOBMember4"
        Me.txtDOBMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember4.Top = 2.1875!
        Me.txtDOBMember4.Width = 0.75!
        Me.txtEducationMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.CanGrow = False
        Me.txtEducationMember4.Height = 0.1875!
        Me.txtEducationMember4.Left = 2.9375!
        Me.txtEducationMember4.Name = "txtEducationMember4"
        Me.txtEducationMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember4.Top = 2.1875!
        Me.txtEducationMember4.Width = 0.25!
        Me.txtDisMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.CanGrow = False
        Me.txtDisMember4.Height = 0.1875!
        Me.txtDisMember4.Left = 3.1875!
        Me.txtDisMember4.Name = "txtDisMember4"
        Me.txtDisMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember4.Top = 2.1875!
        Me.txtDisMember4.Width = 0.25!
        Me.txtSSNMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.CanGrow = False
        Me.txtSSNMember4.Height = 0.1875!
        Me.txtSSNMember4.Left = 3.4375!
        Me.txtSSNMember4.Name = "txtSSNMember4"
        Me.txtSSNMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember4.Top = 2.1875!
        Me.txtSSNMember4.Width = 0.8125!
        Me.txtVetMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.CanGrow = False
        Me.txtVetMember4.Height = 0.1875!
        Me.txtVetMember4.Left = 4.25!
        Me.txtVetMember4.Name = "txtVetMember4"
        Me.txtVetMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember4.Top = 2.1875!
        Me.txtVetMember4.Width = 0.25!
        Me.txtIncomeCodeMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember4.CanGrow = False
        Me.txtIncomeCodeMember4.Height = 0.1875!
        Me.txtIncomeCodeMember4.Left = 4.5!
        Me.txtIncomeCodeMember4.Name = "txtIncomeCodeMember4"
        Me.txtIncomeCodeMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember4.Top = 2.1875!
        Me.txtIncomeCodeMember4.Width = 0.625!
        Me.txtAnnualIncMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember4.CanGrow = False
        Me.txtAnnualIncMember4.Height = 0.1875!
        Me.txtAnnualIncMember4.Left = 5.125!
        Me.txtAnnualIncMember4.Name = "txtAnnualIncMember4"
        Me.txtAnnualIncMember4.OutputFormat = resources.GetString("txtAnnualIncMember4.OutputFormat")
        Me.txtAnnualIncMember4.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember4.Top = 2.1875!
        Me.txtAnnualIncMember4.Width = 0.6875!
        Me.txtRaceMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.CanGrow = False
        Me.txtRaceMember4.Height = 0.1875!
        Me.txtRaceMember4.Left = 6.25!
        Me.txtRaceMember4.Name = "txtRaceMember4"
        Me.txtRaceMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember4.Top = 2.1875!
        Me.txtRaceMember4.Width = 0.375!
        Me.txtHHMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.CanGrow = False
        Me.txtHHMember5.Height = 0.1875!
        Me.txtHHMember5.Left = 0.1875!
        Me.txtHHMember5.Name = "txtHHMember5"
        Me.txtHHMember5.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember5.Top = 2.375!
        Me.txtHHMember5.Width = 1.5!
        Me.lbl5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Height = 0.1875!
        Me.lbl5.HyperLink = Nothing
        Me.lbl5.Left = 0.0625!
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl5.Text = "5"
        Me.lbl5.Top = 2.375!
        Me.lbl5.Width = 0.125!
        Me.txtSexMembers5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.CanGrow = False
        Me.txtSexMembers5.Height = 0.1875!
        Me.txtSexMembers5.Left = 1.6875!
        Me.txtSexMembers5.Name = "txtSexMembers5"
        Me.txtSexMembers5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers5.Top = 2.375!
        Me.txtSexMembers5.Width = 0.25!
        Me.txtAgeMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember5.CanGrow = False
        Me.txtAgeMember5.Height = 0.1875!
        Me.txtAgeMember5.Left = 2.6875!
        Me.txtAgeMember5.Name = "txtAgeMember5"
        Me.txtAgeMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember5.Top = 2.375!
        Me.txtAgeMember5.Width = 0.25!
        Me.txtDOBMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.CanGrow = False
        Me.txtDOBMember5.Height = 0.1875!
        Me.txtDOBMember5.Left = 1.9375!
        Me.txtDOBMember5.Name = "txtDOBMember5"
        Me.txtDOBMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember5.Top = 2.375!
        Me.txtDOBMember5.Width = 0.75!
        Me.txtEducationMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.CanGrow = False
        Me.txtEducationMember5.Height = 0.1875!
        Me.txtEducationMember5.Left = 2.9375!
        Me.txtEducationMember5.Name = "txtEducationMember5"
        Me.txtEducationMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember5.Top = 2.375!
        Me.txtEducationMember5.Width = 0.25!
        Me.txtDisMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.CanGrow = False
        Me.txtDisMember5.Height = 0.1875!
        Me.txtDisMember5.Left = 3.1875!
        Me.txtDisMember5.Name = "txtDisMember5"
        Me.txtDisMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember5.Top = 2.375!
        Me.txtDisMember5.Width = 0.25!
        Me.txtSSNMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.CanGrow = False
        Me.txtSSNMember5.Height = 0.1875!
        Me.txtSSNMember5.Left = 3.4375!
        Me.txtSSNMember5.Name = "txtSSNMember5"
        Me.txtSSNMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember5.Top = 2.375!
        Me.txtSSNMember5.Width = 0.8125!
        Me.txtVetMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.CanGrow = False
        Me.txtVetMember5.Height = 0.1875!
        Me.txtVetMember5.Left = 4.25!
        Me.txtVetMember5.Name = "txtVetMember5"
        Me.txtVetMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember5.Top = 2.375!
        Me.txtVetMember5.Width = 0.25!
        Me.txtIncomeCodeMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember5.CanGrow = False
        Me.txtIncomeCodeMember5.Height = 0.1875!
        Me.txtIncomeCodeMember5.Left = 4.5!
        Me.txtIncomeCodeMember5.Name = "txtIncomeCodeMember5"
        Me.txtIncomeCodeMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember5.Top = 2.375!
        Me.txtIncomeCodeMember5.Width = 0.625!
        Me.txtAnnualIncMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember5.CanGrow = False
        Me.txtAnnualIncMember5.Height = 0.1875!
        Me.txtAnnualIncMember5.Left = 5.125!
        Me.txtAnnualIncMember5.Name = "txtAnnualIncMember5"
        Me.txtAnnualIncMember5.OutputFormat = resources.GetString("txtAnnualIncMember5.OutputFormat")
        Me.txtAnnualIncMember5.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember5.Top = 2.375!
        Me.txtAnnualIncMember5.Width = 0.6875!
        Me.txtRaceMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.CanGrow = False
        Me.txtRaceMember5.Height = 0.1875!
        Me.txtRaceMember5.Left = 6.25!
        Me.txtRaceMember5.Name = "txtRaceMember5"
        Me.txtRaceMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember5.Top = 2.375!
        Me.txtRaceMember5.Width = 0.375!
        Me.txtHHMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.CanGrow = False
        Me.txtHHMember6.Height = 0.1875!
        Me.txtHHMember6.Left = 0.1875!
        Me.txtHHMember6.Name = "txtHHMember6"
        Me.txtHHMember6.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember6.Top = 2.5625!
        Me.txtHHMember6.Width = 1.5!
        Me.lbl6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Height = 0.1875!
        Me.lbl6.HyperLink = Nothing
        Me.lbl6.Left = 0.0625!
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl6.Text = "6"
        Me.lbl6.Top = 2.5625!
        Me.lbl6.Width = 0.125!
        Me.txtSexMembers6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.CanGrow = False
        Me.txtSexMembers6.Height = 0.1875!
        Me.txtSexMembers6.Left = 1.6875!
        Me.txtSexMembers6.Name = "txtSexMembers6"
        Me.txtSexMembers6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers6.Top = 2.5625!
        Me.txtSexMembers6.Width = 0.25!
        Me.txtAgeMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember6.CanGrow = False
        Me.txtAgeMember6.Height = 0.1875!
        Me.txtAgeMember6.Left = 2.6875!
        Me.txtAgeMember6.Name = "txtAgeMember6"
        Me.txtAgeMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember6.Top = 2.5625!
        Me.txtAgeMember6.Width = 0.25!
        Me.txtDOBMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.CanGrow = False
        Me.txtDOBMember6.Height = 0.1875!
        Me.txtDOBMember6.Left = 1.9375!
        Me.txtDOBMember6.Name = "txtDOBMember6"
        Me.txtDOBMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember6.Top = 2.5625!
        Me.txtDOBMember6.Width = 0.75!
        Me.txtEducationMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.CanGrow = False
        Me.txtEducationMember6.Height = 0.1875!
        Me.txtEducationMember6.Left = 2.9375!
        Me.txtEducationMember6.Name = "txtEducationMember6"
        Me.txtEducationMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember6.Top = 2.5625!
        Me.txtEducationMember6.Width = 0.25!
        Me.txtDisMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.CanGrow = False
        Me.txtDisMember6.Height = 0.1875!
        Me.txtDisMember6.Left = 3.1875!
        Me.txtDisMember6.Name = "txtDisMember6"
        Me.txtDisMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember6.Top = 2.5625!
        Me.txtDisMember6.Width = 0.25!
        Me.txtSSNMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.CanGrow = False
        Me.txtSSNMember6.Height = 0.1875!
        Me.txtSSNMember6.Left = 3.4375!
        Me.txtSSNMember6.Name = "txtSSNMember6"
        Me.txtSSNMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember6.Top = 2.5625!
        Me.txtSSNMember6.Width = 0.8125!
        Me.txtVetMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.CanGrow = False
        Me.txtVetMember6.Height = 0.1875!
    End Sub

#End Region

    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.lblNonSubHeat.Left = 7.0625!
        Me.lblNonSubHeat.Name = "lblNonSubHeat"
        Me.lblNonSubHeat.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNonSubHeat.Text = "Non-Subsidized"
        Me.lblNonSubHeat.Top = 2.0!
        Me.lblNonSubHeat.Width = 0.6875!
        Me.lblSubNoHeatX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubNoHeatX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubNoHeatX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubNoHeatX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubNoHeatX.Height = 0.125!
        Me.lblSubNoHeatX.HyperLink = Nothing
        Me.lblSubNoHeatX.Left = 6.9375!
        Me.lblSubNoHeatX.Name = "lblSubNoHeatX"
        Me.lblSubNoHeatX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSubNoHeatX.Text = ""
        Me.lblSubNoHeatX.Top = 2.25!
        Me.lblSubNoHeatX.Width = 0.125!
        Me.lblSubNoHeat.Height = 0.125!
        Me.lblSubNoHeat.HyperLink = Nothing
        Me.lblSubNoHeat.Left = 7.0625!
        Me.lblSubNoHeat.Name = "lblSubNoHeat"
        Me.lblSubNoHeat.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSubNoHeat.Text = "Subsidized/Heat"
        Me.lblSubNoHeat.Top = 2.25!
        Me.lblSubNoHeat.Width = 0.6875!
        Me.lblSubHeat.Height = 0.125!
        Me.lblSubHeat.HyperLink = Nothing
        Me.lblSubHeat.Left = 7.0625!
        Me.lblSubHeat.Name = "lblSubHeat"
        Me.lblSubHeat.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSubHeat.Text = "Subsidized Heat"
        Me.lblSubHeat.Top = 2.5!
        Me.lblSubHeat.Width = 0.6875!
        Me.lblSubHeatX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubHeatX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubHeatX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubHeatX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSubHeatX.Height = 0.125!
        Me.lblSubHeatX.HyperLink = Nothing
        Me.lblSubHeatX.Left = 6.9375!
        Me.lblSubHeatX.Name = "lblSubHeatX"
        Me.lblSubHeatX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSubHeatX.Text = ""
        Me.lblSubHeatX.Top = 2.5!
        Me.lblSubHeatX.Width = 0.125!
        Me.lblKerosene.Height = 0.125!
        Me.lblKerosene.HyperLink = Nothing
        Me.lblKerosene.Left = 7.0625!
        Me.lblKerosene.Name = "lblKerosene"
        Me.lblKerosene.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblKerosene.Text = "Kerosene"
        Me.lblKerosene.Top = 3.0625!
        Me.lblKerosene.Width = 0.5625!
        Me.lblKeroseneX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKeroseneX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKeroseneX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKeroseneX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKeroseneX.Height = 0.125!
        Me.lblKeroseneX.HyperLink = Nothing
        Me.lblKeroseneX.Left = 6.9375!
        Me.lblKeroseneX.Name = "lblKeroseneX"
        Me.lblKeroseneX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblKeroseneX.Text = ""
        Me.lblKeroseneX.Top = 3.0625!
        Me.lblKeroseneX.Width = 0.125!
        Me.lblLPGasX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLPGasX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLPGasX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLPGasX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLPGasX.Height = 0.125!
        Me.lblLPGasX.HyperLink = Nothing
        Me.lblLPGasX.Left = 6.9375!
        Me.lblLPGasX.Name = "lblLPGasX"
        Me.lblLPGasX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblLPGasX.Text = ""
        Me.lblLPGasX.Top = 3.1875!
        Me.lblLPGasX.Width = 0.125!
        Me.lblLPGas.Height = 0.125!
        Me.lblLPGas.HyperLink = Nothing
        Me.lblLPGas.Left = 7.0625!
        Me.lblLPGas.Name = "lblLPGas"
        Me.lblLPGas.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblLPGas.Text = "LP Gas"
        Me.lblLPGas.Top = 3.1875!
        Me.lblLPGas.Width = 0.5625!
        Me.lblOilX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOilX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOilX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOilX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOilX.Height = 0.125!
        Me.lblOilX.HyperLink = Nothing
        Me.lblOilX.Left = 6.9375!
        Me.lblOilX.Name = "lblOilX"
        Me.lblOilX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblOilX.Text = ""
        Me.lblOilX.Top = 3.3125!
        Me.lblOilX.Width = 0.125!
        Me.lblOil.Height = 0.125!
        Me.lblOil.HyperLink = Nothing
        Me.lblOil.Left = 7.0625!
        Me.lblOil.Name = "lblOil"
        Me.lblOil.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOil.Text = "Oil"
        Me.lblOil.Top = 3.3125!
        Me.lblOil.Width = 0.5625!
        Me.lblWoodX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWoodX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWoodX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWoodX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblWoodX.Height = 0.125!
        Me.lblWoodX.HyperLink = Nothing
        Me.lblWoodX.Left = 6.9375!
        Me.lblWoodX.Name = "lblWoodX"
        Me.lblWoodX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblWoodX.Text = ""
        Me.lblWoodX.Top = 3.4375!
        Me.lblWoodX.Width = 0.125!
        Me.lblWood.Height = 0.125!
        Me.lblWood.HyperLink = Nothing
        Me.lblWood.Left = 7.0625!
        Me.lblWood.Name = "lblWood"
        Me.lblWood.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblWood.Text = "Wood"
        Me.lblWood.Top = 3.4375!
        Me.lblWood.Width = 0.5625!
        Me.lblElectricX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElectricX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElectricX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElectricX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElectricX.Height = 0.125!
        Me.lblElectricX.HyperLink = Nothing
        Me.lblElectricX.Left = 6.9375!
        Me.lblElectricX.Name = "lblElectricX"
        Me.lblElectricX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblElectricX.Text = ""
        Me.lblElectricX.Top = 3.6875!
        Me.lblElectricX.Width = 0.125!
        Me.lblNaturalGas.Height = 0.125!
        Me.lblNaturalGas.HyperLink = Nothing
        Me.lblNaturalGas.Left = 7.0625!
        Me.lblNaturalGas.Name = "lblNaturalGas"
        Me.lblNaturalGas.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNaturalGas.Text = "Natural Gas"
        Me.lblNaturalGas.Top = 3.8125!
        Me.lblNaturalGas.Width = 0.5625!
        Me.lblNaturalGasX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNaturalGasX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNaturalGasX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNaturalGasX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNaturalGasX.Height = 0.125!
        Me.lblNaturalGasX.HyperLink = Nothing
        Me.lblNaturalGasX.Left = 6.9375!
        Me.lblNaturalGasX.Name = "lblNaturalGasX"
        Me.lblNaturalGasX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNaturalGasX.Text = ""
        Me.lblNaturalGasX.Top = 3.8125!
        Me.lblNaturalGasX.Width = 0.125!
        Me.lblCoalX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblCoalX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblCoalX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblCoalX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblCoalX.Height = 0.125!
        Me.lblCoalX.HyperLink = Nothing
        Me.lblCoalX.Left = 6.9375!
        Me.lblCoalX.Name = "lblCoalX"
        Me.lblCoalX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblCoalX.Text = ""
        Me.lblCoalX.Top = 3.5625!
        Me.lblCoalX.Width = 0.125!
        Me.lblCoal.Height = 0.125!
        Me.lblCoal.HyperLink = Nothing
        Me.lblCoal.Left = 7.0625!
        Me.lblCoal.Name = "lblCoal"
        Me.lblCoal.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblCoal.Text = "Coal"
        Me.lblCoal.Top = 3.5625!
        Me.lblCoal.Width = 0.5625!
        Me.Label35.Height = 0.1500001!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 6.11!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "ddo-char-set: 1; font-weight: normal; font-size: 7pt"
        Me.Label35.Text = "Secondary Fuel:"
        Me.Label35.Top = 4.06!
        Me.Label35.Width = 0.75!
        Me.lblTANFX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTANFX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTANFX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTANFX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTANFX.Height = 0.125!
        Me.lblTANFX.HyperLink = Nothing
        Me.lblTANFX.Left = 6.9375!
        Me.lblTANFX.Name = "lblTANFX"
        Me.lblTANFX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblTANFX.Text = ""
        Me.lblTANFX.Top = 0.25!
        Me.lblTANFX.Width = 0.125!
        Me.Label38.Height = 0.125!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 22.3125!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "ddo-char-set: 0; font-weight: bold; font-size: 8.25pt"
        Me.Label38.Text = "X"
        Me.Label38.Top = 15.5!
        Me.Label38.Width = 0.125!
        Me.Label39.Height = 0.125!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 22.4375!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label39.Text = "Native American"
        Me.Label39.Top = 15.5!
        Me.Label39.Width = 0.9375!
        Me.txtSecondaryFuel.Height = 0.1875!
        Me.txtSecondaryFuel.Left = 6.9375!
        Me.txtSecondaryFuel.Name = "txtSecondaryFuel"
        Me.txtSecondaryFuel.Style = "ddo-char-set: 1; font-size: 6pt"
        Me.txtSecondaryFuel.Top = 4.0625!
        Me.txtSecondaryFuel.Width = 0.6875!
        Me.lblHeatIncludedNon.Height = 0.125!
        Me.lblHeatIncludedNon.HyperLink = Nothing
        Me.lblHeatIncludedNon.Left = 7.1875!
        Me.lblHeatIncludedNon.Name = "lblHeatIncludedNon"
        Me.lblHeatIncludedNon.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblHeatIncludedNon.Text = "Heat Included"
        Me.lblHeatIncludedNon.Top = 2.125!
        Me.lblHeatIncludedNon.Width = 0.5625!
        Me.lblNotIncludedSub.Height = 0.125!
        Me.lblNotIncludedSub.HyperLink = Nothing
        Me.lblNotIncludedSub.Left = 7.1875!
        Me.lblNotIncludedSub.Name = "lblNotIncludedSub"
        Me.lblNotIncludedSub.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNotIncludedSub.Text = "Not Included"
        Me.lblNotIncludedSub.Top = 2.375!
        Me.lblNotIncludedSub.Width = 0.5625!
        Me.lblIncluded.Height = 0.125!
        Me.lblIncluded.HyperLink = Nothing
        Me.lblIncluded.Left = 7.1875!
        Me.lblIncluded.Name = "lblIncluded"
        Me.lblIncluded.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblIncluded.Text = "Included"
        Me.lblIncluded.Top = 2.625!
        Me.lblIncluded.Width = 0.4375!
        Me.Shape13.Height = 1.375!
        Me.Shape13.Left = 7.75!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 9.999999!
        Me.Shape13.Top = 0.0!
        Me.Shape13.Width = 0.875!
        Me.Shape14.Height = 0.3125!
        Me.Shape14.Left = 8.625!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 9.999999!
        Me.Shape14.Top = 0.0!
        Me.Shape14.Width = 1.75!
        Me.Label42.Height = 0.125!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 8.6875!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label42.Text = "Date Refrl to WAP or Date Wx'ed"
        Me.Label42.Top = 0.04!
        Me.Label42.Width = 1.3125!
        Me.Shape15.Height = 0.25!
        Me.Shape15.Left = 8.625!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 9.999999!
        Me.Shape15.Top = 0.3125!
        Me.Shape15.Width = 1.75!
        Me.Label43.Height = 0.125!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 8.6875!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label43.Text = "Date Refrl to Family Devel."
        Me.Label43.Top = 0.355!
        Me.Label43.Width = 1.0625!
        Me.Shape16.Height = 0.25!
        Me.Shape16.Left = 8.625!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = 9.999999!
        Me.Shape16.Top = 0.5625!
        Me.Shape16.Width = 1.75!
        Me.Shape17.Height = 0.3125!
        Me.Shape17.Left = 8.625!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = 9.999999!
        Me.Shape17.Top = 0.8125!
        Me.Shape17.Width = 1.75!
        Me.Label45.Height = 0.3125!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 8.6875!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label45.Text = "Would you like to receive information on HoosierRx, Indiana's Drug Prescription " & _
            "Program?"
        Me.Label45.Top = 0.83!
        Me.Label45.Width = 1.5625!
        Me.Shape18.Height = 0.25!
        Me.Shape18.Left = 8.625!
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = 9.999999!
        Me.Shape18.Top = 1.125!
        Me.Shape18.Width = 1.75!
        Me.Label46.Height = 0.1749999!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 8.6875!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "ddo-char-set: 1; text-decoration: none; font-weight: bold; font-size: 8pt"
        Me.Label46.Text = "Total Matrix Points:"
        Me.Label46.Top = 1.1875!
        Me.Label46.Width = 1.125!
        Me.txtMatrixPoints.Height = 0.1875!
        Me.txtMatrixPoints.Left = 9.875!
        Me.txtMatrixPoints.Name = "txtMatrixPoints"
        Me.txtMatrixPoints.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtMatrixPoints.Top = 1.1875!
        Me.txtMatrixPoints.Width = 0.4375!
        Me.txtRefrlWAP.Height = 0.125!
        Me.txtRefrlWAP.Left = 9.3125!
        Me.txtRefrlWAP.Name = "txtRefrlWAP"
        Me.txtRefrlWAP.OutputFormat = resources.GetString("txtRefrlWAP.OutputFormat")
        Me.txtRefrlWAP.Style = "ddo-char-set: 1; font-size: 6pt"
        Me.txtRefrlWAP.Top = 0.1875!
        Me.txtRefrlWAP.Width = 0.75!
        Me.txtRefrlREACH.Height = 0.125!
        Me.txtRefrlREACH.Left = 9.75!
        Me.txtRefrlREACH.Name = "txtRefrlREACH"
        Me.txtRefrlREACH.OutputFormat = resources.GetString("txtRefrlREACH.OutputFormat")
        Me.txtRefrlREACH.Style = "ddo-char-set: 1; font-size: 6pt"
        Me.txtRefrlREACH.Top = 0.3555!
        Me.txtRefrlREACH.Width = 0.5625!
        Me.Shape20.Height = 2.0625!
        Me.Shape20.Left = 7.75!
        Me.Shape20.LineWeight = 4.0!
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = 9.999999!
        Me.Shape20.Top = 2.875!
        Me.Shape20.Width = 2.625!
        Me.Shape21.Height = 1.3125!
        Me.Shape21.Left = 7.75!
        Me.Shape21.LineWeight = 4.0!
        Me.Shape21.Name = "Shape21"
        Me.Shape21.RoundingRadius = 9.999999!
        Me.Shape21.Top = 4.9375!
        Me.Shape21.Width = 2.625!
        Me.lblHeatBill.Height = 0.1875!
        Me.lblHeatBill.HyperLink = Nothing
        Me.lblHeatBill.Left = 7.8125!
        Me.lblHeatBill.Name = "lblHeatBill"
        Me.lblHeatBill.Style = "ddo-char-set: 1; text-decoration: underline; font-weight: bold; font-size: 6pt"
        Me.lblHeatBill.Text = "Heat Bill"
        Me.lblHeatBill.Top = 1.4375!
        Me.lblHeatBill.Width = 0.5625!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 7.75!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.625!
        Me.Line1.Width = 2.625!
        Me.Line1.X1 = 7.75!
        Me.Line1.X2 = 10.375!
        Me.Line1.Y1 = 1.625!
        Me.Line1.Y2 = 1.625!
        Me.lblHeatPaidSepX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHeatPaidSepX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHeatPaidSepX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHeatPaidSepX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHeatPaidSepX.Height = 0.125!
        Me.lblHeatPaidSepX.HyperLink = Nothing
        Me.lblHeatPaidSepX.Left = 8.625!
        Me.lblHeatPaidSepX.Name = "lblHeatPaidSepX"
        Me.lblHeatPaidSepX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblHeatPaidSepX.Text = ""
        Me.lblHeatPaidSepX.Top = 1.4375!
        Me.lblHeatPaidSepX.Width = 0.125!
        Me.lblPaidSeparately.Height = 0.1875!
        Me.lblPaidSeparately.HyperLink = Nothing
        Me.lblPaidSeparately.Left = 8.8125!
        Me.lblPaidSeparately.Name = "lblPaidSeparately"
        Me.lblPaidSeparately.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblPaidSeparately.Text = "Paid Separately"
        Me.lblPaidSeparately.Top = 1.4375!
        Me.lblPaidSeparately.Width = 0.6875!
        Me.lblVendorName.Height = 0.125!
        Me.lblVendorName.HyperLink = Nothing
        Me.lblVendorName.Left = 7.8125!
        Me.lblVendorName.Name = "lblVendorName"
        Me.lblVendorName.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblVendorName.Text = "Name of Vendor"
        Me.lblVendorName.Top = 1.6875!
        Me.lblVendorName.Width = 0.6875!
        Me.lblPaidInRentX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblPaidInRentX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblPaidInRentX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblPaidInRentX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblPaidInRentX.Height = 0.125!
        Me.lblPaidInRentX.HyperLink = Nothing
        Me.lblPaidInRentX.Left = 9.6875!
        Me.lblPaidInRentX.Name = "lblPaidInRentX"
        Me.lblPaidInRentX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblPaidInRentX.Text = ""
        Me.lblPaidInRentX.Top = 1.4375!
        Me.lblPaidInRentX.Width = 0.125!
        Me.lblPaidInRent.Height = 0.1875!
        Me.lblPaidInRent.HyperLink = Nothing
        Me.lblPaidInRent.Left = 9.875!
        Me.lblPaidInRent.Name = "lblPaidInRent"
        Me.lblPaidInRent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblPaidInRent.Text = "In Rent"
        Me.lblPaidInRent.Top = 1.4375!
        Me.lblPaidInRent.Width = 0.375!
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 7.75!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.875!
        Me.Line2.Width = 2.625!
        Me.Line2.X1 = 7.75!
        Me.Line2.X2 = 10.375!
        Me.Line2.Y1 = 1.875!
        Me.Line2.Y2 = 1.875!
        Me.txtVendorName.CanGrow = False
        Me.txtVendorName.Height = 0.1875!
        Me.txtVendorName.Left = 8.5625!
        Me.txtVendorName.Name = "txtVendorName"
        Me.txtVendorName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtVendorName.Top = 1.6875!
        Me.txtVendorName.Width = 1.75!
        Me.Label48.Height = 0.1875!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 7.8125!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label48.Text = "Billing name"
        Me.Label48.Top = 1.9375!
        Me.Label48.Width = 0.5!
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 7.75!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.125!
        Me.Line3.Width = 2.625!
        Me.Line3.X1 = 7.75!
        Me.Line3.X2 = 10.375!
        Me.Line3.Y1 = 2.125!
        Me.Line3.Y2 = 2.125!
        Me.txtBillingName.CanGrow = False
        Me.txtBillingName.Height = 0.1875!
        Me.txtBillingName.Left = 8.5625!
        Me.txtBillingName.Name = "txtBillingName"
        Me.txtBillingName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtBillingName.Top = 1.9375!
        Me.txtBillingName.Width = 1.75!
        Me.Label49.Height = 0.1875!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 7.8125!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label49.Text = "Account number"
        Me.Label49.Top = 2.1875!
        Me.Label49.Width = 0.6875!
        Me.txtAccountNmbr.CanGrow = False
        Me.txtAccountNmbr.Height = 0.1875!
        Me.txtAccountNmbr.Left = 8.625!
        Me.txtAccountNmbr.Name = "txtAccountNmbr"
        Me.txtAccountNmbr.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtAccountNmbr.Top = 2.1875!
        Me.txtAccountNmbr.Width = 1.6875!
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 7.75!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.375!
        Me.Line4.Width = 2.625!
        Me.Line4.X1 = 7.75!
        Me.Line4.X2 = 10.375!
        Me.Line4.Y1 = 2.375!
        Me.Line4.Y2 = 2.375!
        Me.lblBenefit.Height = 0.1875!
        Me.lblBenefit.HyperLink = Nothing
        Me.lblBenefit.Left = 7.825!
        Me.lblBenefit.Name = "lblBenefit"
        Me.lblBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblBenefit.Text = "Benefit $"
        Me.lblBenefit.Top = 2.4375!
        Me.lblBenefit.Width = 0.375!
        Me.txtBenefit.CanGrow = False
        Me.txtBenefit.Height = 0.1875!
        Me.txtBenefit.Left = 8.22!
        Me.txtBenefit.Name = "txtBenefit"
        Me.txtBenefit.OutputFormat = resources.GetString("txtBenefit.OutputFormat")
        Me.txtBenefit.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtBenefit.Top = 2.4375!
        Me.txtBenefit.Width = 0.5625!
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 7.75!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.625!
        Me.Line5.Width = 2.625!
        Me.Line5.X1 = 7.75!
        Me.Line5.X2 = 10.375!
        Me.Line5.Y1 = 2.625!
        Me.Line5.Y2 = 2.625!
        Me.lblDateBenefit.Height = 0.1875!
        Me.lblDateBenefit.HyperLink = Nothing
        Me.lblDateBenefit.Left = 9.5625!
        Me.lblDateBenefit.Name = "lblDateBenefit"
        Me.lblDateBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblDateBenefit.Text = "Date"
        Me.lblDateBenefit.Top = 2.4375!
        Me.lblDateBenefit.Width = 0.25!
        Me.lblCrisis.Height = 0.1875!
        Me.lblCrisis.HyperLink = Nothing
        Me.lblCrisis.Left = 7.825!
        Me.lblCrisis.Name = "lblCrisis"
        Me.lblCrisis.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblCrisis.Text = "Crisis $"
        Me.lblCrisis.Top = 2.6875!
        Me.lblCrisis.Width = 0.375!
        Me.lblDateCrisis.Height = 0.1875!
        Me.lblDateCrisis.HyperLink = Nothing
        Me.lblDateCrisis.Left = 9.5625!
        Me.lblDateCrisis.Name = "lblDateCrisis"
        Me.lblDateCrisis.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblDateCrisis.Text = "Date"
        Me.lblDateCrisis.Top = 2.6875!
        Me.lblDateCrisis.Width = 0.25!
        Me.txtCrisis.CanGrow = False
        Me.txtCrisis.Height = 0.1875!
        Me.txtCrisis.Left = 8.22!
        Me.txtCrisis.Name = "txtCrisis"
        Me.txtCrisis.OutputFormat = resources.GetString("txtCrisis.OutputFormat")
        Me.txtCrisis.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCrisis.Top = 2.6875!
        Me.txtCrisis.Width = 0.5625!
        Me.txtBenefitDate.CanGrow = False
        Me.txtBenefitDate.Height = 0.1875!
        Me.txtBenefitDate.Left = 9.8125!
        Me.txtBenefitDate.Name = "txtBenefitDate"
        Me.txtBenefitDate.OutputFormat = resources.GetString("txtBenefitDate.OutputFormat")
        Me.txtBenefitDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtBenefitDate.Top = 2.4375!
        Me.txtBenefitDate.Width = 0.5!
        Me.txtCrisisDate.CanGrow = False
        Me.txtCrisisDate.Height = 0.1875!
        Me.txtCrisisDate.Left = 9.8125!
        Me.txtCrisisDate.Name = "txtCrisisDate"
        Me.txtCrisisDate.OutputFormat = resources.GetString("txtCrisisDate.OutputFormat")
        Me.txtCrisisDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCrisisDate.Top = 2.6875!
        Me.txtCrisisDate.Width = 0.5!
        Me.lblElectricBill.Height = 0.1875!
        Me.lblElectricBill.HyperLink = Nothing
        Me.lblElectricBill.Left = 7.8125!
        Me.lblElectricBill.Name = "lblElectricBill"
        Me.lblElectricBill.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblElectricBill.Text = "Electric Bill"
        Me.lblElectricBill.Top = 2.9375!
        Me.lblElectricBill.Width = 0.6875!
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 7.75!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.125!
        Me.Line6.Width = 2.625!
        Me.Line6.X1 = 7.75!
        Me.Line6.X2 = 10.375!
        Me.Line6.Y1 = 3.125!
        Me.Line6.Y2 = 3.125!
        Me.lblElecPaidSepX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidSepX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidSepX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidSepX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidSepX.Height = 0.125!
        Me.lblElecPaidSepX.HyperLink = Nothing
        Me.lblElecPaidSepX.Left = 8.625!
        Me.lblElecPaidSepX.Name = "lblElecPaidSepX"
        Me.lblElecPaidSepX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblElecPaidSepX.Text = ""
        Me.lblElecPaidSepX.Top = 2.9375!
        Me.lblElecPaidSepX.Width = 0.125!
        Me.Label52.Height = 0.1875!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 8.875!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label52.Text = "Paid Separately"
        Me.Label52.Top = 2.9375!
        Me.Label52.Width = 0.625!
        Me.Label53.Height = 0.125!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 7.8125!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label53.Text = "Name of Vendor"
        Me.Label53.Top = 3.1875!
        Me.Label53.Width = 0.6875!
        Me.lblElecPaidInRentX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidInRentX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidInRentX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidInRentX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblElecPaidInRentX.Height = 0.125!
        Me.lblElecPaidInRentX.HyperLink = Nothing
        Me.lblElecPaidInRentX.Left = 9.6875!
        Me.lblElecPaidInRentX.Name = "lblElecPaidInRentX"
        Me.lblElecPaidInRentX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblElecPaidInRentX.Text = ""
        Me.lblElecPaidInRentX.Top = 2.9375!
        Me.lblElecPaidInRentX.Width = 0.125!
        Me.Label55.Height = 0.1875!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 9.875!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label55.Text = "In Rent"
        Me.Label55.Top = 2.9375!
        Me.Label55.Width = 0.375!
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 7.75!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.375!
        Me.Line7.Width = 2.625!
        Me.Line7.X1 = 7.75!
        Me.Line7.X2 = 10.375!
        Me.Line7.Y1 = 3.375!
        Me.Line7.Y2 = 3.375!
        Me.txtElecVendorName.CanGrow = False
        Me.txtElecVendorName.Height = 0.1875!
        Me.txtElecVendorName.Left = 8.5625!
        Me.txtElecVendorName.Name = "txtElecVendorName"
        Me.txtElecVendorName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecVendorName.Top = 3.1875!
        Me.txtElecVendorName.Width = 1.75!
        Me.Label56.Height = 0.1875!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.8125!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label56.Text = "Billing name"
        Me.Label56.Top = 3.4375!
        Me.Label56.Width = 0.5!
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 7.75!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.625!
        Me.Line8.Width = 2.625!
        Me.Line8.X1 = 7.75!
        Me.Line8.X2 = 10.375!
        Me.Line8.Y1 = 3.625!
        Me.Line8.Y2 = 3.625!
        Me.txtElecBillingName.CanGrow = False
        Me.txtElecBillingName.Height = 0.1875!
        Me.txtElecBillingName.Left = 8.5625!
        Me.txtElecBillingName.Name = "txtElecBillingName"
        Me.txtElecBillingName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecBillingName.Top = 3.4375!
        Me.txtElecBillingName.Width = 1.75!
        Me.Label57.Height = 0.1875!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 7.8125!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label57.Text = "Account number"
        Me.Label57.Top = 3.6875!
        Me.Label57.Width = 0.6875!
        Me.txtElecAccountNmbr.CanGrow = False
        Me.txtElecAccountNmbr.Height = 0.1875!
        Me.txtElecAccountNmbr.Left = 8.625!
        Me.txtElecAccountNmbr.Name = "txtElecAccountNmbr"
        Me.txtElecAccountNmbr.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecAccountNmbr.Top = 3.6875!
        Me.txtElecAccountNmbr.Width = 1.6875!
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 7.75!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.875!
        Me.Line9.Width = 2.625!
        Me.Line9.X1 = 7.75!
        Me.Line9.X2 = 10.375!
        Me.Line9.Y1 = 3.875!
        Me.Line9.Y2 = 3.875!
        Me.Label58.Height = 0.1875!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 7.825!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label58.Text = "Benefit $"
        Me.Label58.Top = 3.9375!
        Me.Label58.Width = 0.375!
        Me.txtElecBenefit.CanGrow = False
        Me.txtElecBenefit.Height = 0.1875!
        Me.txtElecBenefit.Left = 8.22!
        Me.txtElecBenefit.Name = "txtElecBenefit"
        Me.txtElecBenefit.OutputFormat = resources.GetString("txtElecBenefit.OutputFormat")
        Me.txtElecBenefit.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecBenefit.Top = 3.9375!
        Me.txtElecBenefit.Width = 0.5625!
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 7.75!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.125!
        Me.Line10.Width = 2.625!
        Me.Line10.X1 = 7.75!
        Me.Line10.X2 = 10.375!
        Me.Line10.Y1 = 4.125!
        Me.Line10.Y2 = 4.125!
        Me.Label59.Height = 0.1875!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 9.5625!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label59.Text = "Date"
        Me.Label59.Top = 3.9375!
        Me.Label59.Width = 0.25!
        Me.Label61.Height = 0.1875!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 7.825!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label61.Text = "Crisis $"
        Me.Label61.Top = 4.1875!
        Me.Label61.Width = 0.375!
        Me.Label62.Height = 0.1875!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 9.5625!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label62.Text = "Date"
        Me.Label62.Top = 4.1875!
        Me.Label62.Width = 0.25!
        Me.txtElecCrisis.CanGrow = False
        Me.txtElecCrisis.Height = 0.1875!
        Me.txtElecCrisis.Left = 8.2825!
        Me.txtElecCrisis.Name = "txtElecCrisis"
        Me.txtElecCrisis.OutputFormat = resources.GetString("txtElecCrisis.OutputFormat")
        Me.txtElecCrisis.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecCrisis.Top = 4.1875!
        Me.txtElecCrisis.Width = 0.5!
        Me.txtElecDate.CanGrow = False
        Me.txtElecDate.Height = 0.1875!
        Me.txtElecDate.Left = 9.75!
        Me.txtElecDate.Name = "txtElecDate"
        Me.txtElecDate.OutputFormat = resources.GetString("txtElecDate.OutputFormat")
        Me.txtElecDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecDate.Top = 3.9375!
        Me.txtElecDate.Width = 0.5625!
        Me.txtElecCrisisDate.CanGrow = False
        Me.txtElecCrisisDate.Height = 0.1875!
        Me.txtElecCrisisDate.Left = 9.75!
        Me.txtElecCrisisDate.Name = "txtElecCrisisDate"
        Me.txtElecCrisisDate.OutputFormat = resources.GetString("txtElecCrisisDate.OutputFormat")
        Me.txtElecCrisisDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecCrisisDate.Top = 4.1875!
        Me.txtElecCrisisDate.Width = 0.5625!
        Me.lblCooling.Height = 0.1875!
        Me.lblCooling.HyperLink = Nothing
        Me.lblCooling.Left = 7.825!
        Me.lblCooling.Name = "lblCooling"
        Me.lblCooling.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblCooling.Text = "Cooling $"
        Me.lblCooling.Top = 4.4375!
        Me.lblCooling.Width = 0.4375!
        Me.Label65.Height = 0.1875!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 9.5625!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label65.Text = "Date"
        Me.Label65.Top = 4.4375!
        Me.Label65.Width = 0.25!
        Me.txtCooling.CanGrow = False
        Me.txtCooling.Height = 0.1875!
    End Sub

    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.txtCooling.Left = 8.2825!
        Me.txtCooling.Name = "txtCooling"
        Me.txtCooling.OutputFormat = resources.GetString("txtCooling.OutputFormat")
        Me.txtCooling.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCooling.Top = 4.4375!
        Me.txtCooling.Width = 0.5!
        Me.txtCoolingDate.CanGrow = False
        Me.txtCoolingDate.Height = 0.1875!
        Me.txtCoolingDate.Left = 9.75!
        Me.txtCoolingDate.Name = "txtCoolingDate"
        Me.txtCoolingDate.OutputFormat = resources.GetString("txtCoolingDate.OutputFormat")
        Me.txtCoolingDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCoolingDate.Top = 4.4375!
        Me.txtCoolingDate.Width = 0.5625!
        Me.Line11.Height = 0!
        Me.Line11.Left = 7.75!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.4375!
        Me.Line11.Width = 2.625!
        Me.Line11.X1 = 7.75!
        Me.Line11.X2 = 10.375!
        Me.Line11.Y1 = 5.4375!
        Me.Line11.Y2 = 5.4375!
        Me.Label67.Height = 0.1875!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 7.875!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label67.Text = "Received (checked)"
        Me.Label67.Top = 4.6875!
        Me.Label67.Width = 0.8125!
        Me.lblFanX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblFanX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblFanX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblFanX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblFanX.Height = 0.125!
        Me.lblFanX.HyperLink = Nothing
        Me.lblFanX.Left = 8.8125!
        Me.lblFanX.Name = "lblFanX"
        Me.lblFanX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblFanX.Text = ""
        Me.lblFanX.Top = 4.6875!
        Me.lblFanX.Width = 0.125!
        Me.Label69.Height = 0.1875!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 9.0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label69.Text = "Fan"
        Me.Label69.Top = 4.6875!
        Me.Label69.Width = 0.3125!
        Me.lblACX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblACX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblACX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblACX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblACX.Height = 0.125!
        Me.lblACX.HyperLink = Nothing
        Me.lblACX.Left = 9.4375!
        Me.lblACX.Name = "lblACX"
        Me.lblACX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblACX.Text = ""
        Me.lblACX.Top = 4.6875!
        Me.lblACX.Width = 0.125!
        Me.Label71.Height = 0.1875!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 9.625!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label71.Text = "Air Conditioner"
        Me.Label71.Top = 4.6875!
        Me.Label71.Width = 0.625!
        Me.Line12.Height = 0!
        Me.Line12.Left = 7.75!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.375!
        Me.Line12.Width = 2.625!
        Me.Line12.X1 = 7.75!
        Me.Line12.X2 = 10.375!
        Me.Line12.Y1 = 4.375!
        Me.Line12.Y2 = 4.375!
        Me.Line13.Height = 0!
        Me.Line13.Left = 7.75!
        Me.Line13.LineWeight = 1!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.625!
        Me.Line13.Width = 2.625!
        Me.Line13.X1 = 7.75!
        Me.Line13.X2 = 10.375!
        Me.Line13.Y1 = 4.625!
        Me.Line13.Y2 = 4.625!
        Me.lblSFLabel.Height = 0.1875!
        Me.lblSFLabel.HyperLink = Nothing
        Me.lblSFLabel.Left = 7.8125!
        Me.lblSFLabel.Name = "lblSFLabel"
        Me.lblSFLabel.Style = "ddo-char-set: 1; text-decoration: underline; font-weight: bold; font-size: 6pt"
        Me.lblSFLabel.Text = "Summer Fill"
        Me.lblSFLabel.Top = 5.0!
        Me.lblSFLabel.Width = 0.5625!
        Me.Line14.Height = 0!
        Me.Line14.Left = 7.75!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 5.1875!
        Me.Line14.Width = 2.625!
        Me.Line14.X1 = 7.75!
        Me.Line14.X2 = 10.375!
        Me.Line14.Y1 = 5.1875!
        Me.Line14.Y2 = 5.1875!
        Me.Label73.Height = 0.125!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 7.8125!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label73.Text = "Name of Vendor"
        Me.Label73.Top = 5.25!
        Me.Label73.Width = 0.6875!
        Me.txtSummerFillVendor.CanGrow = False
        Me.txtSummerFillVendor.Height = 0.1875!
        Me.txtSummerFillVendor.Left = 8.5625!
        Me.txtSummerFillVendor.Name = "txtSummerFillVendor"
        Me.txtSummerFillVendor.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillVendor.Top = 5.25!
        Me.txtSummerFillVendor.Width = 1.75!
        Me.Label74.Height = 0.1875!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 7.8125!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label74.Text = "Billing name"
        Me.Label74.Top = 5.5!
        Me.Label74.Width = 0.5!
        Me.txtSummerFillBillingName.CanGrow = False
        Me.txtSummerFillBillingName.Height = 0.1875!
        Me.txtSummerFillBillingName.Left = 8.5625!
        Me.txtSummerFillBillingName.Name = "txtSummerFillBillingName"
        Me.txtSummerFillBillingName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillBillingName.Top = 5.5!
        Me.txtSummerFillBillingName.Width = 1.75!
        Me.Label75.Height = 0.1875!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 7.8125!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label75.Text = "Account number"
        Me.Label75.Top = 5.75!
        Me.Label75.Width = 0.6875!
        Me.txtSummerFillAccountNmbr.CanGrow = False
        Me.txtSummerFillAccountNmbr.Height = 0.1875!
        Me.txtSummerFillAccountNmbr.Left = 8.625!
        Me.txtSummerFillAccountNmbr.Name = "txtSummerFillAccountNmbr"
        Me.txtSummerFillAccountNmbr.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillAccountNmbr.Top = 5.75!
        Me.txtSummerFillAccountNmbr.Width = 1.6875!
        Me.Label76.Height = 0.1875!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 7.825!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label76.Text = "Benefit $"
        Me.Label76.Top = 6.0!
        Me.Label76.Width = 0.375!
        Me.txtSummerFillBenefit.CanGrow = False
        Me.txtSummerFillBenefit.Height = 0.1875!
        Me.txtSummerFillBenefit.Left = 8.3125!
        Me.txtSummerFillBenefit.Name = "txtSummerFillBenefit"
        Me.txtSummerFillBenefit.OutputFormat = resources.GetString("txtSummerFillBenefit.OutputFormat")
        Me.txtSummerFillBenefit.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillBenefit.Top = 6.0!
        Me.txtSummerFillBenefit.Width = 0.5!
        Me.Label77.Height = 0.1875!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 9.5625!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label77.Text = "Date"
        Me.Label77.Top = 6.0!
        Me.Label77.Width = 0.25!
        Me.txtSummerFillDate.CanGrow = False
        Me.txtSummerFillDate.Height = 0.1875!
        Me.txtSummerFillDate.Left = 9.75!
        Me.txtSummerFillDate.Name = "txtSummerFillDate"
        Me.txtSummerFillDate.OutputFormat = resources.GetString("txtSummerFillDate.OutputFormat")
        Me.txtSummerFillDate.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillDate.Top = 6.0!
        Me.txtSummerFillDate.Width = 0.5625!
        Me.Shape22.Height = 2.0625!
        Me.Shape22.Left = 2.75!
        Me.Shape22.Name = "Shape22"
        Me.Shape22.RoundingRadius = 9.999999!
        Me.Shape22.Top = 4.3125!
        Me.Shape22.Width = 5.0!
        Me.Label79.Height = 0.125!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 2.8125!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label79.Text = "Date"
        Me.Label79.Top = 4.36!
        Me.Label79.Width = 0.3125!
        Me.Line15.Height = 2.0625!
        Me.Line15.Left = 3.5!
        Me.Line15.LineWeight = 1!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 4.3125!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 3.5!
        Me.Line15.X2 = 3.5!
        Me.Line15.Y1 = 4.3125!
        Me.Line15.Y2 = 6.375!
        Me.Line17.Height = 0!
        Me.Line17.Left = 2.75!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.5!
        Me.Line17.Width = 5.0!
        Me.Line17.X1 = 7.75!
        Me.Line17.X2 = 2.75!
        Me.Line17.Y1 = 4.5!
        Me.Line17.Y2 = 4.5!
        Me.Label80.Height = 0.125!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.5625!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label80.Text = "Comments"
        Me.Label80.Top = 4.36!
        Me.Label80.Width = 0.75!
        Me.Line18.Height = 0!
        Me.Line18.Left = 2.75!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 5.125!
        Me.Line18.Width = 5.0!
        Me.Line18.X1 = 7.75!
        Me.Line18.X2 = 2.75!
        Me.Line18.Y1 = 5.125!
        Me.Line18.Y2 = 5.125!
        Me.Line19.Height = 0!
        Me.Line19.Left = 2.75!
        Me.Line19.LineWeight = 1!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 5.75!
        Me.Line19.Width = 5.0!
        Me.Line19.X1 = 7.75!
        Me.Line19.X2 = 2.75!
        Me.Line19.Y1 = 5.75!
        Me.Line19.Y2 = 5.75!
        Me.Shape23.Height = 0.625!
        Me.Shape23.Left = 0.0625!
        Me.Shape23.Name = "Shape23"
        Me.Shape23.RoundingRadius = 9.999999!
        Me.Shape23.Top = 5.125!
        Me.Shape23.Width = 2.6875!
        Me.Label81.Height = 0.125!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.625!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label81.Text = "Privacy Notice Statement"
        Me.Label81.Top = 5.1875!
        Me.Label81.Width = 1.375!
        Me.Label83.Height = 0.375!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.1875!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label83.Text = "This agency is requesting disclosure of personal information that is necessary to " & _
    "accomplish its statutory purpose. IC 4-1-6-2(a)"
        Me.Label83.Top = 5.3125!
        Me.Label83.Width = 2.5!
        Me.Shape24.Height = 0.625!
        Me.Shape24.Left = 0.0625!
        Me.Shape24.Name = "Shape24"
        Me.Shape24.RoundingRadius = 9.999999!
        Me.Shape24.Top = 5.75!
        Me.Shape24.Width = 2.6875!
        Me.Label84.Height = 0.125!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.125!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label84.Text = "Social Security Number Disclosure Statement"
        Me.Label84.Top = 5.78!
        Me.Label84.Width = 2.4375!
        Me.Label85.Height = 0.4375!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.125!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label85.Text = "This agency is requesting disclosure of your Social Security number in order to ex" & _
    "pedite processing of your application.  Disclosure is mandatory.  IC 4-1-8-1(a)(3" & _
    ")"
        Me.Label85.Top = 5.9375!
        Me.Label85.Width = 2.5625!
        Me.Shape25.Height = 0.5625!
        Me.Shape25.Left = 0.0625!
        Me.Shape25.Name = "Shape25"
        Me.Shape25.RoundingRadius = 9.999999!
        Me.Shape25.Top = 6.375!
        Me.Shape25.Width = 7.6875!
        Me.Label86.Height = 0.1875!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 2.75!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label86.Text = "Appeal Information"
        Me.Label86.Top = 6.375!
        Me.Label86.Width = 1.0!
        Me.Label87.Height = 0.375!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.125!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 1; font-weight: normal; font-size: 7pt"
        Me.Label87.Text = resources.GetString("Label87.Text")
        Me.Label87.Top = 6.5625!
        Me.Label87.Width = 7.5625!
        Me.Shape26.Height = 1.0!
        Me.Shape26.Left = 0.0625!
        Me.Shape26.Name = "Shape26"
        Me.Shape26.RoundingRadius = 9.999999!
        Me.Shape26.Top = 6.9375!
        Me.Shape26.Width = 7.6875!
        Me.Label88.Height = 0.125!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 2.125!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label88.Text = "Certification of the Information Statement"
        Me.Label88.Top = 6.9375!
        Me.Label88.Width = 2.1875!
        Me.Label89.Height = 0.9513889!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.0625!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label89.Text = resources.GetString("Label89.Text")
        Me.Label89.Top = 7.0625!
        Me.Label89.Width = 7.6875!
        Me.Shape27.Height = 0.25!
        Me.Shape27.Left = 7.75!
        Me.Shape27.Name = "Shape27"
        Me.Shape27.RoundingRadius = 9.999999!
        Me.Shape27.Top = 6.25!
        Me.Shape27.Width = 2.625!
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 7.8125!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "ddo-char-set: 0; font-weight: normal; font-size: 8.25pt"
        Me.Label90.Text = "Status:"
        Me.Label90.Top = 6.3!
        Me.Label90.Width = 0.875!
        Me.txtStatus.Height = 0.1875!
        Me.txtStatus.Left = 8.375!
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Style = "ddo-char-set: 0; font-weight: bold; font-size: 9.75pt"
        Me.txtStatus.Top = 6.3!
        Me.txtStatus.Width = 1.9375!
        Me.Shape28.Height = 0.4375!
        Me.Shape28.Left = 7.75!
        Me.Shape28.Name = "Shape28"
        Me.Shape28.RoundingRadius = 9.999999!
        Me.Shape28.Top = 6.5!
        Me.Shape28.Width = 2.625!
        Me.Label91.Height = 0.125!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 7.8125!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label91.Text = "Signature of applicant"
        Me.Label91.Top = 6.5!
        Me.Label91.Width = 1.5!
        Me.Shape29.Height = 0.375!
        Me.Shape29.Left = 7.75!
        Me.Shape29.Name = "Shape29"
        Me.Shape29.RoundingRadius = 9.999999!
        Me.Shape29.Top = 6.9375!
        Me.Shape29.Width = 2.625!
        Me.Label92.Height = 0.125!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 7.8125!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label92.Text = "Date(month, day, year)"
        Me.Label92.Top = 6.9375!
        Me.Label92.Width = 1.0625!
        Me.Line20.Height = 0.375!
        Me.Line20.Left = 9.1875!
        Me.Line20.LineWeight = 1!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 6.9375!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 9.1875!
        Me.Line20.X2 = 9.1875!
        Me.Line20.Y1 = 6.9375!
        Me.Line20.Y2 = 7.3125!
        Me.Label93.Height = 0.125!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 9.25!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label93.Text = "Relationship"
        Me.Label93.Top = 6.9375!
        Me.Label93.Width = 0.625!
        Me.Shape30.Height = 0.625!
        Me.Shape30.Left = 7.75!
        Me.Shape30.Name = "Shape30"
        Me.Shape30.RoundingRadius = 9.999999!
        Me.Shape30.Top = 7.3125!
        Me.Shape30.Width = 2.625!
        Me.Label94.Height = 0.125!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 7.8125!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 0; font-weight: normal; font-size: 6.75pt"
        Me.Label94.Text = "Signature of agency representative"
        Me.Label94.Top = 7.375!
        Me.Label94.Width = 1.5625!
        Me.Line21.Height = 0!
        Me.Line21.Left = 7.75!
        Me.Line21.LineWeight = 1!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 5.6875!
        Me.Line21.Width = 2.625!
        Me.Line21.X1 = 7.75!
        Me.Line21.X2 = 10.375!
        Me.Line21.Y1 = 5.6875!
        Me.Line21.Y2 = 5.6875!
        Me.Line22.Height = 0!
        Me.Line22.Left = 7.75!
        Me.Line22.LineWeight = 1!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 5.9375!
        Me.Line22.Width = 2.625!
        Me.Line22.X1 = 7.75!
        Me.Line22.X2 = 10.375!
        Me.Line22.Y1 = 5.9375!
        Me.Line22.Y2 = 5.9375!
        Me.lblCopy.Height = 0.3125!
        Me.lblCopy.HyperLink = Nothing
        Me.lblCopy.Left = 0.0625!
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.Style = "color: Silver; ddo-char-set: 0; font-size: 21.75pt"
        Me.lblCopy.Text = "COPY"
        Me.lblCopy.Top = 4.3125!
        Me.lblCopy.Visible = False
        Me.lblCopy.Width = 1.0625!
        Me.txtComment1.CanGrow = False
        Me.txtComment1.Height = 0.5!
        Me.txtComment1.Left = 3.5625!
        Me.txtComment1.Name = "txtComment1"
        Me.txtComment1.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtComment1.Top = 4.5625!
        Me.txtComment1.Width = 4.125!
        Me.txtCommentDate1.Height = 0.25!
        Me.txtCommentDate1.Left = 2.8125!
        Me.txtCommentDate1.Name = "txtCommentDate1"
        Me.txtCommentDate1.OutputFormat = resources.GetString("txtCommentDate1.OutputFormat")
        Me.txtCommentDate1.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtCommentDate1.Top = 4.5625!
        Me.txtCommentDate1.Width = 0.5625!
        Me.txtCommentDate2.Height = 0.25!
        Me.txtCommentDate2.Left = 2.8125!
        Me.txtCommentDate2.Name = "txtCommentDate2"
        Me.txtCommentDate2.OutputFormat = resources.GetString("txtCommentDate2.OutputFormat")
        Me.txtCommentDate2.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtCommentDate2.Top = 5.1875!
        Me.txtCommentDate2.Width = 0.5625!
        Me.txtComment2.CanGrow = False
        Me.txtComment2.Height = 0.5!
        Me.txtComment2.Left = 3.5625!
        Me.txtComment2.Name = "txtComment2"
        Me.txtComment2.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtComment2.Top = 5.1875!
        Me.txtComment2.Width = 4.125!
        Me.txtCommentDate3.Height = 0.25!
        Me.txtCommentDate3.Left = 2.8125!
        Me.txtCommentDate3.Name = "txtCommentDate3"
        Me.txtCommentDate3.OutputFormat = resources.GetString("txtCommentDate3.OutputFormat")
        Me.txtCommentDate3.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtCommentDate3.Top = 5.875!
        Me.txtCommentDate3.Width = 0.5625!
        Me.txtComment3.CanGrow = False
        Me.txtComment3.Height = 0.5!
        Me.txtComment3.Left = 3.5625!
        Me.txtComment3.Name = "txtComment3"
        Me.txtComment3.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.txtComment3.Top = 5.8125!
        Me.txtComment3.Width = 4.125!
        Me.txtSignDate.Height = 0.1875!
        Me.txtSignDate.Left = 8.0!
        Me.txtSignDate.Name = "txtSignDate"
        Me.txtSignDate.OutputFormat = resources.GetString("txtSignDate.OutputFormat")
        Me.txtSignDate.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtSignDate.Top = 7.0625!
        Me.txtSignDate.Width = 1.0625!
        Me.txtSignRelationship.Height = 0.1875!
        Me.txtSignRelationship.Left = 9.25!
        Me.txtSignRelationship.Name = "txtSignRelationship"
        Me.txtSignRelationship.OutputFormat = resources.GetString("txtSignRelationship.OutputFormat")
        Me.txtSignRelationship.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtSignRelationship.Top = 7.0625!
        Me.txtSignRelationship.Width = 1.0!
        Me.Label40.Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 7.875!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.Label40.Text = "Family Type"
        Me.Label40.Top = 0.0625!
        Me.Label40.Width = 0.5625!
        Me.lblSingleFX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleFX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleFX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleFX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleFX.Height = 0.125!
        Me.lblSingleFX.HyperLink = Nothing
        Me.lblSingleFX.Left = 7.8125!
        Me.lblSingleFX.Name = "lblSingleFX"
        Me.lblSingleFX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblSingleFX.Text = "X"
        Me.lblSingleFX.Top = 0.25!
        Me.lblSingleFX.Width = 0.125!
        Me.lblSingleF.Height = 0.125!
        Me.lblSingleF.HyperLink = Nothing
        Me.lblSingleF.Left = 7.9375!
        Me.lblSingleF.Name = "lblSingleF"
        Me.lblSingleF.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSingleF.Text = "Single Parent / F"
        Me.lblSingleF.Top = 0.25!
        Me.lblSingleF.Width = 0.67!
        Me.lblSingleMX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleMX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleMX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleMX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSingleMX.Height = 0.125!
        Me.lblSingleMX.HyperLink = Nothing
        Me.lblSingleMX.Left = 7.8125!
        Me.lblSingleMX.Name = "lblSingleMX"
        Me.lblSingleMX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblSingleMX.Text = "X"
        Me.lblSingleMX.Top = 0.375!
        Me.lblSingleMX.Width = 0.125!
        Me.lblSingleM.Height = 0.125!
        Me.lblSingleM.HyperLink = Nothing
        Me.lblSingleM.Left = 7.9375!
        Me.lblSingleM.Name = "lblSingleM"
        Me.lblSingleM.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSingleM.Text = "Single Parent / M"
        Me.lblSingleM.Top = 0.375!
        Me.lblSingleM.Width = 0.6875!
        Me.lbl2ParentX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2ParentX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2ParentX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2ParentX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2ParentX.Height = 0.125!
        Me.lbl2ParentX.HyperLink = Nothing
        Me.lbl2ParentX.Left = 7.8125!
        Me.lbl2ParentX.Name = "lbl2ParentX"
        Me.lbl2ParentX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lbl2ParentX.Text = "X"
        Me.lbl2ParentX.Top = 0.5!
        Me.lbl2ParentX.Width = 0.125!
        Me.lbl2Parent.Height = 0.125!
        Me.lbl2Parent.HyperLink = Nothing
        Me.lbl2Parent.Left = 7.9375!
        Me.lbl2Parent.Name = "lbl2Parent"
        Me.lbl2Parent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lbl2Parent.Text = "Two Parent"
        Me.lbl2Parent.Top = 0.5!
        Me.lbl2Parent.Width = 0.5625!
        Me.lblSinglePersonX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSinglePersonX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSinglePersonX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSinglePersonX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSinglePersonX.Height = 0.125!
        Me.lblSinglePersonX.HyperLink = Nothing
        Me.lblSinglePersonX.Left = 7.8125!
        Me.lblSinglePersonX.Name = "lblSinglePersonX"
        Me.lblSinglePersonX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblSinglePersonX.Text = "X"
        Me.lblSinglePersonX.Top = 0.625!
        Me.lblSinglePersonX.Width = 0.125!
        Me.lblSinglePerson.Height = 0.125!
        Me.lblSinglePerson.HyperLink = Nothing
        Me.lblSinglePerson.Left = 7.9375!
        Me.lblSinglePerson.Name = "lblSinglePerson"
        Me.lblSinglePerson.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSinglePerson.Text = "Single Person"
        Me.lblSinglePerson.Top = 0.625!
        Me.lblSinglePerson.Width = 0.5625!
        Me.lbl2AdultsX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2AdultsX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2AdultsX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2AdultsX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2AdultsX.Height = 0.125!
        Me.lbl2AdultsX.HyperLink = Nothing
        Me.lbl2AdultsX.Left = 7.8125!
        Me.lbl2AdultsX.Name = "lbl2AdultsX"
        Me.lbl2AdultsX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lbl2AdultsX.Text = "X"
        Me.lbl2AdultsX.Top = 0.75!
        Me.lbl2AdultsX.Width = 0.125!
        Me.lbl2Adults.Height = 0.125!
        Me.lbl2Adults.HyperLink = Nothing
        Me.lbl2Adults.Left = 7.9375!
        Me.lbl2Adults.Name = "lbl2Adults"
        Me.lbl2Adults.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lbl2Adults.Text = "Two Adults / "
        Me.lbl2Adults.Top = 0.75!
        Me.lbl2Adults.Width = 0.5625!
        Me.lblNoChildren.Height = 0.125!
        Me.lblNoChildren.HyperLink = Nothing
        Me.lblNoChildren.Left = 8.0!
        Me.lblNoChildren.Name = "lblNoChildren"
        Me.lblNoChildren.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNoChildren.Text = "No Children"
        Me.lblNoChildren.Top = 0.875!
        Me.lblNoChildren.Width = 0.5!
        Me.lblOtherX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOtherX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOtherX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOtherX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOtherX.Height = 0.125!
        Me.lblOtherX.HyperLink = Nothing
        Me.lblOtherX.Left = 7.8125!
        Me.lblOtherX.Name = "lblOtherX"
        Me.lblOtherX.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblOtherX.Text = "X"
        Me.lblOtherX.Top = 1.0!
        Me.lblOtherX.Width = 0.125!
        Me.lblOther.Height = 0.125!
        Me.lblOther.HyperLink = Nothing
        Me.lblOther.Left = 7.9375!
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOther.Text = "Other"
        Me.lblOther.Top = 1.0!
        Me.lblOther.Width = 0.5249999!
        Me.Label95.Height = 0.1875!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 1.5625!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 1; font-weight: normal; font-size: 7pt"
        Me.Label95.Text = "INCOME LEVEL"
        Me.Label95.Top = 3.1875!
        Me.Label95.Width = 0.75!
        Me.lblEthnicity.Height = 0.125!
        Me.lblEthnicity.HyperLink = Nothing
        Me.lblEthnicity.Left = 5.8125!
        Me.lblEthnicity.Name = "lblEthnicity"
        Me.lblEthnicity.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblEthnicity.Text = "Ethnicity"
        Me.lblEthnicity.Top = 1.5!
        Me.lblEthnicity.Width = 0.5!
        Me.txtEthnicity.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.CanGrow = False
        Me.txtEthnicity.Height = 0.1875!
        Me.txtEthnicity.Left = 5.8125!
        Me.txtEthnicity.Name = "txtEthnicity"
        Me.txtEthnicity.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity.Top = 1.625!
        Me.txtEthnicity.Width = 0.4375!
        Me.txtEthnicity2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.CanGrow = False
        Me.txtEthnicity2.Height = 0.1875!
        Me.txtEthnicity2.Left = 5.8125!
        Me.txtEthnicity2.Name = "txtEthnicity2"
        Me.txtEthnicity2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity2.Top = 1.8125!
        Me.txtEthnicity2.Width = 0.4375!
        Me.txtEthnicity3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.CanGrow = False
        Me.txtEthnicity3.Height = 0.1875!
        Me.txtEthnicity3.Left = 5.8125!
        Me.txtEthnicity3.Name = "txtEthnicity3"
        Me.txtEthnicity3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity3.Top = 2.0!
        Me.txtEthnicity3.Width = 0.4375!
        Me.txtEthnicity4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.CanGrow = False
        Me.txtEthnicity4.Height = 0.1875!
        Me.txtEthnicity4.Left = 5.8125!
        Me.txtEthnicity4.Name = "txtEthnicity4"
        Me.txtEthnicity4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity4.Top = 2.1875!
        Me.txtEthnicity4.Width = 0.4375!
        Me.txtEthnicity5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.CanGrow = False
        Me.txtEthnicity5.Height = 0.1875!
        Me.txtEthnicity5.Left = 5.8125!
        Me.txtEthnicity5.Name = "txtEthnicity5"
        Me.txtEthnicity5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity5.Top = 2.375!
        Me.txtEthnicity5.Width = 0.4375!
        Me.txtEthnicity6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.CanGrow = False
        Me.txtEthnicity6.Height = 0.1875!
        Me.txtEthnicity6.Left = 5.8125!
        Me.txtEthnicity6.Name = "txtEthnicity6"
        Me.txtEthnicity6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity6.Top = 2.5625!
        Me.txtEthnicity6.Width = 0.4375!
        Me.txtEthnicity7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.CanGrow = False
        Me.txtEthnicity7.Height = 0.1875!
        Me.txtEthnicity7.Left = 5.8125!
        Me.txtEthnicity7.Name = "txtEthnicity7"
        Me.txtEthnicity7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity7.Top = 2.75!
        Me.txtEthnicity7.Width = 0.4375!
        Me.txtEthnicity8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.CanGrow = False
        Me.txtEthnicity8.Height = 0.1875!
        Me.txtEthnicity8.Left = 5.8125!
        Me.txtEthnicity8.Name = "txtEthnicity8"
        Me.txtEthnicity8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity8.Top = 2.9375!
        Me.txtEthnicity8.Width = 0.4375!
        Me.txtPovertyLevel.CanGrow = False
        Me.txtPovertyLevel.Height = 0.1875!
        Me.txtPovertyLevel.Left = 2.3125!
        Me.txtPovertyLevel.Name = "txtPovertyLevel"
        Me.txtPovertyLevel.OutputFormat = resources.GetString("txtPovertyLevel.OutputFormat")
        Me.txtPovertyLevel.Style = "ddo-char-set: 1; text-align: left; font-size: 7pt"
        Me.txtPovertyLevel.Top = 3.1875!
        Me.txtPovertyLevel.Width = 1.5!
        Me.Label44.Height = 0.1875!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 8.6875!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label44.Text = "Would you like to receive information on Lifeline/Link-Up?"
        Me.Label44.Top = 0.5975!
        Me.Label44.Width = 1.4375!
        Me.lblLifelineLinkup.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLifelineLinkup.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLifelineLinkup.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLifelineLinkup.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblLifelineLinkup.Height = 0.125!
        Me.lblLifelineLinkup.HyperLink = Nothing
        Me.lblLifelineLinkup.Left = 10.1875!
        Me.lblLifelineLinkup.Name = "lblLifelineLinkup"
        Me.lblLifelineLinkup.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblLifelineLinkup.Text = ""
    End Sub

    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.lblLifelineLinkup.Top = 0.645!
        Me.lblLifelineLinkup.Width = 0.125!
        Me.lblHoosierRX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHoosierRX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHoosierRX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHoosierRX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHoosierRX.Height = 0.125!
        Me.lblHoosierRX.HyperLink = Nothing
        Me.lblHoosierRX.Left = 10.188!
        Me.lblHoosierRX.Name = "lblHoosierRX"
        Me.lblHoosierRX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblHoosierRX.Text = ""
        Me.lblHoosierRX.Top = 0.9075!
        Me.lblHoosierRX.Width = 0.125!
        Me.Label98.Height = 0.125!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.875!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label98.Text = "State Form 14381 (R14 / 8-04) / HCS 0012"
        Me.Label98.Top = 0.1875!
        Me.Label98.Width = 2.6875!
        Me.Shape31.Height = 0.875!
        Me.Shape31.Left = 2.9375!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = 9.999999!
        Me.Shape31.Top = 3.4375!
        Me.Shape31.Width = 1.0625!
        Me.Label99.Height = 0.125!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 3.0!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label99.Text = "Ethnicity"
        Me.Label99.Top = 3.5!
        Me.Label99.Width = 0.6875!
        Me.Label100.Height = 0.125!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 3.0!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label100.Text = "A. Hispanic or Latino"
        Me.Label100.Top = 3.625!
        Me.Label100.Width = 1.0!
        Me.Label101.Height = 0.125!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 3.0!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label101.Text = "B. Not Hispanic or Latino"
        Me.Label101.Top = 3.75!
        Me.Label101.Width = 1.0!
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 6.9375!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.1875!
        Me.Line23.Width = 0.75!
        Me.Line23.X1 = 6.9375!
        Me.Line23.X2 = 7.6875!
        Me.Line23.Y1 = 1.1875!
        Me.Line23.Y2 = 1.1875!
        Me.txtBarCode.Height = 0.39!
        Me.txtBarCode.Left = 0.185!
        Me.txtBarCode.Name = "txtBarCode"
        Me.txtBarCode.Style = "ddo-char-set: 0; font-size: 36pt; font-family: Free 3 of 9 Extended"
        Me.txtBarCode.Top = 4.66!
        Me.txtBarCode.Width = 2.31!
        Me.Line24.Height = 4.5625!
        Me.Line24.Left = 0.0625!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.5625!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 0.0625!
        Me.Line24.X2 = 0.0625!
        Me.Line24.Y1 = 0.5625!
        Me.Line24.Y2 = 5.125!
        Me.lblInsurance.Height = 0.25!
        Me.lblInsurance.HyperLink = Nothing
        Me.lblInsurance.Left = 6.625!
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Style = "ddo-char-set: 1; text-align: center; font-weight: normal; font-size: 8pt"
        Me.lblInsurance.Text = "Hlth Ins"
        Me.lblInsurance.Top = 1.375!
        Me.lblInsurance.Width = 0.25!
        Me.txtHealthIns.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.CanGrow = False
        Me.txtHealthIns.Height = 0.1875!
        Me.txtHealthIns.Left = 6.625!
        Me.txtHealthIns.Name = "txtHealthIns"
        Me.txtHealthIns.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns.Top = 1.625!
        Me.txtHealthIns.Width = 0.25!
        Me.txtHealthIns2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.CanGrow = False
        Me.txtHealthIns2.Height = 0.1875!
        Me.txtHealthIns2.Left = 6.625!
        Me.txtHealthIns2.Name = "txtHealthIns2"
        Me.txtHealthIns2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns2.Top = 1.8125!
        Me.txtHealthIns2.Width = 0.25!
        Me.txtHealthIns3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.CanGrow = False
        Me.txtHealthIns3.Height = 0.1875!
        Me.txtHealthIns3.Left = 6.625!
        Me.txtHealthIns3.Name = "txtHealthIns3"
        Me.txtHealthIns3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns3.Top = 2.0!
        Me.txtHealthIns3.Width = 0.25!
        Me.txtHealthIns4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.CanGrow = False
        Me.txtHealthIns4.Height = 0.1875!
        Me.txtHealthIns4.Left = 6.625!
        Me.txtHealthIns4.Name = "txtHealthIns4"
        Me.txtHealthIns4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns4.Top = 2.1875!
        Me.txtHealthIns4.Width = 0.25!
        Me.txtHealthIns5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.CanGrow = False
        Me.txtHealthIns5.Height = 0.1875!
        Me.txtHealthIns5.Left = 6.625!
        Me.txtHealthIns5.Name = "txtHealthIns5"
        Me.txtHealthIns5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns5.Top = 2.375!
        Me.txtHealthIns5.Width = 0.25!
        Me.txtHealthIns6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.CanGrow = False
        Me.txtHealthIns6.Height = 0.1875!
        Me.txtHealthIns6.Left = 6.625!
        Me.txtHealthIns6.Name = "txtHealthIns6"
        Me.txtHealthIns6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns6.Top = 2.5625!
        Me.txtHealthIns6.Width = 0.25!
        Me.txtHealthIns7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.CanGrow = False
        Me.txtHealthIns7.Height = 0.1875!
        Me.txtHealthIns7.Left = 6.625!
        Me.txtHealthIns7.Name = "txtHealthIns7"
        Me.txtHealthIns7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns7.Top = 2.75!
        Me.txtHealthIns7.Width = 0.25!
        Me.txtHealthIns8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.CanGrow = False
        Me.txtHealthIns8.Height = 0.1875!
        Me.txtHealthIns8.Left = 6.625!
        Me.txtHealthIns8.Name = "txtHealthIns8"
        Me.txtHealthIns8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns8.Top = 2.9375!
        Me.txtHealthIns8.Width = 0.25!
        Me.Shape4.Height = 0.875!
        Me.Shape4.Left = 4.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 3.4375!
        Me.Shape4.Width = 2.0625!
        Me.lblRaceCodes.Height = 0.125!
        Me.lblRaceCodes.HyperLink = Nothing
        Me.lblRaceCodes.Left = 4.125!
        Me.lblRaceCodes.Name = "lblRaceCodes"
        Me.lblRaceCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblRaceCodes.Text = "Race Codes"
        Me.lblRaceCodes.Top = 3.5!
        Me.lblRaceCodes.Width = 0.6875!
        Me.lblBlack.Height = 0.125!
        Me.lblBlack.HyperLink = Nothing
        Me.lblBlack.Left = 4.125!
        Me.lblBlack.Name = "lblBlack"
        Me.lblBlack.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblBlack.Text = "A. Black or African American"
        Me.lblBlack.Top = 3.625!
        Me.lblBlack.Width = 1.125!
        Me.lblAsian.Height = 0.125!
        Me.lblAsian.HyperLink = Nothing
        Me.lblAsian.Left = 4.125!
        Me.lblAsian.Name = "lblAsian"
        Me.lblAsian.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblAsian.Text = "B.  White"
        Me.lblAsian.Top = 3.75!
        Me.lblAsian.Width = 0.6875!
        Me.lblWhite.Height = 0.1875!
        Me.lblWhite.HyperLink = Nothing
        Me.lblWhite.Left = 4.125!
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblWhite.Text = "C. Other (Asian, Native Hawaiian or other Pacific Islanders and all others)"
        Me.lblWhite.Top = 3.875!
        Me.lblWhite.Width = 1.9375!
        Me.lblHispanic.Height = 0.125!
        Me.lblHispanic.HyperLink = Nothing
        Me.lblHispanic.Left = 4.125!
        Me.lblHispanic.Name = "lblHispanic"
        Me.lblHispanic.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblHispanic.Text = "D. Multi-Race (any 2 or more of the above)"
        Me.lblHispanic.Top = 4.0625!
        Me.lblHispanic.Width = 1.875!
        Me.Label102.Height = 0.125!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 4.125!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label102.Text = "E.  Native American"
        Me.Label102.Top = 4.1875!
        Me.Label102.Width = 1.3125!
        Me.lblOfficeX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOfficeX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOfficeX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOfficeX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOfficeX.Height = 0.125!
        Me.lblOfficeX.HyperLink = Nothing
        Me.lblOfficeX.Left = 5.5!
        Me.lblOfficeX.Name = "lblOfficeX"
        Me.lblOfficeX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblOfficeX.Text = ""
        Me.lblOfficeX.Top = 0.25!
        Me.lblOfficeX.Width = 0.125!
        Me.lblOffice.Height = 0.1875!
        Me.lblOffice.HyperLink = Nothing
        Me.lblOffice.Left = 5.625!
        Me.lblOffice.Name = "lblOffice"
        Me.lblOffice.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOffice.Text = "Office"
        Me.lblOffice.Top = 0.25!
        Me.lblOffice.Width = 0.3125!
        Me.lblMailInX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMailInX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMailInX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMailInX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMailInX.Height = 0.125!
        Me.lblMailInX.HyperLink = Nothing
        Me.lblMailInX.Left = 5.5!
        Me.lblMailInX.Name = "lblMailInX"
        Me.lblMailInX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblMailInX.Text = ""
        Me.lblMailInX.Top = 0.375!
        Me.lblMailInX.Width = 0.125!
        Me.lblMailIN.Height = 0.1875!
        Me.lblMailIN.HyperLink = Nothing
        Me.lblMailIN.Left = 5.625!
        Me.lblMailIN.Name = "lblMailIN"
        Me.lblMailIN.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblMailIN.Text = "Mail-In"
        Me.lblMailIN.Top = 0.375!
        Me.lblMailIN.Width = 0.3125!
        Me.lblHomeboundX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHomeboundX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHomeboundX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHomeboundX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHomeboundX.Height = 0.125!
        Me.lblHomeboundX.HyperLink = Nothing
        Me.lblHomeboundX.Left = 5.5!
        Me.lblHomeboundX.Name = "lblHomeboundX"
        Me.lblHomeboundX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblHomeboundX.Text = ""
        Me.lblHomeboundX.Top = 0.5!
        Me.lblHomeboundX.Width = 0.125!
        Me.lblHomebound.Height = 0.1875!
        Me.lblHomebound.HyperLink = Nothing
        Me.lblHomebound.Left = 5.625!
        Me.lblHomebound.Name = "lblHomebound"
        Me.lblHomebound.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblHomebound.Text = "Homebound"
        Me.lblHomebound.Top = 0.5!
        Me.lblHomebound.Width = 0.5!
        Me.txtBenefitTax.CanGrow = False
        Me.txtBenefitTax.Height = 0.1875!
        Me.txtBenefitTax.Left = 9.0625!
        Me.txtBenefitTax.Name = "txtBenefitTax"
        Me.txtBenefitTax.OutputFormat = resources.GetString("txtBenefitTax.OutputFormat")
        Me.txtBenefitTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtBenefitTax.Top = 2.4375!
        Me.txtBenefitTax.Width = 0.4375!
        Me.txtCrisisTax.CanGrow = False
        Me.txtCrisisTax.Height = 0.1875!
        Me.txtCrisisTax.Left = 9.0625!
        Me.txtCrisisTax.Name = "txtCrisisTax"
        Me.txtCrisisTax.OutputFormat = resources.GetString("txtCrisisTax.OutputFormat")
        Me.txtCrisisTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCrisisTax.Top = 2.6875!
        Me.txtCrisisTax.Width = 0.4375!
        Me.txtElecCrisisTax.CanGrow = False
        Me.txtElecCrisisTax.Height = 0.1875!
        Me.txtElecCrisisTax.Left = 9.0625!
        Me.txtElecCrisisTax.Name = "txtElecCrisisTax"
        Me.txtElecCrisisTax.OutputFormat = resources.GetString("txtElecCrisisTax.OutputFormat")
        Me.txtElecCrisisTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecCrisisTax.Top = 4.1875!
        Me.txtElecCrisisTax.Width = 0.4375!
        Me.txtCoolingTax.CanGrow = False
        Me.txtCoolingTax.Height = 0.1875!
        Me.txtCoolingTax.Left = 9.0625!
        Me.txtCoolingTax.Name = "txtCoolingTax"
        Me.txtCoolingTax.OutputFormat = resources.GetString("txtCoolingTax.OutputFormat")
        Me.txtCoolingTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtCoolingTax.Top = 4.4375!
        Me.txtCoolingTax.Width = 0.4375!
        Me.txtElecBenefitTax.CanGrow = False
        Me.txtElecBenefitTax.Height = 0.1875!
        Me.txtElecBenefitTax.Left = 9.0625!
        Me.txtElecBenefitTax.Name = "txtElecBenefitTax"
        Me.txtElecBenefitTax.OutputFormat = resources.GetString("txtElecBenefitTax.OutputFormat")
        Me.txtElecBenefitTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtElecBenefitTax.Top = 3.9375!
        Me.txtElecBenefitTax.Width = 0.4375!
        Me.txtSummerFillBenefitTax.CanGrow = False
        Me.txtSummerFillBenefitTax.Height = 0.1875!
        Me.txtSummerFillBenefitTax.Left = 9.0625!
        Me.txtSummerFillBenefitTax.Name = "txtSummerFillBenefitTax"
        Me.txtSummerFillBenefitTax.OutputFormat = resources.GetString("txtSummerFillBenefitTax.OutputFormat")
        Me.txtSummerFillBenefitTax.Style = "ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.txtSummerFillBenefitTax.Top = 6.0!
        Me.txtSummerFillBenefitTax.Width = 0.4375!
        Me.Label103.Height = 0.1875!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 8.8125!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label103.Text = "Tax $"
        Me.Label103.Top = 2.4375!
        Me.Label103.Width = 0.25!
        Me.Label104.Height = 0.1875!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 8.8125!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label104.Text = "Tax $"
        Me.Label104.Top = 2.6875!
        Me.Label104.Width = 0.25!
        Me.Label105.Height = 0.1875!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 8.8125!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label105.Text = "Tax $"
        Me.Label105.Top = 3.9375!
        Me.Label105.Width = 0.25!
        Me.Label106.Height = 0.1875!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 8.8125!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label106.Text = "Tax $"
        Me.Label106.Top = 4.1875!
        Me.Label106.Width = 0.25!
        Me.Label107.Height = 0.1875!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 8.8125!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label107.Text = "Tax $"
        Me.Label107.Top = 4.4375!
        Me.Label107.Width = 0.25!
        Me.Label108.Height = 0.1875!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 8.8125!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label108.Text = "Tax $"
        Me.Label108.Top = 6.0!
        Me.Label108.Width = 0.25!
        Me.lblAdditionalMembers.Height = 0.125!
        Me.lblAdditionalMembers.HyperLink = Nothing
        Me.lblAdditionalMembers.Left = 0.125!
        Me.lblAdditionalMembers.Name = "lblAdditionalMembers"
        Me.lblAdditionalMembers.Style = "ddo-char-set: 1; font-size: 7pt"
        Me.lblAdditionalMembers.Text = "*Additional Members"
        Me.lblAdditionalMembers.Top = 3.1875!
        Me.lblAdditionalMembers.Width = 1.0!
        Me.ShpProgramYear.Height = 0.4375!
        Me.ShpProgramYear.Left = 4.625!
        Me.ShpProgramYear.Name = "ShpProgramYear"
        Me.ShpProgramYear.RoundingRadius = 9.999999!
        Me.ShpProgramYear.Top = 0.0!
        Me.ShpProgramYear.Width = 0.8125!
        Me.LblProgramYear.Height = 0.1875!
        Me.LblProgramYear.HyperLink = Nothing
        Me.LblProgramYear.Left = 4.6875!
        Me.LblProgramYear.Name = "LblProgramYear"
        Me.LblProgramYear.Style = "ddo-char-set: 1; text-decoration: underline; text-align: center; font-weight: bo" & _
            "ld; font-size: 7pt"
        Me.LblProgramYear.Text = "Program Year"
        Me.LblProgramYear.Top = 0.0625!
        Me.LblProgramYear.Width = 0.6875!
        Me.TxtProgramYear.CanGrow = False
        Me.TxtProgramYear.Height = 0.25!
        Me.TxtProgramYear.Left = 4.6875!
        Me.TxtProgramYear.Name = "TxtProgramYear"
        Me.TxtProgramYear.Style = "ddo-char-set: 0; text-align: center; font-size: 14.25pt"
        Me.TxtProgramYear.Text = "Year"
        Me.TxtProgramYear.Top = 0.1875!
        Me.TxtProgramYear.Width = 0.6875!
        Me.Picture2.Height = 0.4375!
        Me.Picture2.ImageData = CType(resources.GetObject("Picture2.ImageData"), System.IO.Stream)
        Me.Picture2.Left = 0.1770833!
        Me.Picture2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Picture2.LineWeight = 0.0!
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Top = 0.0!
        Me.Picture2.Width = 0.6354167!
        Me.lblApplicationKey.Height = 0.125!
        Me.lblApplicationKey.HyperLink = Nothing
        Me.lblApplicationKey.Left = 0.0625!
        Me.lblApplicationKey.Name = "lblApplicationKey"
        Me.lblApplicationKey.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.lblApplicationKey.Text = "Label109"
        Me.lblApplicationKey.Top = 1.375!
        Me.lblApplicationKey.Width = 3.5!
        Me.SRMembers.CloseBorder = False
        Me.SRMembers.Height = 1.0!
        Me.SRMembers.Left = 0.0!
        Me.SRMembers.Name = "SRMembers"
        Me.SRMembers.Report = Nothing
        Me.SRMembers.Top = 0.0!
        Me.SRMembers.Width = 10.375!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.2!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.47917!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Nor" & _
                "mal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Nor" & _
                "mal"))
        Me.Watermark = CType(resources.GetObject("$this.Watermark"), System.Drawing.Image)
        Me.WatermarkPrintOnPages = ""
        Me.WatermarkSizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAppliedAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHOHName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddressofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAppliedFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSummerFill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSummerCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEAPX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWAPX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSFX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSCX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHHMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMemberH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSexMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgeMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDOBMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEducationMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDisMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVetMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncomeCodeMemb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAnnualIncomeMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRaceMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCodeMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualIncMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncomeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVeteransBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelfEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtherIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTANFCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonTANFX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDwelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHousing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeatFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMobileHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteSingle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOwn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblElectric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShelter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMobileHomeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteSingleX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSiteMutliX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOwnX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRentX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShelterX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonSubX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonSubHeatX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNonSubHeat, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private Sub InitializeComponentPart8()
        CType(Me.lblSubNoHeatX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubNoHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubHeatX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKerosene, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeroseneX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLPGasX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLPGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOilX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWoodX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblElectricX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaturalGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaturalGasX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCoalX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTANFX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeatIncludedNon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNotIncludedSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncluded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMatrixPoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefrlWAP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefrlREACH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeatBill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeatPaidSepX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidSeparately, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVendorName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidInRentX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidInRent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendorName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBillingName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountNmbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCrisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateCrisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCrisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenefitDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCrisisDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblElectricBill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblElecPaidSepX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblElecPaidInRentX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecVendorName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecBillingName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecAccountNmbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecCrisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecCrisisDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCooling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCooling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolingDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFanX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblACX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSFLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillBillingName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillAccountNmbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentDate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSignDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSignRelationship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSingleFX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSingleF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSingleMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSingleM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2ParentX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2Parent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSinglePersonX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSinglePerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2AdultsX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2Adults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNoChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtherX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPovertyLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLifelineLinkup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoosierRX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRaceCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAsian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOfficeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOffice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMailInX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMailIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHomeboundX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHomebound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenefitTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCrisisTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecCrisisTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolingTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElecBenefitTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummerFillBenefitTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdditionalMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApplicationKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
