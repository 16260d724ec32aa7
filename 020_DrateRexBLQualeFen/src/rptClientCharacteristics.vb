Imports System.Drawing.Printing
Imports DrateRex.BL.App
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.Agency

''' <summary>
''' One landscape page. The header holds agency, county and programs, the detail holds the head of
''' household's details and household counts, and the footer holds the form label.
''' </summary>
Public Class rptClientCharacteristics
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Set only by the constructor that takes an application, and InitializeComponent never reads
    ''' it. Both Format handlers read the application's properties when the sections are formatted,
    ''' not at construction, so the object must be fully populated before the report is run.
    ''' </summary>
    Private _oApplication As BL.App.Application
    ''' <summary>
    ''' The identity is read and converted when the report is constructed. If the thread's principal
    ''' carries another identity type, the conversion throws InvalidCastException at that point.
    ''' </summary>
    Private oUser As Security.RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity
    ''' <summary>
    ''' This one code table serves every lookup in the report: housing, race, ethnicity and
    ''' insurance descriptions.
    ''' </summary>
    Private oCodes As New BL.QualeDor.Codes(BL.QualeDor.Codes.CodeCategories.UseConstructor, False, "Select All", False, "IsSelected")

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptClientCharacteristics))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.lblAgency = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.txtCounty = New DataDynamics.ActiveReports.TextBox
        Me.txtPrograms = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.txtLastName = New DataDynamics.ActiveReports.TextBox
        Me.txtFirstName = New DataDynamics.ActiveReports.TextBox
        Me.txtMiddleName = New DataDynamics.ActiveReports.TextBox
        Me.txtSSN = New DataDynamics.ActiveReports.TextBox
        Me.txtAddress1 = New DataDynamics.ActiveReports.TextBox
        Me.txtCity = New DataDynamics.ActiveReports.TextBox
        Me.txtZip = New DataDynamics.ActiveReports.TextBox
        Me.txtHomePhone = New DataDynamics.ActiveReports.TextBox
        Me.txtContactPhone = New DataDynamics.ActiveReports.TextBox
        Me.txtTANF = New DataDynamics.ActiveReports.TextBox
        Me.txtSocialSecuritySSI = New DataDynamics.ActiveReports.TextBox
        Me.txtWages = New DataDynamics.ActiveReports.TextBox
        Me.txtUnemployment = New DataDynamics.ActiveReports.TextBox
        Me.txtEmploymentothersources = New DataDynamics.ActiveReports.TextBox
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.txtFamilySize = New DataDynamics.ActiveReports.TextBox
        Me.txtAnnualHouseholdIncome = New DataDynamics.ActiveReports.TextBox
        Me.txtHousing = New DataDynamics.ActiveReports.TextBox
        Me.txtSingleParent = New DataDynamics.ActiveReports.TextBox
        Me.txtTwoParent = New DataDynamics.ActiveReports.TextBox
        Me.txtSinglePerson = New DataDynamics.ActiveReports.TextBox
        Me.txtTwoAdultsNoChildren = New DataDynamics.ActiveReports.TextBox
        Me.txtDisabled = New DataDynamics.ActiveReports.TextBox
        Me.txtHealthIns = New DataDynamics.ActiveReports.TextBox
        Me.txtFemales = New DataDynamics.ActiveReports.TextBox
        Me.txtMales = New DataDynamics.ActiveReports.TextBox
        Me.txt0to5 = New DataDynamics.ActiveReports.TextBox
        Me.txt6to11 = New DataDynamics.ActiveReports.TextBox
        Me.txt12to17 = New DataDynamics.ActiveReports.TextBox
        Me.txt18to23 = New DataDynamics.ActiveReports.TextBox
        Me.txt24to44 = New DataDynamics.ActiveReports.TextBox
        Me.txt45to54 = New DataDynamics.ActiveReports.TextBox
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.txt55to69 = New DataDynamics.ActiveReports.TextBox
        Me.txtBlackNotHispanic = New DataDynamics.ActiveReports.TextBox
        Me.txtWhiteNotHispanic = New DataDynamics.ActiveReports.TextBox
        Me.txtHispanicOrigin = New DataDynamics.ActiveReports.TextBox
        Me.txtAsianPacificIslander = New DataDynamics.ActiveReports.TextBox
        Me.txtNativeAmericanAlaskan = New DataDynamics.ActiveReports.TextBox
        Me.txtOtherEthnicityRace = New DataDynamics.ActiveReports.TextBox
        Me.txt0to8 = New DataDynamics.ActiveReports.TextBox
        Me.txt912nongraduate = New DataDynamics.ActiveReports.TextBox
        Me.txtHighSchoolGradGED = New DataDynamics.ActiveReports.TextBox
        Me.txt12wsomepostsecondary = New DataDynamics.ActiveReports.TextBox
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.txt2or4yrCollegegraduate = New DataDynamics.ActiveReports.TextBox
        Me.txtClientSignature = New DataDynamics.ActiveReports.TextBox
        Me.txtCSDate = New DataDynamics.ActiveReports.TextBox
        Me.txtStaffSignature = New DataDynamics.ActiveReports.TextBox
        Me.txtSSDate = New DataDynamics.ActiveReports.TextBox
        Me.txtTANFIncome = New DataDynamics.ActiveReports.TextBox
        Me.txtSocialSecuritySSIIncome = New DataDynamics.ActiveReports.TextBox
        Me.txtWagesIncome = New DataDynamics.ActiveReports.TextBox
        Me.txtUnemploymentIncome = New DataDynamics.ActiveReports.TextBox
        Me.txtEmploymentothersourcesIncome = New DataDynamics.ActiveReports.TextBox
        Me.Label40 = New DataDynamics.ActiveReports.Label
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiddleName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSocialSecuritySSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnemployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmploymentothersources, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnualHouseholdIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHousing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSingleParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTwoParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSinglePerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTwoAdultsNoChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFemales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt0to5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6to11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12to17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt18to23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt24to44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt45to54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt55to69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlackNotHispanic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWhiteNotHispanic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHispanicOrigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsianPacificIslander, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNativeAmericanAlaskan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherEthnicityRace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt0to8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt912nongraduate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHighSchoolGradGED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12wsomepostsecondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2or4yrCollegegraduate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClientSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCSDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStaffSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTANFIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSocialSecuritySSIIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagesIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnemploymentIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmploymentothersourcesIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label6, Me.Label7, Me.Label10, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Line1, Me.Line2, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label41, Me.txtLastName, Me.txtFirstName, Me.txtMiddleName, Me.txtSSN, Me.txtAddress1, Me.txtCity, Me.txtZip, Me.txtHomePhone, Me.txtContactPhone, Me.txtTANF, Me.txtSocialSecuritySSI, Me.txtWages, Me.txtUnemployment, Me.txtEmploymentothersources, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.txtFamilySize, Me.txtAnnualHouseholdIncome, Me.txtHousing, Me.txtSingleParent, Me.txtTwoParent, Me.txtSinglePerson, Me.txtTwoAdultsNoChildren, Me.txtDisabled, Me.txtHealthIns, Me.txtFemales, Me.txtMales, Me.txt0to5, Me.txt6to11, Me.txt12to17, Me.txt18to23, Me.txt24to44, Me.txt45to54, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.txt55to69, Me.txtBlackNotHispanic, Me.txtWhiteNotHispanic, Me.txtHispanicOrigin, Me.txtAsianPacificIslander, Me.txtNativeAmericanAlaskan, Me.txtOtherEthnicityRace, Me.txt0to8, Me.txt912nongraduate, Me.txtHighSchoolGradGED, Me.txt12wsomepostsecondary, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.txt2or4yrCollegegraduate, Me.txtClientSignature, Me.txtCSDate, Me.txtStaffSignature, Me.txtSSDate, Me.txtTANFIncome, Me.txtSocialSecuritySSIIncome, Me.txtWagesIncome, Me.txtUnemploymentIncome, Me.txtEmploymentothersourcesIncome})
        Me.Detail.Height = 5.625!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblAgency, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Line4, Me.txtCounty, Me.txtPrograms})
        Me.PageHeader.Height = 1.28125!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label40})
        Me.PageFooter.Height = 0.2076389!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblAgency
        '
        Me.lblAgency.Height = 0.1875!
        Me.lblAgency.HyperLink = Nothing
        Me.lblAgency.Left = 3.3125!
        Me.lblAgency.Name = "lblAgency"
        Me.lblAgency.Style = "text-align: center; font-weight: bold"
        Me.lblAgency.Text = ""
        Me.lblAgency.Top = 0.0!
        Me.lblAgency.Width = 3.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.3125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; font-weight: bold"
        Me.Label2.Text = "CLIENT CHARACTERISTICS IN-TAKE FORM"
        Me.Label2.Top = 0.1875!
        Me.Label2.Width = 3.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 7.5625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; font-size: 9pt"
        Me.Label3.Text = "COUNTY: "
        Me.Label3.Top = 0.4375!
        Me.Label3.Width = 0.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold; font-size: 9pt"
        Me.Label4.Text = "PROGRAM(S):  "
        Me.Label4.Top = 0.625!
        Me.Label4.Width = 0.9375!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0625!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: bold; font-size: 9pt"
        Me.Label5.Text = "Other:_______________________________"
        Me.Label5.Top = 0.9375!
        Me.Label5.Width = 2.875!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0625!
        Me.Line4.LineWeight = 15.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.1875!
        Me.Line4.Width = 9.8125!
        Me.Line4.X1 = 0.0625!
        Me.Line4.X2 = 9.875!
        Me.Line4.Y1 = 1.1875!
        Me.Line4.Y2 = 1.1875!
        '
        'txtCounty
        '
        Me.txtCounty.Height = 0.2!
        Me.txtCounty.Left = 8.25!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "font-size: 9pt"
        Me.txtCounty.Text = "TextBox1"
        Me.txtCounty.Top = 0.4375!
        Me.txtCounty.Width = 1.6875!
        '
        'txtPrograms
        '
        Me.txtPrograms.Height = 0.2!
        Me.txtPrograms.Left = 1.0!
        Me.txtPrograms.Name = "txtPrograms"
        Me.txtPrograms.Style = "font-size: 9pt"
        Me.txtPrograms.Text = "TextBox2"
        Me.txtPrograms.Top = 0.625!
        Me.txtPrograms.Width = 8.25!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0625!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-weight: bold; font-size: 9pt"
        Me.Label6.Text = "Head of Household: "
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.3125!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.6875!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold; font-size: 9pt"
        Me.Label7.Text = "Social Security #:"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.1875!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0625!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: normal; font-size: 8pt"
        Me.Label10.Text = "(Address, City, Zip)"
        Me.Label10.Top = 0.625!
        Me.Label10.Width = 1.125!
        '
        'Label13
        '
        Me.Label13.Height = 0.1875!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.4375!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-weight: normal; font-size: 8pt"
        Me.Label13.Text = "(Last, First Middle)"
        Me.Label13.Top = 0.1875!
        Me.Label13.Width = 1.125!
        '
        'Label14
        '
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: center; font-weight: normal; font-size: 9pt"
        Me.Label14.Text = "IN"
        Me.Label14.Top = 0.4375!
        Me.Label14.Width = 0.1875!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label15.Text = "Home Phone: "
        Me.Label15.Top = 0.4375!
        Me.Label15.Width = 0.875!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 7.8125!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label16.Text = "Contact Phone:"
        Me.Label16.Top = 0.625!
        Me.Label16.Width = 0.9375!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.3125!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: left; font-weight: bold; font-size: 9pt"
        Me.Label17.Text = "Family Type:"
        Me.Label17.Top = 1.0!
        Me.Label17.Width = 0.9375!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0625!
        Me.Line1.LineWeight = 15.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.9375!
        Me.Line1.Width = 9.8125!
        Me.Line1.X1 = 0.0625!
        Me.Line1.X2 = 9.875!
        Me.Line1.Y1 = 0.9375!
        Me.Line1.Y2 = 0.9375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0625!
        Me.Line2.LineWeight = 15.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.25!
        Me.Line2.Width = 9.8125!
        Me.Line2.X1 = 0.0625!
        Me.Line2.X2 = 9.875!
        Me.Line2.Y1 = 2.25!
        Me.Line2.Y2 = 2.25!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.5625!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "text-align: left; font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label18.Text = "Family Size:"
        Me.Label18.Top = 1.0!
        Me.Label18.Width = 0.8125!
        '
        'Label19
        '
        Me.Label19.Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.625!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "text-align: left; font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label19.Text = "Household Source of Income:"
        Me.Label19.Top = 1.0!
        Me.Label19.Width = 2.625!
        '
        'Label20
        '
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.3125!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "text-align: left; font-weight: normal; font-size: 9pt"
        Me.Label20.Text = "Other:_____________"
        Me.Label20.Top = 1.9375!
        Me.Label20.Width = 1.5!
        '
        'Label21
        '
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.5625!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "text-align: left; font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label21.Text = "Other:_________________"
        Me.Label21.Top = 1.75!
        Me.Label21.Width = 1.625!
        '
        'Label22
        '
        Me.Label22.Height = 0.2!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.0!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label22.Text = "Other:______________________"
        Me.Label22.Top = 3.875!
        Me.Label22.Width = 2.0!
        '
        'Label23
        '
        Me.Label23.Height = 0.2!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.5625!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "text-align: left; font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label23.Text = "Annual Household Income:"
        Me.Label23.Top = 1.25!
        Me.Label23.Width = 1.625!
        '
        'Label24
        '
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.5625!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label24.Text = "Housing:"
        Me.Label24.Top = 1.5!
        Me.Label24.Width = 0.625!
        '
        'Label25
        '
        Me.Label25.Height = 0.2!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.3125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label25.Text = "Gender of all in Household?"
        Me.Label25.Top = 2.3125!
        Me.Label25.Width = 1.6875!
        '
        'Label26
        '
        Me.Label26.Height = 0.2!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.0625!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label26.Text = "Males"
        Me.Label26.Top = 2.3125!
        Me.Label26.Width = 0.4375!
        '
        'Label27
        '
        Me.Label27.Height = 0.2!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.5625!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label27.Text = "Females"
        Me.Label27.Top = 2.3125!
        Me.Label27.Width = 0.625!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.6875!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label28.Text = "How Many in your Household Have:"
        Me.Label28.Top = 2.3125!
        Me.Label28.Width = 2.125!
        '
        'Label29
        '
        Me.Label29.Height = 0.2!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 8.6875!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label29.Text = "Health Insurance"
        Me.Label29.Top = 2.3125!
        Me.Label29.Width = 1.125!
        '
        'Label30
        '
        Me.Label30.Height = 0.2!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.3125!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-weight: bold; font-size: 9pt"
        Me.Label30.Text = "Ages of all in the Household:"
        Me.Label30.Top = 2.75!
        Me.Label30.Width = 2.0!
        '
        'Label31
        '
        Me.Label31.Height = 0.2!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 3.625!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-weight: bold; font-size: 9pt"
        Me.Label31.Text = "Ethnicity/Race:"
        Me.Label31.Top = 2.75!
        Me.Label31.Width = 1.0625!
        '
        'Label32
        '
        Me.Label32.Height = 0.2!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.3125!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap"
        Me.Label32.Text = "Education Level of Adults (25 yrs. & over)"
        Me.Label32.Top = 2.75!
        Me.Label32.Width = 2.5!
        '
        'Label33
        '
        Me.Label33.Height = 0.2!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 9.1875!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-weight: bold; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.Label33.Text = "Disabled"
        Me.Label33.Top = 2.5!
        Me.Label33.Width = 0.625!
        '
        'Label34
        '
        Me.Label34.Height = 0.3125!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.125!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-weight: normal; font-size: 9pt"
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.Top = 4.375!
        Me.Label34.Width = 9.75!
        '
        'Label35
        '
        Me.Label35.Height = 0.3125!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.125!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-weight: normal; font-size: 9pt"
        Me.Label35.Text = resources.GetString("Label35.Text")
        Me.Label35.Top = 4.75!
        Me.Label35.Width = 9.75!
        '
        'Label36
        '
        Me.Label36.Height = 0.2!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.5625!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-weight: bold; font-size: 9pt"
        Me.Label36.Text = "Client Signature"
        Me.Label36.Top = 5.375!
        Me.Label36.Width = 1.0625!
        '
        'Label37
        '
        Me.Label37.Height = 0.2!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.4375!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-weight: bold; font-size: 9pt"
        Me.Label37.Text = "Date"
        Me.Label37.Top = 5.375!
        Me.Label37.Width = 0.4375!
        '
        'Label38
        '
        Me.Label38.Height = 0.2!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 6.125!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-weight: bold; font-size: 9pt"
        Me.Label38.Text = "Staff Signature"
        Me.Label38.Top = 5.375!
        Me.Label38.Width = 1.0!
        '
        'Label39
        '
        Me.Label39.Height = 0.2!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 8.5!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-weight: bold; font-size: 9pt"
        Me.Label39.Text = "Date"
        Me.Label39.Top = 5.375!
        Me.Label39.Width = 0.375!
        '
        'Label41
        '
        Me.Label41.Height = 0.2!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 8.5!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "text-align: center; font-weight: bold; font-size: 9pt; white-space: nowrap; vert" & _
            "ical-align: middle"
        Me.Label41.Text = "#"
        Me.Label41.Top = 2.5!
        Me.Label41.Width = 0.25!
        '
        'txtLastName
        '
        Me.txtLastName.Height = 0.2!
        Me.txtLastName.Left = 1.4375!
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Style = "font-size: 9pt"
        Me.txtLastName.Text = "TextBox3"
        Me.txtLastName.Top = 0.0!
        Me.txtLastName.Width = 2.25!
        '
        'txtFirstName
        '
        Me.txtFirstName.Height = 0.2!
        Me.txtFirstName.Left = 3.8125!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "font-size: 9pt"
        Me.txtFirstName.Text = "TextBox4"
        Me.txtFirstName.Top = 0.0!
        Me.txtFirstName.Width = 1.875!
        '
        'txtMiddleName
        '
        Me.txtMiddleName.Height = 0.2!
        Me.txtMiddleName.Left = 5.75!
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Style = "font-size: 9pt"
        Me.txtMiddleName.Text = "TextBox5"
        Me.txtMiddleName.Top = 0.0!
        Me.txtMiddleName.Width = 1.5625!
        '
        'txtSSN
        '
        Me.txtSSN.Height = 0.2!
        Me.txtSSN.Left = 9.0!
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtSSN.Text = "888-88-8888"
        Me.txtSSN.Top = 0.0!
        Me.txtSSN.Width = 0.8125!
        '
        'txtAddress1
        '
        Me.txtAddress1.Height = 0.2!
        Me.txtAddress1.Left = 0.0625!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "font-size: 9pt"
        Me.txtAddress1.Text = "txtAddress1"
        Me.txtAddress1.Top = 0.4375!
        Me.txtAddress1.Width = 3.0!
        '
        'txtCity
        '
        Me.txtCity.Height = 0.2!
        Me.txtCity.Left = 3.25!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "font-size: 9pt"
        Me.txtCity.Text = "TextBox8"
        Me.txtCity.Top = 0.4375!
        Me.txtCity.Width = 2.625!
        '
        'txtZip
        '
        Me.txtZip.Height = 0.2!
        Me.txtZip.Left = 6.3125!
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtZip.Text = "12345-6789"
        Me.txtZip.Top = 0.4375!
        Me.txtZip.Width = 0.75!
        '
        'txtHomePhone
        '
        Me.txtHomePhone.Height = 0.2!
        Me.txtHomePhone.Left = 8.875!
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtHomePhone.Text = "TextBox10"
        Me.txtHomePhone.Top = 0.4375!
        Me.txtHomePhone.Width = 0.9375!
        '
        'txtContactPhone
        '
        Me.txtContactPhone.Height = 0.2!
        Me.txtContactPhone.Left = 8.875!
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtContactPhone.Top = 0.625!
        Me.txtContactPhone.Width = 0.9375!
        '
        'txtTANF
        '
        Me.txtTANF.Height = 0.2!
        Me.txtTANF.Left = 8.5625!
        Me.txtTANF.Name = "txtTANF"
        Me.txtTANF.Style = "text-align: left; font-size: 9pt"
        Me.txtTANF.Top = 1.1875!
        Me.txtTANF.Width = 0.125!
        '
        'txtSocialSecuritySSI
        '
        Me.txtSocialSecuritySSI.Height = 0.2!
        Me.txtSocialSecuritySSI.Left = 8.5625!
        Me.txtSocialSecuritySSI.Name = "txtSocialSecuritySSI"
        Me.txtSocialSecuritySSI.Style = "font-size: 9pt"
        Me.txtSocialSecuritySSI.Text = "TextBox13"
        Me.txtSocialSecuritySSI.Top = 1.375!
        Me.txtSocialSecuritySSI.Width = 0.125!
        '
        'txtWages
        '
        Me.txtWages.Height = 0.2!
        Me.txtWages.Left = 8.5625!
        Me.txtWages.Name = "txtWages"
        Me.txtWages.Style = "font-size: 9pt"
        Me.txtWages.Text = "TextBox14"
        Me.txtWages.Top = 1.5625!
        Me.txtWages.Width = 0.125!
        '
        'txtUnemployment
        '
        Me.txtUnemployment.Height = 0.2!
        Me.txtUnemployment.Left = 8.5625!
        Me.txtUnemployment.Name = "txtUnemployment"
        Me.txtUnemployment.Style = "font-size: 9pt"
        Me.txtUnemployment.Text = "TextBox15"
        Me.txtUnemployment.Top = 1.75!
        Me.txtUnemployment.Width = 0.125!
        '
        'txtEmploymentothersources
        '
        Me.txtEmploymentothersources.Height = 0.2!
        Me.txtEmploymentothersources.Left = 8.5625!
        Me.txtEmploymentothersources.Name = "txtEmploymentothersources"
        Me.txtEmploymentothersources.Style = "font-size: 9pt"
        Me.txtEmploymentothersources.Text = "TextBox16"
        Me.txtEmploymentothersources.Top = 1.9375!
        Me.txtEmploymentothersources.Width = 0.125!
        '
        'Label42
        '
        Me.Label42.Height = 0.2!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.3125!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label42.Text = "Single Parent (Female or Male)"
        Me.Label42.Top = 1.1875!
        Me.Label42.Width = 1.875!
        '
        'Label43
        '
        Me.Label43.Height = 0.2!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.3125!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label43.Text = "Two Parent"
        Me.Label43.Top = 1.375!
        Me.Label43.Width = 1.8125!
        '
        'Label44
        '
        Me.Label44.Height = 0.2!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.3125!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label44.Text = "Single Person"
        Me.Label44.Top = 1.5625!
        Me.Label44.Width = 1.8125!
        '
        'Label45
        '
        Me.Label45.Height = 0.2!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.3125!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label45.Text = "Two Adults/No Children"
        Me.Label45.Top = 1.75!
        Me.Label45.Width = 1.8125!
        '
        'Label46
        '
        Me.Label46.Height = 0.2!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.625!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label46.Text = "TANF"
        Me.Label46.Top = 1.1875!
        Me.Label46.Width = 1.8125!
        '
        'Label47
        '
        Me.Label47.Height = 0.2!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 6.625!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label47.Text = "Social Security/SSI"
        Me.Label47.Top = 1.375!
        Me.Label47.Width = 1.8125!
        '
        'Label48
        '
        Me.Label48.Height = 0.2!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.625!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label48.Text = "Wages"
        Me.Label48.Top = 1.5625!
        Me.Label48.Width = 1.8125!
        '
        'Label49
        '
        Me.Label49.Height = 0.2!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.625!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label49.Text = "Unemployment"
        Me.Label49.Top = 1.75!
        Me.Label49.Width = 1.8125!
        '
        'Label50
        '
        Me.Label50.Height = 0.2!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 6.625!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label50.Text = "Employment + other sources:"
        Me.Label50.Top = 1.9375!
        Me.Label50.Width = 1.8125!
        '
        'txtFamilySize
        '
        Me.txtFamilySize.Height = 0.2!
        Me.txtFamilySize.Left = 4.375!
        Me.txtFamilySize.Name = "txtFamilySize"
        Me.txtFamilySize.Style = "ddo-char-set: 1; font-size: 9pt"
        Me.txtFamilySize.Text = "TextBox17"
        Me.txtFamilySize.Top = 1.0!
        Me.txtFamilySize.Width = 0.6875!
        '
        'txtAnnualHouseholdIncome
        '
        Me.txtAnnualHouseholdIncome.Height = 0.2!
        Me.txtAnnualHouseholdIncome.Left = 5.1875!
        Me.txtAnnualHouseholdIncome.Name = "txtAnnualHouseholdIncome"
        Me.txtAnnualHouseholdIncome.OutputFormat = resources.GetString("txtAnnualHouseholdIncome.OutputFormat")
        Me.txtAnnualHouseholdIncome.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txtAnnualHouseholdIncome.Text = "999,999.00"
        Me.txtAnnualHouseholdIncome.Top = 1.25!
        Me.txtAnnualHouseholdIncome.Width = 0.75!
        '
        'txtHousing
        '
        Me.txtHousing.Height = 0.1875!
        Me.txtHousing.Left = 4.1875!
        Me.txtHousing.Name = "txtHousing"
        Me.txtHousing.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtHousing.Text = "HOMELESS "
        Me.txtHousing.Top = 1.5!
        Me.txtHousing.Width = 0.8125!
        '
        'txtSingleParent
        '
        Me.txtSingleParent.Height = 0.2!
        Me.txtSingleParent.Left = 2.3125!
        Me.txtSingleParent.Name = "txtSingleParent"
        Me.txtSingleParent.Style = "font-size: 9pt"
        Me.txtSingleParent.Text = "TextBox20"
        Me.txtSingleParent.Top = 1.1875!
        Me.txtSingleParent.Width = 0.5!
        '
        'txtTwoParent
        '
        Me.txtTwoParent.Height = 0.2!
        Me.txtTwoParent.Left = 2.3125!
        Me.txtTwoParent.Name = "txtTwoParent"
        Me.txtTwoParent.Style = "font-size: 9pt"
        Me.txtTwoParent.Text = "TextBox21"
        Me.txtTwoParent.Top = 1.375!
        Me.txtTwoParent.Width = 0.5!
        '
        'txtSinglePerson
        '
        Me.txtSinglePerson.Height = 0.2!
        Me.txtSinglePerson.Left = 2.3125!
        Me.txtSinglePerson.Name = "txtSinglePerson"
        Me.txtSinglePerson.Style = "font-size: 9pt"
        Me.txtSinglePerson.Text = "TextBox22"
        Me.txtSinglePerson.Top = 1.5625!
        Me.txtSinglePerson.Width = 0.5!
        '
        'txtTwoAdultsNoChildren
        '
        Me.txtTwoAdultsNoChildren.Height = 0.2!
        Me.txtTwoAdultsNoChildren.Left = 2.3125!
        Me.txtTwoAdultsNoChildren.Name = "txtTwoAdultsNoChildren"
        Me.txtTwoAdultsNoChildren.Style = "font-size: 9pt"
        Me.txtTwoAdultsNoChildren.Text = "TextBox23"
        Me.txtTwoAdultsNoChildren.Top = 1.75!
        Me.txtTwoAdultsNoChildren.Width = 0.5!
        '
        'txtDisabled
        '
        Me.txtDisabled.Height = 0.2!
        Me.txtDisabled.Left = 8.75!
        Me.txtDisabled.Name = "txtDisabled"
        Me.txtDisabled.Style = "text-align: right; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.txtDisabled.Text = "99,999"
        Me.txtDisabled.Top = 2.5!
        Me.txtDisabled.Width = 0.4375!
        '
        'txtHealthIns
        '
        Me.txtHealthIns.Height = 0.2!
        Me.txtHealthIns.Left = 8.1875!
        Me.txtHealthIns.Name = "txtHealthIns"
        Me.txtHealthIns.Style = "text-align: right; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.txtHealthIns.Text = "TextBox25"
        Me.txtHealthIns.Top = 2.3125!
        Me.txtHealthIns.Width = 0.4375!
        '
        'txtFemales
        '
        Me.txtFemales.Height = 0.2!
        Me.txtFemales.Left = 4.0625!
        Me.txtFemales.Name = "txtFemales"
        Me.txtFemales.Style = "text-align: right; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.txtFemales.Text = "TextBox26"
        Me.txtFemales.Top = 2.3125!
        Me.txtFemales.Width = 0.4375!
        '
        'txtMales
        '
        Me.txtMales.Height = 0.2!
        Me.txtMales.Left = 2.5625!
        Me.txtMales.Name = "txtMales"
        Me.txtMales.Style = "text-align: right; font-size: 9pt; white-space: nowrap; vertical-align: middle"
        Me.txtMales.Text = "TextBox27"
        Me.txtMales.Top = 2.3125!
        Me.txtMales.Width = 0.4375!
        '
        'txt0to5
        '
        Me.txt0to5.Height = 0.2!
        Me.txt0to5.Left = 0.3125!
        Me.txt0to5.Name = "txt0to5"
        Me.txt0to5.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt0to5.Text = "TextBox28"
        Me.txt0to5.Top = 2.9375!
        Me.txt0to5.Width = 0.4375!
        '
        'txt6to11
        '
        Me.txt6to11.Height = 0.2!
        Me.txt6to11.Left = 0.3125!
        Me.txt6to11.Name = "txt6to11"
        Me.txt6to11.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt6to11.Text = "TextBox29"
        Me.txt6to11.Top = 3.125!
        Me.txt6to11.Width = 0.4375!
        '
        'txt12to17
        '
        Me.txt12to17.Height = 0.2!
        Me.txt12to17.Left = 0.3125!
        Me.txt12to17.Name = "txt12to17"
        Me.txt12to17.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt12to17.Text = "TextBox30"
        Me.txt12to17.Top = 3.3125!
        Me.txt12to17.Width = 0.4375!
        '
        'txt18to23
        '
        Me.txt18to23.Height = 0.2!
        Me.txt18to23.Left = 0.3125!
        Me.txt18to23.Name = "txt18to23"
        Me.txt18to23.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt18to23.Text = "TextBox31"
        Me.txt18to23.Top = 3.5!
        Me.txt18to23.Width = 0.4375!
        '
        'txt24to44
        '
        Me.txt24to44.Height = 0.2!
        Me.txt24to44.Left = 0.3125!
        Me.txt24to44.Name = "txt24to44"
        Me.txt24to44.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt24to44.Text = "TextBox32"
        Me.txt24to44.Top = 3.6875!
        Me.txt24to44.Width = 0.4375!
        '
        'txt45to54
        '
        Me.txt45to54.Height = 0.2!
        Me.txt45to54.Left = 0.3125!
        Me.txt45to54.Name = "txt45to54"
        Me.txt45to54.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt45to54.Text = "TextBox33"
        Me.txt45to54.Top = 3.875!
        Me.txt45to54.Width = 0.4375!
        '
        'Label51
        '
        Me.Label51.Height = 0.2!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 3.75!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: center; font-weight: bold; font-size: 9pt; white-space: nowrap; vert" & _
            "ical-align: middle"
        Me.Label51.Text = "#"
        Me.Label51.Top = 2.3125!
        Me.Label51.Width = 0.25!
        '
        'Label52
        '
        Me.Label52.Height = 0.2!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.25!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: center; font-weight: bold; font-size: 9pt; white-space: nowrap; vert" & _
            "ical-align: middle"
        Me.Label52.Text = "#"
        Me.Label52.Top = 2.3125!
        Me.Label52.Width = 0.25!
        '
        'Label53
        '
        Me.Label53.Height = 0.2!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 8.0!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label53.Text = "2 or 4 yr. College graduate"
        Me.Label53.Top = 3.6875!
        Me.Label53.Width = 1.625!
        '
        'Label54
        '
        Me.Label54.Height = 0.2!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.8125!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label54.Text = "0-5"
        Me.Label54.Top = 2.9375!
        Me.Label54.Width = 0.3125!
        '
        'Label55
        '
        Me.Label55.Height = 0.2!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 7.875!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "text-align: center; font-weight: bold; font-size: 9pt; white-space: nowrap; vert" & _
            "ical-align: middle"
        Me.Label55.Text = "#"
        Me.Label55.Top = 2.3125!
        Me.Label55.Width = 0.25!
        '
        'txt55to69
        '
        Me.txt55to69.Height = 0.2!
        Me.txt55to69.Left = 0.3125!
        Me.txt55to69.Name = "txt55to69"
        Me.txt55to69.Style = "text-align: right; font-size: 9pt; white-space: nowrap"
        Me.txt55to69.Text = "TextBox34"
        Me.txt55to69.Top = 4.0625!
        Me.txt55to69.Width = 0.4375!
        '
        'txtBlackNotHispanic
        '
        Me.txtBlackNotHispanic.Height = 0.2!
        Me.txtBlackNotHispanic.Left = 3.5!
        Me.txtBlackNotHispanic.Name = "txtBlackNotHispanic"
        Me.txtBlackNotHispanic.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtBlackNotHispanic.Text = "TextBox35"
        Me.txtBlackNotHispanic.Top = 2.9375!
        Me.txtBlackNotHispanic.Width = 0.4375!
        '
        'txtWhiteNotHispanic
        '
        Me.txtWhiteNotHispanic.Height = 0.2!
        Me.txtWhiteNotHispanic.Left = 3.5!
        Me.txtWhiteNotHispanic.Name = "txtWhiteNotHispanic"
        Me.txtWhiteNotHispanic.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtWhiteNotHispanic.Text = "TextBox36"
        Me.txtWhiteNotHispanic.Top = 3.125!
        Me.txtWhiteNotHispanic.Width = 0.4375!
        '
        'txtHispanicOrigin
        '
        Me.txtHispanicOrigin.Height = 0.2!
        Me.txtHispanicOrigin.Left = 3.5!
        Me.txtHispanicOrigin.Name = "txtHispanicOrigin"
        Me.txtHispanicOrigin.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtHispanicOrigin.Text = "TextBox37"
        Me.txtHispanicOrigin.Top = 3.3125!
        Me.txtHispanicOrigin.Width = 0.4375!
        '
        'txtAsianPacificIslander
        '
        Me.txtAsianPacificIslander.Height = 0.2!
        Me.txtAsianPacificIslander.Left = 3.5!
        Me.txtAsianPacificIslander.Name = "txtAsianPacificIslander"
        Me.txtAsianPacificIslander.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtAsianPacificIslander.Text = "TextBox38"
        Me.txtAsianPacificIslander.Top = 3.6875!
        Me.txtAsianPacificIslander.Width = 0.4375!
        '
        'txtNativeAmericanAlaskan
        '
        Me.txtNativeAmericanAlaskan.Height = 0.2!
        Me.txtNativeAmericanAlaskan.Left = 3.5!
        Me.txtNativeAmericanAlaskan.Name = "txtNativeAmericanAlaskan"
        Me.txtNativeAmericanAlaskan.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtNativeAmericanAlaskan.Text = "TextBox39"
        Me.txtNativeAmericanAlaskan.Top = 3.5!
        Me.txtNativeAmericanAlaskan.Width = 0.4375!
        '
        'txtOtherEthnicityRace
        '
        Me.txtOtherEthnicityRace.Height = 0.2!
        Me.txtOtherEthnicityRace.Left = 3.5!
        Me.txtOtherEthnicityRace.Name = "txtOtherEthnicityRace"
        Me.txtOtherEthnicityRace.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtOtherEthnicityRace.Text = "TextBox40"
        Me.txtOtherEthnicityRace.Top = 3.875!
        Me.txtOtherEthnicityRace.Width = 0.4375!
        '
        'txt0to8
        '
        Me.txt0to8.Height = 0.2!
        Me.txt0to8.Left = 7.5!
        Me.txt0to8.Name = "txt0to8"
        Me.txt0to8.Style = "font-size: 9pt; white-space: nowrap"
        Me.txt0to8.Text = "TextBox41"
        Me.txt0to8.Top = 2.9375!
        Me.txt0to8.Width = 0.4375!
        '
        'txt912nongraduate
        '
        Me.txt912nongraduate.Height = 0.2!
        Me.txt912nongraduate.Left = 7.5!
        Me.txt912nongraduate.Name = "txt912nongraduate"
        Me.txt912nongraduate.Style = "font-size: 9pt; white-space: nowrap"
        Me.txt912nongraduate.Text = "TextBox42"
        Me.txt912nongraduate.Top = 3.125!
        Me.txt912nongraduate.Width = 0.4375!
        '
        'txtHighSchoolGradGED
        '
        Me.txtHighSchoolGradGED.Height = 0.2!
        Me.txtHighSchoolGradGED.Left = 7.5!
        Me.txtHighSchoolGradGED.Name = "txtHighSchoolGradGED"
        Me.txtHighSchoolGradGED.Style = "font-size: 9pt; white-space: nowrap"
        Me.txtHighSchoolGradGED.Text = "TextBox43"
        Me.txtHighSchoolGradGED.Top = 3.3125!
        Me.txtHighSchoolGradGED.Width = 0.4375!
        '
        'txt12wsomepostsecondary
        '
        Me.txt12wsomepostsecondary.Height = 0.2!
        Me.txt12wsomepostsecondary.Left = 7.5!
        Me.txt12wsomepostsecondary.Name = "txt12wsomepostsecondary"
        Me.txt12wsomepostsecondary.Style = "font-size: 9pt; white-space: nowrap"
        Me.txt12wsomepostsecondary.Text = "TextBox44"
        Me.txt12wsomepostsecondary.Top = 3.5!
        Me.txt12wsomepostsecondary.Width = 0.4375!
        '
        'Label56
        '
        Me.Label56.Height = 0.2!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.8125!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label56.Text = "6-11"
        Me.Label56.Top = 3.125!
        Me.Label56.Width = 0.375!
        '
        'Label57
        '
        Me.Label57.Height = 0.2!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.8125!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label57.Text = "12-17"
        Me.Label57.Top = 3.3125!
        Me.Label57.Width = 0.375!
        '
        'Label58
        '
        Me.Label58.Height = 0.2!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.8125!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label58.Text = "18-23"
        Me.Label58.Top = 3.5!
        Me.Label58.Width = 0.375!
        '
        'Label59
        '
        Me.Label59.Height = 0.2!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.8125!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label59.Text = "24-44"
        Me.Label59.Top = 3.6875!
        Me.Label59.Width = 0.375!
        '
        'Label60
        '
        Me.Label60.Height = 0.2!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.8125!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label60.Text = "45-54"
        Me.Label60.Top = 3.875!
        Me.Label60.Width = 0.375!
        '
        'Label61
        '
        Me.Label61.Height = 0.2!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.8125!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label61.Text = "55-69"
        Me.Label61.Top = 4.0625!
        Me.Label61.Width = 0.375!
        '
        'Label62
        '
        Me.Label62.Height = 0.2!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.0!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label62.Text = "Black/Not Hispanic"
        Me.Label62.Top = 2.9375!
        Me.Label62.Width = 1.5625!
        '
        'Label63
        '
        Me.Label63.Height = 0.2!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.0!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label63.Text = "White/Not Hispanic"
        Me.Label63.Top = 3.125!
        Me.Label63.Width = 1.5625!
        '
        'Label64
        '
        Me.Label64.Height = 0.2!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.0!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label64.Text = "Hispanic Origin"
        Me.Label64.Top = 3.3125!
        Me.Label64.Width = 1.5625!
        '
        'Label65
        '
        Me.Label65.Height = 0.2!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.0!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label65.Text = "Native American/Alaskan"
        Me.Label65.Top = 3.5!
        Me.Label65.Width = 1.5625!
        '
        'Label66
        '
        Me.Label66.Height = 0.2!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label66.Text = "Asian/Pacific Islander"
        Me.Label66.Top = 3.6875!
        Me.Label66.Width = 1.5625!
        '
        'Label67
        '
        Me.Label67.Height = 0.2!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 8.0!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label67.Text = "12 + some post secondary"
        Me.Label67.Top = 3.5!
        Me.Label67.Width = 1.625!
        '
        'Label68
        '
        Me.Label68.Height = 0.2!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 8.0!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label68.Text = "High School Grad/GED"
        Me.Label68.Top = 3.3125!
        Me.Label68.Width = 1.625!
        '
        'Label69
        '
        Me.Label69.Height = 0.2!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 8.0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label69.Text = "9 – 12 non-graduate"
        Me.Label69.Top = 3.125!
        Me.Label69.Width = 1.625!
        '
        'Label72
        '
        Me.Label72.Height = 0.2!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 8.0!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: left; font-weight: normal; font-size: 9pt; white-space: nowrap"
        Me.Label72.Text = "0 -8"
        Me.Label72.Top = 2.9375!
        Me.Label72.Width = 1.625!
        '
        'txt2or4yrCollegegraduate
        '
        Me.txt2or4yrCollegegraduate.Height = 0.2!
        Me.txt2or4yrCollegegraduate.Left = 7.5!
        Me.txt2or4yrCollegegraduate.Name = "txt2or4yrCollegegraduate"
        Me.txt2or4yrCollegegraduate.Style = "font-size: 9pt; white-space: nowrap"
        Me.txt2or4yrCollegegraduate.Text = "TextBox45"
        Me.txt2or4yrCollegegraduate.Top = 3.6875!
        Me.txt2or4yrCollegegraduate.Width = 0.4375!
        '
        'txtClientSignature
        '
        Me.txtClientSignature.Height = 0.2!
        Me.txtClientSignature.Left = 0.125!
        Me.txtClientSignature.Name = "txtClientSignature"
        Me.txtClientSignature.Style = "text-decoration: none; font-size: 9pt; white-space: nowrap"
        Me.txtClientSignature.Text = "________________________________________________"
        Me.txtClientSignature.Top = 5.1875!
        Me.txtClientSignature.Width = 2.875!
        '
        'txtCSDate
        '
        Me.txtCSDate.Height = 0.2!
        Me.txtCSDate.Left = 3.3125!
        Me.txtCSDate.Name = "txtCSDate"
        Me.txtCSDate.OutputFormat = resources.GetString("txtCSDate.OutputFormat")
        Me.txtCSDate.Style = "text-decoration: none; font-size: 9pt; white-space: nowrap"
        Me.txtCSDate.Text = "________________________________________________"
        Me.txtCSDate.Top = 5.1875!
        Me.txtCSDate.Width = 0.6875!
        '
        'txtStaffSignature
        '
        Me.txtStaffSignature.Height = 0.2!
        Me.txtStaffSignature.Left = 5.375!
        Me.txtStaffSignature.Name = "txtStaffSignature"
        Me.txtStaffSignature.Style = "text-decoration: none; font-size: 9pt; white-space: nowrap"
        Me.txtStaffSignature.Text = "________________________________________________"
        Me.txtStaffSignature.Top = 5.1875!
        Me.txtStaffSignature.Width = 2.6875!
        '
        'txtSSDate
        '
        Me.txtSSDate.Height = 0.2!
        Me.txtSSDate.Left = 8.375!
        Me.txtSSDate.Name = "txtSSDate"
        Me.txtSSDate.OutputFormat = resources.GetString("txtSSDate.OutputFormat")
        Me.txtSSDate.Style = "text-decoration: none; font-size: 9pt; white-space: nowrap"
        Me.txtSSDate.Text = "________________________________________________"
        Me.txtSSDate.Top = 5.1875!
        Me.txtSSDate.Width = 0.6875!
        '
        'txtTANFIncome
        '
        Me.txtTANFIncome.Height = 0.2!
        Me.txtTANFIncome.Left = 8.9375!
        Me.txtTANFIncome.Name = "txtTANFIncome"
        Me.txtTANFIncome.Style = "text-align: right"
        Me.txtTANFIncome.Text = "TextBox1"
        Me.txtTANFIncome.Top = 1.1875!
        Me.txtTANFIncome.Visible = False
        Me.txtTANFIncome.Width = 0.875!
        '
        'txtSocialSecuritySSIIncome
        '
        Me.txtSocialSecuritySSIIncome.Height = 0.2!
        Me.txtSocialSecuritySSIIncome.Left = 8.9375!
        Me.txtSocialSecuritySSIIncome.Name = "txtSocialSecuritySSIIncome"
        Me.txtSocialSecuritySSIIncome.Style = "text-align: right"
        Me.txtSocialSecuritySSIIncome.Text = "TextBox2"
        Me.txtSocialSecuritySSIIncome.Top = 1.375!
        Me.txtSocialSecuritySSIIncome.Visible = False
        Me.txtSocialSecuritySSIIncome.Width = 0.875!
        '
        'txtWagesIncome
        '
        Me.txtWagesIncome.Height = 0.2!
        Me.txtWagesIncome.Left = 8.9375!
        Me.txtWagesIncome.Name = "txtWagesIncome"
        Me.txtWagesIncome.Style = "text-align: right"
        Me.txtWagesIncome.Text = "TextBox3"
        Me.txtWagesIncome.Top = 1.5625!
        Me.txtWagesIncome.Visible = False
        Me.txtWagesIncome.Width = 0.875!
        '
        'txtUnemploymentIncome
        '
        Me.txtUnemploymentIncome.Height = 0.2!
        Me.txtUnemploymentIncome.Left = 8.9375!
        Me.txtUnemploymentIncome.Name = "txtUnemploymentIncome"
        Me.txtUnemploymentIncome.Style = "text-align: right"
        Me.txtUnemploymentIncome.Text = "TextBox4"
        Me.txtUnemploymentIncome.Top = 1.75!
        Me.txtUnemploymentIncome.Visible = False
        Me.txtUnemploymentIncome.Width = 0.875!
        '
        'txtEmploymentothersourcesIncome
        '
        Me.txtEmploymentothersourcesIncome.Height = 0.2!
        Me.txtEmploymentothersourcesIncome.Left = 8.9375!
        Me.txtEmploymentothersourcesIncome.Name = "txtEmploymentothersourcesIncome"
        Me.txtEmploymentothersourcesIncome.Style = "text-align: right"
        Me.txtEmploymentothersourcesIncome.Text = "TextBox5"
        Me.txtEmploymentothersourcesIncome.Top = 1.9375!
        Me.txtEmploymentothersourcesIncome.Visible = False
        Me.txtEmploymentothersourcesIncome.Width = 0.875!
        '
        'Label40
        '
        Me.Label40.Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 9.125!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "text-align: center; font-weight: bold; font-size: 8pt"
        Me.Label40.Text = "6-4-2007"
        Me.Label40.Top = 0.0!
        Me.Label40.Width = 0.6875!
        '
        'rptClientCharacteristics
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.9375!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.Watermark = CType(resources.GetObject("$this.Watermark"), System.Drawing.Image)
        Me.WatermarkPrintOnPages = ""
        Me.WatermarkSizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiddleName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSocialSecuritySSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnemployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmploymentothersources, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnualHouseholdIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHousing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSingleParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTwoParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSinglePerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTwoAdultsNoChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFemales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt0to5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6to11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12to17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt18to23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt24to44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt45to54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt55to69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlackNotHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWhiteNotHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHispanicOrigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsianPacificIslander, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNativeAmericanAlaskan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherEthnicityRace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt0to8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt912nongraduate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHighSchoolGradGED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12wsomepostsecondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2or4yrCollegegraduate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClientSignature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCSDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStaffSignature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTANFIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSocialSecuritySSIIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagesIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnemploymentIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmploymentothersourcesIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on PageHeader_Format and Detail_Format can attach
    ''' to the sections' Format events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' Detail also holds the signature lines and two long text labels whose text is loaded from
    ''' resources. Its Format handler fills the household boxes from the application.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' The footer has no Format handler here. Its only control, Label40, prints the text set in
    ''' InitializeComponent.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Empty in the layout; PageHeader_Format fills it with the acting agency name from oUser.
    ''' </summary>
    Private lblAgency As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label3 As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private Label5 As DataDynamics.ActiveReports.Label
    Private Line4 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' PageHeader_Format overwrites the layout's initial text with the application's county name.
    ''' </summary>
    Private txtCounty As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Receives the comma-separated program list built in PageHeader_Format.
    ''' </summary>
    Private txtPrograms As DataDynamics.ActiveReports.TextBox
    Private Label6 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label10 As DataDynamics.ActiveReports.Label
    Private Label13 As DataDynamics.ActiveReports.Label
    Private Label14 As DataDynamics.ActiveReports.Label
    Private Label15 As DataDynamics.ActiveReports.Label
    Private Label16 As DataDynamics.ActiveReports.Label
    Private Label17 As DataDynamics.ActiveReports.Label
    Private Line1 As DataDynamics.ActiveReports.Line
    Private Line2 As DataDynamics.ActiveReports.Line
    Private Label18 As DataDynamics.ActiveReports.Label
    Private Label19 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' This is the family-type "Other" label. It has no companion box, so Detail_Format marks it by
    ''' appending " X" to the label's own text.
    ''' </summary>
    Private Label20 As DataDynamics.ActiveReports.Label
    Private Label21 As DataDynamics.ActiveReports.Label
    Private Label22 As DataDynamics.ActiveReports.Label
    Private Label23 As DataDynamics.ActiveReports.Label
    Private Label24 As DataDynamics.ActiveReports.Label
    Private Label25 As DataDynamics.ActiveReports.Label
    Private Label26 As DataDynamics.ActiveReports.Label
    Private Label27 As DataDynamics.ActiveReports.Label
    Private Label28 As DataDynamics.ActiveReports.Label
    Private Label29 As DataDynamics.ActiveReports.Label
    Private Label30 As DataDynamics.ActiveReports.Label
    Private Label31 As DataDynamics.ActiveReports.Label
    Private Label32 As DataDynamics.ActiveReports.Label
    Private Label33 As DataDynamics.ActiveReports.Label
    Private Label34 As DataDynamics.ActiveReports.Label
    Private Label35 As DataDynamics.ActiveReports.Label
    Private Label36 As DataDynamics.ActiveReports.Label
    Private Label37 As DataDynamics.ActiveReports.Label
    Private Label38 As DataDynamics.ActiveReports.Label
    Private Label39 As DataDynamics.ActiveReports.Label
    Private Label41 As DataDynamics.ActiveReports.Label
    Private txtLastName As DataDynamics.ActiveReports.TextBox
    Private txtFirstName As DataDynamics.ActiveReports.TextBox
    Private txtMiddleName As DataDynamics.ActiveReports.TextBox
    Private txtSSN As DataDynamics.ActiveReports.TextBox
    Private txtAddress1 As DataDynamics.ActiveReports.TextBox
    Private txtCity As DataDynamics.ActiveReports.TextBox
    Private txtZip As DataDynamics.ActiveReports.TextBox
    Private txtHomePhone As DataDynamics.ActiveReports.TextBox
    Private txtContactPhone As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTANF through txtEmploymentothersources are narrow check boxes that hold "X" or stay
    ''' blank. An X set by any person in the household is never cleared later in the same pass.
    ''' </summary>
    Private txtTANF As DataDynamics.ActiveReports.TextBox
    Private txtSocialSecuritySSI As DataDynamics.ActiveReports.TextBox
    Private txtWages As DataDynamics.ActiveReports.TextBox
    Private txtUnemployment As DataDynamics.ActiveReports.TextBox
    Private txtEmploymentothersources As DataDynamics.ActiveReports.TextBox
    Private Label42 As DataDynamics.ActiveReports.Label
    Private Label43 As DataDynamics.ActiveReports.Label
    Private Label44 As DataDynamics.ActiveReports.Label
    Private Label45 As DataDynamics.ActiveReports.Label
    Private Label46 As DataDynamics.ActiveReports.Label
    Private Label47 As DataDynamics.ActiveReports.Label
    Private Label48 As DataDynamics.ActiveReports.Label
    Private Label49 As DataDynamics.ActiveReports.Label
    Private Label50 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Filled with the male count plus the female count, not with a stored family size value.
    ''' </summary>
    Private txtFamilySize As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Its output format comes from resources, and Detail_Format assigns text that is already a
    ''' currency string.
    ''' </summary>
    Private txtAnnualHouseholdIncome As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Shows the description that the shared code table returns for the application's
    ''' OwnershipType.
    ''' </summary>
    Private txtHousing As DataDynamics.ActiveReports.TextBox
    Private txtSingleParent As DataDynamics.ActiveReports.TextBox
    Private txtTwoParent As DataDynamics.ActiveReports.TextBox
    Private txtSinglePerson As DataDynamics.ActiveReports.TextBox
    Private txtTwoAdultsNoChildren As DataDynamics.ActiveReports.TextBox
    Private txtDisabled As DataDynamics.ActiveReports.TextBox
    Private txtHealthIns As DataDynamics.ActiveReports.TextBox
    Private txtFemales As DataDynamics.ActiveReports.TextBox
    Private txtMales As DataDynamics.ActiveReports.TextBox
    Private txt0to5 As DataDynamics.ActiveReports.TextBox
    Private txt6to11 As DataDynamics.ActiveReports.TextBox
    Private txt12to17 As DataDynamics.ActiveReports.TextBox
    Private txt18to23 As DataDynamics.ActiveReports.TextBox
    Private txt24to44 As DataDynamics.ActiveReports.TextBox
    Private txt45to54 As DataDynamics.ActiveReports.TextBox
    Private Label51 As DataDynamics.ActiveReports.Label
    Private Label52 As DataDynamics.ActiveReports.Label
    Private Label53 As DataDynamics.ActiveReports.Label
    Private Label54 As DataDynamics.ActiveReports.Label
    Private Label55 As DataDynamics.ActiveReports.Label
    Private txt55to69 As DataDynamics.ActiveReports.TextBox
    Private txtBlackNotHispanic As DataDynamics.ActiveReports.TextBox
    Private txtWhiteNotHispanic As DataDynamics.ActiveReports.TextBox
    Private txtHispanicOrigin As DataDynamics.ActiveReports.TextBox
    Private txtAsianPacificIslander As DataDynamics.ActiveReports.TextBox
    Private txtNativeAmericanAlaskan As DataDynamics.ActiveReports.TextBox
    Private txtOtherEthnicityRace As DataDynamics.ActiveReports.TextBox
    Private txt0to8 As DataDynamics.ActiveReports.TextBox
    Private txt912nongraduate As DataDynamics.ActiveReports.TextBox
    Private txtHighSchoolGradGED As DataDynamics.ActiveReports.TextBox
    Private txt12wsomepostsecondary As DataDynamics.ActiveReports.TextBox
    Private Label56 As DataDynamics.ActiveReports.Label
    Private Label57 As DataDynamics.ActiveReports.Label
    Private Label58 As DataDynamics.ActiveReports.Label
    Private Label59 As DataDynamics.ActiveReports.Label
    Private Label60 As DataDynamics.ActiveReports.Label
    Private Label61 As DataDynamics.ActiveReports.Label
    Private Label62 As DataDynamics.ActiveReports.Label
    Private Label63 As DataDynamics.ActiveReports.Label
    Private Label64 As DataDynamics.ActiveReports.Label
    Private Label65 As DataDynamics.ActiveReports.Label
    Private Label66 As DataDynamics.ActiveReports.Label
    Private Label67 As DataDynamics.ActiveReports.Label
    Private Label68 As DataDynamics.ActiveReports.Label
    Private Label69 As DataDynamics.ActiveReports.Label
    Private Label72 As DataDynamics.ActiveReports.Label
    Private txt2or4yrCollegegraduate As DataDynamics.ActiveReports.TextBox
    Private txtClientSignature As DataDynamics.ActiveReports.TextBox
    Private txtCSDate As DataDynamics.ActiveReports.TextBox
    Private txtStaffSignature As DataDynamics.ActiveReports.TextBox
    Private txtSSDate As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The five *Income boxes are hidden in the layout. Detail_Format clears them but never writes
    ''' an amount into them.
    ''' </summary>
    Private txtTANFIncome As DataDynamics.ActiveReports.TextBox
    Private txtSocialSecuritySSIIncome As DataDynamics.ActiveReports.TextBox
    Private txtWagesIncome As DataDynamics.ActiveReports.TextBox
    Private txtUnemploymentIncome As DataDynamics.ActiveReports.TextBox
    Private txtEmploymentothersourcesIncome As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Footer label whose text is fixed in InitializeComponent; no handler changes it.
    ''' </summary>
    Private Label40 As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' The application supplies every value the form prints. Both Format handlers read
    ''' _oApplication without a Nothing check.
    ''' </summary>
    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        ' MyBase.New must run before InitializeComponent, which creates the sections and controls
        ' that the Format handlers write to.
        MyBase.New()
        InitializeComponent()
        ' InitializeComponent does not read the application, so storing it after the layout is
        ' built is enough. It only has to be set before the report runs.
        _oApplication = oApplication


    End Sub
    ''' <summary>
    ''' _oApplication stays Nothing with this constructor, and both Format handlers dereference it.
    ''' </summary>
    Public Sub New()
        ' Builds the same layout as the other constructor but leaves no application to print from.
        MyBase.New()
        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Counts the head of household first, then every other member, and only then writes the
    ''' totals. The boxes depend on all counts being complete before they are written.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Every counter is a local reset to zero on each Detail format, so totals never carry over
        ' from an earlier pass.
        Dim intDisabled As Integer = 0
        Dim intHealthInsurance As Integer = 0
        Dim intAge0to5 As Integer = 0
        Dim intAge6to11 As Integer = 0
        Dim intAge12to17 As Integer = 0
        Dim intAge18to23 As Integer = 0
        Dim intAge24to44 As Integer = 0
        Dim intAge45to54 As Integer = 0
        Dim intAge55to69 As Integer = 0
        Dim dblIncome As Decimal = 0
        Dim oMember As BL.App.Member
        Dim arrIncomeKeys() As String
        Dim iKey As Integer
        Dim i As Integer
        Dim ethnRace As String
        Dim iEthn As Integer
        Dim iGender As Integer
        ' The gender counts serve twice: they print in the Males and Females boxes, and their sum
        ' is the family size.
        Dim iMale As Integer = 0
        Dim iFemale As Integer = 0
        Dim intBlackNotHispanic As Integer = 0
        Dim intWhiteNotHispanic As Integer = 0
        Dim intHispanicOrigin As Integer = 0
        Dim intNativeAmericanAlaskan As Integer = 0
        Dim intAsianPacificIslander As Integer = 0
        Dim intOtherEthnRace As Integer = 0
        Dim int8nongraduate As Integer = 0
        Dim intHSGrad As Integer = 0
        Dim intProfTraining As Integer = 0
        Dim intSomePostCollege As Integer = 0
        Dim int2or4YrCollGrad As Integer = 0
        'sets name, SSN, address, city, zip near top of form
        txtMiddleName.Text = _oApplication.HOH.MiddleInitial
        ' HOH must be set on the application, because each of these lines and the lookups below
        ' dereference it.
        txtLastName.Text = _oApplication.HOH.LastName
        txtFirstName.Text = _oApplication.HOH.FirstName
        txtSSN.Text = _oApplication.HOH.SSNFormatted
        txtAddress1.Text = _oApplication.Address
        txtCity.Text = _oApplication.City
        ' Zip4 is right-trimmed so trailing spaces do not follow the hyphen. The hyphen is always
        ' added, so ZipCode "12345" with an empty Zip4 prints "12345-".
        txtZip.Text = _oApplication.ZipCode & "-" & RTrim(_oApplication.Zip4)
        ' The first three characters of PhoneNumber are skipped, and the area code comes from
        ' PhoneArea. Example: PhoneArea "555" and PhoneNumber "5551234567" print "(555)123-4567".
        ' Mid returns "" past the end of the string, so a short or empty number prints as "()-"
        ' instead of failing.
        txtHomePhone.Text = "(" & _oApplication.PhoneArea & ")" & Mid(_oApplication.PhoneNumber, 4, 3) & "-" & Mid(_oApplication.PhoneNumber, 7, 11)
        ' The "c" format uses the current culture's currency symbol and separators.
        txtAnnualHouseholdIncome.Text = _oApplication.AnnualIncome.ToString("c")


        'set Housing type(rent, own, other things)
        txtHousing.Text = oCodes.CodeDescByInternalID(_oApplication.OwnershipType)

        'sets checks for household family type
        txtSingleParent.Text = ""
        ' Each family-type box is blanked first so the layout's initial text, such as "TextBox21",
        ' does not print next to an unchecked option. The Select below then marks at most one box.
        txtTwoParent.Text = ""
        txtTwoAdultsNoChildren.Text = ""
        txtSinglePerson.Text = ""
        Select Case _oApplication.FamilyType
            ' Both single-parent codes mark the same box. A FamilyType with no matching case
            ' leaves all four boxes blank.
            Case BL.QualeDor.Codes.infFamilyType.singleparent0
                txtSingleParent.Text = "X"
            Case BL.QualeDor.Codes.infFamilyType.singleparent1
                txtSingleParent.Text = "X"
            Case BL.QualeDor.Codes.infFamilyType.twoparents
                txtTwoParent.Text = "X"
            Case BL.QualeDor.Codes.infFamilyType.twoadults
                txtTwoAdultsNoChildren.Text = "X"
            Case BL.QualeDor.Codes.infFamilyType.singleperson
                txtSinglePerson.Text = "X"
            ' The "other" family type has no text box of its own, so the mark is appended to the
            ' label's own text.
            Case BL.QualeDor.Codes.infFamilyType.other
                ' Worked example: the label starts as "Other:_____________", so an "other" family
                ' prints "Other:_____________ X".
                Label20.Text = Label20.Text + " X"

        End Select


        'sets ethnc. origin and race in hoh
        txtBlackNotHispanic.Text = ""
        txtWhiteNotHispanic.Text = ""
        txtHispanicOrigin.Text = ""
        txtAsianPacificIslander.Text = ""
        txtNativeAmericanAlaskan.Text = ""
        txtOtherEthnicityRace.Text = ""

        ' Any Ethnicity code other than "B" is counted as Hispanic whatever the race, and any
        ' Race2 code other than A, B, C or E goes to Other. Each person therefore lands in exactly
        ' one of the six boxes.
        Select Case oCodes.CodeNameByKey(_oApplication.HOH.Race2)
            ' The code table turns the Race2 key into a short code name, and each branch then
            ' looks up the Ethnicity code name. Example: Race2 name "C" with Ethnicity name "B"
            ' adds 1 to Asian/Pacific Islander, while the same race with Ethnicity name "A" adds 1
            ' to Hispanic Origin instead.
            Case "A"
                'White
                If oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity).Equals("B") Then
                    'Not Hispanic
                    intWhiteNotHispanic = intWhiteNotHispanic + 1
                Else
                    'Hispanic
                    intHispanicOrigin = intHispanicOrigin + 1
                End If
            Case "B"
                'Black
                If oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity).Equals("B") Then
                    'Not Hispanic
                    intBlackNotHispanic = intBlackNotHispanic + 1
                Else
                    'Hispanic
                    intHispanicOrigin = intHispanicOrigin + 1
                End If
            Case "C"
                'asian
                If oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity).Equals("B") Then
                    'Not Hispanic
                    intAsianPacificIslander = intAsianPacificIslander + 1
                Else
                    'Hispanic
                    intHispanicOrigin = intHispanicOrigin + 1
                End If
            Case "E"
                'native american
                If oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity).Equals("B") Then
                    'Not Hispanic
                    intNativeAmericanAlaskan = intNativeAmericanAlaskan + 1
                Else
                    'Hispanic
                    intHispanicOrigin = intHispanicOrigin + 1
                End If
            Case Else
                'other
                If oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity).Equals("B") Then
                    'Not Hispanic
                    intOtherEthnRace = intOtherEthnRace + 1
                Else
                    'Hispanic
                    intHispanicOrigin = intHispanicOrigin + 1
                End If
        End Select
        ' Only exact "M" and "F" are counted, case-sensitive, and this also decides whether the
        ' person counts toward family size.
        Select Case _oApplication.HOH.Gender
            ' Example: a Gender of "m" or " M" matches neither case, so that person is missing
            ' from both gender boxes and from family size.
            Case "M"
                iMale = iMale + 1
            Case "F"
                iFemale = iFemale + 1
        End Select

        ' IIf returns Object, so the 1 or 0 is converted back to Integer on assignment.
        intDisabled = intDisabled + IIf(_oApplication.HOH.Disabled = True, 1, 0)

        ' Ages above 69 or below 0 match no range and appear in no age box, though the person
        ' still counts toward gender, disabled and insurance totals.
        Select Case _oApplication.HOH.Age
            ' Case ranges are inclusive at both ends. Example: age 24 falls in 24 To 44, not 18 To
            ' 23, and age 69 still counts in the last box.
            Case 0 To 5
                intAge0to5 = intAge0to5 + 1
            Case 6 To 11
                intAge6to11 = intAge6to11 + 1
            Case 12 To 17
                intAge12to17 = intAge12to17 + 1
            Case 18 To 23
                intAge18to23 = intAge18to23 + 1
            Case 24 To 44
                intAge24to44 = intAge24to44 + 1
            Case 45 To 54
                intAge45to54 = intAge45to54 + 1
            Case 55 To 69
                intAge55to69 = intAge55to69 + 1
        End Select

        ' A person counts as insured whenever the insurance description is anything other than
        ' exactly "None". The comparison is case-sensitive.
        intHealthInsurance = intHealthInsurance + IIf(oCodes.CodeDescByInternalID(_oApplication.HOH.InsuranceType) = "None", 0, 1)

        ''populates income sources on form with X
        txtWages.Text = ""
        ' Without this reset, the layout's initial text, such as "TextBox14", would print in boxes
        ' that no one in the household has.
        txtSocialSecuritySSI.Text = ""
        txtTANF.Text = ""
        txtUnemployment.Text = ""
        txtEmploymentothersources.Text = ""
        ' These amount boxes are hidden in the layout and are only cleared here.
        txtTANFIncome.Text = ""
        txtSocialSecuritySSIIncome.Text = ""
        txtWagesIncome.Text = ""
        txtUnemploymentIncome.Text = ""
        txtEmploymentothersourcesIncome.Text = ""

        ' The check marks were cleared above and are only ever set to "X" from here on, so a mark
        ' means at least one person in the household has that source.
        If Not _oApplication.HOH.IncomeTypeKeysString.Equals("") Then
            ' Split keeps empty entries, so a trailing comma as in "4,7," yields an empty last
            ' item, which becomes key 0 below.
            arrIncomeKeys = _oApplication.HOH.IncomeTypeKeysString.Split(",")

            ' One person can have several keys, so several boxes may be marked. A repeated key
            ' just sets the same "X" again.
            For i = 0 To arrIncomeKeys.Length - 1
                ' An empty entry between commas becomes 0 and is matched like any other key, so
                ' "4,,7" is read as keys 4, 0 and 7. Convert.ToInt32 throws FormatException on a
                ' non-numeric entry.
                Select Case Convert.ToInt32(IIf(arrIncomeKeys(i) = "", 0, arrIncomeKeys(i)))
                    Case BL.QualeDor.Codes.IncomeType.Wages  'wage
                        txtWages.Text = "X"
                    ' AFDC and SSI share the Social Security/SSI box.
                    Case BL.QualeDor.Codes.IncomeType.AFDC, BL.QualeDor.Codes.IncomeType.SSI 'SS or SSI
                        txtSocialSecuritySSI.Text = "X"
                    ' Fundally and OtherWelfare both mark the TANF box.
                    Case BL.QualeDor.Codes.IncomeType.Fundally, BL.QualeDor.Codes.IncomeType.OtherWelfare 'TANF
                        txtTANF.Text = "X"
                    Case BL.QualeDor.Codes.IncomeType.UnemploymentCompensation 'unemployment
                        txtUnemployment.Text = "X"
                    ' Any key not listed above lands here. That includes the 0 produced by an
                    ' empty entry, unless 0 equals one of the listed IncomeType values.
                    Case Else
                        'employment + other sources
                        txtEmploymentothersources.Text = "X"
                End Select
            Next
        End If

        'Code Education Level elements 
        iEthn = 0
        iGender = 0
        ' These education counters take the head of household and every non-HOH member older than
        ' 24.
        Dim i0to8 As Integer = 0
        Dim i912nongraduate As Integer = 0
        Dim iHighSchoolGradGed As Integer = 0
        Dim i12SomePostSecondary As Integer = 0
        Dim i24yrCollegeGrad As Integer = 0

        ' Cleared for the same reason as the other boxes: the designer placeholder text would
        ' print when a count is zero.
        txt0to8.Text = ""
        txt912nongraduate.Text = ""
        txtHighSchoolGradGED.Text = ""
        txt12wsomepostsecondary.Text = ""
        txt2or4yrCollegegraduate.Text = ""


        ' Age > 24 on a whole-number age matches the form's "25 yrs. & over" heading. Younger
        ' people add nothing to any education box.
        If _oApplication.HOH.Age > 24 Then
            'Education Level
            Select Case _oApplication.HOH.SchoolYears
                ' SchoolYears ranges are inclusive. Example: 8 years marks 0-8, 9 to 11 years
                ' marks 9-12 non-graduate, and 12 or more years is settled by diploma type.
                Case 0 To 8
                    'Check 1st box
                    i0to8 = i0to8 + 1

                ' The form labels this box "9 – 12 non-graduate", so 9 to 11 years here and the
                ' unmatched diploma types below share one count.
                Case 9 To 11
                    'Check 2nd box
                    i912nongraduate = i912nongraduate + 1

                ' Twelve or more school years are split by diploma type. GED and HS graduate are
                ' further split by professional training, Assoc goes to the 2 or 4 year college
                ' box, and every other diploma type is counted as 9-12 non-graduate.
                Case Is > 11
                    'This means HS grad or GED or 12 + some post secondary or Associates or 4 year
                    Select Case _oApplication.HighSchoolDiplomaType
                        ' Diploma type and professional training are read from the application,
                        ' not from the person. Example: a head of household aged 30 with 12 school
                        ' years, on an application with GED and AttendedProfessionalTraining set,
                        ' adds 1 to 12 + some post secondary.
                        Case BL.QualeDor.Codes.HighSchoolDiplomaType.GED, BL.QualeDor.Codes.HighSchoolDiplomaType.HSGraduate
                            If _oApplication.AttendedProfessionalTraining Then
                                'Select 12 + some post secondary
                                i12SomePostSecondary = i12SomePostSecondary + 1
                            Else
                                'Select HS Grad/GED
                                iHighSchoolGradGed = iHighSchoolGradGed + 1
                            End If

                        Case BL.QualeDor.Codes.HighSchoolDiplomaType.Assoc  'This means Associate degree
                            i24yrCollegeGrad = i24yrCollegeGrad + 1

                        Case Else
                            i912nongraduate = i912nongraduate + 1
                    End Select

                ' SchoolYears 0 to 8, 9 to 11 and above 11 cover every non-negative value, so this
                ' branch is reached only for negative values.
                Case Else
                    'No value, don't check box
            End Select

        End If

        i = 0
        ' If Members also holds the head of household, the IsHOH test below skips that entry.
        ' Example: a head of household and two non-HOH members give totals over three people,
        ' while an empty Members collection leaves only the head of household's counts.
        For Each oMember In _oApplication.Members
            ' The head of household was already counted above, so members flagged IsHOH are
            ' skipped here; without this check that person would be counted twice in every total.
            If Not (oMember.IsHOH) Then
                ' The same exact "M"/"F" match as for the head of household, adding to the same
                ' two counters.
                Select Case oMember.Gender
                    Case "M"
                        iMale = iMale + 1
                    Case "F"
                        iFemale = iFemale + 1
                End Select

                ' Disabled and insurance use the same 1-or-0 IIf pattern as the head of household,
                ' so each member adds at most 1 to each total.
                intDisabled = intDisabled + IIf(oMember.Disabled = True, 1, 0)
                intHealthInsurance = intHealthInsurance + IIf(oCodes.CodeDescByInternalID(oMember.InsuranceType) = "None", 0, 1)


                ' The same inclusive age ranges as for the head of household, feeding the same
                ' counters.
                Select Case oMember.Age
                    Case 0 To 5
                        intAge0to5 = intAge0to5 + 1
                    Case 6 To 11
                        intAge6to11 = intAge6to11 + 1
                    Case 12 To 17
                        intAge12to17 = intAge12to17 + 1
                    Case 18 To 23
                        intAge18to23 = intAge18to23 + 1
                    Case 24 To 44
                        intAge24to44 = intAge24to44 + 1
                    Case 45 To 54
                        intAge45to54 = intAge45to54 + 1
                    Case 55 To 69
                        intAge55to69 = intAge55to69 + 1
                End Select

                ''populates income sources on form with X
                If Not oMember.IncomeTypeKeysString.Equals("") Then
                    ' The array variable is reused from the head of household's pass, and Split
                    ' replaces it with a new array for this member.
                    arrIncomeKeys = oMember.IncomeTypeKeysString.Split(",")

                    ' iKey is used here because i is the outer member counter. Reusing i as this
                    ' loop variable would overwrite it.
                    For iKey = 0 To arrIncomeKeys.Length - 1
                        ' Entries are read the same way as for the head of household: an empty
                        ' entry becomes 0, and a non-numeric entry throws FormatException.
                        Select Case Convert.ToInt32(IIf(arrIncomeKeys(iKey) = "", 0, arrIncomeKeys(iKey)))
                            Case BL.QualeDor.Codes.IncomeType.Wages  'wage
                                txtWages.Text = "X"
                            Case BL.QualeDor.Codes.IncomeType.AFDC, BL.QualeDor.Codes.IncomeType.SSI 'SS or SSI
                                txtSocialSecuritySSI.Text = "X"
                            Case BL.QualeDor.Codes.IncomeType.Fundally, BL.QualeDor.Codes.IncomeType.OtherWelfare 'TANF
                                txtTANF.Text = "X"
                            Case BL.QualeDor.Codes.IncomeType.UnemploymentCompensation 'unemployment
                                txtUnemployment.Text = "X"
                            Case Else
                                'employment + other sources
                                txtEmploymentothersources.Text = "X"
                        End Select
                    Next

                    ' Member income is added only for members whose income key string is not
                    ' empty.
                    dblIncome = dblIncome + oMember.AnnualIncome

                End If



                ' Members use the same one-box-per-person rule as the head of household: a non-"B"
                ' Ethnicity goes to Hispanic, and an unlisted Race2 goes to Other.
                ethnRace = oCodes.CodeNameByKey(oMember.Race2)
                ' ethnRace holds the Race2 code name, so it is looked up once per member. The
                ' Ethnicity name is looked up only inside whichever branch matches.
                Select Case ethnRace
                    Case "A"
                        'White
                        If oCodes.CodeNameByKey(oMember.Ethnicity).Equals("B") Then
                            'Not Hispanic
                            intWhiteNotHispanic = intWhiteNotHispanic + 1
                        Else
                            'Hispanic
                            intHispanicOrigin = intHispanicOrigin + 1
                        End If
                    Case "B"
                        'Black
                        If oCodes.CodeNameByKey(oMember.Ethnicity).Equals("B") Then
                            'Not Hispanic
                            intBlackNotHispanic = intBlackNotHispanic + 1
                        Else
                            'Hispanic
                            intHispanicOrigin = intHispanicOrigin + 1
                        End If
                    Case "C"
                        'asian
                        If oCodes.CodeNameByKey(oMember.Ethnicity).Equals("B") Then
                            'Not Hispanic
                            intAsianPacificIslander = intAsianPacificIslander + 1
                        Else
                            'Hispanic
                            intHispanicOrigin = intHispanicOrigin + 1
                        End If
                    Case "E"
                        'native american
                        If oCodes.CodeNameByKey(oMember.Ethnicity).Equals("B") Then
                            'Not Hispanic
                            intNativeAmericanAlaskan = intNativeAmericanAlaskan + 1
                        Else
                            'Hispanic
                            intHispanicOrigin = intHispanicOrigin + 1
                        End If
                    Case Else
                        'other
                        If oCodes.CodeNameByKey(oMember.Ethnicity).Equals("B") Then
                            'Not Hispanic
                            intOtherEthnRace = intOtherEthnRace + 1
                        Else
                            'Hispanic
                            intHispanicOrigin = intHispanicOrigin + 1
                        End If
                End Select


                ' The same over-24 rule as for the head of household decides whether this member
                ' enters the education counts.
                If oMember.Age > 24 Then
                    'Education Level
                    Select Case oMember.SchoolYears
                        Case 0 To 8
                            'Check 1st box
                            i0to8 = i0to8 + 1

                        Case 9 To 11
                            'Check 2nd box
                            i912nongraduate = i912nongraduate + 1

                        Case Is > 11
                            'This means HS grad or GED or 12 + some post secondary or Associates or 4 year
                            Select Case _oApplication.HighSchoolDiplomaType
                                Case BL.QualeDor.Codes.HighSchoolDiplomaType.GED, BL.QualeDor.Codes.HighSchoolDiplomaType.HSGraduate
                                    If _oApplication.AttendedProfessionalTraining Then
                                        'Select 12 + some post secondary
                                        i12SomePostSecondary = i12SomePostSecondary + 1
                                    Else
                                        'Select HS Grad/GED
                                        iHighSchoolGradGed = iHighSchoolGradGed + 1
                                    End If

                                Case BL.QualeDor.Codes.HighSchoolDiplomaType.Assoc  'This means Associate degree
                                    i24yrCollegeGrad = i24yrCollegeGrad + 1

                                Case Else
                                    i912nongraduate = i912nongraduate + 1
                            End Select

                        Case Else
                            'No value, don't check box
                    End Select

                End If

            End If

            i = i + 1
        Next

        ' Disabled, insurance and gender totals print 0 when empty, while the age, ethnicity and
        ' education boxes below print blank for zero.
        txtDisabled.Text = intDisabled.ToString
        txtHealthIns.Text = intHealthInsurance.ToString
        txtFemales.Text = iFemale.ToString
        txtMales.Text = iMale.ToString
        ' IIf evaluates both branches before choosing. That does no harm here because
        ' Integer.ToString cannot fail, and the Object result is converted to String for Text.
        txt0to5.Text = IIf(intAge0to5 = 0, "", intAge0to5.ToString)
        txt6to11.Text = IIf(intAge6to11 = 0, "", intAge6to11.ToString)
        txt12to17.Text = IIf(intAge12to17 = 0, "", intAge12to17.ToString)
        txt18to23.Text = IIf(intAge18to23 = 0, "", intAge18to23.ToString)
        txt24to44.Text = IIf(intAge24to44 = 0, "", intAge24to44.ToString)
        txt45to54.Text = IIf(intAge45to54 = 0, "", intAge45to54.ToString)
        txt55to69.Text = IIf(intAge55to69 = 0, "", intAge55to69.ToString)
        ' Family size is the sum of the two gender counts, so a person whose Gender is neither "M"
        ' nor "F" is left out of it. Example: a female head of household plus members "M", "M" and
        ' "F" gives 4.
        txtFamilySize.Text = (iFemale + iMale).ToString

        ' Each counted person adds to exactly one of these six counts, so the printed values sum
        ' to the head of household plus the non-HOH members. Example: a head of household and
        ' three members give 4 across the boxes, even when family size is smaller because a Gender
        ' is missing.
        txtBlackNotHispanic.Text = IIf(intBlackNotHispanic = 0, "", intBlackNotHispanic.ToString)
        txtWhiteNotHispanic.Text = IIf(intWhiteNotHispanic = 0, "", intWhiteNotHispanic.ToString)
        txtOtherEthnicityRace.Text = IIf(intOtherEthnRace = 0, "", intOtherEthnRace.ToString)
        txtNativeAmericanAlaskan.Text = IIf(intNativeAmericanAlaskan = 0, "", intNativeAmericanAlaskan.ToString)
        txtAsianPacificIslander.Text = IIf(intAsianPacificIslander = 0, "", intAsianPacificIslander.ToString)
        txtHispanicOrigin.Text = IIf(intHispanicOrigin = 0, "", intHispanicOrigin.ToString)

        ' The five education counts sum to the number of people older than 24 whose SchoolYears is
        ' zero or more.
        txt0to8.Text = IIf(i0to8 = 0, "", i0to8.ToString)
        txt912nongraduate.Text = IIf(i912nongraduate = 0, "", i912nongraduate.ToString)
        txtHighSchoolGradGED.Text = IIf(iHighSchoolGradGed = 0, "", iHighSchoolGradGed.ToString)
        txt12wsomepostsecondary.Text = IIf(i12SomePostSecondary = 0, "", i12SomePostSecondary.ToString)
        txt2or4yrCollegegraduate.Text = IIf(i24yrCollegeGrad = 0, "", i24yrCollegeGrad.ToString)

    End Sub

    ''' <summary>
    ''' The agency name comes from the signed-in identity, while the county and programs come from
    ''' the application.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The list is rebuilt from scratch on every header format, so it reflects the
        ' application's flags at that moment.
        Dim sPrograms As String = ""

        ' oUser was captured when the report was constructed, so this shows the agency of the
        ' identity current at that moment.
        lblAgency.Text = oUser.ActAsAgencyName
        ' The county comes from the application, so this handler needs _oApplication set just as
        ' Detail_Format does.
        txtCounty.Text = _oApplication.CountyName
        txtPrograms.Text = ""

        ' WIC is the only program added without a leading separator. Example: WIC and Food Stamps
        ' give "WIC, Food Stamps", which the trims below leave unchanged.
        sPrograms = IIf(_oApplication.WIC = True, "WIC", "")
        sPrograms = sPrograms & IIf(_oApplication.Section8 = True, ", Section 8", "")
        sPrograms = sPrograms & IIf(_oApplication.FoodPantry = True, ", Food Pantry", "")
        sPrograms = sPrograms & IIf(_oApplication.FoodStamps = True, ", Food Stamps", "")
        sPrograms = sPrograms & IIf(_oApplication.CCDF = True, ", CCDF", "")
        sPrograms = sPrograms & IIf(_oApplication.Safetynet = True, ", Safety Net", "")
        sPrograms = sPrograms & IIf(_oApplication.ChildScholarshipprogram = True, ", Child Scholarship program", "")
        sPrograms = sPrograms & IIf(_oApplication.EmergencyShelter = True, ", Emergency Shelter", "")
        sPrograms = sPrograms & IIf(_oApplication.CaseManagement = True, ", Case Management", "")
        sPrograms = sPrograms & IIf(_oApplication.FSS = True, ", Family Self Sufficiency", "")
        sPrograms = sPrograms & IIf(_oApplication.ChildAttendsHeadStart = True, ", Head Start", "")
        sPrograms = sPrograms & IIf(_oApplication.AppliedForWAP = True, ", Weatherization Programs", "")
        ' AttendedEnergyConservationWorkShop prints as "Energy Assistance". Each printed program
        ' name is fixed in this handler rather than read from the code table.
        sPrograms = sPrograms & IIf(_oApplication.AttendedEnergyConservationWorkShop = True, ", Energy Assistance", "")

        ' Every program after WIC adds a leading ", ". The comma is trimmed first, then the space,
        ' so the list never starts with a separator. Example: only Section 8 and CCDF gives ",
        ' Section 8, CCDF", which becomes "Section 8, CCDF". With no programs the result is "".
        sPrograms = sPrograms.TrimStart(",")
        sPrograms = sPrograms.TrimStart(" ")

        ' Replaces the blank set above. With no program flags set, the box stays empty.
        txtPrograms.Text = sPrograms


    End Sub

End Class
