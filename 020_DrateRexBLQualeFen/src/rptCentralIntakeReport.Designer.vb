Imports DrateRex.BL.App
Imports DataDynamics.ActiveReports

Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Private Properties"

    Private _oApplication As App.Application

    Private oUser As BL.Security.RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity

    Private oCodes As New EVDELINCodes.Codes(EVDELINCodes.Codes.CodeCategories.None, False, "Select All", False, "IsSelected")

    'Other controls
    Private oHHMember(6) As DataDynamics.ActiveReports.TextBox
    Private oHealthIns(6) As DataDynamics.ActiveReports.TextBox
    Private oSexMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDOBMember(6) As DataDynamics.ActiveReports.TextBox
    Private oAgeMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEducationMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDisMember(6) As DataDynamics.ActiveReports.TextBox
    Private oSSNMember(6) As DataDynamics.ActiveReports.TextBox
    Private oVetMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEthnicityMember(6) As DataDynamics.ActiveReports.TextBox
    Private oRacemember(6) As DataDynamics.ActiveReports.TextBox

    Private WithEvents _oVendors As New BL.EVDELINVendors.VendorSource

#End Region

    Public Sub New(ByVal oApplication As App.Application)
        MyBase.New()
        InitializeComponent()
        _oApplication = oApplication
    End Sub

