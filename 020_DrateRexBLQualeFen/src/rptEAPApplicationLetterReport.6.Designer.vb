Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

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
End Class
