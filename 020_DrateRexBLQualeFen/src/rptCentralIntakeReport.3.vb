Imports System.Text
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCentralIntakeReport))
        Me.Label80.Text = "1.  Can you access necessary services in your community?"
        Me.Label80.Top = 7.0625!
        Me.Label80.Width = 3.0625!
        Me.txtAccessServices.CanGrow = False
        Me.txtAccessServices.Height = 0.1875!
        Me.txtAccessServices.Left = 3.25!
        Me.txtAccessServices.Name = "txtAccessServices"
        Me.txtAccessServices.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAccessServices.Top = 7.0625!
        Me.txtAccessServices.Width = 0.3125!
        Me.Label81.Height = 0.1875!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.875!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label81.Text = "2.  Do you rely on others to access resources?"
        Me.Label81.Top = 7.0625!
        Me.Label81.Width = 2.4375!
        Me.txtRelyOnOthers.CanGrow = False
        Me.txtRelyOnOthers.Height = 0.1875!
        Me.txtRelyOnOthers.Left = 6.6875!
        Me.txtRelyOnOthers.Name = "txtRelyOnOthers"
        Me.txtRelyOnOthers.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtRelyOnOthers.Top = 7.0625!
        Me.txtRelyOnOthers.Width = 0.3125!
        Me.Label82.Height = 0.1875!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.125!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label82.Text = "3.  List of social groups actively involved in:"
        Me.Label82.Top = 7.25!
        Me.Label82.Width = 2.25!
        Me.txtSocialGroups.CanGrow = False
        Me.txtSocialGroups.Height = 0.1875!
        Me.txtSocialGroups.Left = 2.375!
        Me.txtSocialGroups.Name = "txtSocialGroups"
        Me.txtSocialGroups.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSocialGroups.Top = 7.25!
        Me.txtSocialGroups.Width = 4.9375!
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.0625!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 7.4375!
        Me.Line8.Width = 7.25!
        Me.Line8.X1 = 7.3125!
        Me.Line8.X2 = 0.0625!
        Me.Line8.Y1 = 7.4375!
        Me.Line8.Y2 = 7.4375!
        Me.Label83.Height = 0.125!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.0625!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label83.Text = "Substance Use"
        Me.Label83.Top = 7.4375!
        Me.Label83.Width = 0.875!
        Me.Label84.Height = 0.1875!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.125!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label84.Text = "1.  Have you or anyone in your family been involved in substance abuse or ever a" & _
            "ttended a recovery program?"
        Me.Label84.Top = 7.5625!
        Me.Label84.Width = 5.6875!
        Me.txtInvolvedSubstanceAbuse.CanGrow = False
        Me.txtInvolvedSubstanceAbuse.Height = 0.1875!
        Me.txtInvolvedSubstanceAbuse.Left = 5.875!
        Me.txtInvolvedSubstanceAbuse.Name = "txtInvolvedSubstanceAbuse"
        Me.txtInvolvedSubstanceAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtInvolvedSubstanceAbuse.Top = 7.5625!
        Me.txtInvolvedSubstanceAbuse.Width = 0.3125!
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.125!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label85.Text = "2.  Have you or anyone in your family ever lost a job, not gotten a job or had le" & _
            "gal problems because of substance use?"
        Me.Label85.Top = 7.75!
        Me.Label85.Width = 6.125!
        Me.txtRecourseFromSubstanceAbuse.CanGrow = False
        Me.txtRecourseFromSubstanceAbuse.Height = 0.1875!
        Me.txtRecourseFromSubstanceAbuse.Left = 6.375!
        Me.txtRecourseFromSubstanceAbuse.Name = "txtRecourseFromSubstanceAbuse"
        Me.txtRecourseFromSubstanceAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtRecourseFromSubstanceAbuse.Top = 7.75!
        Me.txtRecourseFromSubstanceAbuse.Width = 0.3125!
        Me.Label86.Height = 0.1875!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.125!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label86.Text = "3.  Does anyone in your family use illegal drugs?"
        Me.Label86.Top = 7.9375!
        Me.Label86.Width = 2.625!
        Me.txtUseIllegalDrugs.CanGrow = False
        Me.txtUseIllegalDrugs.Height = 0.1875!
        Me.txtUseIllegalDrugs.Left = 2.8125!
        Me.txtUseIllegalDrugs.Name = "txtUseIllegalDrugs"
        Me.txtUseIllegalDrugs.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtUseIllegalDrugs.Top = 7.9375!
        Me.txtUseIllegalDrugs.Width = 0.3125!
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.0625!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 8.125!
        Me.Line9.Width = 7.25!
        Me.Line9.X1 = 7.3125!
        Me.Line9.X2 = 0.0625!
        Me.Line9.Y1 = 8.125!
        Me.Line9.Y2 = 8.125!
        Me.Label87.Height = 0.125!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.0625!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label87.Text = "Family Relations/Domestic Violence"
        Me.Label87.Top = 8.125!
        Me.Label87.Width = 2.375!
        Me.Label88.Height = 0.1875!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.125!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label88.Text = "1.  Have you or anyone close to you ever experienced domestic violece or child ab" & _
            "use/neglect?"
        Me.Label88.Top = 8.25!
        Me.Label88.Width = 4.9375!
        Me.txtExperiencedNeglect.CanGrow = False
        Me.txtExperiencedNeglect.Height = 0.1875!
        Me.txtExperiencedNeglect.Left = 5.125!
        Me.txtExperiencedNeglect.Name = "txtExperiencedNeglect"
        Me.txtExperiencedNeglect.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtExperiencedNeglect.Top = 8.25!
        Me.txtExperiencedNeglect.Width = 0.3125!
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.125!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label89.Text = "2.  Is domestic violence or child abuse/neglect currently happening in your famil" & _
            "y or has happened in the past?"
        Me.Label89.Top = 8.4375!
        Me.Label89.Width = 5.6875!
        Me.txtNeglectAbuse.CanGrow = False
        Me.txtNeglectAbuse.Height = 0.1875!
        Me.txtNeglectAbuse.Left = 5.875!
        Me.txtNeglectAbuse.Name = "txtNeglectAbuse"
        Me.txtNeglectAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtNeglectAbuse.Top = 8.4375!
        Me.txtNeglectAbuse.Width = 0.3125!
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.125!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label90.Text = "3.  If there has been abuse/neglect are you seeking counseling?"
        Me.Label90.Top = 8.625!
        Me.Label90.Width = 3.3125!
        Me.txtSeekCounseling.CanGrow = False
        Me.txtSeekCounseling.Height = 0.1875!
        Me.txtSeekCounseling.Left = 3.625!
        Me.txtSeekCounseling.Name = "txtSeekCounseling"
        Me.txtSeekCounseling.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSeekCounseling.Top = 8.625!
        Me.txtSeekCounseling.Width = 0.3125!
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.125!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 8.8125!
        Me.Line10.Width = 7.25!
        Me.Line10.X1 = 7.375!
        Me.Line10.X2 = 0.125!
        Me.Line10.Y1 = 8.8125!
        Me.Line10.Y2 = 8.8125!
        Me.Shape3.Height = 0.875!
        Me.Shape3.Left = 0.875!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 2.875!
        Me.lblIncomeCodes.Height = 0.125!
        Me.lblIncomeCodes.HyperLink = Nothing
        Me.lblIncomeCodes.Left = 0.9375!
        Me.lblIncomeCodes.Name = "lblIncomeCodes"
        Me.lblIncomeCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblIncomeCodes.Text = "INCOME CODES"
        Me.lblIncomeCodes.Top = 0.0625!
        Me.lblIncomeCodes.Width = 0.875!
        Me.lblVeteransBenefit.Height = 0.125!
        Me.lblVeteransBenefit.HyperLink = Nothing
        Me.lblVeteransBenefit.Left = 2.625!
        Me.lblVeteransBenefit.Name = "lblVeteransBenefit"
        Me.lblVeteransBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblVeteransBenefit.Text = "F.  Veteran's Benefits"
        Me.lblVeteransBenefit.Top = 0.0625!
        Me.lblVeteransBenefit.Width = 0.875!
        Me.lblEmployment.Height = 0.125!
        Me.lblEmployment.HyperLink = Nothing
        Me.lblEmployment.Left = 0.9375!
        Me.lblEmployment.Name = "lblEmployment"
        Me.lblEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblEmployment.Text = "A.  Employment Earnings"
        Me.lblEmployment.Top = 0.1875!
        Me.lblEmployment.Width = 1.25!
        Me.Label91.Height = 0.125!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.9375!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label91.Text = "B.  Social Security"
        Me.Label91.Top = 0.3125!
        Me.Label91.Width = 1.25!
        Me.Label92.Height = 0.125!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.9375!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label92.Text = "C.  Temp. Assist Needy Families (TANF)"
        Me.Label92.Top = 0.4375!
        Me.Label92.Width = 1.5625!
        Me.Label93.Height = 0.125!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.9375!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label93.Text = "D.  Unemployment Comp"
        Me.Label93.Top = 0.5625!
        Me.Label93.Width = 1.5625!
        Me.Label94.Height = 0.125!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.9375!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label94.Text = "E.  Suppl. Sec Inc. (SSI)"
        Me.Label94.Top = 0.6875!
        Me.Label94.Width = 1.5625!
        Me.Label95.Height = 0.125!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.625!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label95.Text = "G.  Pension / Retirement"
        Me.Label95.Top = 0.1875!
        Me.Label95.Width = 1.125!
        Me.Label96.Height = 0.125!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.625!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label96.Text = "H.  Child Support"
        Me.Label96.Top = 0.3125!
        Me.Label96.Width = 1.125!
        Me.lblInterest.Height = 0.125!
        Me.lblInterest.HyperLink = Nothing
        Me.lblInterest.Left = 2.625!
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblInterest.Text = "I.  Interest / Dividends"
        Me.lblInterest.Top = 0.4375!
        Me.lblInterest.Width = 1.125!
        Me.lblSelfEmployment.Height = 0.125!
        Me.lblSelfEmployment.HyperLink = Nothing
        Me.lblSelfEmployment.Left = 2.625!
        Me.lblSelfEmployment.Name = "lblSelfEmployment"
        Me.lblSelfEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSelfEmployment.Text = "J.  Self Employment Income"
        Me.lblSelfEmployment.Top = 0.5625!
        Me.lblSelfEmployment.Width = 1.125!
        Me.lblOtherIncome.Height = 0.125!
        Me.lblOtherIncome.HyperLink = Nothing
        Me.lblOtherIncome.Left = 2.625!
        Me.lblOtherIncome.Name = "lblOtherIncome"
        Me.lblOtherIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOtherIncome.Text = "K.  Other:"
        Me.lblOtherIncome.Top = 0.6875!
        Me.lblOtherIncome.Width = 1.125!
        Me.Shape4.Height = 0.875!
        Me.Shape4.Left = 3.75!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 2.25!
        Me.lblRaceCodes.Height = 0.125!
        Me.lblRaceCodes.HyperLink = Nothing
        Me.lblRaceCodes.Left = 3.8125!
        Me.lblRaceCodes.Name = "lblRaceCodes"
        Me.lblRaceCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblRaceCodes.Text = "Race Codes"
        Me.lblRaceCodes.Top = 0.0625!
        Me.lblRaceCodes.Width = 0.6875!
        Me.lblBlack.Height = 0.125!
        Me.lblBlack.HyperLink = Nothing
        Me.lblBlack.Left = 3.8125!
        Me.lblBlack.Name = "lblBlack"
        Me.lblBlack.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblBlack.Text = "A. Black or African American"
        Me.lblBlack.Top = 0.1875!
        Me.lblBlack.Width = 1.125!
        Me.lblAsian.Height = 0.125!
        Me.lblAsian.HyperLink = Nothing
        Me.lblAsian.Left = 3.8125!
        Me.lblAsian.Name = "lblAsian"
        Me.lblAsian.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblAsian.Text = "B.  White"
        Me.lblAsian.Top = 0.3125!
        Me.lblAsian.Width = 0.6875!
        Me.lblWhite.Height = 0.1875!
        Me.lblWhite.HyperLink = Nothing
        Me.lblWhite.Left = 3.8125!
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblWhite.Text = "C. Other (Asian, Native Hawaiian or other Pacific Islanders and all others)"
        Me.lblWhite.Top = 0.4375!
        Me.lblWhite.Width = 2.125!
        Me.lblHispanic.Height = 0.125!
        Me.lblHispanic.HyperLink = Nothing
        Me.lblHispanic.Left = 3.8125!
        Me.lblHispanic.Name = "lblHispanic"
        Me.lblHispanic.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblHispanic.Text = "D. Multi-Race (any 2 or more of the above)"
        Me.lblHispanic.Top = 0.625!
        Me.lblHispanic.Width = 2.0625!
        Me.Shape31.Height = 0.875!
        Me.Shape31.Left = 6!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = 9.999999!
        Me.Shape31.Top = 0!
        Me.Shape31.Width = 1.0625!
        Me.Label99.Height = 0.125!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 6.0625!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label99.Text = "Ethnicity"
        Me.Label99.Top = 0.0625!
        Me.Label99.Width = 0.6875!
        Me.Label100.Height = 0.125!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 6.0625!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label100.Text = "A. Hispanic or Latino"
        Me.Label100.Top = 0.1875!
        Me.Label100.Width = 1.0!
        Me.Label101.Height = 0.125!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 6.0625!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label101.Text = "B. Not Hispanic or Latino"
        Me.Label101.Top = 0.3125!
        Me.Label101.Width = 1.0!
        Me.Label102.Height = 0.125!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 3.8125!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label102.Text = "E.  Native American"
        Me.Label102.Top = 0.75!
        Me.Label102.Width = 1.3125!
        Me.Label103.Height = 0.1875!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.125!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label103.Text = "Key Codes:"
        Me.Label103.Top = 0!
        Me.Label103.Width = 0.75!

        'Page settings
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.2!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.510417!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                        "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: b" & _
                        "old; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                        "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.Watermark = CType(resources.GetObject("$this.Watermark"), System.Drawing.Image)
        Me.WatermarkPrintOnPages = ""
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHOHName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddressofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTownship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDwelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwnership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHouseholdWithinCityLimits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHHMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMemberH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeatingFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeatingVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUtilitiesIncluded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodStamps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkshop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedSelectFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReturnMedSelectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodPantry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUtilitiesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeatherized, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSafeSecure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedWorkshop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWhereAttended, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceiveUtilAssistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayRent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenefits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLenJob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBasicNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekAssistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekAssistanceFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLackCCTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialSkillsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedProfessionalTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendDayCare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendHeadStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceiveAssistanceBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDoInSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendsRegularly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConcerns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPositiveInteraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImmunizationsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedicalTreatmentSought, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildPrimaryDoctor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHavePrimaryDoctor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlidingFeeClinic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoPaymentsPaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObtainPrescriptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransportationAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasLicense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLicenseCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwnsCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarReliableSafe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasCarInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasCurrentPlates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegisteredInHOHName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransportationNeedsMet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedsNotMet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccessServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRelyOnOthers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSocialGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvolvedSubstanceAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecourseFromSubstanceAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUseIllegalDrugs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExperiencedNeglect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeglectAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekCounseling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncomeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVeteransBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelfEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtherIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRaceCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAsian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
