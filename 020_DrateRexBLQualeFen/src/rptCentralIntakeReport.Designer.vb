Imports DrateRex.BL.App
Imports DataDynamics.ActiveReports
Imports Utils

Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Private Properties"

    Private _oApplication As App.Application

    Private oUser As BL.Security.RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity

    Private oCodes As New QualeDor.Codes(QualeDor.Codes.CodeCategories.UseConstructor, False, "Select All", False, "IsSelected")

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

    Private WithEvents _oVendors As New BL.DorvaTor.VendorSource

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

    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.lblHOHName = New DataDynamics.ActiveReports.Label
        Me.txtHOH = New DataDynamics.ActiveReports.TextBox
        Me.lblAddress = New DataDynamics.ActiveReports.Label
        Me.txtAddressofHOH = New DataDynamics.ActiveReports.TextBox
        Me.lblPhone = New DataDynamics.ActiveReports.Label
        Me.txtPhoneofHOH = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.txtTownship = New DataDynamics.ActiveReports.TextBox
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.txtDwelling = New DataDynamics.ActiveReports.TextBox
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.txtOwnership = New DataDynamics.ActiveReports.TextBox
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.txtHouseholdWithinCityLimits = New DataDynamics.ActiveReports.TextBox
        Me.lblHHMembers = New DataDynamics.ActiveReports.Label
        Me.txtHHMemberH = New DataDynamics.ActiveReports.TextBox
        Me.lblH = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.txtEducationMember = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.txtDisMember = New DataDynamics.ActiveReports.TextBox
        Me.lblSSNMember = New DataDynamics.ActiveReports.Label
        Me.txtSSNMember = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.txtRaceMember = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember2 = New DataDynamics.ActiveReports.TextBox
        Me.lbl2 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember3 = New DataDynamics.ActiveReports.TextBox
        Me.lbl3 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers3 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember3 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember4 = New DataDynamics.ActiveReports.TextBox
        Me.lbl4 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers4 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember4 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember5 = New DataDynamics.ActiveReports.TextBox
        Me.lbl5 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers5 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember5 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember6 = New DataDynamics.ActiveReports.TextBox
        Me.lbl6 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers6 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember6 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember7 = New DataDynamics.ActiveReports.TextBox
        Me.lbl7 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers7 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember7 = New DataDynamics.ActiveReports.TextBox
        Me.txtHHMember8 = New DataDynamics.ActiveReports.TextBox
        Me.lbl8 = New DataDynamics.ActiveReports.Label
        Me.txtSexMembers8 = New DataDynamics.ActiveReports.TextBox
        Me.txtDOBMember8 = New DataDynamics.ActiveReports.TextBox
        Me.txtEducationMember8 = New DataDynamics.ActiveReports.TextBox
        Me.txtDisMember8 = New DataDynamics.ActiveReports.TextBox
        Me.txtSSNMember8 = New DataDynamics.ActiveReports.TextBox
        Me.txtVetMember8 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaceMember8 = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.txtEthnicity = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity2 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity3 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity4 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity5 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity6 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity7 = New DataDynamics.ActiveReports.TextBox
        Me.txtEthnicity8 = New DataDynamics.ActiveReports.TextBox
        Me.lblInsurance = New DataDynamics.ActiveReports.Label
        Me.txtHealthIns = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns3 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns4 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns5 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns6 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns7 = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns8 = New DataDynamics.ActiveReports.TextBox
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.txtHeatingFuel = New DataDynamics.ActiveReports.TextBox
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.txtHeatingVendor = New DataDynamics.ActiveReports.TextBox
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.txtUtilitiesIncluded = New DataDynamics.ActiveReports.TextBox
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.txtFoodStamps = New DataDynamics.ActiveReports.TextBox
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.txtWorkshop = New DataDynamics.ActiveReports.TextBox
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.txtMedSelect = New DataDynamics.ActiveReports.TextBox
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.txtMedSelectFrom = New DataDynamics.ActiveReports.TextBox
        Me.txtReturnMedSelectInfo = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.txtIDA = New DataDynamics.ActiveReports.TextBox
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.txtFSS = New DataDynamics.ActiveReports.TextBox
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.txtFoodPantry = New DataDynamics.ActiveReports.TextBox
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.txtUtilitiesOn = New DataDynamics.ActiveReports.TextBox
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.txtWeatherized = New DataDynamics.ActiveReports.TextBox
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.txtSafeSecure = New DataDynamics.ActiveReports.TextBox
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.txtAttendedWorkshop = New DataDynamics.ActiveReports.TextBox
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.txtWhereAttended = New DataDynamics.ActiveReports.TextBox
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.txtReceiveUtilAssistance = New DataDynamics.ActiveReports.TextBox
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.txtPayRent = New DataDynamics.ActiveReports.TextBox
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.txtAmount = New DataDynamics.ActiveReports.TextBox
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.txtIncome = New DataDynamics.ActiveReports.TextBox
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.txtWorking = New DataDynamics.ActiveReports.TextBox
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.txtBenefits = New DataDynamics.ActiveReports.TextBox
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.txtLenJob = New DataDynamics.ActiveReports.TextBox
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.txtBasicNeeds = New DataDynamics.ActiveReports.TextBox
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.txtSeekAssistance = New DataDynamics.ActiveReports.TextBox
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.txtSeekAssistanceFrom = New DataDynamics.ActiveReports.TextBox
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.txtLackCCTrans = New DataDynamics.ActiveReports.TextBox
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.txtSpecialSkills = New DataDynamics.ActiveReports.TextBox
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.txtSpecialSkillsList = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.txtEducation = New DataDynamics.ActiveReports.TextBox
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.txtAttendedProfessionalTraining = New DataDynamics.ActiveReports.TextBox
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.txtChildAttendSchool = New DataDynamics.ActiveReports.TextBox
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.txtChildAttendDayCare = New DataDynamics.ActiveReports.TextBox
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.txtChildAttendHeadStart = New DataDynamics.ActiveReports.TextBox
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.txtSchoolName = New DataDynamics.ActiveReports.TextBox
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.txtReceiveAssistanceBooks = New DataDynamics.ActiveReports.TextBox
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.txtChildDoInSchool = New DataDynamics.ActiveReports.TextBox
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.txtAttendsRegularly = New DataDynamics.ActiveReports.TextBox
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.txtConcerns = New DataDynamics.ActiveReports.TextBox
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.txtPositiveInteraction = New DataDynamics.ActiveReports.TextBox
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.txtPrimaryLanguage = New DataDynamics.ActiveReports.TextBox
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.txtImmunizationsCurrent = New DataDynamics.ActiveReports.TextBox
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.txtMedicalTreatmentSought = New DataDynamics.ActiveReports.TextBox
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.txtChildPrimaryDoctor = New DataDynamics.ActiveReports.TextBox
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.txtHavePrimaryDoctor = New DataDynamics.ActiveReports.TextBox
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.txtSlidingFeeClinic = New DataDynamics.ActiveReports.TextBox
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.txtCoPaymentsPaid = New DataDynamics.ActiveReports.TextBox
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.txtObtainPrescriptions = New DataDynamics.ActiveReports.TextBox
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.txtTransportationAvailable = New DataDynamics.ActiveReports.TextBox
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtHasLicense = New DataDynamics.ActiveReports.TextBox
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.txtLicenseCurrent = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.txtDrive = New DataDynamics.ActiveReports.TextBox
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.txtOwnsCar = New DataDynamics.ActiveReports.TextBox
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.txtCarReliableSafe = New DataDynamics.ActiveReports.TextBox
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.txtHasCarInsurance = New DataDynamics.ActiveReports.TextBox
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.txtHasCurrentPlates = New DataDynamics.ActiveReports.TextBox
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.txtRegisteredInHOHName = New DataDynamics.ActiveReports.TextBox
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.txtTransportationNeedsMet = New DataDynamics.ActiveReports.TextBox
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.txtNeedsNotMet = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.txtAccessServices = New DataDynamics.ActiveReports.TextBox
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.txtRelyOnOthers = New DataDynamics.ActiveReports.TextBox
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.txtSocialGroups = New DataDynamics.ActiveReports.TextBox
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.txtInvolvedSubstanceAbuse = New DataDynamics.ActiveReports.TextBox
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.txtRecourseFromSubstanceAbuse = New DataDynamics.ActiveReports.TextBox
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.txtUseIllegalDrugs = New DataDynamics.ActiveReports.TextBox
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.txtExperiencedNeglect = New DataDynamics.ActiveReports.TextBox
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.txtNeglectAbuse = New DataDynamics.ActiveReports.TextBox
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.txtSeekCounseling = New DataDynamics.ActiveReports.TextBox
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Shape3 = New DataDynamics.ActiveReports.Shape
        Me.lblIncomeCodes = New DataDynamics.ActiveReports.Label
        Me.lblVeteransBenefit = New DataDynamics.ActiveReports.Label
        Me.lblEmployment = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.lblInterest = New DataDynamics.ActiveReports.Label
        Me.lblSelfEmployment = New DataDynamics.ActiveReports.Label
        Me.lblOtherIncome = New DataDynamics.ActiveReports.Label
        Me.Shape4 = New DataDynamics.ActiveReports.Shape
        Me.lblRaceCodes = New DataDynamics.ActiveReports.Label
        Me.lblBlack = New DataDynamics.ActiveReports.Label
        Me.lblAsian = New DataDynamics.ActiveReports.Label
        Me.lblWhite = New DataDynamics.ActiveReports.Label
        Me.lblHispanic = New DataDynamics.ActiveReports.Label
        Me.Shape31 = New DataDynamics.ActiveReports.Shape
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHOHName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddressofHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneofHOH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTownship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDwelling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOwnership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHouseholdWithinCityLimits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHHMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMemberH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSSNMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHHMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSexMembers8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOBMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducationMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSNMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVetMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaceMember8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeatingFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeatingVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUtilitiesIncluded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodStamps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkshop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMedSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMedSelectFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReturnMedSelectInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodPantry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUtilitiesOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeatherized, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSafeSecure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendedWorkshop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWhereAttended, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceiveUtilAssistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayRent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBenefits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLenJob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBasicNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeekAssistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeekAssistanceFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLackCCTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialSkillsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEducation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendedProfessionalTraining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAttendSchool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAttendDayCare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAttendHeadStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReceiveAssistanceBooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDoInSchool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendsRegularly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConcerns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPositiveInteraction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImmunizationsCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMedicalTreatmentSought, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildPrimaryDoctor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHavePrimaryDoctor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlidingFeeClinic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoPaymentsPaid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObtainPrescriptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransportationAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLicenseCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOwnsCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarReliableSafe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasCarInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasCurrentPlates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegisteredInHOHName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransportationNeedsMet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeedsNotMet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccessServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRelyOnOthers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSocialGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvolvedSubstanceAbuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecourseFromSubstanceAbuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUseIllegalDrugs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExperiencedNeglect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeglectAbuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeekCounseling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncomeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVeteransBenefit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInterest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSelfEmployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOtherIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRaceCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAsian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHispanic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblHHMembers, Me.txtHHMemberH, Me.lblH, Me.Label3, Me.txtSexMembers, Me.txtDOBMember, Me.Label4, Me.Label5, Me.txtEducationMember, Me.Label6, Me.txtDisMember, Me.lblSSNMember, Me.txtSSNMember, Me.txtVetMember, Me.Label7, Me.Label8, Me.txtRaceMember, Me.txtHHMember2, Me.lbl2, Me.txtSexMembers2, Me.txtDOBMember2, Me.txtEducationMember2, Me.txtDisMember2, Me.txtSSNMember2, Me.txtVetMember2, Me.txtRaceMember2, Me.txtHHMember3, Me.lbl3, Me.txtSexMembers3, Me.txtDOBMember3, Me.txtEducationMember3, Me.txtDisMember3, Me.txtSSNMember3, Me.txtVetMember3, Me.txtRaceMember3, Me.txtHHMember4, Me.lbl4, Me.txtSexMembers4, Me.txtDOBMember4, Me.txtEducationMember4, Me.txtDisMember4, Me.txtSSNMember4, Me.txtVetMember4, Me.txtRaceMember4, Me.txtHHMember5, Me.lbl5, Me.txtSexMembers5, Me.txtDOBMember5, Me.txtEducationMember5, Me.txtDisMember5, Me.txtSSNMember5, Me.txtVetMember5, Me.txtRaceMember5, Me.txtHHMember6, Me.lbl6, Me.txtSexMembers6, Me.txtDOBMember6, Me.txtEducationMember6, Me.txtDisMember6, Me.txtSSNMember6, Me.txtVetMember6, Me.txtRaceMember6, Me.txtHHMember7, Me.lbl7, Me.txtSexMembers7, Me.txtDOBMember7, Me.txtEducationMember7, Me.txtDisMember7, Me.txtSSNMember7, Me.txtVetMember7, Me.txtRaceMember7, Me.txtHHMember8, Me.lbl8, Me.txtSexMembers8, Me.txtDOBMember8, Me.txtEducationMember8, Me.txtDisMember8, Me.txtSSNMember8, Me.txtVetMember8, Me.txtRaceMember8, Me.Label9, Me.txtEthnicity, Me.txtEthnicity2, Me.txtEthnicity3, Me.txtEthnicity4, Me.txtEthnicity5, Me.txtEthnicity6, Me.txtEthnicity7, Me.txtEthnicity8, Me.lblInsurance, Me.txtHealthIns, Me.txtHealthIns2, Me.txtHealthIns3, Me.txtHealthIns4, Me.txtHealthIns5, Me.txtHealthIns6, Me.txtHealthIns7, Me.txtHealthIns8, Me.Label12, Me.txtHeatingFuel, Me.Label13, Me.txtHeatingVendor, Me.Label14, Me.txtUtilitiesIncluded, Me.Label15, Me.txtFoodStamps, Me.Label16, Me.txtWorkshop, Me.Label17, Me.txtMedSelect, Me.Label18, Me.txtMedSelectFrom, Me.txtReturnMedSelectInfo, Me.Label19, Me.Label20, Me.txtIDA, Me.Label21, Me.txtFSS, Me.Label22, Me.txtFoodPantry, Me.Label23, Me.Line1, Me.Label24, Me.txtUtilitiesOn, Me.Label25, Me.txtWeatherized, Me.Label26, Me.txtSafeSecure, Me.Label27, Me.txtAttendedWorkshop, Me.Label28, Me.txtWhereAttended, Me.Label29, Me.txtReceiveUtilAssistance, Me.Label30, Me.txtPayRent, Me.Label31, Me.txtAmount, Me.Line2, Me.Label32, Me.Label33, Me.txtIncome, Me.Label34, Me.txtWorking, Me.Label35, Me.txtBenefits, Me.Label36, Me.txtLenJob, Me.Label37, Me.txtBasicNeeds, Me.Label38, Me.txtSeekAssistance, Me.Label39, Me.txtSeekAssistanceFrom, Me.Label40, Me.txtLackCCTrans, Me.Label41, Me.txtSpecialSkills, Me.Label42, Me.txtSpecialSkillsList, Me.Line3, Me.Label43, Me.Label44, Me.txtEducation, Me.Label45, Me.txtAttendedProfessionalTraining, Me.Label46, Me.Label47, Me.Label48, Me.txtChildAttendSchool, Me.Label49, Me.txtChildAttendDayCare, Me.Label50, Me.txtChildAttendHeadStart, Me.Label51, Me.txtSchoolName, Me.Label52, Me.txtReceiveAssistanceBooks, Me.Label53, Me.txtChildDoInSchool, Me.Label54, Me.txtAttendsRegularly, Me.Label55, Me.txtConcerns, Me.Label56, Me.txtPositiveInteraction, Me.Label57, Me.txtPrimaryLanguage, Me.Label58, Me.Label59, Me.txtImmunizationsCurrent, Me.Label60, Me.txtMedicalTreatmentSought, Me.Label61, Me.txtChildPrimaryDoctor, Me.Label62, Me.txtHavePrimaryDoctor, Me.Label63, Me.txtSlidingFeeClinic, Me.Label64, Me.txtCoPaymentsPaid, Me.Label65, Me.txtObtainPrescriptions, Me.Label66, Me.Label67, Me.txtTransportationAvailable, Me.Label68, Me.Line4, Me.Line5, Me.Line6, Me.txtHasLicense, Me.Label69, Me.txtLicenseCurrent, Me.Label70, Me.txtDrive, Me.Label71, Me.txtOwnsCar, Me.Label72, Me.txtCarReliableSafe, Me.Label73, Me.txtHasCarInsurance, Me.Label74, Me.txtHasCurrentPlates, Me.Label75, Me.txtRegisteredInHOHName, Me.Label76, Me.TextBox1, Me.Label77, Me.txtTransportationNeedsMet, Me.Label78, Me.txtNeedsNotMet, Me.Line7, Me.Label79, Me.Label80, Me.txtAccessServices, Me.Label81, Me.txtRelyOnOthers, Me.Label82, Me.txtSocialGroups, Me.Line8, Me.Label83, Me.Label84, Me.txtInvolvedSubstanceAbuse, Me.Label85, Me.txtRecourseFromSubstanceAbuse, Me.Label86, Me.txtUseIllegalDrugs, Me.Line9, Me.Label87, Me.Label88, Me.txtExperiencedNeglect, Me.Label89, Me.txtNeglectAbuse, Me.Label90, Me.txtSeekCounseling, Me.Line10})
        Me.Detail.Height = 8.822917!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.lblHOHName, Me.txtHOH, Me.lblAddress, Me.txtAddressofHOH, Me.lblPhone, Me.txtPhoneofHOH, Me.Label2, Me.txtTownship, Me.Label10, Me.txtDwelling, Me.Label11, Me.txtOwnership, Me.Label104, Me.txtHouseholdWithinCityLimits})
        Me.PageHeader.Height = 0.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape3, Me.lblIncomeCodes, Me.lblVeteransBenefit, Me.lblEmployment, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.lblInterest, Me.lblSelfEmployment, Me.lblOtherIncome, Me.Shape4, Me.lblRaceCodes, Me.lblBlack, Me.lblAsian, Me.lblWhite, Me.lblHispanic, Me.Shape31, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103})
        Me.PageFooter.Height = 0.875!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.682292!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; font-size: 12pt"
        Me.Label1.Text = "Central Intake Application"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.125!
        '
        'lblHOHName
        '
        Me.lblHOHName.Height = 0.125!
        Me.lblHOHName.HyperLink = Nothing
        Me.lblHOHName.Left = 0.0625!
        Me.lblHOHName.Name = "lblHOHName"
        Me.lblHOHName.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.lblHOHName.Text = "Name (last, first, middle initial)"
        Me.lblHOHName.Top = 0.25!
        Me.lblHOHName.Width = 1.625!
        '
        'txtHOH
        '
        Me.txtHOH.CanGrow = False
        Me.txtHOH.Height = 0.1875!
        Me.txtHOH.Left = 0.0625!
        Me.txtHOH.Name = "txtHOH"
        Me.txtHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtHOH.Text = "Name of HOH"
        Me.txtHOH.Top = 0.375!
        Me.txtHOH.Width = 3.6875!
        '
        'lblAddress
        '
        Me.lblAddress.Height = 0.125!
        Me.lblAddress.HyperLink = Nothing
        Me.lblAddress.Left = 0.0625!
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.lblAddress.Text = "Address(number and street, city and ZIP code)"
        Me.lblAddress.Top = 0.5625!
        Me.lblAddress.Width = 2.625!
        '
        'txtAddressofHOH
        '
        Me.txtAddressofHOH.CanGrow = False
        Me.txtAddressofHOH.Height = 0.1875!
        Me.txtAddressofHOH.Left = 0.0625!
        Me.txtAddressofHOH.Name = "txtAddressofHOH"
        Me.txtAddressofHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtAddressofHOH.Text = "Address of HOH"
        Me.txtAddressofHOH.Top = 0.6875!
        Me.txtAddressofHOH.Width = 2.75!
        '
        'lblPhone
        '
        Me.lblPhone.Height = 0.125!
        Me.lblPhone.HyperLink = Nothing
        Me.lblPhone.Left = 3.8125!
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.lblPhone.Text = "Telephone number / Type"
        Me.lblPhone.Top = 0.25!
        Me.lblPhone.Width = 1.5!
        '
        'txtPhoneofHOH
        '
        Me.txtPhoneofHOH.CanGrow = False
        Me.txtPhoneofHOH.Height = 0.1875!
        Me.txtPhoneofHOH.Left = 3.8125!
        Me.txtPhoneofHOH.Name = "txtPhoneofHOH"
        Me.txtPhoneofHOH.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtPhoneofHOH.Text = "Phone of HOH"
        Me.txtPhoneofHOH.Top = 0.375!
        Me.txtPhoneofHOH.Width = 1.5625!
        '
        'Label2
        '
        Me.Label2.Height = 0.125!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.9375!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label2.Text = "Township"
        Me.Label2.Top = 0.5625!
        Me.Label2.Width = 0.8125!
        '
        'txtTownship
        '
        Me.txtTownship.CanGrow = False
        Me.txtTownship.Height = 0.1875!
        Me.txtTownship.Left = 2.9375!
        Me.txtTownship.Name = "txtTownship"
        Me.txtTownship.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtTownship.Top = 0.6875!
        Me.txtTownship.Width = 1.3125!
        '
        'Label10
        '
        Me.Label10.Height = 0.125!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.875!
        Me.Label10.Name = "Label10"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

    Private Sub InitializeComponentPart3()
        Me.txtEducationMember6.Name = "txtEducationMember6"
        Me.txtEducationMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember6.Top = 1.125!
        Me.txtEducationMember6.Width = 0.25!
        Me.txtDisMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember6.CanGrow = False
        Me.txtDisMember6.Height = 0.1875!
        Me.txtDisMember6.Left = 4.5!
        Me.txtDisMember6.Name = "txtDisMember6"
        Me.txtDisMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember6.Top = 1.125!
        Me.txtDisMember6.Width = 0.25!
        Me.txtSSNMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember6.CanGrow = False
        Me.txtSSNMember6.Height = 0.1875!
        Me.txtSSNMember6.Left = 4.75!
        Me.txtSSNMember6.Name = "txtSSNMember6"
        Me.txtSSNMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember6.Top = 1.125!
        Me.txtSSNMember6.Width = 0.8125!
        Me.txtVetMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember6.CanGrow = False
        Me.txtVetMember6.Height = 0.1875!
        Me.txtVetMember6.Left = 5.5625!
        Me.txtVetMember6.Name = "txtVetMember6"
        Me.txtVetMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember6.Top = 1.125!
        Me.txtVetMember6.Width = 0.25!
        Me.txtRaceMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.CanGrow = False
        Me.txtRaceMember6.Height = 0.1875!
        Me.txtRaceMember6.Left = 6.5!
        Me.txtRaceMember6.Name = "txtRaceMember6"
        Me.txtRaceMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember6.Top = 1.125!
        Me.txtRaceMember6.Width = 0.6875!
        Me.txtHHMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.CanGrow = False
        Me.txtHHMember7.Height = 0.1875!
        Me.txtHHMember7.Left = 0.1875!
        Me.txtHHMember7.Name = "txtHHMember7"
        Me.txtHHMember7.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember7.Top = 1.3125!
        Me.txtHHMember7.Width = 1.6875!
        Me.lbl7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Height = 0.1875!
        Me.lbl7.HyperLink = Nothing
        Me.lbl7.Left = 0.0625!
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl7.Text = "7"
        Me.lbl7.Top = 1.3125!
        Me.lbl7.Width = 0.125!
        Me.txtSexMembers7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.CanGrow = False
        Me.txtSexMembers7.Height = 0.1875!
        Me.txtSexMembers7.Left = 3.125!
        Me.txtSexMembers7.Name = "txtSexMembers7"
        Me.txtSexMembers7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers7.Top = 1.3125!
        Me.txtSexMembers7.Width = 0.5!
        Me.txtDOBMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.CanGrow = False
        Me.txtDOBMember7.Height = 0.1875!
        Me.txtDOBMember7.Left = 3.625!
        Me.txtDOBMember7.Name = "txtDOBMember7"
        Me.txtDOBMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember7.Top = 1.3125!
        Me.txtDOBMember7.Width = 0.625!
        Me.txtEducationMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.CanGrow = False
        Me.txtEducationMember7.Height = 0.1875!
        Me.txtEducationMember7.Left = 4.25!
        Me.txtEducationMember7.Name = "txtEducationMember7"
        Me.txtEducationMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember7.Top = 1.3125!
        Me.txtEducationMember7.Width = 0.25!
        Me.txtDisMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.CanGrow = False
        Me.txtDisMember7.Height = 0.1875!
        Me.txtDisMember7.Left = 4.5!
        Me.txtDisMember7.Name = "txtDisMember7"
        Me.txtDisMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember7.Top = 1.3125!
        Me.txtDisMember7.Width = 0.25!
        Me.txtSSNMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.CanGrow = False
        Me.txtSSNMember7.Height = 0.1875!
        Me.txtSSNMember7.Left = 4.75!
        Me.txtSSNMember7.Name = "txtSSNMember7"
        Me.txtSSNMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember7.Top = 1.3125!
        Me.txtSSNMember7.Width = 0.8125!
        Me.txtVetMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.CanGrow = False
        Me.txtVetMember7.Height = 0.1875!
        Me.txtVetMember7.Left = 5.5625!
        Me.txtVetMember7.Name = "txtVetMember7"
        Me.txtVetMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember7.Top = 1.3125!
        Me.txtVetMember7.Width = 0.25!
        Me.txtRaceMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.CanGrow = False
        Me.txtRaceMember7.Height = 0.1875!
        Me.txtRaceMember7.Left = 6.5!
        Me.txtRaceMember7.Name = "txtRaceMember7"
        Me.txtRaceMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember7.Top = 1.3125!
        Me.txtRaceMember7.Width = 0.6875!
        Me.txtHHMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.CanGrow = False
        Me.txtHHMember8.Height = 0.1875!
        Me.txtHHMember8.Left = 0.1875!
        Me.txtHHMember8.Name = "txtHHMember8"
        Me.txtHHMember8.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember8.Top = 1.5!
        Me.txtHHMember8.Width = 1.6875!
        Me.lbl8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Height = 0.1875!
        Me.lbl8.HyperLink = Nothing
        Me.lbl8.Left = 0.0625!
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl8.Text = "8"
        Me.lbl8.Top = 1.5!
        Me.lbl8.Width = 0.125!
        Me.txtSexMembers8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.CanGrow = False
        Me.txtSexMembers8.Height = 0.1875!
        Me.txtSexMembers8.Left = 3.125!
        Me.txtSexMembers8.Name = "txtSexMembers8"
        Me.txtSexMembers8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers8.Top = 1.5!
        Me.txtSexMembers8.Width = 0.5!
        Me.txtDOBMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.CanGrow = False
        Me.txtDOBMember8.Height = 0.1875!
        Me.txtDOBMember8.Left = 3.625!
        Me.txtDOBMember8.Name = "txtDOBMember8"
        Me.txtDOBMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember8.Top = 1.5!
        Me.txtDOBMember8.Width = 0.625!
        Me.txtEducationMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.CanGrow = False
        Me.txtEducationMember8.Height = 0.1875!
        Me.txtEducationMember8.Left = 4.25!
        Me.txtEducationMember8.Name = "txtEducationMember8"
        Me.txtEducationMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember8.Top = 1.5!
        Me.txtEducationMember8.Width = 0.25!
        Me.txtDisMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.CanGrow = False
        Me.txtDisMember8.Height = 0.1875!
        Me.txtDisMember8.Left = 4.5!
        Me.txtDisMember8.Name = "txtDisMember8"
        Me.txtDisMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember8.Top = 1.5!
        Me.txtDisMember8.Width = 0.25!
        Me.txtSSNMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.CanGrow = False
        Me.txtSSNMember8.Height = 0.1875!
        Me.txtSSNMember8.Left = 4.75!
        Me.txtSSNMember8.Name = "txtSSNMember8"
        Me.txtSSNMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember8.Top = 1.5!
        Me.txtSSNMember8.Width = 0.8125!
        Me.txtVetMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.CanGrow = False
        Me.txtVetMember8.Height = 0.1875!
        Me.txtVetMember8.Left = 5.5625!
        Me.txtVetMember8.Name = "txtVetMember8"
        Me.txtVetMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember8.Top = 1.5!
        Me.txtVetMember8.Width = 0.25!
        Me.txtRaceMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.CanGrow = False
        Me.txtRaceMember8.Height = 0.1875!
        Me.txtRaceMember8.Left = 6.5!
        Me.txtRaceMember8.Name = "txtRaceMember8"
        Me.txtRaceMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember8.Top = 1.5!
        Me.txtRaceMember8.Width = 0.6875!
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.8125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label9.Text = "Ethnicity"
        Me.Label9.Top = 0.0625!
        Me.Label9.Width = 0.75!
        Me.txtEthnicity.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.CanGrow = False
        Me.txtEthnicity.Height = 0.1875!
        Me.txtEthnicity.Left = 5.8125!
        Me.txtEthnicity.Name = "txtEthnicity"
        Me.txtEthnicity.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity.Top = 0.1875!
        Me.txtEthnicity.Width = 0.6875!
        Me.txtEthnicity2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity2.CanGrow = False
        Me.txtEthnicity2.Height = 0.1875!
        Me.txtEthnicity2.Left = 5.8125!
        Me.txtEthnicity2.Name = "txtEthnicity2"
        Me.txtEthnicity2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity2.Top = 0.375!
        Me.txtEthnicity2.Width = 0.6875!
        Me.txtEthnicity3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity3.CanGrow = False
        Me.txtEthnicity3.Height = 0.1875!
        Me.txtEthnicity3.Left = 5.8125!
        Me.txtEthnicity3.Name = "txtEthnicity3"
        Me.txtEthnicity3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity3.Top = 0.5625!
        Me.txtEthnicity3.Width = 0.6875!
        Me.txtEthnicity4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity4.CanGrow = False
        Me.txtEthnicity4.Height = 0.1875!
        Me.txtEthnicity4.Left = 5.8125!
        Me.txtEthnicity4.Name = "txtEthnicity4"
        Me.txtEthnicity4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity4.Top = 0.75!
        Me.txtEthnicity4.Width = 0.6875!
        Me.txtEthnicity5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity5.CanGrow = False
        Me.txtEthnicity5.Height = 0.1875!
        Me.txtEthnicity5.Left = 5.8125!
        Me.txtEthnicity5.Name = "txtEthnicity5"
        Me.txtEthnicity5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity5.Top = 0.9375!
        Me.txtEthnicity5.Width = 0.6875!
        Me.txtEthnicity6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity6.CanGrow = False
        Me.txtEthnicity6.Height = 0.1875!
        Me.txtEthnicity6.Left = 5.8125!
        Me.txtEthnicity6.Name = "txtEthnicity6"
        Me.txtEthnicity6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity6.Top = 1.125!
        Me.txtEthnicity6.Width = 0.6875!
        Me.txtEthnicity7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity7.CanGrow = False
        Me.txtEthnicity7.Height = 0.1875!
        Me.txtEthnicity7.Left = 5.8125!
        Me.txtEthnicity7.Name = "txtEthnicity7"
        Me.txtEthnicity7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity7.Top = 1.3125!
        Me.txtEthnicity7.Width = 0.6875!
        Me.txtEthnicity8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity8.CanGrow = False
        Me.txtEthnicity8.Height = 0.1875!
        Me.txtEthnicity8.Left = 5.8125!
        Me.txtEthnicity8.Name = "txtEthnicity8"
        Me.txtEthnicity8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEthnicity8.Top = 1.5!
        Me.txtEthnicity8.Width = 0.6875!
        Me.lblInsurance.Height = 0.125!
        Me.lblInsurance.HyperLink = Nothing
        Me.lblInsurance.Left = 1.875!
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Style = "ddo-char-set: 1; text-align: center; font-weight: normal; font-size: 8pt"
        Me.lblInsurance.Text = "Insurance Type"
        Me.lblInsurance.Top = 0.0625!
        Me.lblInsurance.Width = 1.0625!
        Me.txtHealthIns.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns.CanGrow = False
        Me.txtHealthIns.Height = 0.1875!
        Me.txtHealthIns.Left = 1.875!
        Me.txtHealthIns.Name = "txtHealthIns"
        Me.txtHealthIns.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns.Top = 0.1875!
        Me.txtHealthIns.Width = 1.25!
        Me.txtHealthIns2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns2.CanGrow = False
        Me.txtHealthIns2.Height = 0.1875!
        Me.txtHealthIns2.Left = 1.875!
        Me.txtHealthIns2.Name = "txtHealthIns2"
        Me.txtHealthIns2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns2.Top = 0.375!
        Me.txtHealthIns2.Width = 1.25!
        Me.txtHealthIns3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns3.CanGrow = False
        Me.txtHealthIns3.Height = 0.1875!
        Me.txtHealthIns3.Left = 1.875!
        Me.txtHealthIns3.Name = "txtHealthIns3"
        Me.txtHealthIns3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns3.Top = 0.5625!
        Me.txtHealthIns3.Width = 1.25!
        Me.txtHealthIns4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns4.CanGrow = False
        Me.txtHealthIns4.Height = 0.1875!
        Me.txtHealthIns4.Left = 1.875!
        Me.txtHealthIns4.Name = "txtHealthIns4"
        Me.txtHealthIns4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns4.Top = 0.75!
        Me.txtHealthIns4.Width = 1.25!
        Me.txtHealthIns5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns5.CanGrow = False
        Me.txtHealthIns5.Height = 0.1875!
        Me.txtHealthIns5.Left = 1.875!
        Me.txtHealthIns5.Name = "txtHealthIns5"
        Me.txtHealthIns5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns5.Top = 0.9375!
        Me.txtHealthIns5.Width = 1.25!
        Me.txtHealthIns6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns6.CanGrow = False
        Me.txtHealthIns6.Height = 0.1875!
        Me.txtHealthIns6.Left = 1.875!
        Me.txtHealthIns6.Name = "txtHealthIns6"
        Me.txtHealthIns6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns6.Top = 1.125!
        Me.txtHealthIns6.Width = 1.25!
        Me.txtHealthIns7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns7.CanGrow = False
        Me.txtHealthIns7.Height = 0.1875!
        Me.txtHealthIns7.Left = 1.875!
        Me.txtHealthIns7.Name = "txtHealthIns7"
        Me.txtHealthIns7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns7.Top = 1.3125!
        Me.txtHealthIns7.Width = 1.25!
        Me.txtHealthIns8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHealthIns8.CanGrow = False
        Me.txtHealthIns8.Height = 0.1875!
        Me.txtHealthIns8.Left = 1.875!
        Me.txtHealthIns8.Name = "txtHealthIns8"
        Me.txtHealthIns8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtHealthIns8.Top = 1.5!
        Me.txtHealthIns8.Width = 1.25!
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0625!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label12.Text = "Heating Fuel"
        Me.Label12.Top = 1.75!
        Me.Label12.Width = 0.6875!
        Me.txtHeatingFuel.CanGrow = False
        Me.txtHeatingFuel.Height = 0.1875!
        Me.txtHeatingFuel.Left = 0.75!
        Me.txtHeatingFuel.Name = "txtHeatingFuel"
        Me.txtHeatingFuel.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHeatingFuel.Top = 1.75!
        Me.txtHeatingFuel.Width = 1.0625!
        Me.Label13.Height = 0.1875!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.9375!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label13.Text = "Heating Vendor"
        Me.Label13.Top = 1.75!
        Me.Label13.Width = 0.8125!
        Me.txtHeatingVendor.CanGrow = False
        Me.txtHeatingVendor.Height = 0.1875!
        Me.txtHeatingVendor.Left = 2.8125!
        Me.txtHeatingVendor.Name = "txtHeatingVendor"
        Me.txtHeatingVendor.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHeatingVendor.Top = 1.75!
        Me.txtHeatingVendor.Width = 1.3125!
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.25!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label14.Text = "Utilities Included in Rent?"
        Me.Label14.Top = 1.75!
        Me.Label14.Width = 1.3125!
        Me.txtUtilitiesIncluded.CanGrow = False
        Me.txtUtilitiesIncluded.Height = 0.1875!
        Me.txtUtilitiesIncluded.Left = 5.5625!
        Me.txtUtilitiesIncluded.Name = "txtUtilitiesIncluded"
        Me.txtUtilitiesIncluded.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtUtilitiesIncluded.Top = 1.75!
        Me.txtUtilitiesIncluded.Width = 0.3125!
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0625!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label15.Text = "Receive Food Stamps?"
        Me.Label15.Top = 1.9375!
        Me.Label15.Width = 1.25!
        Me.txtFoodStamps.CanGrow = False
        Me.txtFoodStamps.Height = 0.1875!
        Me.txtFoodStamps.Left = 1.3125!
        Me.txtFoodStamps.Name = "txtFoodStamps"
        Me.txtFoodStamps.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtFoodStamps.Top = 1.9375!
        Me.txtFoodStamps.Width = 0.3125!
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.5!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label16.Text = "Attended our Energy Workshop?"
        Me.Label16.Top = 1.9375!
        Me.Label16.Width = 1.6875!
        Me.txtWorkshop.CanGrow = False
        Me.txtWorkshop.Height = 0.1875!
        Me.txtWorkshop.Left = 5.1875!
        Me.txtWorkshop.Name = "txtWorkshop"
        Me.txtWorkshop.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtWorkshop.Top = 1.9375!
        Me.txtWorkshop.Width = 0.3125!
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0625!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label17.Text = "Received information about Medicaid Select?"
        Me.Label17.Top = 2.125!
        Me.Label17.Width = 2.3125!
        Me.txtMedSelect.CanGrow = False
        Me.txtMedSelect.Height = 0.1875!
        Me.txtMedSelect.Left = 2.4375!
        Me.txtMedSelect.Name = "txtMedSelect"
        Me.txtMedSelect.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtMedSelect.Top = 2.125!
        Me.txtMedSelect.Width = 0.5!
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label18.Text = "From:"
        Me.Label18.Top = 2.125!
        Me.Label18.Width = 0.375!
        Me.txtMedSelectFrom.CanGrow = False
        Me.txtMedSelectFrom.Height = 0.1875!
        Me.txtMedSelectFrom.Left = 3.4375!
        Me.txtMedSelectFrom.Name = "txtMedSelectFrom"
        Me.txtMedSelectFrom.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtMedSelectFrom.Top = 2.125!
        Me.txtMedSelectFrom.Width = 1.1875!
        Me.txtReturnMedSelectInfo.CanGrow = False
        Me.txtReturnMedSelectInfo.Height = 0.1875!
        Me.txtReturnMedSelectInfo.Left = 6.9375!
        Me.txtReturnMedSelectInfo.Name = "txtReturnMedSelectInfo"
        Me.txtReturnMedSelectInfo.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtReturnMedSelectInfo.Top = 2.125!
        Me.txtReturnMedSelectInfo.Width = 0.5!
        Me.Label19.Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.6875!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label19.Text = "Returned information for Medicaid Select?"
        Me.Label19.Top = 2.125!
        Me.Label19.Width = 2.1875!
        Me.Label20.Height = 0.1875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.5625!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label20.Text = "Do you have an IDA Account?"
        Me.Label20.Top = 1.9375!
        Me.Label20.Width = 1.5625!
        Me.txtIDA.CanGrow = False
        Me.txtIDA.Height = 0.1875!
        Me.txtIDA.Left = 7.125!
        Me.txtIDA.Name = "txtIDA"
        Me.txtIDA.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtIDA.Top = 1.9375!
        Me.txtIDA.Width = 0.3125!
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 6!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8pt"
        Me.Label21.Text = "On the FSS Program?"
        Me.Label21.Top = 1.75!
        Me.Label21.Width = 1.1875!
        Me.txtFSS.CanGrow = False
        Me.txtFSS.Height = 0.1875!
        Me.txtFSS.Left = 7.125!
        Me.txtFSS.Name = "txtFSS"
        Me.txtFSS.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtFSS.Top = 1.75!
        Me.txtFSS.Width = 0.3125!
        Me.Label22.Height = 0.1875!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.8125!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label22.Text = "Receive Food Pantry?"
        Me.Label22.Top = 1.9375!
        Me.Label22.Width = 1.1875!
        Me.txtFoodPantry.CanGrow = False
        Me.txtFoodPantry.Height = 0.1875!
        Me.txtFoodPantry.Left = 3.0625!
        Me.txtFoodPantry.Name = "txtFoodPantry"
        Me.txtFoodPantry.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtFoodPantry.Top = 1.9375!
        Me.txtFoodPantry.Width = 0.3125!
        Me.Label23.Height = 0.125!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0625!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label23.Text = "Energy/Housing"
        Me.Label23.Top = 2.3125!
        Me.Label23.Width = 0.875!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.125!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.3125!
        Me.Line1.Width = 7.25!
        Me.Line1.X1 = 7.375!
        Me.Line1.X2 = 0.125!
        Me.Line1.Y1 = 2.3125!
        Me.Line1.Y2 = 2.3125!
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.125!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label24.Text = "1.  Utilities On?"
        Me.Label24.Top = 2.4375!
        Me.Label24.Width = 0.875!
        Me.txtUtilitiesOn.CanGrow = False
        Me.txtUtilitiesOn.Height = 0.1875!
        Me.txtUtilitiesOn.Left = 1.0625!
        Me.txtUtilitiesOn.Name = "txtUtilitiesOn"
        Me.txtUtilitiesOn.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtUtilitiesOn.Top = 2.4375!
        Me.txtUtilitiesOn.Width = 0.3125!
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.5!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label25.Text = "2.  Has your home been weatherized?"
        Me.Label25.Top = 2.4375!
        Me.Label25.Width = 2.0!
        Me.txtWeatherized.CanGrow = False
        Me.txtWeatherized.Height = 0.1875!
        Me.txtWeatherized.Left = 3.5625!
        Me.txtWeatherized.Name = "txtWeatherized"
        Me.txtWeatherized.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtWeatherized.Top = 2.4375!
        Me.txtWeatherized.Width = 0.3125!
        Me.Label26.Height = 0.1875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.9375!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label26.Text = "3.  Is Your House Safe & Secure?"
        Me.Label26.Top = 2.4375!
        Me.Label26.Width = 1.8125!
        Me.txtSafeSecure.CanGrow = False
        Me.txtSafeSecure.Height = 0.1875!
        Me.txtSafeSecure.Left = 5.8125!
        Me.txtSafeSecure.Name = "txtSafeSecure"
        Me.txtSafeSecure.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSafeSecure.Top = 2.4375!
        Me.txtSafeSecure.Width = 0.3125!
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.125!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label27.Text = "4.  Have you ever attended a class or workshop about energy use?"
        Me.Label27.Top = 2.625!
        Me.Label27.Width = 3.4375!
        Me.txtAttendedWorkshop.CanGrow = False
        Me.txtAttendedWorkshop.Height = 0.1875!
        Me.txtAttendedWorkshop.Left = 3.5625!
        Me.txtAttendedWorkshop.Name = "txtAttendedWorkshop"
    End Sub

End Class
