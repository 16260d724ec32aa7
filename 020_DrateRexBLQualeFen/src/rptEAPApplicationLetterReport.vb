Imports DrateRex.BL.App
Imports DrateRex.Base.Codes
Imports DrateRex.BL.Classes
Imports DrateRex.Base
Imports DrateRex.Base.typeEnum
Imports DrateRex.BL.Security
Imports DataDynamics.ActiveReports

Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport
#Region "Variables"
    ''' <summary>
    ''' Both fields hold Nothing until they are assigned, so any member access on them before
    ''' that throws.
    ''' </summary>
    Private _oApplication As BL.App.Application

    ''' <summary>
    ''' This table holds Nothing until a DataTable is assigned, so reading its Rows before then
    ''' throws.
    ''' </summary>
    Dim tblMembers As DataTable

#End Region

    Private Shape12 As DataDynamics.ActiveReports.Shape
    Private Shape19 As DataDynamics.ActiveReports.Shape
    Private Picture1 As DataDynamics.ActiveReports.Picture
    Private lblHeading As DataDynamics.ActiveReports.Label
    Private Shape1 As DataDynamics.ActiveReports.Shape
    Private lblAppliedAt As DataDynamics.ActiveReports.Label
    Private lblAgencyName As DataDynamics.ActiveReports.Label
    Private txtAgencyName As DataDynamics.ActiveReports.TextBox
    Private lblHOHName As DataDynamics.ActiveReports.Label
    Private lblCounty As DataDynamics.ActiveReports.Label
    Private lblSite As DataDynamics.ActiveReports.Label
    Private txtCounty As DataDynamics.ActiveReports.TextBox
    Private txtSite As DataDynamics.ActiveReports.TextBox
    Private txtHOH As DataDynamics.ActiveReports.TextBox
    Private lblSSN As DataDynamics.ActiveReports.Label
    Private txtSSNofHOH As DataDynamics.ActiveReports.TextBox
    Private lblAddress As DataDynamics.ActiveReports.Label
    Private txtAddressofHOH As DataDynamics.ActiveReports.TextBox
    Private lblPhone As DataDynamics.ActiveReports.Label
    Private txtPhoneofHOH As DataDynamics.ActiveReports.TextBox
    Private Shape2 As DataDynamics.ActiveReports.Shape
    Private lblAppliedFor As DataDynamics.ActiveReports.Label
    Private lblEAP As DataDynamics.ActiveReports.Label
    Private lblWAP As DataDynamics.ActiveReports.Label
    Private lblSummerFill As DataDynamics.ActiveReports.Label
    Private lblSummerCool As DataDynamics.ActiveReports.Label
    Private lblEAPX As DataDynamics.ActiveReports.Label
    Private lblWAPX As DataDynamics.ActiveReports.Label
    Private lblSFX As DataDynamics.ActiveReports.Label
    Private lblSCX As DataDynamics.ActiveReports.Label
    Private lblHHMembers As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The member grid is a fixed set of eight rows. Row one's boxes carry no number
    ''' (txtHHMemberH, txtSexMembers, txtAgeMember and so on), and rows two to eight repeat the
    ''' same boxes with the suffix 2 to 8. Adding a row means declaring another eleven text
    ''' boxes, a row label, and matching txtEthnicity and txtHealthIns boxes.
    ''' </summary>
    Private txtHHMemberH As DataDynamics.ActiveReports.TextBox
    Private lblH As DataDynamics.ActiveReports.Label
    Private lblSexMember As DataDynamics.ActiveReports.Label
    Private txtSexMembers As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember As DataDynamics.ActiveReports.TextBox
    Private lblAgeMember As DataDynamics.ActiveReports.Label
    Private lblDOBMember As DataDynamics.ActiveReports.Label
    Private lblEducationMember As DataDynamics.ActiveReports.Label
    Private txtEducationMember As DataDynamics.ActiveReports.TextBox
    Private lblDisMember As DataDynamics.ActiveReports.Label
    Private txtDisMember As DataDynamics.ActiveReports.TextBox
    Private lblSSNMember As DataDynamics.ActiveReports.Label
    Private txtSSNMember As DataDynamics.ActiveReports.TextBox
    Private txtVetMember As DataDynamics.ActiveReports.TextBox
    Private lblVetMember As DataDynamics.ActiveReports.Label
    Private lblIncomeCodeMemb As DataDynamics.ActiveReports.Label
    Private txtIncomeCodeMember As DataDynamics.ActiveReports.TextBox
    Private lblAnnualIncomeMember As DataDynamics.ActiveReports.Label
    Private lblRaceMember As DataDynamics.ActiveReports.Label
    Private txtAnnualIncMember As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 2 declares the same eleven text boxes as row one, in the same order. Rows 3 to 8
    ''' repeat this pattern, so a column added to one row has to be added to all eight.
    ''' </summary>
    Private txtHHMember2 As DataDynamics.ActiveReports.TextBox
    Private lbl2 As DataDynamics.ActiveReports.Label
    Private txtSexMembers2 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember2 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember2 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember2 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember2 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember2 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember2 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember2 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember2 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember2 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember3 As DataDynamics.ActiveReports.TextBox
    Private lbl3 As DataDynamics.ActiveReports.Label
    Private txtSexMembers3 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember3 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember3 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember3 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember3 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember3 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember3 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember3 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember3 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember3 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember4 As DataDynamics.ActiveReports.TextBox
    Private lbl4 As DataDynamics.ActiveReports.Label
    Private txtSexMembers4 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember4 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember4 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember4 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember4 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember4 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember4 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember4 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember4 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember4 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember5 As DataDynamics.ActiveReports.TextBox
    Private lbl5 As DataDynamics.ActiveReports.Label
    Private txtSexMembers5 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember5 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember5 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember5 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember5 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember5 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember5 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember5 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember5 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember5 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember6 As DataDynamics.ActiveReports.TextBox
    Private lbl6 As DataDynamics.ActiveReports.Label
    Private txtSexMembers6 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember6 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember6 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember6 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember6 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember6 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember6 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember6 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember6 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember6 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember7 As DataDynamics.ActiveReports.TextBox
    Private lbl7 As DataDynamics.ActiveReports.Label
    Private txtSexMembers7 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember7 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember7 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember7 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember7 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember7 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember7 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember7 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember7 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember7 As DataDynamics.ActiveReports.TextBox
    Private txtHHMember8 As DataDynamics.ActiveReports.TextBox
    Private lbl8 As DataDynamics.ActiveReports.Label
    Private txtSexMembers8 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember8 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember8 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember8 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember8 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember8 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember8 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember8 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember8 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember8 As DataDynamics.ActiveReports.TextBox
    Private Shape3 As DataDynamics.ActiveReports.Shape
    Private lblIncomeCodes As DataDynamics.ActiveReports.Label
    Private lblVeteransBenefit As DataDynamics.ActiveReports.Label
    Private lblEmployment As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Label5 As DataDynamics.ActiveReports.Label
    Private Label6 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label8 As DataDynamics.ActiveReports.Label
    Private Label9 As DataDynamics.ActiveReports.Label
    Private lblInterest As DataDynamics.ActiveReports.Label
    Private lblSelfEmployment As DataDynamics.ActiveReports.Label
    Private lblOtherIncome As DataDynamics.ActiveReports.Label
    Private txtTotalIncome As DataDynamics.ActiveReports.TextBox
    Private lblTotalIncome As DataDynamics.ActiveReports.Label
    Private Shape5 As DataDynamics.ActiveReports.Shape
    Private lblTANF As DataDynamics.ActiveReports.Label
    Private lblTANFCurrent As DataDynamics.ActiveReports.Label
    Private lblNonTANF As DataDynamics.ActiveReports.Label
    Private lblNonTANFX As DataDynamics.ActiveReports.Label
    Private Shape6 As DataDynamics.ActiveReports.Shape
    Private lblDwelling As DataDynamics.ActiveReports.Label
    Private Shape7 As DataDynamics.ActiveReports.Shape
    Private Shape8 As DataDynamics.ActiveReports.Shape
    Private lblHousing As DataDynamics.ActiveReports.Label
    Private lblHeatFuel As DataDynamics.ActiveReports.Label
    Private lblMobileHome As DataDynamics.ActiveReports.Label
    Private lblSiteSingle As DataDynamics.ActiveReports.Label
    Private lblSiteMulti As DataDynamics.ActiveReports.Label
    Private lblOwn As DataDynamics.ActiveReports.Label
    Private lblRent As DataDynamics.ActiveReports.Label
    Private lblElectric As DataDynamics.ActiveReports.Label
    Private lblShelter As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each option in this area is declared as a caption label with an X-suffixed partner
    ''' label. Adding an option means declaring both labels.
    ''' </summary>
    Private lblMobileHomeX As DataDynamics.ActiveReports.Label
    Private lblSiteSingleX As DataDynamics.ActiveReports.Label
    Private lblSiteMutliX As DataDynamics.ActiveReports.Label
    Private lblOwnX As DataDynamics.ActiveReports.Label
    Private lblRentX As DataDynamics.ActiveReports.Label
    Private lblShelterX As DataDynamics.ActiveReports.Label
    Private lblNonSubX As DataDynamics.ActiveReports.Label
    Private lblNonSub As DataDynamics.ActiveReports.Label
    Private lblNonSubHeatX As DataDynamics.ActiveReports.Label
    Private lblNonSubHeat As DataDynamics.ActiveReports.Label
    Private lblSubNoHeatX As DataDynamics.ActiveReports.Label
    Private lblSubNoHeat As DataDynamics.ActiveReports.Label
    Private lblSubHeat As DataDynamics.ActiveReports.Label
    Private lblSubHeatX As DataDynamics.ActiveReports.Label
    Private lblKerosene As DataDynamics.ActiveReports.Label
    Private lblKeroseneX As DataDynamics.ActiveReports.Label
    Private lblLPGasX As DataDynamics.ActiveReports.Label
    Private lblLPGas As DataDynamics.ActiveReports.Label
    Private lblOilX As DataDynamics.ActiveReports.Label
    Private lblOil As DataDynamics.ActiveReports.Label
    Private lblWoodX As DataDynamics.ActiveReports.Label
    Private lblWood As DataDynamics.ActiveReports.Label
    Private lblElectricX As DataDynamics.ActiveReports.Label
    Private lblNaturalGas As DataDynamics.ActiveReports.Label
    Private lblNaturalGasX As DataDynamics.ActiveReports.Label
    Private lblCoalX As DataDynamics.ActiveReports.Label
    Private lblCoal As DataDynamics.ActiveReports.Label
    Private Label35 As DataDynamics.ActiveReports.Label
    Private lblTANFX As DataDynamics.ActiveReports.Label
    Private Label38 As DataDynamics.ActiveReports.Label
    Private Label39 As DataDynamics.ActiveReports.Label
    Private txtSecondaryFuel As DataDynamics.ActiveReports.TextBox
    Private lblHeatIncludedNon As DataDynamics.ActiveReports.Label
    Private lblNotIncludedSub As DataDynamics.ActiveReports.Label
    Private lblIncluded As DataDynamics.ActiveReports.Label
    Private Shape13 As DataDynamics.ActiveReports.Shape
    Private Shape14 As DataDynamics.ActiveReports.Shape
    Private Label42 As DataDynamics.ActiveReports.Label
    Private Shape15 As DataDynamics.ActiveReports.Shape
    Private Label43 As DataDynamics.ActiveReports.Label
    Private Shape16 As DataDynamics.ActiveReports.Shape
    Private Shape17 As DataDynamics.ActiveReports.Shape
    Private Label45 As DataDynamics.ActiveReports.Label
    Private Shape18 As DataDynamics.ActiveReports.Shape
    Private Label46 As DataDynamics.ActiveReports.Label
    Private txtMatrixPoints As DataDynamics.ActiveReports.TextBox
    Private txtRefrlWAP As DataDynamics.ActiveReports.TextBox
    Private txtRefrlREACH As DataDynamics.ActiveReports.TextBox
    Private Shape20 As DataDynamics.ActiveReports.Shape
    Private Shape21 As DataDynamics.ActiveReports.Shape
    Private lblHeatBill As DataDynamics.ActiveReports.Label
    Private Line1 As DataDynamics.ActiveReports.Line
    Private lblHeatPaidSepX As DataDynamics.ActiveReports.Label
    Private lblPaidSeparately As DataDynamics.ActiveReports.Label
    Private lblVendorName As DataDynamics.ActiveReports.Label
    Private lblPaidInRentX As DataDynamics.ActiveReports.Label
    Private lblPaidInRent As DataDynamics.ActiveReports.Label
    Private Line2 As DataDynamics.ActiveReports.Line
    Private txtVendorName As DataDynamics.ActiveReports.TextBox
    Private Label48 As DataDynamics.ActiveReports.Label
    Private Line3 As DataDynamics.ActiveReports.Line
    Private txtBillingName As DataDynamics.ActiveReports.TextBox
    Private Label49 As DataDynamics.ActiveReports.Label
    Private txtAccountNmbr As DataDynamics.ActiveReports.TextBox
    Private Line4 As DataDynamics.ActiveReports.Line
    Private lblBenefit As DataDynamics.ActiveReports.Label
    Private txtBenefit As DataDynamics.ActiveReports.TextBox
    Private Line5 As DataDynamics.ActiveReports.Line
    Private lblDateBenefit As DataDynamics.ActiveReports.Label
    Private lblCrisis As DataDynamics.ActiveReports.Label
    Private lblDateCrisis As DataDynamics.ActiveReports.Label
    Private txtCrisis As DataDynamics.ActiveReports.TextBox
    Private txtBenefitDate As DataDynamics.ActiveReports.TextBox
    Private txtCrisisDate As DataDynamics.ActiveReports.TextBox
    Private lblElectricBill As DataDynamics.ActiveReports.Label
    Private Line6 As DataDynamics.ActiveReports.Line
    Private lblElecPaidSepX As DataDynamics.ActiveReports.Label
    Private Label52 As DataDynamics.ActiveReports.Label
    Private Label53 As DataDynamics.ActiveReports.Label
    Private lblElecPaidInRentX As DataDynamics.ActiveReports.Label
    Private Label55 As DataDynamics.ActiveReports.Label
    Private Line7 As DataDynamics.ActiveReports.Line
    Private txtElecVendorName As DataDynamics.ActiveReports.TextBox
    Private Label56 As DataDynamics.ActiveReports.Label
    Private Line8 As DataDynamics.ActiveReports.Line
    Private txtElecBillingName As DataDynamics.ActiveReports.TextBox
    Private Label57 As DataDynamics.ActiveReports.Label
    Private txtElecAccountNmbr As DataDynamics.ActiveReports.TextBox
    Private Line9 As DataDynamics.ActiveReports.Line
    Private Label58 As DataDynamics.ActiveReports.Label
    Private txtElecBenefit As DataDynamics.ActiveReports.TextBox
    Private Line10 As DataDynamics.ActiveReports.Line
    Private Label59 As DataDynamics.ActiveReports.Label
    Private Label61 As DataDynamics.ActiveReports.Label
    Private Label62 As DataDynamics.ActiveReports.Label
    Private txtElecCrisis As DataDynamics.ActiveReports.TextBox
    Private txtElecDate As DataDynamics.ActiveReports.TextBox
    Private txtElecCrisisDate As DataDynamics.ActiveReports.TextBox
    Private lblCooling As DataDynamics.ActiveReports.Label
    Private Label65 As DataDynamics.ActiveReports.Label
    Private txtCooling As DataDynamics.ActiveReports.TextBox
    Private txtCoolingDate As DataDynamics.ActiveReports.TextBox
    Private Line11 As DataDynamics.ActiveReports.Line
    Private Label67 As DataDynamics.ActiveReports.Label
    Private lblFanX As DataDynamics.ActiveReports.Label
    Private Label69 As DataDynamics.ActiveReports.Label
    Private lblACX As DataDynamics.ActiveReports.Label
    Private Label71 As DataDynamics.ActiveReports.Label
    Private Line12 As DataDynamics.ActiveReports.Line
    Private Line13 As DataDynamics.ActiveReports.Line
    Private lblSFLabel As DataDynamics.ActiveReports.Label
    Private Line14 As DataDynamics.ActiveReports.Line
    Private Label73 As DataDynamics.ActiveReports.Label
    Private txtSummerFillVendor As DataDynamics.ActiveReports.TextBox
    Private Label74 As DataDynamics.ActiveReports.Label
    Private txtSummerFillBillingName As DataDynamics.ActiveReports.TextBox
    Private Label75 As DataDynamics.ActiveReports.Label
    Private txtSummerFillAccountNmbr As DataDynamics.ActiveReports.TextBox
    Private Label76 As DataDynamics.ActiveReports.Label
    Private txtSummerFillBenefit As DataDynamics.ActiveReports.TextBox
    Private Label77 As DataDynamics.ActiveReports.Label
    Private txtSummerFillDate As DataDynamics.ActiveReports.TextBox
    Private Shape22 As DataDynamics.ActiveReports.Shape
    Private Label79 As DataDynamics.ActiveReports.Label
    Private Line15 As DataDynamics.ActiveReports.Line
    Private Line17 As DataDynamics.ActiveReports.Line
    Private Label80 As DataDynamics.ActiveReports.Label
    Private Line18 As DataDynamics.ActiveReports.Line
    Private Line19 As DataDynamics.ActiveReports.Line
    Private Shape23 As DataDynamics.ActiveReports.Shape
    Private Label81 As DataDynamics.ActiveReports.Label
    Private Label83 As DataDynamics.ActiveReports.Label
    Private Shape24 As DataDynamics.ActiveReports.Shape
    Private Label84 As DataDynamics.ActiveReports.Label
    Private Label85 As DataDynamics.ActiveReports.Label
    Private Shape25 As DataDynamics.ActiveReports.Shape
    Private Label86 As DataDynamics.ActiveReports.Label
    Private Label87 As DataDynamics.ActiveReports.Label
    Private Shape26 As DataDynamics.ActiveReports.Shape
    Private Label88 As DataDynamics.ActiveReports.Label
    Private Label89 As DataDynamics.ActiveReports.Label
    Private Shape27 As DataDynamics.ActiveReports.Shape
    Private Label90 As DataDynamics.ActiveReports.Label
    Private txtStatus As DataDynamics.ActiveReports.TextBox
    Private Shape28 As DataDynamics.ActiveReports.Shape
    Private Label91 As DataDynamics.ActiveReports.Label
    Private Shape29 As DataDynamics.ActiveReports.Shape
    Private Label92 As DataDynamics.ActiveReports.Label
    Private Line20 As DataDynamics.ActiveReports.Line
    Private Label93 As DataDynamics.ActiveReports.Label
    Private Shape30 As DataDynamics.ActiveReports.Shape
    Private Label94 As DataDynamics.ActiveReports.Label
    Private Line21 As DataDynamics.ActiveReports.Line
    Private Line22 As DataDynamics.ActiveReports.Line
    Private lblCopy As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The comments run as three fixed text and date pairs numbered 1 to 3, with no suffixless
    ''' first row, unlike the member grid.
    ''' </summary>
    Private txtComment1 As DataDynamics.ActiveReports.TextBox
    Private txtCommentDate1 As DataDynamics.ActiveReports.TextBox
    Private txtCommentDate2 As DataDynamics.ActiveReports.TextBox
    Private txtComment2 As DataDynamics.ActiveReports.TextBox
    Private txtCommentDate3 As DataDynamics.ActiveReports.TextBox
    Private txtComment3 As DataDynamics.ActiveReports.TextBox
    Private txtSignDate As DataDynamics.ActiveReports.TextBox
    Private txtSignRelationship As DataDynamics.ActiveReports.TextBox
    Private Label40 As DataDynamics.ActiveReports.Label
    Private lblSingleFX As DataDynamics.ActiveReports.Label
    Private lblSingleF As DataDynamics.ActiveReports.Label
    Private lblSingleMX As DataDynamics.ActiveReports.Label
    Private lblSingleM As DataDynamics.ActiveReports.Label
    Private lbl2ParentX As DataDynamics.ActiveReports.Label
    Private lbl2Parent As DataDynamics.ActiveReports.Label
    Private lblSinglePersonX As DataDynamics.ActiveReports.Label
    Private lblSinglePerson As DataDynamics.ActiveReports.Label
    Private lbl2AdultsX As DataDynamics.ActiveReports.Label
    Private lbl2Adults As DataDynamics.ActiveReports.Label
    Private lblNoChildren As DataDynamics.ActiveReports.Label
    Private lblOtherX As DataDynamics.ActiveReports.Label
    Private lblOther As DataDynamics.ActiveReports.Label
    Private Label95 As DataDynamics.ActiveReports.Label
    Private lblEthnicity As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The ethnicity boxes are numbered like the member rows: no suffix for row one, then 2 to
    ''' 8. They are declared apart from the row blocks above, so they must be kept in step with
    ''' them by hand.
    ''' </summary>
    Private txtEthnicity As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity2 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity3 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity4 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity5 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity6 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity7 As DataDynamics.ActiveReports.TextBox
    Private txtEthnicity8 As DataDynamics.ActiveReports.TextBox
    Private txtPovertyLevel As DataDynamics.ActiveReports.TextBox
    Private Label44 As DataDynamics.ActiveReports.Label
    Private lblLifelineLinkup As DataDynamics.ActiveReports.Label
    Private lblHoosierRX As DataDynamics.ActiveReports.Label
    Private Label98 As DataDynamics.ActiveReports.Label
    Private Shape31 As DataDynamics.ActiveReports.Shape
    Private Label99 As DataDynamics.ActiveReports.Label
    Private Label100 As DataDynamics.ActiveReports.Label
    Private Label101 As DataDynamics.ActiveReports.Label
    Private Line23 As DataDynamics.ActiveReports.Line
    Private txtBarCode As DataDynamics.ActiveReports.TextBox
    Private Line24 As DataDynamics.ActiveReports.Line
    Private lblInsurance As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The health-insurance boxes follow the same numbering as the member rows: no suffix for
    ''' row one, then 2 to 8.
    ''' </summary>
    Private txtHealthIns As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns2 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns3 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns4 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns5 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns6 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns7 As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns8 As DataDynamics.ActiveReports.TextBox
    Private Shape4 As DataDynamics.ActiveReports.Shape
    Private lblRaceCodes As DataDynamics.ActiveReports.Label
    Private lblBlack As DataDynamics.ActiveReports.Label
    Private lblAsian As DataDynamics.ActiveReports.Label
    Private lblWhite As DataDynamics.ActiveReports.Label
    Private lblHispanic As DataDynamics.ActiveReports.Label
    Private Label102 As DataDynamics.ActiveReports.Label
    Private lblOfficeX As DataDynamics.ActiveReports.Label
    Private lblOffice As DataDynamics.ActiveReports.Label
    Private lblMailInX As DataDynamics.ActiveReports.Label
    Private lblMailIN As DataDynamics.ActiveReports.Label
    Private lblHomeboundX As DataDynamics.ActiveReports.Label
    Private lblHomebound As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each benefit amount box has a matching Tax box: txtBenefit, txtCrisis, txtElecCrisis,
    ''' txtCooling, txtElecBenefit and txtSummerFillBenefit. A new benefit line needs both
    ''' boxes.
    ''' </summary>
    Private txtBenefitTax As DataDynamics.ActiveReports.TextBox
    Private txtCrisisTax As DataDynamics.ActiveReports.TextBox
    Private txtElecCrisisTax As DataDynamics.ActiveReports.TextBox
    Private txtCoolingTax As DataDynamics.ActiveReports.TextBox
    Private txtElecBenefitTax As DataDynamics.ActiveReports.TextBox
    Private txtSummerFillBenefitTax As DataDynamics.ActiveReports.TextBox
    Private Label103 As DataDynamics.ActiveReports.Label
    Private Label104 As DataDynamics.ActiveReports.Label
    Private Label105 As DataDynamics.ActiveReports.Label
    Private Label106 As DataDynamics.ActiveReports.Label
    Private Label107 As DataDynamics.ActiveReports.Label
    Private Label108 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The fixed grid has room for eight members. SRMembers is a separate subreport control
    ''' declared alongside it.
    ''' </summary>
    Private lblAdditionalMembers As DataDynamics.ActiveReports.Label
    Private ShpProgramYear As DataDynamics.ActiveReports.Shape
    Private LblProgramYear As DataDynamics.ActiveReports.Label
    Private TxtProgramYear As DataDynamics.ActiveReports.TextBox
    Private Picture2 As DataDynamics.ActiveReports.Picture

End Class
