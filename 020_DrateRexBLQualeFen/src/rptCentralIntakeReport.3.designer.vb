#Region "ActiveReports Designer generated code"
Imports Utils
Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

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
End Class
#End Region