#Region "Component Properties"
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private lblHOHName As DataDynamics.ActiveReports.Label = Nothing
    Private txtHOH As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblAddress As DataDynamics.ActiveReports.Label = Nothing
    Private txtAddressofHOH As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblPhone As DataDynamics.ActiveReports.Label = Nothing
    Private txtPhoneofHOH As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private txtTownship As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private txtDwelling As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private txtOwnership As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label104 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHouseholdWithinCityLimits As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblHHMembers As DataDynamics.ActiveReports.Label = Nothing
    Private txtHHMemberH As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblH As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private txtEducationMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private txtDisMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblSSNMember As DataDynamics.ActiveReports.Label = Nothing
    Private txtSSNMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private txtRaceMember As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl2 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl3 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl4 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl5 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl6 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl7 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHHMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lbl8 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSexMembers8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDOBMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEducationMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSSNMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVetMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRaceMember8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private txtEthnicity As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEthnicity8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private lblInsurance As DataDynamics.ActiveReports.Label = Nothing
    Private txtHealthIns As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns2 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns3 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns4 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns5 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns6 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns7 As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtHealthIns8 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHeatingFuel As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHeatingVendor As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private txtUtilitiesIncluded As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private txtFoodStamps As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private txtWorkshop As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private txtMedSelect As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private txtMedSelectFrom As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtReturnMedSelectInfo As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private txtIDA As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label21 As DataDynamics.ActiveReports.Label = Nothing
    Private txtFSS As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label22 As DataDynamics.ActiveReports.Label = Nothing
    Private txtFoodPantry As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label23 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    Private Label24 As DataDynamics.ActiveReports.Label = Nothing
    Private txtUtilitiesOn As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label25 As DataDynamics.ActiveReports.Label = Nothing
    Private txtWeatherized As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label26 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSafeSecure As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label27 As DataDynamics.ActiveReports.Label = Nothing
    Private txtAttendedWorkshop As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label28 As DataDynamics.ActiveReports.Label = Nothing
    Private txtWhereAttended As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label29 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReceiveUtilAssistance As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label30 As DataDynamics.ActiveReports.Label = Nothing
    Private txtPayRent As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label31 As DataDynamics.ActiveReports.Label = Nothing
    Private txtAmount As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line2 As DataDynamics.ActiveReports.Line = Nothing
    Private Label32 As DataDynamics.ActiveReports.Label = Nothing
    Private Label33 As DataDynamics.ActiveReports.Label = Nothing
    Private txtIncome As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label34 As DataDynamics.ActiveReports.Label = Nothing
    Private txtWorking As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label35 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBenefits As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label36 As DataDynamics.ActiveReports.Label = Nothing
    Private txtLenJob As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label37 As DataDynamics.ActiveReports.Label = Nothing
    Private txtBasicNeeds As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label38 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSeekAssistance As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label39 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSeekAssistanceFrom As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label40 As DataDynamics.ActiveReports.Label = Nothing
    Private txtLackCCTrans As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label41 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSpecialSkills As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label42 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSpecialSkillsList As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line3 As DataDynamics.ActiveReports.Line = Nothing
    Private Label43 As DataDynamics.ActiveReports.Label = Nothing
    Private Label44 As DataDynamics.ActiveReports.Label = Nothing
    Private txtEducation As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label45 As DataDynamics.ActiveReports.Label = Nothing
    Private txtAttendedProfessionalTraining As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label46 As DataDynamics.ActiveReports.Label = Nothing
    Private Label47 As DataDynamics.ActiveReports.Label = Nothing
    Private Label48 As DataDynamics.ActiveReports.Label = Nothing
    Private txtChildAttendSchool As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label49 As DataDynamics.ActiveReports.Label = Nothing
    Private txtChildAttendDayCare As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label50 As DataDynamics.ActiveReports.Label = Nothing
    Private txtChildAttendHeadStart As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label51 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSchoolName As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label52 As DataDynamics.ActiveReports.Label = Nothing
    Private txtReceiveAssistanceBooks As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label53 As DataDynamics.ActiveReports.Label = Nothing
    Private txtChildDoInSchool As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label54 As DataDynamics.ActiveReports.Label = Nothing
    Private txtAttendsRegularly As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label55 As DataDynamics.ActiveReports.Label = Nothing
    Private txtConcerns As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label56 As DataDynamics.ActiveReports.Label = Nothing
    Private txtPositiveInteraction As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label57 As DataDynamics.ActiveReports.Label = Nothing
    Private txtPrimaryLanguage As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label58 As DataDynamics.ActiveReports.Label = Nothing
    Private Label59 As DataDynamics.ActiveReports.Label = Nothing
    Private txtImmunizationsCurrent As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label60 As DataDynamics.ActiveReports.Label = Nothing
    Private txtMedicalTreatmentSought As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label61 As DataDynamics.ActiveReports.Label = Nothing
    Private txtChildPrimaryDoctor As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label62 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHavePrimaryDoctor As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label63 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSlidingFeeClinic As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label64 As DataDynamics.ActiveReports.Label = Nothing
    Private txtCoPaymentsPaid As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label65 As DataDynamics.ActiveReports.Label = Nothing
    Private txtObtainPrescriptions As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label66 As DataDynamics.ActiveReports.Label = Nothing
    Private Label67 As DataDynamics.ActiveReports.Label = Nothing
    Private txtTransportationAvailable As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label68 As DataDynamics.ActiveReports.Label = Nothing
    Private Line4 As DataDynamics.ActiveReports.Line = Nothing
    Private Line5 As DataDynamics.ActiveReports.Line = Nothing
    Private Line6 As DataDynamics.ActiveReports.Line = Nothing
    Private txtHasLicense As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label69 As DataDynamics.ActiveReports.Label = Nothing
    Private txtLicenseCurrent As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label70 As DataDynamics.ActiveReports.Label = Nothing
    Private txtDrive As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label71 As DataDynamics.ActiveReports.Label = Nothing
    Private txtOwnsCar As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label72 As DataDynamics.ActiveReports.Label = Nothing
    Private txtCarReliableSafe As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label73 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHasCarInsurance As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label74 As DataDynamics.ActiveReports.Label = Nothing
    Private txtHasCurrentPlates As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label75 As DataDynamics.ActiveReports.Label = Nothing
    Private txtRegisteredInHOHName As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label76 As DataDynamics.ActiveReports.Label = Nothing
    Private TextBox1 As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label77 As DataDynamics.ActiveReports.Label = Nothing
    Private txtTransportationNeedsMet As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label78 As DataDynamics.ActiveReports.Label = Nothing
    Private txtNeedsNotMet As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line7 As DataDynamics.ActiveReports.Line = Nothing
    Private Label79 As DataDynamics.ActiveReports.Label = Nothing
    Private Label80 As DataDynamics.ActiveReports.Label = Nothing
    Private txtAccessServices As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label81 As DataDynamics.ActiveReports.Label = Nothing
    Private txtRelyOnOthers As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label82 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSocialGroups As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line8 As DataDynamics.ActiveReports.Line = Nothing
    Private Label83 As DataDynamics.ActiveReports.Label = Nothing
    Private Label84 As DataDynamics.ActiveReports.Label = Nothing
    Private txtInvolvedSubstanceAbuse As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label85 As DataDynamics.ActiveReports.Label = Nothing
    Private txtRecourseFromSubstanceAbuse As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label86 As DataDynamics.ActiveReports.Label = Nothing
    Private txtUseIllegalDrugs As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line9 As DataDynamics.ActiveReports.Line = Nothing
    Private Label87 As DataDynamics.ActiveReports.Label = Nothing
    Private Label88 As DataDynamics.ActiveReports.Label = Nothing
    Private txtExperiencedNeglect As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label89 As DataDynamics.ActiveReports.Label = Nothing
    Private txtNeglectAbuse As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label90 As DataDynamics.ActiveReports.Label = Nothing
    Private txtSeekCounseling As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line10 As DataDynamics.ActiveReports.Line = Nothing
    Private Shape3 As DataDynamics.ActiveReports.Shape = Nothing
    Private lblIncomeCodes As DataDynamics.ActiveReports.Label = Nothing
    Private lblVeteransBenefit As DataDynamics.ActiveReports.Label = Nothing
    Private lblEmployment As DataDynamics.ActiveReports.Label = Nothing
    Private Label91 As DataDynamics.ActiveReports.Label = Nothing
    Private Label92 As DataDynamics.ActiveReports.Label = Nothing
    Private Label93 As DataDynamics.ActiveReports.Label = Nothing
    Private Label94 As DataDynamics.ActiveReports.Label = Nothing
    Private Label95 As DataDynamics.ActiveReports.Label = Nothing
    Private Label96 As DataDynamics.ActiveReports.Label = Nothing
    Private lblInterest As DataDynamics.ActiveReports.Label = Nothing
    Private lblSelfEmployment As DataDynamics.ActiveReports.Label = Nothing
    Private lblOtherIncome As DataDynamics.ActiveReports.Label = Nothing
    Private Shape4 As DataDynamics.ActiveReports.Shape = Nothing
    Private lblRaceCodes As DataDynamics.ActiveReports.Label = Nothing
    Private lblBlack As DataDynamics.ActiveReports.Label = Nothing
    Private lblAsian As DataDynamics.ActiveReports.Label = Nothing
    Private lblWhite As DataDynamics.ActiveReports.Label = Nothing
    Private lblHispanic As DataDynamics.ActiveReports.Label = Nothing
    Private Shape31 As DataDynamics.ActiveReports.Shape = Nothing
    Private Label99 As DataDynamics.ActiveReports.Label = Nothing
    Private Label100 As DataDynamics.ActiveReports.Label = Nothing
    Private Label101 As DataDynamics.ActiveReports.Label = Nothing
    Private Label102 As DataDynamics.ActiveReports.Label = Nothing
    Private Label103 As DataDynamics.ActiveReports.Label = Nothing
#End Region

End Class
