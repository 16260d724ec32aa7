Imports DrateRex.BL.App
Imports DrateRex.Base.Codes
Imports DrateRex.BL.Classes
Imports DrateRex.Base
Imports DrateRex.Base.typeEnum
Imports DrateRex.BL.Security
Imports DataDynamics.ActiveReports
Imports System.Type
Imports ActiveReports.Document
Imports System.Threading
Imports DataDynamics.ActiveReports.Document
Imports DrateRex.BL.QualeFen.BL
Imports DrateRex.SYS
Imports RiaaReportsLogic
Imports RiaaReports
Imports Utils
Imports System.Drawing.Printing
Imports DrateRex.BL
Imports DataDynamics.ActiveReports.Toc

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

    ''' <summary>
    ''' Shape12, Shape19 and the other numbered shapes, lines and labels are placed by the designer
    ''' code. Apart from Label45, Label87 and Label89, none of the methods below reads or writes
    ''' them, so changing them only changes the printed layout.
    ''' </summary>
    Private Shape12 As DataDynamics.ActiveReports.Shape
    Private Shape19 As DataDynamics.ActiveReports.Shape
    ''' <summary>
    ''' Picture1 is the image shown for every license except RBSioux. In that one case Detail_Format
    ''' hides it and shows Picture2, so the two fields must be kept as a pair.
    ''' </summary>
    Private Picture1 As DataDynamics.ActiveReports.Picture
    Private lblHeading As DataDynamics.ActiveReports.Label
    Private Shape1 As DataDynamics.ActiveReports.Shape
    Private lblAppliedAt As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The caption sits beside txtAgencyName. That box is filled from oUser.ActAsAgencyName, the
    ''' acting agency of whoever built the report, and not from any field of the application.
    ''' Reprinting the same application under another acting agency therefore prints a different
    ''' name.
    ''' </summary>
    Private lblAgencyName As DataDynamics.ActiveReports.Label
    Private txtAgencyName As DataDynamics.ActiveReports.TextBox
    Private lblHOHName As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' DataInitialize replaces this caption with "Community" for the RBSioux license or "County"
    ''' otherwise, so the caption typed in the designer is not what prints.
    ''' </summary>
    Private lblCounty As DataDynamics.ActiveReports.Label
    Private lblSite As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtCounty takes _oApplication.CountyName and txtSite takes IntakeLocationDescription. When
    ''' the footer table is built, the same two values also go into the County and Site columns of
    ''' tblMembers row 0.
    ''' </summary>
    Private txtCounty As DataDynamics.ActiveReports.TextBox
    Private txtSite As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtHOH shows HOH.FullNameReversed, while the first grid row box txtHHMemberH shows
    ''' HOH.FullName, so the head of household's name prints in two different orders on one page.
    ''' </summary>
    Private txtHOH As DataDynamics.ActiveReports.TextBox
    Private lblSSN As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtSSNofHOH and the first grid row's txtSSNMember both take HOH.SSNFormatted, so the head of
    ''' household's SSN appears twice in the same format.
    ''' </summary>
    Private txtSSNofHOH As DataDynamics.ActiveReports.TextBox
    Private lblAddress As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Detail_Format builds this address string with the same expression DataInitialize uses for
    ''' the AddressofHOH column. A format change has to be made in both places, or the page and the
    ''' members table will disagree.
    ''' </summary>
    Private txtAddressofHOH As DataDynamics.ActiveReports.TextBox
    Private lblPhone As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The phone string is built twice as well, here and for the PhoneofHOH column in
    ''' DataInitialize. Both copies take three characters from position 4 and up to eleven from
    ''' position 7 of PhoneNumber.
    ''' </summary>
    Private txtPhoneofHOH As DataDynamics.ActiveReports.TextBox
    Private Shape2 As DataDynamics.ActiveReports.Shape
    Private lblAppliedFor As DataDynamics.ActiveReports.Label
    Private lblEAP As DataDynamics.ActiveReports.Label
    Private lblWAP As DataDynamics.ActiveReports.Label
    Private lblSummerFill As DataDynamics.ActiveReports.Label
    Private lblSummerCool As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblEAPX is marked whenever EAPStatus is not 199, lblSFX whenever SummerFillStatus is not
    ''' 200, and lblSCX whenever SummerCoolStatus is not 201. lblWAPX instead follows the Boolean
    ''' AppliedForWAP directly.
    ''' </summary>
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
    ''' <summary>
    ''' lblH is the caption beside the first grid row, the row filled straight from the head of
    ''' household rather than through the control arrays.
    ''' </summary>
    Private lblH As DataDynamics.ActiveReports.Label
    Private lblSexMember As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtSexMembers, txtAgeMember, txtDOBMember and the other row-one boxes without a suffix are
    ''' set directly from _oApplication.HOH. They are never placed in the member control arrays, so
    ''' SetupControlArrays does not touch them.
    ''' </summary>
    Private txtSexMembers As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember As DataDynamics.ActiveReports.TextBox
    Private lblAgeMember As DataDynamics.ActiveReports.Label
    Private lblDOBMember As DataDynamics.ActiveReports.Label
    Private lblEducationMember As DataDynamics.ActiveReports.Label
    Private txtEducationMember As DataDynamics.ActiveReports.TextBox
    Private lblDisMember As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Yes-or-no fields such as txtDisMember and txtVetMember print "X" when the flag is True and
    ''' an empty string otherwise. The same IIf pattern fills the health-insurance boxes.
    ''' </summary>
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
    ''' <summary>
    ''' The race and ethnicity boxes hold names looked up with Codes.CodeNameByKey from each
    ''' person's Race2 and Ethnicity keys, not the raw keys.
    ''' </summary>
    Private txtRaceMember As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 2 declares the same eleven text boxes as row one, in the same order. Rows 3 to 8
    ''' repeat this pattern, so a column added to one row has to be added to all eight.
    ''' </summary>
    Private txtHHMember2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The row labels lbl2 to lbl8 carry fixed digits set in the designer code, for example lbl7
    ''' gets "7" and lbl8 gets "8". No method changes them, so the numbering prints even for rows
    ''' that no member fills.
    ''' </summary>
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
    ''' <summary>
    ''' Row 3 is filled through slot 1 of each member array, by the rule that slot i is box suffix i
    ''' + 2.
    ''' </summary>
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
    ''' <summary>
    ''' Rows are stacked one box height apart. Row 6 has Top 2.5625, row 7 has 2.5625 + 0.1875 =
    ''' 2.75, and row 8 has 2.9375, so a ninth row would start at 3.125.
    ''' </summary>
    Private txtHHMember7 As DataDynamics.ActiveReports.TextBox
    Private lbl7 As DataDynamics.ActiveReports.Label
    Private txtSexMembers7 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember7 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember7 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember7 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember7 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember7 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Within a row, each column's Left is the previous column's Left plus its Width. txtHHMember
    ''' starts at 0.1875 with width 1.5, so Sex starts at 1.6875, DOB at 1.9375, Age at 2.6875,
    ''' Education at 2.9375, Disabled at 3.1875, SSN at 3.4375, and Vet at 4.25 after SSN's 0.8125
    ''' width.
    ''' </summary>
    Private txtVetMember7 As DataDynamics.ActiveReports.TextBox
    Private txtIncomeCodeMember7 As DataDynamics.ActiveReports.TextBox
    Private txtAnnualIncMember7 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember7 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 8 ends at 2.9375 + 0.1875 = 3.125, just above txtTotalIncome and its caption at Top
    ''' 3.1875. Another grid row would need those two controls moved down.
    ''' </summary>
    Private txtHHMember8 As DataDynamics.ActiveReports.TextBox
    Private lbl8 As DataDynamics.ActiveReports.Label
    Private txtSexMembers8 As DataDynamics.ActiveReports.TextBox
    Private txtAgeMember8 As DataDynamics.ActiveReports.TextBox
    Private txtDOBMember8 As DataDynamics.ActiveReports.TextBox
    Private txtEducationMember8 As DataDynamics.ActiveReports.TextBox
    Private txtDisMember8 As DataDynamics.ActiveReports.TextBox
    Private txtSSNMember8 As DataDynamics.ActiveReports.TextBox
    Private txtVetMember8 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The member boxes set up in the designer code have CanGrow False, so a value wider than its
    ''' box does not enlarge the row. Here, IncomeTypesString has 0.625 inch at 8pt.
    ''' </summary>
    Private txtIncomeCodeMember8 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The annual income boxes take their OutputFormat from the report's resources and are
    ''' right-aligned, unlike the centred boxes beside them. Detail_Format assigns the raw
    ''' AnnualIncome value and leaves its display to that setting.
    ''' </summary>
    Private txtAnnualIncMember8 As DataDynamics.ActiveReports.TextBox
    Private txtRaceMember8 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Shape3 frames the income code legend. It starts at Top 3.4375 with height 0.875, ending at
    ''' 4.3125, and the legend labels sit inside it at Tops 3.5 to 4.125 in steps of 0.125.
    ''' </summary>
    Private Shape3 As DataDynamics.ActiveReports.Shape
    Private lblIncomeCodes As DataDynamics.ActiveReports.Label
    Private lblVeteransBenefit As DataDynamics.ActiveReports.Label
    Private lblEmployment As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label4 to Label9 are legend entries with fixed text: B to E in the left column at Left
    ''' 0.125, and G and H in the right column at Left 1.8125. No method writes them.
    ''' </summary>
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Label5 As DataDynamics.ActiveReports.Label
    Private Label6 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label8 As DataDynamics.ActiveReports.Label
    Private Label9 As DataDynamics.ActiveReports.Label
    Private lblInterest As DataDynamics.ActiveReports.Label
    Private lblSelfEmployment As DataDynamics.ActiveReports.Label
    Private lblOtherIncome As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtTotalIncome takes _oApplication.AnnualIncome directly. It is not summed from the member
    ''' boxes above it.
    ''' </summary>
    Private txtTotalIncome As DataDynamics.ActiveReports.TextBox
    Private lblTotalIncome As DataDynamics.ActiveReports.Label
    Private Shape5 As DataDynamics.ActiveReports.Shape
    Private lblTANF As DataDynamics.ActiveReports.Label
    Private lblTANFCurrent As DataDynamics.ActiveReports.Label
    Private lblNonTANF As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The X-suffixed labels are created with empty Text in the designer code. Detail_Format then
    ''' gives each one "X" or "" through Value.
    ''' </summary>
    Private lblNonTANFX As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The right-hand boxes stack without gaps. Shape5 spans 0 to 0.5625, Shape6 runs from 0.5625
    ''' for 1.125 to 1.6875, Shape7 from 1.6875 to 2.8125, and Shape8 from 2.8125 for 1.1875.
    ''' Resizing one means moving the ones below it.
    ''' </summary>
    Private Shape6 As DataDynamics.ActiveReports.Shape
    ''' <summary>
    ''' Two groups sit under this caption. DwellingType is compared with three dwelling keys and
    ''' OwnershipType with three ownership keys, so each group can carry its own mark.
    ''' </summary>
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
    ''' <summary>
    ''' The field is spelled lblSiteMutliX, while its caption partner is lblSiteMulti. Code that
    ''' marks the multi-unit box must use this spelling.
    ''' </summary>
    Private lblSiteMutliX As DataDynamics.ActiveReports.Label
    Private lblOwnX As DataDynamics.ActiveReports.Label
    Private lblRentX As DataDynamics.ActiveReports.Label
    Private lblShelterX As DataDynamics.ActiveReports.Label
    Private lblNonSubX As DataDynamics.ActiveReports.Label
    Private lblNonSub As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The four subsidy marks come from two Booleans, Subsidized and HeatIncludedInRent. For
    ''' example, Subsidized True with HeatIncludedInRent True marks lblSubHeatX and none of the
    ''' other three.
    ''' </summary>
    Private lblNonSubHeatX As DataDynamics.ActiveReports.Label
    Private lblNonSubHeat As DataDynamics.ActiveReports.Label
    Private lblSubNoHeatX As DataDynamics.ActiveReports.Label
    Private lblSubNoHeat As DataDynamics.ActiveReports.Label
    Private lblSubHeat As DataDynamics.ActiveReports.Label
    Private lblSubHeatX As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Seven heat fuel marks (kerosene, LP gas, oil, wood, coal, electric and natural gas) are each
    ''' set by comparing HeatFuelType with a key from Codes.KeyByInternalID. A fuel type matching
    ''' none of those keys leaves all seven blank.
    ''' </summary>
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
    ''' <summary>
    ''' The secondary fuel prints as a description from CodeDescByInternalID, so
    ''' SecondaryHeatFuelType is passed as an internal ID. The primary HeatFuelType is instead
    ''' compared with keys returned by KeyByInternalID.
    ''' </summary>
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
    ''' <summary>
    ''' Label45 is emptied for the RBSioux license. For any other license its designer text stays.
    ''' </summary>
    Private Label45 As DataDynamics.ActiveReports.Label
    Private Shape18 As DataDynamics.ActiveReports.Shape
    Private Label46 As DataDynamics.ActiveReports.Label
    Private txtMatrixPoints As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtRefrlWAP holds the dteReferral of a referral whose ReferralCK is 57, and txtRefrlREACH
    ''' holds that of ReferralCK 58. Referrals with any other code are not printed.
    ''' </summary>
    Private txtRefrlWAP As DataDynamics.ActiveReports.TextBox
    Private txtRefrlREACH As DataDynamics.ActiveReports.TextBox
    Private Shape20 As DataDynamics.ActiveReports.Shape
    Private Shape21 As DataDynamics.ActiveReports.Shape
    Private lblHeatBill As DataDynamics.ActiveReports.Label
    Private Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' For each utility, the paid-separately and paid-in-rent marks both come from one Boolean:
    ''' HeatIncludedInRent for heat, ElectricIncludedInRent for electric.
    ''' </summary>
    Private lblHeatPaidSepX As DataDynamics.ActiveReports.Label
    Private lblPaidSeparately As DataDynamics.ActiveReports.Label
    Private lblVendorName As DataDynamics.ActiveReports.Label
    Private lblPaidInRentX As DataDynamics.ActiveReports.Label
    Private lblPaidInRent As DataDynamics.ActiveReports.Label
    Private Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtVendorName is filled from the HeatingRegular print claim. When GetPrintClaim returns
    ''' Nothing for that type, it is filled from the HeatingCrisis claim instead. With neither claim
    ''' it keeps whatever value it already had.
    ''' </summary>
    Private txtVendorName As DataDynamics.ActiveReports.TextBox
    Private Label48 As DataDynamics.ActiveReports.Label
    Private Line3 As DataDynamics.ActiveReports.Line
    Private txtBillingName As DataDynamics.ActiveReports.TextBox
    Private Label49 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' AccountNmbr and PremiseCode are joined with no separator, so account "4411" with premise
    ''' "B2" prints "4411B2".
    ''' </summary>
    Private txtAccountNmbr As DataDynamics.ActiveReports.TextBox
    Private Line4 As DataDynamics.ActiveReports.Line
    Private lblBenefit As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtBenefit, txtBenefitTax and txtBenefitDate come from the HeatingRegular claim only. The
    ''' crisis amounts go to txtCrisis, txtCrisisTax and txtCrisisDate.
    ''' </summary>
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
    ''' <summary>
    ''' The electric vendor, billing name and account come from the ElectricRegular claim. Failing
    ''' that they come from ElectricCrisis, and failing both from SummerCool, which fills them only
    ''' if the vendor box is still empty when its block runs.
    ''' </summary>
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
    ''' <summary>
    ''' txtCooling, txtCoolingDate and txtCoolingTax come from the SummerCool claim, the same claim
    ''' that can supply the electric vendor fields.
    ''' </summary>
    Private txtCooling As DataDynamics.ActiveReports.TextBox
    Private txtCoolingDate As DataDynamics.ActiveReports.TextBox
    Private Line11 As DataDynamics.ActiveReports.Line
    Private Label67 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblFanX is marked when the SummerCool claim's FansCount is above 0, and lblACX when its
    ''' AirConCount is above 0. One claim can mark both.
    ''' </summary>
    Private lblFanX As DataDynamics.ActiveReports.Label
    Private Label69 As DataDynamics.ActiveReports.Label
    Private lblACX As DataDynamics.ActiveReports.Label
    Private Label71 As DataDynamics.ActiveReports.Label
    Private Line12 As DataDynamics.ActiveReports.Line
    Private Line13 As DataDynamics.ActiveReports.Line
    Private lblSFLabel As DataDynamics.ActiveReports.Label
    Private Line14 As DataDynamics.ActiveReports.Line
    Private Label73 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The summer fill vendor fields come from the SummerFill claim only, with no fallback to
    ''' another claim type.
    ''' </summary>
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
    ''' <summary>
    ''' txtStatus shows the name of EAPStatus from CodeNameByKey, the same value lblEAPX compares
    ''' with 199.
    ''' </summary>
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
    ''' <summary>
    ''' lblCopy is the only control whose visibility depends on the bCopy constructor argument.
    ''' </summary>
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
    ''' <summary>
    ''' txtSignDate takes ApplicationDateFormatted, and txtSignRelationship takes the code name of
    ''' HOHRelationShipToSigner.
    ''' </summary>
    Private txtSignDate As DataDynamics.ActiveReports.TextBox
    Private txtSignRelationship As DataDynamics.ActiveReports.TextBox
    Private Label40 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' There are six family-type marks, each set by comparing FamilyType with a key from
    ''' KeyByInternalID. lblNoChildren is a caption with no X partner among these fields.
    ''' </summary>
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
    ''' <summary>
    ''' txtPovertyLevel holds a band label derived from IncomeLevel, not the number itself. For
    ''' example, an IncomeLevel of 76 prints "76% - 100%".
    ''' </summary>
    Private txtPovertyLevel As DataDynamics.ActiveReports.TextBox
    Private Label44 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblLifelineLinkup and lblHoosierRX serve as marks: each shows "X" when LifeLineLinkup or
    ''' HoosierRX, respectively, is True.
    ''' </summary>
    Private lblLifelineLinkup As DataDynamics.ActiveReports.Label
    Private lblHoosierRX As DataDynamics.ActiveReports.Label
    Private Label98 As DataDynamics.ActiveReports.Label
    Private Shape31 As DataDynamics.ActiveReports.Shape
    Private Label99 As DataDynamics.ActiveReports.Label
    Private Label100 As DataDynamics.ActiveReports.Label
    Private Label101 As DataDynamics.ActiveReports.Label
    Private Line23 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Holds the raw HOH.SSN between asterisks, so an SSN of "111223333" gives "*111223333*". It
    ''' does not use the formatted SSN.
    ''' </summary>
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
    ''' <summary>
    ''' AppliedAt is compared with exactly "OFFC", "MAIL" and "HOME". Any other value leaves all
    ''' three of these marks blank.
    ''' </summary>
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
    ''' <summary>
    ''' TxtProgramYear takes ProgramYear.ToString each time the detail formats. ShpProgramYear and
    ''' LblProgramYear are fixed framing for it.
    ''' </summary>
    Private ShpProgramYear As DataDynamics.ActiveReports.Shape
    Private LblProgramYear As DataDynamics.ActiveReports.Label
    Private TxtProgramYear As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Picture2 is shown only for the RBSioux license, the reverse of Picture1.
    ''' </summary>
    Private Picture2 As DataDynamics.ActiveReports.Picture

#Region " Member Variables "
    ''' <summary>
    ''' Set by a field initializer, so it runs before the constructor body and reads the principal
    ''' of the thread that builds the report, not the one that later renders it. The identity is
    ''' narrowed to RIAAIdentity at run time, so construction throws an InvalidCastException if
    ''' the current principal carries any other identity type.
    ''' </summary>
    Private oUser As RIAAIdentity = Thread.CurrentPrincipal.Identity
    ''' <summary>
    ''' The shown constructor always overwrites this default.
    ''' </summary>
    Private bCopyOfReport As Boolean = False

#End Region

#Region " Constructor "
    ''' <summary>
    ''' Neither argument is checked. A Nothing application is stored as it is, and any failure from
    ''' it happens later, when the field is read.
    ''' </summary>
    Public Sub New(ByVal oApplication As Application, ByVal bCopy As Boolean)

        InitializeComponent()
        ' The application is only stored here. Everything read from it is read later, in
        ' DataInitialize and Detail_Format, so the values printed are those it holds when the
        ' report runs, not when it was built.
        _oApplication = oApplication
        ' The shown code sets this flag only here. It cannot change after construction, so a copy
        ' and a non-copy of the same application need two report instances.
        bCopyOfReport = bCopy

    End Sub

#End Region

#Region " Report Getters "
#Region " Section Getters "
    ''' <summary>
    ''' WithEvents is needed for any method in this class that names these sections in a Handles
    ''' clause. Declaring them as plain fields turns such clauses into compile errors.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader
    ''' <summary>
    ''' Detail_Format is bound to this section's Format event through Handles, so it runs whenever
    ''' the detail section formats.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' DataInitialize hides ReportFooter by default and shows it only when the application has more
    ''' than seven members. ReportFooter_Format then attaches the members sub-report to it.
    ''' </summary>
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter

#End Region
#Region " Report Header Getters "
    ''' <summary>
    ''' Declared WithEvents, unlike the other labels, so handlers can be bound to it with Handles.
    ''' Keep the modifier if the field is renamed or moved.
    ''' </summary>
    Private WithEvents lblApplicationKey As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Also declared WithEvents, so its events can be handled with a Handles clause in this class.
    ''' </summary>
    Private WithEvents SRMembers As DataDynamics.ActiveReports.SubReport

#End Region
#End Region

#Region " Control Groups "

    ''' <summary>
    ''' This second Partial declaration merges with the class above, so these arrays share scope
    ''' with the designer fields and can hold the same TextBox objects. A Visual Basic array bound
    ''' is the highest index, not the count, so each member array here has seven slots, indexes 0 to
    ''' 6.
    ''' </summary>
    Private oHHMember(6) As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Has the same bound as oHHMember. Changing the bound of one member array and not the rest
    ''' leaves an index that exists in some arrays and is out of range in others.
    ''' </summary>
    Private oHealthIns(6) As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' oSexMember and the arrays after it are indexed by the same iMember counter in Detail_Format,
    ''' so slot i of every array refers to the same grid row.
    ''' </summary>
    Private oSexMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDOBMember(6) As DataDynamics.ActiveReports.TextBox
    Private oAgeMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEducationMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDisMember(6) As DataDynamics.ActiveReports.TextBox
    Private oSSNMember(6) As DataDynamics.ActiveReports.TextBox
    Private oVetMember(6) As DataDynamics.ActiveReports.TextBox
    Private oIncomeCodeMember(6) As DataDynamics.ActiveReports.TextBox
    Private oAnnualIncMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEthnicityMember(6) As DataDynamics.ActiveReports.TextBox
    Private oRacemember(6) As DataDynamics.ActiveReports.TextBox


    ''' <summary>
    ''' Bound 2 gives three slots, indexes 0 to 2. That matches the three comment rows declared
    ''' above: txtComment1 to txtComment3 and txtCommentDate1 to txtCommentDate3.
    ''' </summary>
    Private oNotesDate(2) As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Has the same bound as oNotesDate, so one index reaches both a note and its date. Resize the
    ''' two arrays together.
    ''' </summary>
    Private oNotes(2) As DataDynamics.ActiveReports.TextBox

#End Region

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.txtVetMember6.Left = 4.25!
        Me.txtVetMember6.Name = "txtVetMember6"
        Me.txtVetMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember6.Top = 2.5625!
        Me.txtVetMember6.Width = 0.25!
        '
        'txtIncomeCodeMember6
        '
        Me.txtIncomeCodeMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.CanGrow = False
        Me.txtIncomeCodeMember6.Height = 0.1875!
        Me.txtIncomeCodeMember6.Left = 4.5!
        Me.txtIncomeCodeMember6.Name = "txtIncomeCodeMember6"
        Me.txtIncomeCodeMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember6.Top = 2.5625!
        Me.txtIncomeCodeMember6.Width = 0.625!
        '
        'txtAnnualIncMember6
        '
        Me.txtAnnualIncMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.CanGrow = False
        Me.txtAnnualIncMember6.Height = 0.1875!
        Me.txtAnnualIncMember6.Left = 5.125!
        Me.txtAnnualIncMember6.Name = "txtAnnualIncMember6"
        Me.txtAnnualIncMember6.OutputFormat = resources.GetString("txtAnnualIncMember6.OutputFormat")
        Me.txtAnnualIncMember6.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember6.Top = 2.5625!
        Me.txtAnnualIncMember6.Width = 0.6875!
        '
        'txtRaceMember6
        '
        Me.txtRaceMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.CanGrow = False
        Me.txtRaceMember6.Height = 0.1875!
        Me.txtRaceMember6.Left = 6.25!
        Me.txtRaceMember6.Name = "txtRaceMember6"
        Me.txtRaceMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember6.Top = 2.5625!
        Me.txtRaceMember6.Width = 0.375!
        '
        'txtHHMember7
        '
        Me.txtHHMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.CanGrow = False
        Me.txtHHMember7.Height = 0.1875!
        Me.txtHHMember7.Left = 0.1875!
        Me.txtHHMember7.Name = "txtHHMember7"
        Me.txtHHMember7.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember7.Top = 2.75!
        Me.txtHHMember7.Width = 1.5!
        '
        'lbl7
        '
        Me.lbl7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Height = 0.1875!
        Me.lbl7.HyperLink = Nothing
        Me.lbl7.Left = 0.0625!
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl7.Text = "7"
        Me.lbl7.Top = 2.75!
        Me.lbl7.Width = 0.125!
        '
        'txtSexMembers7
        '
        Me.txtSexMembers7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.CanGrow = False
        Me.txtSexMembers7.Height = 0.1875!
        Me.txtSexMembers7.Left = 1.6875!
        Me.txtSexMembers7.Name = "txtSexMembers7"
        Me.txtSexMembers7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers7.Top = 2.75!
        Me.txtSexMembers7.Width = 0.25!
        '
        'txtAgeMember7
        '
        Me.txtAgeMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.CanGrow = False
        Me.txtAgeMember7.Height = 0.1875!
        Me.txtAgeMember7.Left = 2.6875!
        Me.txtAgeMember7.Name = "txtAgeMember7"
        Me.txtAgeMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember7.Top = 2.75!
        Me.txtAgeMember7.Width = 0.25!
        '
        'txtDOBMember7
        '
        Me.txtDOBMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.CanGrow = False
        Me.txtDOBMember7.Height = 0.1875!
        Me.txtDOBMember7.Left = 1.9375!
        Me.txtDOBMember7.Name = "txtDOBMember7"
        Me.txtDOBMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember7.Top = 2.75!
        Me.txtDOBMember7.Width = 0.75!
        '
        'txtEducationMember7
        '
        Me.txtEducationMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.CanGrow = False
        Me.txtEducationMember7.Height = 0.1875!
        Me.txtEducationMember7.Left = 2.9375!
        Me.txtEducationMember7.Name = "txtEducationMember7"
        Me.txtEducationMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember7.Top = 2.75!
        Me.txtEducationMember7.Width = 0.25!
        '
        'txtDisMember7
        '
        Me.txtDisMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.CanGrow = False
        Me.txtDisMember7.Height = 0.1875!
        Me.txtDisMember7.Left = 3.1875!
        Me.txtDisMember7.Name = "txtDisMember7"
        Me.txtDisMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember7.Top = 2.75!
        Me.txtDisMember7.Width = 0.25!
        '
        'txtSSNMember7
        '
        Me.txtSSNMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.CanGrow = False
        Me.txtSSNMember7.Height = 0.1875!
        Me.txtSSNMember7.Left = 3.4375!
        Me.txtSSNMember7.Name = "txtSSNMember7"
        Me.txtSSNMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember7.Top = 2.75!
        Me.txtSSNMember7.Width = 0.8125!
        '
        'txtVetMember7
        '
        Me.txtVetMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.CanGrow = False
        Me.txtVetMember7.Height = 0.1875!
        Me.txtVetMember7.Left = 4.25!
        Me.txtVetMember7.Name = "txtVetMember7"
        Me.txtVetMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember7.Top = 2.75!
        Me.txtVetMember7.Width = 0.25!
        '
        'txtIncomeCodeMember7
        '
        Me.txtIncomeCodeMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.CanGrow = False
        Me.txtIncomeCodeMember7.Height = 0.1875!
        Me.txtIncomeCodeMember7.Left = 4.5!
        Me.txtIncomeCodeMember7.Name = "txtIncomeCodeMember7"
        Me.txtIncomeCodeMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember7.Top = 2.75!
        Me.txtIncomeCodeMember7.Width = 0.625!
        '
        'txtAnnualIncMember7
        '
        Me.txtAnnualIncMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.CanGrow = False
        Me.txtAnnualIncMember7.Height = 0.1875!
        Me.txtAnnualIncMember7.Left = 5.125!
        Me.txtAnnualIncMember7.Name = "txtAnnualIncMember7"
        Me.txtAnnualIncMember7.OutputFormat = resources.GetString("txtAnnualIncMember7.OutputFormat")
        Me.txtAnnualIncMember7.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember7.Top = 2.75!
        Me.txtAnnualIncMember7.Width = 0.6875!
        '
        'txtRaceMember7
        '
        Me.txtRaceMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.CanGrow = False
        Me.txtRaceMember7.Height = 0.1875!
        Me.txtRaceMember7.Left = 6.25!
        Me.txtRaceMember7.Name = "txtRaceMember7"
        Me.txtRaceMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember7.Top = 2.75!
        Me.txtRaceMember7.Width = 0.375!
        '
        'txtHHMember8
        '
        Me.txtHHMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.CanGrow = False
        Me.txtHHMember8.Height = 0.1875!
        Me.txtHHMember8.Left = 0.1875!
        Me.txtHHMember8.Name = "txtHHMember8"
        Me.txtHHMember8.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember8.Top = 2.9375!
        Me.txtHHMember8.Width = 1.5!
        '
        'lbl8
        '
        Me.lbl8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Height = 0.1875!
        Me.lbl8.HyperLink = Nothing
        Me.lbl8.Left = 0.0625!
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl8.Text = "8"
        Me.lbl8.Top = 2.9375!
        Me.lbl8.Width = 0.125!
        '
        'txtSexMembers8
        '
        Me.txtSexMembers8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.CanGrow = False
        Me.txtSexMembers8.Height = 0.1875!
        Me.txtSexMembers8.Left = 1.6875!
        Me.txtSexMembers8.Name = "txtSexMembers8"
        Me.txtSexMembers8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers8.Top = 2.9375!
        Me.txtSexMembers8.Width = 0.25!
        '
        'txtAgeMember8
        '
        Me.txtAgeMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.CanGrow = False
        Me.txtAgeMember8.Height = 0.1875!
        Me.txtAgeMember8.Left = 2.6875!
        Me.txtAgeMember8.Name = "txtAgeMember8"
        Me.txtAgeMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember8.Top = 2.9375!
        Me.txtAgeMember8.Width = 0.25!
        '
        'txtDOBMember8
        '
        Me.txtDOBMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.CanGrow = False
        Me.txtDOBMember8.Height = 0.1875!
        Me.txtDOBMember8.Left = 1.9375!
        Me.txtDOBMember8.Name = "txtDOBMember8"
        Me.txtDOBMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember8.Top = 2.9375!
        Me.txtDOBMember8.Width = 0.75!
        '
        'txtEducationMember8
        '
        Me.txtEducationMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.CanGrow = False
        Me.txtEducationMember8.Height = 0.1875!
        Me.txtEducationMember8.Left = 2.9375!
        Me.txtEducationMember8.Name = "txtEducationMember8"
        Me.txtEducationMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember8.Top = 2.9375!
        Me.txtEducationMember8.Width = 0.25!
        '
        'txtDisMember8
        '
        Me.txtDisMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.CanGrow = False
        Me.txtDisMember8.Height = 0.1875!
        Me.txtDisMember8.Left = 3.1875!
        Me.txtDisMember8.Name = "txtDisMember8"
        Me.txtDisMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember8.Top = 2.9375!
        Me.txtDisMember8.Width = 0.25!
        '
        'txtSSNMember8
        '
        Me.txtSSNMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.CanGrow = False
        Me.txtSSNMember8.Height = 0.1875!
        Me.txtSSNMember8.Left = 3.4375!
        Me.txtSSNMember8.Name = "txtSSNMember8"
        Me.txtSSNMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember8.Top = 2.9375!
        Me.txtSSNMember8.Width = 0.8125!
        '
        'txtVetMember8
        '
        Me.txtVetMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.CanGrow = False
        Me.txtVetMember8.Height = 0.1875!
        Me.txtVetMember8.Left = 4.25!
        Me.txtVetMember8.Name = "txtVetMember8"
        Me.txtVetMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember8.Top = 2.9375!
        Me.txtVetMember8.Width = 0.25!
        '
        'txtIncomeCodeMember8
        '
        Me.txtIncomeCodeMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.CanGrow = False
        Me.txtIncomeCodeMember8.Height = 0.1875!
        Me.txtIncomeCodeMember8.Left = 4.5!
        Me.txtIncomeCodeMember8.Name = "txtIncomeCodeMember8"
        Me.txtIncomeCodeMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember8.Top = 2.9375!
        Me.txtIncomeCodeMember8.Width = 0.625!
        '
        'txtAnnualIncMember8
        '
        Me.txtAnnualIncMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.CanGrow = False
        Me.txtAnnualIncMember8.Height = 0.1875!
        Me.txtAnnualIncMember8.Left = 5.125!
        Me.txtAnnualIncMember8.Name = "txtAnnualIncMember8"
        Me.txtAnnualIncMember8.OutputFormat = resources.GetString("txtAnnualIncMember8.OutputFormat")
        Me.txtAnnualIncMember8.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember8.Top = 2.9375!
        Me.txtAnnualIncMember8.Width = 0.6875!
        '
        'txtRaceMember8
        '
        Me.txtRaceMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.CanGrow = False
        Me.txtRaceMember8.Height = 0.1875!
        Me.txtRaceMember8.Left = 6.25!
        Me.txtRaceMember8.Name = "txtRaceMember8"
        Me.txtRaceMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember8.Top = 2.9375!
        Me.txtRaceMember8.Width = 0.375!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.875!
        Me.Shape3.Left = 0.0625!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 3.4375!
        Me.Shape3.Width = 2.875!
        '
        'lblIncomeCodes
        '
        Me.lblIncomeCodes.Height = 0.125!
        Me.lblIncomeCodes.HyperLink = Nothing
        Me.lblIncomeCodes.Left = 0.125!
        Me.lblIncomeCodes.Name = "lblIncomeCodes"
        Me.lblIncomeCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblIncomeCodes.Text = "INCOME CODES"
        Me.lblIncomeCodes.Top = 3.5!
        Me.lblIncomeCodes.Width = 0.875!
        '
        'lblVeteransBenefit
        '
        Me.lblVeteransBenefit.Height = 0.125!
        Me.lblVeteransBenefit.HyperLink = Nothing
        Me.lblVeteransBenefit.Left = 1.8125!
        Me.lblVeteransBenefit.Name = "lblVeteransBenefit"
        Me.lblVeteransBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblVeteransBenefit.Text = "F.  Veteran's Benefits"
        Me.lblVeteransBenefit.Top = 3.5!
        Me.lblVeteransBenefit.Width = 0.875!
        '
        'lblEmployment
        '
        Me.lblEmployment.Height = 0.125!
        Me.lblEmployment.HyperLink = Nothing
        Me.lblEmployment.Left = 0.125!
        Me.lblEmployment.Name = "lblEmployment"
        Me.lblEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblEmployment.Text = "A.  Employment Earnings"
        Me.lblEmployment.Top = 3.625!
        Me.lblEmployment.Width = 1.25!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label4.Text = "B.  Social Security"
        Me.Label4.Top = 3.75!
        Me.Label4.Width = 1.25!
        '
        'Label5
        '
        Me.Label5.Height = 0.125!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label5.Text = "C.  Temp. Assist Needy Families (TANF)"
        Me.Label5.Top = 3.875!
        Me.Label5.Width = 1.5625!
        '
        'Label6
        '
        Me.Label6.Height = 0.125!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label6.Text = "D.  Unemployment Comp"
        Me.Label6.Top = 4.0!
        Me.Label6.Width = 1.5625!
        '
        'Label7
        '
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label7.Text = "E.  Suppl. Sec Inc. (SSI)"
        Me.Label7.Top = 4.125!
        Me.Label7.Width = 1.5625!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.8125!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label8.Text = "G.  Pension / Retirement"
        Me.Label8.Top = 3.625!
        Me.Label8.Width = 1.125!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.8125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label9.Text = "H.  Child Support"
        Me.Label9.Top = 3.75!
        Me.Label9.Width = 1.125!
        '
        'lblInterest
        '
        Me.lblInterest.Height = 0.125!
        Me.lblInterest.HyperLink = Nothing
        Me.lblInterest.Left = 1.8125!
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblInterest.Text = "I.  Interest / Dividends"
        Me.lblInterest.Top = 3.875!
        Me.lblInterest.Width = 1.125!
        '
        'lblSelfEmployment
        '
        Me.lblSelfEmployment.Height = 0.125!
        Me.lblSelfEmployment.HyperLink = Nothing
        Me.lblSelfEmployment.Left = 1.8125!
        Me.lblSelfEmployment.Name = "lblSelfEmployment"
        Me.lblSelfEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSelfEmployment.Text = "J.  Self Employment Income"
        Me.lblSelfEmployment.Top = 4.0!
        Me.lblSelfEmployment.Width = 1.125!
        '
        'lblOtherIncome
        '
        Me.lblOtherIncome.Height = 0.125!
        Me.lblOtherIncome.HyperLink = Nothing
        Me.lblOtherIncome.Left = 1.8125!
        Me.lblOtherIncome.Name = "lblOtherIncome"
        Me.lblOtherIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOtherIncome.Text = "K.  Other:"
        Me.lblOtherIncome.Top = 4.125!
        Me.lblOtherIncome.Width = 1.125!
        '
        'txtTotalIncome
        '
        Me.txtTotalIncome.CanGrow = False
        Me.txtTotalIncome.Height = 0.1875!
        Me.txtTotalIncome.Left = 5.375!
        Me.txtTotalIncome.Name = "txtTotalIncome"
        Me.txtTotalIncome.OutputFormat = resources.GetString("txtTotalIncome.OutputFormat")
        Me.txtTotalIncome.Style = "ddo-char-set: 1; text-align: right; font-size: 7pt"
        Me.txtTotalIncome.Top = 3.1875!
        Me.txtTotalIncome.Width = 0.6875!
        '
        'lblTotalIncome
        '
        Me.lblTotalIncome.Height = 0.1875!
        Me.lblTotalIncome.HyperLink = Nothing
        Me.lblTotalIncome.Left = 4.125!
        Me.lblTotalIncome.Name = "lblTotalIncome"
        Me.lblTotalIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 7pt"
        Me.lblTotalIncome.Text = "TOTAL ANNUAL INCOME"
        Me.lblTotalIncome.Top = 3.1875!
        Me.lblTotalIncome.Width = 1.1875!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.5625!
        Me.Shape5.Left = 6.875!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 0.0!
        Me.Shape5.Width = 0.875!
        '
        'lblTANF
        '
        Me.lblTANF.Height = 0.1875!
        Me.lblTANF.HyperLink = Nothing
        Me.lblTANF.Left = 6.9375!
        Me.lblTANF.Name = "lblTANF"
        Me.lblTANF.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblTANF.Text = "TANF"
        Me.lblTANF.Top = 0.0625!
        Me.lblTANF.Width = 0.4375!
        '
        'lblTANFCurrent
        '
        Me.lblTANFCurrent.Height = 0.125!
        Me.lblTANFCurrent.HyperLink = Nothing
        Me.lblTANFCurrent.Left = 7.0625!
        Me.lblTANFCurrent.Name = "lblTANFCurrent"
        Me.lblTANFCurrent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblTANFCurrent.Text = "TANF (current)"
        Me.lblTANFCurrent.Top = 0.25!
        Me.lblTANFCurrent.Width = 0.625!
        '
        'lblNonTANF
        '
        Me.lblNonTANF.Height = 0.125!
        Me.lblNonTANF.HyperLink = Nothing
        Me.lblNonTANF.Left = 7.0625!
        Me.lblNonTANF.Name = "lblNonTANF"
        Me.lblNonTANF.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNonTANF.Text = "Non-TANF"
        Me.lblNonTANF.Top = 0.375!
        Me.lblNonTANF.Width = 0.4375!
        '
        'lblNonTANFX
        '
        Me.lblNonTANFX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Height = 0.125!
        Me.lblNonTANFX.HyperLink = Nothing
        Me.lblNonTANFX.Left = 6.9375!
        Me.lblNonTANFX.Name = "lblNonTANFX"
        Me.lblNonTANFX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonTANFX.Text = ""
        Me.lblNonTANFX.Top = 0.375!
        Me.lblNonTANFX.Width = 0.125!
        '
        'Shape6
        '
        Me.Shape6.Height = 1.125!
        Me.Shape6.Left = 6.875!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 0.5625!
        Me.Shape6.Width = 0.875!
        '
        'lblDwelling
        '
        Me.lblDwelling.Height = 0.1875!
        Me.lblDwelling.HyperLink = Nothing
        Me.lblDwelling.Left = 6.9375!
        Me.lblDwelling.Name = "lblDwelling"
        Me.lblDwelling.Style = "ddo-char-set: 1; text-decoration: underline; font-weight: bold; font-size: 6pt"
        Me.lblDwelling.Text = "Dwelling (check 2)"
        Me.lblDwelling.Top = 0.5625!
        Me.lblDwelling.Width = 0.8125!
        '
        'Shape7
        '
        Me.Shape7.Height = 1.125!
        Me.Shape7.Left = 6.875!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 1.6875!
        Me.Shape7.Width = 0.875!
        '
        'Shape8
        '
        Me.Shape8.Height = 1.1875!
        Me.Shape8.Left = 6.875!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 2.8125!
        Me.Shape8.Width = 0.875!
        '
        'lblHousing
        '
        Me.lblHousing.Height = 0.1875!
        Me.lblHousing.HyperLink = Nothing
        Me.lblHousing.Left = 6.9375!
        Me.lblHousing.Name = "lblHousing"
        Me.lblHousing.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblHousing.Text = "Housing"
        Me.lblHousing.Top = 1.6875!
        Me.lblHousing.Width = 0.5625!
        '
        'lblHeatFuel
        '
        Me.lblHeatFuel.Height = 0.1875!
        Me.lblHeatFuel.HyperLink = Nothing
        Me.lblHeatFuel.Left = 6.9375!
        Me.lblHeatFuel.Name = "lblHeatFuel"
        Me.lblHeatFuel.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblHeatFuel.Text = "Heat Fuel"
        Me.lblHeatFuel.Top = 2.875!
        Me.lblHeatFuel.Width = 0.5625!
        '
        'lblMobileHome
        '
        Me.lblMobileHome.Height = 0.125!
        Me.lblMobileHome.HyperLink = Nothing
        Me.lblMobileHome.Left = 7.0625!
        Me.lblMobileHome.Name = "lblMobileHome"
        Me.lblMobileHome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblMobileHome.Text = "Mobile Home"
        Me.lblMobileHome.Top = 0.75!
        Me.lblMobileHome.Width = 0.5625!
        '
        'lblSiteSingle
        '
        Me.lblSiteSingle.Height = 0.125!
        Me.lblSiteSingle.HyperLink = Nothing
        Me.lblSiteSingle.Left = 7.0625!
        Me.lblSiteSingle.Name = "lblSiteSingle"
        Me.lblSiteSingle.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSiteSingle.Text = "Site Built / Single"
        Me.lblSiteSingle.Top = 0.875!
        Me.lblSiteSingle.Width = 0.66!
        '
        'lblSiteMulti
        '
        Me.lblSiteMulti.Height = 0.125!
        Me.lblSiteMulti.HyperLink = Nothing
        Me.lblSiteMulti.Left = 7.0625!
        Me.lblSiteMulti.Name = "lblSiteMulti"
        Me.lblSiteMulti.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSiteMulti.Text = "Site Built / Multi"
        Me.lblSiteMulti.Top = 1.0!
        Me.lblSiteMulti.Width = 0.66!
        '
        'lblOwn
        '
        Me.lblOwn.Height = 0.125!
        Me.lblOwn.HyperLink = Nothing
        Me.lblOwn.Left = 7.0625!
        Me.lblOwn.Name = "lblOwn"
        Me.lblOwn.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOwn.Text = "Own / Buying"
        Me.lblOwn.Top = 1.25!
        Me.lblOwn.Width = 0.5874999!
        '
        'lblRent
        '
        Me.lblRent.Height = 0.125!
        Me.lblRent.HyperLink = Nothing
        Me.lblRent.Left = 7.0625!
        Me.lblRent.Name = "lblRent"
        Me.lblRent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblRent.Text = "Rent"
        Me.lblRent.Top = 1.375!
        Me.lblRent.Width = 0.5249999!
        '
        'lblElectric
        '
        Me.lblElectric.Height = 0.125!
        Me.lblElectric.HyperLink = Nothing
        Me.lblElectric.Left = 7.0625!
        Me.lblElectric.Name = "lblElectric"
        Me.lblElectric.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblElectric.Text = "Electric"
        Me.lblElectric.Top = 3.6875!
        Me.lblElectric.Width = 0.4624999!
        '
        'lblShelter
        '
        Me.lblShelter.Height = 0.125!
        Me.lblShelter.HyperLink = Nothing
        Me.lblShelter.Left = 7.0625!
        Me.lblShelter.Name = "lblShelter"
        Me.lblShelter.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblShelter.Text = "Shelter"
        Me.lblShelter.Top = 1.5!
        Me.lblShelter.Width = 0.5249999!
        '
        'lblMobileHomeX
        '
        Me.lblMobileHomeX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Height = 0.125!
        Me.lblMobileHomeX.HyperLink = Nothing
        Me.lblMobileHomeX.Left = 6.9375!
        Me.lblMobileHomeX.Name = "lblMobileHomeX"
        Me.lblMobileHomeX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblMobileHomeX.Text = ""
        Me.lblMobileHomeX.Top = 0.75!
        Me.lblMobileHomeX.Width = 0.125!
        '
        'lblSiteSingleX
        '
        Me.lblSiteSingleX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Height = 0.125!
        Me.lblSiteSingleX.HyperLink = Nothing
        Me.lblSiteSingleX.Left = 6.9375!
        Me.lblSiteSingleX.Name = "lblSiteSingleX"
        Me.lblSiteSingleX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSiteSingleX.Text = ""
        Me.lblSiteSingleX.Top = 0.875!
        Me.lblSiteSingleX.Width = 0.125!
        '
        'lblSiteMutliX
        '
        Me.lblSiteMutliX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Height = 0.125!
        Me.lblSiteMutliX.HyperLink = Nothing
        Me.lblSiteMutliX.Left = 6.9375!
        Me.lblSiteMutliX.Name = "lblSiteMutliX"
        Me.lblSiteMutliX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSiteMutliX.Text = ""
        Me.lblSiteMutliX.Top = 1.0!
        Me.lblSiteMutliX.Width = 0.125!
        '
        'lblOwnX
        '
        Me.lblOwnX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Height = 0.125!
        Me.lblOwnX.HyperLink = Nothing
        Me.lblOwnX.Left = 6.9375!
        Me.lblOwnX.Name = "lblOwnX"
        Me.lblOwnX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblOwnX.Text = ""
        Me.lblOwnX.Top = 1.25!
        Me.lblOwnX.Width = 0.125!
        '
        'lblRentX
        '
        Me.lblRentX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Height = 0.125!
        Me.lblRentX.HyperLink = Nothing
        Me.lblRentX.Left = 6.9375!
        Me.lblRentX.Name = "lblRentX"
        Me.lblRentX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblRentX.Text = ""
        Me.lblRentX.Top = 1.375!
        Me.lblRentX.Width = 0.125!
        '
        'lblShelterX
        '
        Me.lblShelterX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Height = 0.125!
        Me.lblShelterX.HyperLink = Nothing
        Me.lblShelterX.Left = 6.9375!
        Me.lblShelterX.Name = "lblShelterX"
        Me.lblShelterX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblShelterX.Text = ""
        Me.lblShelterX.Top = 1.5!
        Me.lblShelterX.Width = 0.125!
        '
        'lblNonSubX
        '
        Me.lblNonSubX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Height = 0.125!
        Me.lblNonSubX.HyperLink = Nothing
        Me.lblNonSubX.Left = 6.9375!
        Me.lblNonSubX.Name = "lblNonSubX"
        Me.lblNonSubX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonSubX.Text = ""
        Me.lblNonSubX.Top = 1.875!
        Me.lblNonSubX.Width = 0.125!
        '
        'lblNonSub
        '
        Me.lblNonSub.Height = 0.125!
        Me.lblNonSub.HyperLink = Nothing
        Me.lblNonSub.Left = 7.0625!
        Me.lblNonSub.Name = "lblNonSub"
        Me.lblNonSub.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNonSub.Text = "Non-Subsidized"
        Me.lblNonSub.Top = 1.875!
        Me.lblNonSub.Width = 0.6875!
        '
        'lblNonSubHeatX
        '
        Me.lblNonSubHeatX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Height = 0.125!
        Me.lblNonSubHeatX.HyperLink = Nothing
        Me.lblNonSubHeatX.Left = 6.9375!
        Me.lblNonSubHeatX.Name = "lblNonSubHeatX"
        Me.lblNonSubHeatX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonSubHeatX.Text = ""
        Me.lblNonSubHeatX.Top = 2.0!
        Me.lblNonSubHeatX.Width = 0.125!
        '
        'lblNonSubHeat
        '
        Me.lblNonSubHeat.Height = 0.125!
        Me.lblNonSubHeat.HyperLink = Nothing
    End Sub

    ''' <summary>
    ''' Copies the designer's numbered boxes into the parallel arrays so callers can fill rows by
    ''' index. The box numbers start at 2 and the array index starts at 0, so member index i always
    ''' maps to box suffix i + 2. For example, oHHMember(3) is txtHHMember5. Each member array must
    ''' already have slots 0 to 6, and the notes arrays slots 0 to 2, before this runs. After
    ''' Disposed has set the arrays to Nothing, calling this again fails.
    ''' </summary>
    Private Sub SetupControlArrays()
        '>>Add text boxes to arrays
        oHHMember(0) = txtHHMember2
        ' Each line is a plain assignment. Running this on every detail format, as Detail_Format
        ' does, puts the same boxes back in the same slots.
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

        ' The boxes are named txtSexMembers, with a final s, and the array oSexMember, without it.
        ' Both spellings are used as they stand.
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

        oAgeMember(0) = txtAgeMember2
        oAgeMember(1) = txtAgeMember3
        oAgeMember(2) = txtAgeMember4
        oAgeMember(3) = txtAgeMember5
        oAgeMember(4) = txtAgeMember6
        oAgeMember(5) = txtAgeMember7
        oAgeMember(6) = txtAgeMember8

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

        ' oSSNMember slots receive each member's SSNFormatted in Detail_Format, the same format as
        ' the row-one SSN box.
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

        oIncomeCodeMember(0) = txtIncomeCodeMember2
        oIncomeCodeMember(1) = txtIncomeCodeMember3
        oIncomeCodeMember(2) = txtIncomeCodeMember4
        oIncomeCodeMember(3) = txtIncomeCodeMember5
        oIncomeCodeMember(4) = txtIncomeCodeMember6
        oIncomeCodeMember(5) = txtIncomeCodeMember7
        oIncomeCodeMember(6) = txtIncomeCodeMember8

        oAnnualIncMember(0) = txtAnnualIncMember2
        oAnnualIncMember(1) = txtAnnualIncMember3
        oAnnualIncMember(2) = txtAnnualIncMember4
        oAnnualIncMember(3) = txtAnnualIncMember5
        oAnnualIncMember(4) = txtAnnualIncMember6
        oAnnualIncMember(5) = txtAnnualIncMember7
        oAnnualIncMember(6) = txtAnnualIncMember8

        ' The array is named oEthnicityMember, but it holds the txtEthnicity boxes.
        oEthnicityMember(0) = txtEthnicity2
        oEthnicityMember(1) = txtEthnicity3
        oEthnicityMember(2) = txtEthnicity4
        oEthnicityMember(3) = txtEthnicity5
        oEthnicityMember(4) = txtEthnicity6
        oEthnicityMember(5) = txtEthnicity7
        oEthnicityMember(6) = txtEthnicity8

        ' The array is spelled oRacemember with a lowercase m. Any code that uses it must match
        ' that spelling.
        oRacemember(0) = txtRaceMember2
        oRacemember(1) = txtRaceMember3
        oRacemember(2) = txtRaceMember4
        oRacemember(3) = txtRaceMember5
        oRacemember(4) = txtRaceMember6
        oRacemember(5) = txtRaceMember7
        oRacemember(6) = txtRaceMember8

        ' Notes start at box 1, so oNotesDate(0) is txtCommentDate1. This offset differs from the
        ' member boxes.
        oNotesDate(0) = txtCommentDate1
        oNotesDate(1) = txtCommentDate2
        oNotesDate(2) = txtCommentDate3

        ' oNotes(i) and oNotesDate(i) are the two halves of the same comment line, so
        ' Detail_Format writes both with one index.
        oNotes(0) = txtComment1
        oNotes(1) = txtComment2
        oNotes(2) = txtComment3
    End Sub

    ''' <summary>
    ''' Only clears this report's references to the application, the user and the control arrays.
    ''' The text boxes, tblMembers and the sub-report are not cleared or disposed here.
    ''' </summary>
    Private Sub rptEAPApplicationLetterReport_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' After these are cleared, any further format of this instance would fail as soon as it
        ' reads _oApplication or oUser, so a disposed report must not be run again.
        Me._oApplication = Nothing
        Me.oUser = Nothing

        ' The text boxes stay referenced through their own fields. Only the array wrappers are
        ' released here.
        Me.oHHMember = Nothing
        Me.oHealthIns = Nothing
        Me.oSexMember = Nothing
        Me.oDOBMember = Nothing
        Me.oAgeMember = Nothing
        Me.oEducationMember = Nothing
        Me.oDisMember = Nothing
        Me.oSSNMember = Nothing
        Me.oVetMember = Nothing
        Me.oIncomeCodeMember = Nothing
        Me.oAnnualIncMember = Nothing
        Me.oEthnicityMember = Nothing
        Me.oRacemember = Nothing
        Me.oNotesDate = Nothing
        ' The notes arrays are dropped like the member arrays, and the comment text boxes stay
        ' referenced through their own fields.
        Me.oNotes = Nothing
    End Sub

    ''' <summary>
    ''' Builds the members sub-report only when the footer will actually print.
    ''' </summary>
    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        ' A hidden footer exits before any sub-report is created, so nothing is attached and no
        ' member data is bound.
        If Me.ReportFooter.Visible = False Then
            Exit Sub
        End If

        ' A new members report is created on every Format call. If the footer formats more than
        ' once, each call attaches a fresh instance in place of the previous one.
        Dim oReport2 As New rptEAPApplicationMembers
        ' The data source is set before the report is handed to SRMembers, so the sub-report is
        ' bound to the members table when it runs.
        oReport2.DataSource = tblMembers
        ' Assigning SRMembers.Report hands the members report to the sub-report control, which
        ' then runs it against tblMembers, the table DataInitialize filled.
        SRMembers.Report = oReport2
    End Sub

#Region " This sections is non-editable "

    ''' <summary>
    ''' Writes every value on the page from _oApplication and oUser rather than binding fields from
    ''' a data source. It fills the head of household into the row-one boxes, other members through
    ''' the control arrays after SetupControlArrays, then the poverty band, check marks, claims by
    ''' type, and up to three notes. Order matters where a later block tests what an earlier one
    ''' wrote, as the SummerCool block does with txtElecVendorName.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' oClaims is reused for every claim lookup. Each GetPrintClaim call replaces the previous
        ' claim, so a block must finish with its claim before the next lookup.
        Dim oClaims As DrateRex.BL.App.PrintClaim
        Dim oMember As DrateRex.BL.App.Member
        Dim oNote As DrateRex.BL.App.Note
        ' dvNotes starts as Nothing so the Finally block can tell whether the DataView was ever
        ' created, for example when an exception is raised before the notes section is reached.
        Dim dvNotes As DataView = Nothing
        Dim oReferral As DrateRex.BL.App.Referral
        Dim drv1 As DataRowView

        ' The Try has a Finally but no Catch. A failure on any line stops the filling at that
        ' point, and the exception leaves the method after cleanup.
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
            ' Label87 and Label89 only have one word replaced, but Label45 loses its whole text
            ' under the RBSioux license.
            Me.Label45.Text = IIf(oUser.UserLicense.Equals("RBSioux"), "", Me.Label45.Text)

            Me.txtAgencyName.Value = oUser.ActAsAgencyName
            Me.txtCounty.Value = _oApplication.CountyName
            Me.txtSite.Value = _oApplication.IntakeLocationDescription
            ' The key follows "App Key:" with no space, so a key display of "A-17" prints "App
            ' Key:A-17".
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
            ' ProgramYear is converted with ToString and no format argument, so it prints in its
            ' type's default form.
            Me.TxtProgramYear.Value = _oApplication.ProgramYear.ToString

            Me.txtHHMemberH.Value = _oApplication.HOH.FullName
            ' The head of household's values go straight into the row-one boxes. These boxes are
            ' not in the control arrays, so this part does not depend on SetupControlArrays having
            ' run.
            Me.txtHealthIns.Value = IIf(_oApplication.HOH.HealthInsurance, "X", "")
            Me.txtSexMembers.Value = _oApplication.HOH.Gender
            Me.txtDOBMember.Value = _oApplication.HOH.BirthdateString
            ' Age and SchoolYears are assigned as HOH returns them, with no formatting in this
            ' method.
            Me.txtAgeMember.Value = _oApplication.HOH.Age
            Me.txtEducationMember.Value = _oApplication.HOH.SchoolYears
            Me.txtDisMember.Value = IIf(_oApplication.HOH.Disabled, "X", "")
            Me.txtSSNMember.Value = _oApplication.HOH.SSNFormatted
            Me.txtVetMember.Value = IIf(_oApplication.HOH.Veteran, "X", "")
            Me.txtIncomeCodeMember.Value = _oApplication.HOH.IncomeTypesString
            Me.txtAnnualIncMember.Value = _oApplication.HOH.AnnualIncome

            ' CodeNameByKey turns the stored key into its display name. The same lookup serves
            ' each member row and the footer table, so all three places print the same names.
            Me.txtEthnicity.Value = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Ethnicity)
            Me.txtRaceMember.Value = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Race2)


            ' iMember counts only members that are not the head of household. It is both the
            ' number of rows filled and the next free slot, and slot 0 is row two of the grid.
            Dim iMember As Integer = 0
            ' This must run before the loop below, which indexes the member control arrays.
            SetupControlArrays()

            ' The head of household is filled above and skipped here. Other members fill slots 0
            ' to 6 in collection order.
            For Each oMember In _oApplication.Members
                ' The head of household is skipped wherever it sits in the collection. For
                ' example, members [B, HOH, C] put B in slot 0 (row 2) and C in slot 1 (row 3).
                If oMember.IsHOH = False Then
                    oHHMember(iMember).Value = oMember.FullName
                    oHealthIns(iMember).Value = IIf(oMember.HealthInsurance, "X", "")
                    oSexMember(iMember).Value = oMember.Gender
                    oDOBMember(iMember).Value = oMember.BirthdateString
                    oAgeMember(iMember).Value = oMember.Age
                    oEducationMember(iMember).Value = oMember.SchoolYears
                    oDisMember(iMember).Value = IIf(oMember.Disabled, "X", "")
                    oSSNMember(iMember).Value = oMember.SSNFormatted
                    oVetMember(iMember).Value = IIf(oMember.Veteran, "X", "")
                    oIncomeCodeMember(iMember).Value = oMember.IncomeTypesString
                    oAnnualIncMember(iMember).Value = oMember.AnnualIncome
                    oEthnicityMember(iMember).Value = _oApplication.Codes.CodeNameByKey(oMember.Ethnicity)
                    oRacemember(iMember).Value = _oApplication.Codes.CodeNameByKey(oMember.Race2)
                    iMember += 1
                    ' After slot 6 is filled, iMember is 7 and the loop stops. Any further members
                    ' are not printed, so each control array needs at least seven entries.
                    If iMember > 6 Then Exit For
                End If
            Next

            Me.txtTotalIncome.Value = _oApplication.AnnualIncome
            ' Select Case True runs the first Case whose expression is True, checking bands from
            ' the lowest upward. For example, 150 prints "126% - 150%" and 151 prints "151% and
            ' over".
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
            ' KeyByInternalID turns a common internal ID into the key stored on the application,
            ' so DwellingType is compared key to key. The same pattern serves ownership, heat fuel
            ' and family type.
            Me.lblMobileHomeX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.DwellingTypeMobileHome), "X", "")
            Me.lblSiteSingleX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.DwellingTypeSiteBuiltSingle), "X", "")
            Me.lblSiteMutliX.Value = IIf(_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.DwellingTypeSiteBuiltMultiUnit), "X", "")
            Me.lblOwnX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.OwnershipOwn), "X", "")
            Me.lblRentX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.OwnershipRent), "X", "")
            Me.lblShelterX.Value = IIf(_oApplication.OwnershipType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.OwnershipShelter), "X", "")
            Me.lblNonSubX.Value = IIf(_oApplication.Subsidized = False, "X", "")

            ' With Subsidized False and HeatIncludedInRent False, none of these three is marked.
            ' Only lblNonSubX is marked above.
            Me.lblNonSubHeatX.Value = IIf(_oApplication.Subsidized = False And _oApplication.HeatIncludedInRent = True, "X", "")
            Me.lblSubNoHeatX.Value = IIf(_oApplication.Subsidized = True And _oApplication.HeatIncludedInRent = False, "X", "")
            Me.lblSubHeatX.Value = IIf(_oApplication.Subsidized = True And _oApplication.HeatIncludedInRent = True, "X", "")

            Me.lblKeroseneX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeKerosene), "X", "")
            Me.lblLPGasX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeLPGas), "X", "")
            Me.lblOilX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeOil), "X", "")
            Me.lblWoodX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeWood), "X", "")
            Me.lblCoalX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeCoal), "X", "")
            Me.lblElectricX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeElectric), "X", "")
            Me.lblNaturalGasX.Value = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.HeatFuelTypeNaturalGas), "X", "")
            Me.txtSecondaryFuel.Value = _oApplication.Codes.CodeDescByInternalID(_oApplication.SecondaryHeatFuelType)

            Me.lblSingleFX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeSingleFemale), "X", "")
            Me.lblSingleMX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeSingleMale), "X", "")
            Me.lbl2AdultsX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeTwoAdults), "X", "")
            Me.lblSinglePersonX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeSinglePerson), "X", "")
            Me.lbl2ParentX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeTwoParent), "X", "")
            Me.lblOtherX.Value = IIf(_oApplication.FamilyType = _oApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.FamilyTypeOther), "X", "")

            ' If several referrals share a code, the last one in the collection sets the date.
            For Each oReferral In _oApplication.Referrals
                ' dteReferral is assigned without conversion. A later referral with the same code
                ' overwrites the earlier one's date.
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
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.HeatingRegular)
            Dim bWeatherizationFound As Boolean = False
            ' Each claim type is looked up once. A Nothing result skips that type's amounts,
            ' leaving their boxes as they were.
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

            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.HeatingCrisis)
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
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.ElectricRegular)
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
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.ElectricCrisis)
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
            ' The SummerCool lookup comes after both electric lookups. That order lets it test
            ' whether they left txtElecVendorName empty before it fills the electric vendor
            ' fields.
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.SummerCool)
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
            oClaims = Me._oApplication.Claims.GetPrintClaim(DrateRex.BL.App.Claims.PrintClaimType.SummerFill)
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

            ' iNotes counts only the notes printed, not the rows read, so it is also the next free
            ' note slot.
            Dim iNotes As Integer = 0
            ' With the rows sorted by dteNote, the loop walks from the earliest note. A view with
            ' no rows leaves all three note boxes as they were.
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

            ' Clearing these locals in Finally only drops this method's own references. The
            ' objects they pointed to are not disposed.
            oMember = Nothing
            oReferral = Nothing
            oClaims = Nothing
            oNote = Nothing
            drv1 = Nothing
            ' This runs even when a step above throws. With no Catch, the exception still reaches
            ' the caller after the DataView is disposed.
            If Not dvNotes Is Nothing Then
                ' Dispose runs only when the DataView was created, which the Nothing test above
                ' ensures.
                dvNotes.Dispose()
                dvNotes = Nothing
            End If

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Runs before any section formats and decides whether the members sub-report is needed. If so,
    ''' it builds tblMembers, which ReportFooter_Format later hands to the members report.
    ''' tblMembers is assigned only in that branch, so with seven or fewer members this method
    ''' leaves it unset.
    ''' </summary>
    Private Sub MyBase_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Run some procedures to initialize the report
        Dim dcEthnicity As New DataColumn("Ethnicity", Type.GetType("System.String"))
        ' All ten added columns are typed String, so Age and the other extra values are stored as
        ' text in tblMembers.
        Dim dcRace2 As New DataColumn("Race2", Type.GetType("System.String"))
        Dim dcAge As New DataColumn("Age", Type.GetType("System.String"))
        Dim dcIncomeTypeStr As New DataColumn("IncomeTypeStr", Type.GetType("System.String"))

        Dim dcAgencyName As New DataColumn("AgencyName", Type.GetType("System.String"))
        Dim dcCounty As New DataColumn("County", Type.GetType("System.String"))
        Dim dcSite As New DataColumn("Site", Type.GetType("System.String"))
        Dim dcHOHSSN As New DataColumn("SSNofHOH", Type.GetType("System.String"))
        Dim dcAddress As New DataColumn("AddressofHOH", Type.GetType("System.String"))
        Dim dcPhone As New DataColumn("PhoneofHOH", Type.GetType("System.String"))

        ' intCount holds the index of the last appended row. It starts at 0 because the head of
        ' household takes row 0.
        Dim intCount As Integer = 0

        Try

            ' Start with the extra section hidden and without a page break, so households of seven
            ' or fewer members print no member table.
            Me.ReportFooter.NewPage = DataDynamics.ActiveReports.NewPage.None
            Me.ReportFooter.Visible = False
            Me.SRMembers.Visible = False
            Me.lblAdditionalMembers.Visible = False
            ' Count includes the head of household. An application with nine members passes this
            ' test and gets the footer table, while one with seven does not.
            If _oApplication.Members.Count > 7 Then
                Me.lblAdditionalMembers.Visible = True
                ' Clone copies only the column layout of the first member's data, not its rows, so
                ' the table starts empty.
                tblMembers = _oApplication.Members.Item(0).ObjectData.Clone()
                ' A DataColumn can belong to only one DataTable, so these columns are created
                ' fresh within this call before being added.
                tblMembers.Columns.Add(dcEthnicity)
                tblMembers.Columns.Add(dcRace2)
                tblMembers.Columns.Add(dcAge)
                tblMembers.Columns.Add(dcIncomeTypeStr)
                tblMembers.Columns.Add(dcAgencyName)
                tblMembers.Columns.Add(dcCounty)
                tblMembers.Columns.Add(dcSite)
                tblMembers.Columns.Add(dcHOHSSN)
                tblMembers.Columns.Add(dcAddress)
                tblMembers.Columns.Add(dcPhone)
                ' The head of household is imported first so it is always row 0. Agency, county,
                ' site, SSN, address and phone are filled only on that row.
                tblMembers.ImportRow(_oApplication.HOH.MyRow)
                ' Ethnicity and Race2 here hold code names, not keys, matching what the grid on
                ' the page prints.
                tblMembers.Rows(0)("Ethnicity") = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Ethnicity)
                tblMembers.Rows(0)("Race2") = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Race2)
                tblMembers.Rows(0)("Age") = _oApplication.HOH.Age
                tblMembers.Rows(0)("IncomeTypeStr") = _oApplication.HOH.IncomeTypesString
                ' AgencyName comes from oUser, as on the page, not from the application.
                tblMembers.Rows(0)("AgencyName") = oUser.ActAsAgencyName
                tblMembers.Rows(0)("County") = _oApplication.CountyName
                tblMembers.Rows(0)("Site") = _oApplication.IntakeLocationDescription
                tblMembers.Rows(0)("SSNofHOH") = _oApplication.HOH.SSNFormatted
                ' Produces "Address City, State  Zip-Zip4", with trailing spaces trimmed from each
                ' part.
                tblMembers.Rows(0)("AddressofHOH") = RTrim(_oApplication.Address) & " " & _
                                                     RTrim(_oApplication.City) & _
                                                     ", " & RTrim(_oApplication.State) & _
                                                     "  " & RTrim(_oApplication.ZipCode) & "-" & _
                                                     RTrim(_oApplication.Zip4)
                ' Area code in parentheses, then characters 4 to 6 of PhoneNumber, a hyphen, the
                ' characters from position 7 on, and the phone description.
                tblMembers.Rows(0)("PhoneofHOH") = "(" & _oApplication.PhoneArea & ")" & Mid(_oApplication.PhoneNumber, 4, 3) & _
                                                   "-" & Mid(_oApplication.PhoneNumber, 7, 11) & " - " & Trim(_oApplication.PhoneDesc)


                For Each oMember As Member In _oApplication.Members
                    If Not oMember.IsHOH Then
                        ' The head of household is skipped because it is already row 0. intCount
                        ' therefore equals the index of the row just appended.
                        intCount = intCount + 1
                        ' ImportRow copies the member's row values into a new row at the end of
                        ' tblMembers. The four added columns of that row start empty and are set
                        ' on the next lines.
                        tblMembers.ImportRow(oMember.MyRow)
                        tblMembers.Rows(intCount)("Ethnicity") = _oApplication.Codes.CodeNameByKey(oMember.Ethnicity)
                        tblMembers.Rows(intCount)("Race2") = _oApplication.Codes.CodeNameByKey(oMember.Race2)
                        tblMembers.Rows(intCount)("Age") = oMember.Age
                        tblMembers.Rows(intCount)("IncomeTypeStr") = oMember.IncomeTypesString
                    End If
                Next oMember
                ' The footer and SRMembers are shown only after every row is imported. If building
                ' the table raises an exception, the Catch below skips these two lines, so the
                ' footer stays hidden.
                Me.ReportFooter.Visible = True
                Me.SRMembers.Visible = True
            End If
            ' A license equal to "RBSioux" labels the region "Community"; any other license labels
            ' it "County".
            lblCounty.Text = CStr(IIf(oUser.UserLicense.Equals("RBSioux"), "Community", "County"))

        Catch ex As Exception

        End Try

    End Sub

End Class
