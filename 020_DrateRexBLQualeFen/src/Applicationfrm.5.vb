Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports EVDELINSecurity.BL.EVDELINSecurity

Imports RIAAUser.BL.RIAAUser

Imports Utils.BL.UTLS
Imports DrateRex.DL.EVDELINVendors
Imports EVDELINCodes.DL.EVDELINCodes
Imports EVDELINAgency.DL.EVDELINAgency

Imports SecurityBase.DL
Imports EVDELINFundSrc.DL.EVDELINFundSrcs

Partial Public Class Applicationfrm

    Inherits RIAAFormBase

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim NewBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195483)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195483)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195483, 0, 0)
        Dim NewColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195483, 1, 0)
        Dim UltraGridGroup5 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195483)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridLayout1 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NewBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim NewColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteClaim", 0, Nothing, 38195513, 0, 0)
        Dim NewColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 1, Nothing, 38195513, 1, 0)
        Dim NewColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaimAmount", 2, Nothing, 38195513, 2, 0)
        Dim NewColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FundName", 3, Nothing, 38195513, 3, 0)
        Dim NewColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dtePaid", 4, Nothing, 38195513, 4, 0)
        Dim NewColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountNmbr", 5, Nothing, 38195513, 5, 0)
        Dim UltraGridGroup6 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("0", 38195513)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        NewBand3.ColHeadersVisible = False
        NewColumn1.Hidden = True
        NewColumn1.Width = 12
        NewColumn2.Width = 249
        NewBand3.Columns.AddRange(New Object() {NewColumn1, NewColumn2})
        NewBand3.GroupHeadersVisible = False
        NewBand3.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        Me.cboSummerCoolStatus.DisplayLayout.BandsSerializer.Add(NewBand3)
        Me.cboSummerCoolStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboSummerCoolStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboSummerCoolStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboSummerCoolStatus.Location = New System.Drawing.Point(17, 95)
        Me.cboSummerCoolStatus.Name = "cboSummerCoolStatus"
        Me.cboSummerCoolStatus.Size = New System.Drawing.Size(280, 25)
        Me.cboSummerCoolStatus.TabIndex = 1
        Me.cboSummerCoolStatus.ValueMember = "CodeKey"
        Appearance23.FontData.SizeInPoints = 10.0!
        Appearance23.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboSummerFillStatus.Appearance = Appearance23
        Me.cboSummerFillStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        NewBand4.ColHeadersVisible = False
        NewColumn3.Hidden = True
        NewColumn4.Width = 304
        NewBand4.Columns.AddRange(New Object() {NewColumn3, NewColumn4})
        NewBand4.GroupHeadersVisible = False
        UltraGridGroup4.Key = "NewGroup0"
        NewBand4.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        Me.cboSummerFillStatus.DisplayLayout.BandsSerializer.Add(NewBand4)
        Me.cboSummerFillStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboSummerFillStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboSummerFillStatus.Location = New System.Drawing.Point(433, 47)
        Me.cboSummerFillStatus.Name = "cboSummerFillStatus"
        Me.cboSummerFillStatus.Size = New System.Drawing.Size(304, 25)
        Me.cboSummerFillStatus.TabIndex = 141
        Me.cboSummerFillStatus.ValueMember = "CodeKey"
        Appearance24.FontData.SizeInPoints = 10.0!
        Appearance24.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboEAPStatus.Appearance = Appearance24
        Me.cboEAPStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboEAPStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        NewBand5.ColHeadersVisible = False
        NewColumn5.Hidden = True
        NewColumn5.Width = 12
        NewColumn6.Width = 249
        NewBand5.Columns.AddRange(New Object() {NewColumn5, NewColumn6})
        NewBand5.GroupHeadersVisible = False
        NewBand5.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup5})
        Me.cboEAPStatus.DisplayLayout.BandsSerializer.Add(NewBand5)
        Me.cboEAPStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboEAPStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboEAPStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboEAPStatus.Location = New System.Drawing.Point(17, 47)
        Me.cboEAPStatus.Name = "cboEAPStatus"
        Me.cboEAPStatus.Size = New System.Drawing.Size(280, 25)
        Me.cboEAPStatus.TabIndex = 0
        Me.cboEAPStatus.ValueMember = "CodeKey"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblApplicationKey.Appearance = Appearance25
        Me.lblApplicationKey.Location = New System.Drawing.Point(27, 466)
        Me.lblApplicationKey.Name = "lblApplicationKey"
        Me.lblApplicationKey.Size = New System.Drawing.Size(104, 24)
        Me.lblApplicationKey.TabIndex = 95
        Me.lblApplicationKey.Text = "Application Key:"
        Appearance26.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblApplicationKeyNumber.Appearance = Appearance26
        Me.lblApplicationKeyNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblApplicationKeyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApplicationKeyNumber.Location = New System.Drawing.Point(139, 466)
        Me.lblApplicationKeyNumber.Name = "lblApplicationKeyNumber"
        Me.lblApplicationKeyNumber.Size = New System.Drawing.Size(104, 24)
        Me.lblApplicationKeyNumber.TabIndex = 4
        Me.lblSummerCoolAppStatus.Location = New System.Drawing.Point(17, 79)
        Me.lblSummerCoolAppStatus.Name = "lblSummerCoolAppStatus"
        Me.lblSummerCoolAppStatus.Size = New System.Drawing.Size(280, 16)
        Me.lblSummerCoolAppStatus.TabIndex = 88
        Me.lblSummerCoolAppStatus.Text = "Summer Cool Application Status"
        Me.lblSummerFillAppStatus.Location = New System.Drawing.Point(433, 31)
        Me.lblSummerFillAppStatus.Name = "lblSummerFillAppStatus"
        Me.lblSummerFillAppStatus.Size = New System.Drawing.Size(288, 16)
        Me.lblSummerFillAppStatus.TabIndex = 86
        Me.lblSummerFillAppStatus.Text = "Summer Fill Application Status"
        Me.lblEAPApp.Location = New System.Drawing.Point(17, 31)
        Me.lblEAPApp.Name = "lblEAPApp"
        Me.lblEAPApp.Size = New System.Drawing.Size(248, 16)
        Me.lblEAPApp.TabIndex = 84
        Me.lblEAPApp.Text = "EAP Application Status"
        Appearance27.TextHAlignAsString = "Center"
        Me.lblAppStatus.Appearance = Appearance27
        Me.lblAppStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppStatus.Location = New System.Drawing.Point(341, 0)
        Me.lblAppStatus.Name = "lblAppStatus"
        Me.lblAppStatus.Size = New System.Drawing.Size(168, 24)
        Me.lblAppStatus.TabIndex = 29
        Me.lblAppStatus.Text = "Application Status"
        Me.tpcEapClaims.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEapClaims.Controls.Add(Me.txtClaimAccountNumber)
        Me.tpcEapClaims.Controls.Add(Me.txtPremiseCode)
        Me.tpcEapClaims.Controls.Add(Me.cboVendorName)
        Me.tpcEapClaims.Controls.Add(Me.cboTypeOfClaim)
        Me.tpcEapClaims.Controls.Add(Me.cboFundingSource)
        Me.tpcEapClaims.Controls.Add(Me.IsPOAChk)
        Me.tpcEapClaims.Controls.Add(Me.IsThirdPartyChk)
        Me.tpcEapClaims.Controls.Add(Me.ddClaimHHMember)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel8)
        Me.tpcEapClaims.Controls.Add(Me.uceCurrentClaimTax)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel6)
        Me.tpcEapClaims.Controls.Add(Me.uceTotalClaims)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel5)
        Me.tpcEapClaims.Controls.Add(Me.chkIsLandlord)
        Me.tpcEapClaims.Controls.Add(Me.txtBillingLastName)
        Me.tpcEapClaims.Controls.Add(Me.UltraLabel3)
        Me.tpcEapClaims.Controls.Add(Me.txtBillingFirstName)
        Me.tpcEapClaims.Controls.Add(Me.uneUnitCount)
        Me.tpcEapClaims.Controls.Add(Me.uceRemaining)
        Me.tpcEapClaims.Controls.Add(Me.uceTotalEAPBenefit)
        Me.tpcEapClaims.Controls.Add(Me.lblRemaining)
        Me.tpcEapClaims.Controls.Add(Me.lblTotalEAPBenefit)
        Me.tpcEapClaims.Controls.Add(Me.txtTransmittalNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblTransmittalNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblUnitCount)
        Me.tpcEapClaims.Controls.Add(Me.cboConnectStatus)
        Me.tpcEapClaims.Controls.Add(Me.lblConnectStatus)
        Me.tpcEapClaims.Controls.Add(Me.lblPremiseCode)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimAccountNumber)
        Me.tpcEapClaims.Controls.Add(Me.lblBillingName)
        Me.tpcEapClaims.Controls.Add(Me.lblVendorName)
        Me.tpcEapClaims.Controls.Add(Me.udeClaimDate)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimDate)
        Me.tpcEapClaims.Controls.Add(Me.lblFundingSource)
        Me.tpcEapClaims.Controls.Add(Me.uceClaimAmount)
        Me.tpcEapClaims.Controls.Add(Me.lblClaimAmount)
        Me.tpcEapClaims.Controls.Add(Me.lblTypeofClaim)
        Me.tpcEapClaims.Controls.Add(Me.cmdAddClaim)
        Me.tpcEapClaims.Controls.Add(Me.cmdRemoveClaim)
        Me.tpcEapClaims.Controls.Add(Me.grdClaims)
        Me.tpcEapClaims.Controls.Add(Me.lblClaims)
        Me.tpcEapClaims.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEapClaims.Name = "tpcEapClaims"
        Me.tpcEapClaims.Size = New System.Drawing.Size(855, 508)
        Appearance28.FontData.BoldAsString = "False"
        Appearance28.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.Appearance = Appearance28
        Me.txtClaimAccountNumber.AutoSize = False
        Me.txtClaimAccountNumber.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtClaimAccountNumber.Location = New System.Drawing.Point(551, 127)
        Appearance29.FontData.BoldAsString = "False"
        Appearance29.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.MaskLiteralsAppearance = Appearance29
        Me.txtClaimAccountNumber.Name = "txtClaimAccountNumber"
        Appearance30.FontData.BoldAsString = "False"
        Appearance30.FontData.SizeInPoints = 10.0!
        Me.txtClaimAccountNumber.PromptCharacterAppearance = Appearance30
        Me.txtClaimAccountNumber.Size = New System.Drawing.Size(168, 23)
        Me.txtClaimAccountNumber.TabIndex = 15
        Me.txtClaimAccountNumber.Text = "() -"
        Appearance31.FontData.BoldAsString = "False"
        Appearance31.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.Appearance = Appearance31
        Me.txtPremiseCode.AutoSize = False
        Me.txtPremiseCode.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtPremiseCode.Location = New System.Drawing.Point(551, 158)
        Appearance32.FontData.BoldAsString = "False"
        Appearance32.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.MaskLiteralsAppearance = Appearance32
        Me.txtPremiseCode.Name = "txtPremiseCode"
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.FontData.SizeInPoints = 10.0!
        Me.txtPremiseCode.PromptCharacterAppearance = Appearance33
        Me.txtPremiseCode.Size = New System.Drawing.Size(168, 23)
        Me.txtPremiseCode.TabIndex = 16
        Me.txtPremiseCode.Text = "() -"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboVendorName.Appearance = Appearance34
        Me.cboVendorName.DropDownListWidth = -1
        Me.cboVendorName.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboVendorName.Location = New System.Drawing.Point(152, 126)
        Me.cboVendorName.Name = "cboVendorName"
        Me.cboVendorName.Size = New System.Drawing.Size(276, 24)
        Me.cboVendorName.TabIndex = 40
        Appearance35.FontData.SizeInPoints = 10.0!
        Appearance35.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboTypeOfClaim.Appearance = Appearance35
        Me.cboTypeOfClaim.DropDownListWidth = -1
        Me.cboTypeOfClaim.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboTypeOfClaim.Location = New System.Drawing.Point(152, 95)
        Me.cboTypeOfClaim.Name = "cboTypeOfClaim"
        Me.cboTypeOfClaim.Size = New System.Drawing.Size(276, 24)
        Me.cboTypeOfClaim.TabIndex = 39
        Appearance36.FontData.SizeInPoints = 10.0!
        Appearance36.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboFundingSource.Appearance = Appearance36
        Me.cboFundingSource.DropDownListWidth = -1
        Me.cboFundingSource.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cboFundingSource.Location = New System.Drawing.Point(152, 64)
        Me.cboFundingSource.Name = "cboFundingSource"
        Me.cboFundingSource.Size = New System.Drawing.Size(276, 24)
        Me.cboFundingSource.TabIndex = 38
        Me.IsPOAChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IsPOAChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IsPOAChk.Location = New System.Drawing.Point(439, 247)
        Me.IsPOAChk.Name = "IsPOAChk"
        Me.IsPOAChk.Size = New System.Drawing.Size(124, 20)
        Me.IsPOAChk.TabIndex = 37
        Me.IsPOAChk.Text = "Is POA"
        Me.IsThirdPartyChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IsThirdPartyChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IsThirdPartyChk.Location = New System.Drawing.Point(8, 247)
        Me.IsThirdPartyChk.Name = "IsThirdPartyChk"
        Me.IsThirdPartyChk.Size = New System.Drawing.Size(157, 20)
        Me.IsThirdPartyChk.TabIndex = 36
        Me.IsThirdPartyChk.Text = "Third Party Claim"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddClaimHHMember.Appearance = Appearance37
        Me.ddClaimHHMember.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.ddClaimHHMember.Location = New System.Drawing.Point(152, 155)
        Me.ddClaimHHMember.Name = "ddClaimHHMember"
        Me.ddClaimHHMember.Size = New System.Drawing.Size(180, 24)
        Me.ddClaimHHMember.TabIndex = 35
        Appearance283.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance283
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 161)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(125, 17)
        Me.UltraLabel8.TabIndex = 34
        Me.UltraLabel8.Text = "Household Member"
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceCurrentClaimTax.Appearance = Appearance38
        Me.uceCurrentClaimTax.Enabled = False
        Me.uceCurrentClaimTax.FormatString = "$#,##0.00"
        Me.uceCurrentClaimTax.Location = New System.Drawing.Point(663, 64)
        Me.uceCurrentClaimTax.MaskInput = ""
        Me.uceCurrentClaimTax.Name = "uceCurrentClaimTax"
        Me.uceCurrentClaimTax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceCurrentClaimTax.Size = New System.Drawing.Size(56, 24)
        Me.uceCurrentClaimTax.TabIndex = 13
        Me.uceCurrentClaimTax.TabStop = False
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance46
        Me.UltraLabel6.Location = New System.Drawing.Point(631, 64)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(32, 24)
        Me.UltraLabel6.TabIndex = 12
        Me.UltraLabel6.Text = "Tax"
        Appearance39.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalClaims.Appearance = Appearance39
        Me.uceTotalClaims.Enabled = False
        Me.uceTotalClaims.FormatString = "$#,##0.00"
        Me.uceTotalClaims.Location = New System.Drawing.Point(584, 24)
        Me.uceTotalClaims.Name = "uceTotalClaims"
        Me.uceTotalClaims.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceTotalClaims.Size = New System.Drawing.Size(72, 24)
        Me.uceTotalClaims.TabIndex = 2
        Me.uceTotalClaims.TabStop = False
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance40
        Me.UltraLabel5.Location = New System.Drawing.Point(456, 24)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(144, 24)
        Me.UltraLabel5.TabIndex = 33
        Me.UltraLabel5.Text = "Claims total (incl. tax):"
        Me.chkIsLandlord.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsLandlord.Location = New System.Drawing.Point(338, 158)
        Me.chkIsLandlord.Name = "chkIsLandlord"
        Me.chkIsLandlord.Size = New System.Drawing.Size(86, 20)
        Me.chkIsLandlord.TabIndex = 9
        Me.chkIsLandlord.Text = "Landlord:"
        Me.txtBillingLastName.Location = New System.Drawing.Point(152, 187)
        Me.txtBillingLastName.Name = "txtBillingLastName"
        Me.txtBillingLastName.Size = New System.Drawing.Size(104, 24)
        Me.txtBillingLastName.TabIndex = 7
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance41
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(86, 187)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(66, 24)
        Me.UltraLabel3.TabIndex = 6
        Me.UltraLabel3.Text = "(Last/First):"
        Me.txtBillingFirstName.Location = New System.Drawing.Point(257, 187)
        Me.txtBillingFirstName.Name = "txtBillingFirstName"
        Me.txtBillingFirstName.Size = New System.Drawing.Size(171, 24)
        Me.txtBillingFirstName.TabIndex = 8
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.uneUnitCount.Appearance = Appearance42
        Me.uneUnitCount.Location = New System.Drawing.Point(551, 187)
        Me.uneUnitCount.MaskInput = "99"
        Me.uneUnitCount.MaxValue = 10
        Me.uneUnitCount.MinValue = 0
        Me.uneUnitCount.Name = "uneUnitCount"
        Me.uneUnitCount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneUnitCount.Size = New System.Drawing.Size(72, 24)
        Me.uneUnitCount.TabIndex = 17
        Appearance44.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceRemaining.Appearance = Appearance44
        Me.uceRemaining.Enabled = False
        Me.uceRemaining.FormatString = "$#,##0.00"
        Me.uceRemaining.Location = New System.Drawing.Point(368, 24)
        Me.uceRemaining.Name = "uceRemaining"
        Me.uceRemaining.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceRemaining.Size = New System.Drawing.Size(72, 24)
        Me.uceRemaining.TabIndex = 1
        Me.uceRemaining.Value = New Decimal(New Integer() {175, 0, 0, 0})
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalEAPBenefit.Appearance = Appearance4
        Me.uceTotalEAPBenefit.Enabled = False
        Me.uceTotalEAPBenefit.FormatString = "$#,##0.00"
        Me.uceTotalEAPBenefit.Location = New System.Drawing.Point(216, 24)
        Me.uceTotalEAPBenefit.Name = "uceTotalEAPBenefit"
        Me.uceTotalEAPBenefit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceTotalEAPBenefit.Size = New System.Drawing.Size(72, 24)
        Me.uceTotalEAPBenefit.TabIndex = 0
        Appearance331.TextVAlignAsString = "Middle"
        Me.lblRemaining.Appearance = Appearance331
        Me.lblRemaining.Location = New System.Drawing.Point(296, 24)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(80, 24)
        Me.lblRemaining.TabIndex = 3
        Me.lblRemaining.Text = "Remaining:"
        Appearance332.TextVAlignAsString = "Middle"
        Me.lblTotalEAPBenefit.Appearance = Appearance332
        Me.lblTotalEAPBenefit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEAPBenefit.Location = New System.Drawing.Point(8, 24)
        Me.lblTotalEAPBenefit.Name = "lblTotalEAPBenefit"
        Me.lblTotalEAPBenefit.Size = New System.Drawing.Size(200, 24)
        Me.lblTotalEAPBenefit.TabIndex = 1
        Me.lblTotalEAPBenefit.Text = "Total EAP Benefit from Matrix:"
        Appearance397.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTransmittalNumber.Appearance = Appearance397
        Me.txtTransmittalNumber.Enabled = False
        Me.txtTransmittalNumber.Location = New System.Drawing.Point(551, 217)
        Me.txtTransmittalNumber.Name = "txtTransmittalNumber"
        Me.txtTransmittalNumber.Size = New System.Drawing.Size(168, 24)
        Me.txtTransmittalNumber.TabIndex = 18
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTransmittalNumber.Appearance = Appearance43
        Me.lblTransmittalNumber.Location = New System.Drawing.Point(439, 217)
        Me.lblTransmittalNumber.Name = "lblTransmittalNumber"
        Me.lblTransmittalNumber.Size = New System.Drawing.Size(88, 24)
        Me.lblTransmittalNumber.TabIndex = 28
        Me.lblTransmittalNumber.Text = "Transmittal #"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblUnitCount.Appearance = Appearance17
        Me.lblUnitCount.Location = New System.Drawing.Point(439, 187)
        Me.lblUnitCount.Name = "lblUnitCount"
        Me.lblUnitCount.Size = New System.Drawing.Size(80, 24)
        Me.lblUnitCount.TabIndex = 26
        Me.lblUnitCount.Text = "Unit Count:"
        Appearance368.FontData.SizeInPoints = 10.0!
        Appearance368.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboConnectStatus.Appearance = Appearance368
        Me.cboConnectStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboConnectStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cboConnectStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboConnectStatus.Layouts.Add(UltraGridLayout1)
        Me.cboConnectStatus.Location = New System.Drawing.Point(152, 217)
        Me.cboConnectStatus.Name = "cboConnectStatus"
        Me.cboConnectStatus.Size = New System.Drawing.Size(128, 25)
        Me.cboConnectStatus.TabIndex = 10
        Me.cboConnectStatus.ValueMember = "CodeKey"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblConnectStatus.Appearance = Appearance145
        Me.lblConnectStatus.Location = New System.Drawing.Point(8, 217)
        Me.lblConnectStatus.Name = "lblConnectStatus"
        Me.lblConnectStatus.Size = New System.Drawing.Size(104, 24)
        Me.lblConnectStatus.TabIndex = 16
        Me.lblConnectStatus.Text = "Connect Status:"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblPremiseCode.Appearance = Appearance45
        Me.lblPremiseCode.Location = New System.Drawing.Point(439, 157)
        Me.lblPremiseCode.Name = "lblPremiseCode"
        Me.lblPremiseCode.Size = New System.Drawing.Size(96, 24)
        Me.lblPremiseCode.TabIndex = 24
        Me.lblPremiseCode.Text = "Premise Code:"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblClaimAccountNumber.Appearance = Appearance55
        Me.lblClaimAccountNumber.Location = New System.Drawing.Point(439, 126)
        Me.lblClaimAccountNumber.Name = "lblClaimAccountNumber"
        Me.lblClaimAccountNumber.Size = New System.Drawing.Size(112, 24)
        Me.lblClaimAccountNumber.TabIndex = 22
        Me.lblClaimAccountNumber.Text = "Account Number:"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblBillingName.Appearance = Appearance56
        Me.lblBillingName.Location = New System.Drawing.Point(8, 187)
        Me.lblBillingName.Name = "lblBillingName"
        Me.lblBillingName.Size = New System.Drawing.Size(88, 24)
        Me.lblBillingName.TabIndex = 11
        Me.lblBillingName.Text = "Billing Name"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblVendorName.Appearance = Appearance57
        Me.lblVendorName.Location = New System.Drawing.Point(8, 126)
        Me.lblVendorName.Name = "lblVendorName"
        Me.lblVendorName.Size = New System.Drawing.Size(104, 24)
        Me.lblVendorName.TabIndex = 9
        Me.lblVendorName.Text = "Vendor Name:"
        Appearance47.FontData.SizeInPoints = 10.0!
        Appearance47.ForeColorDisabled = System.Drawing.Color.Black
        Me.udeClaimDate.Appearance = Appearance47
        Me.udeClaimDate.DateTime = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.udeClaimDate.Enabled = False
        Me.udeClaimDate.Location = New System.Drawing.Point(551, 94)
        Me.udeClaimDate.Name = "udeClaimDate"
        Me.udeClaimDate.Size = New System.Drawing.Size(104, 24)
        Me.udeClaimDate.TabIndex = 14
        Me.udeClaimDate.Value = New Date(2011, 8, 17, 0, 0, 0, 0)
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblClaimDate.Appearance = Appearance48
        Me.lblClaimDate.Location = New System.Drawing.Point(439, 94)
        Me.lblClaimDate.Name = "lblClaimDate"
        Me.lblClaimDate.Size = New System.Drawing.Size(88, 24)
        Me.lblClaimDate.TabIndex = 20
        Me.lblClaimDate.Text = "Claim Date:"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblFundingSource.Appearance = Appearance49
        Me.lblFundingSource.Location = New System.Drawing.Point(8, 64)
        Me.lblFundingSource.Name = "lblFundingSource"
        Me.lblFundingSource.Size = New System.Drawing.Size(112, 24)
        Me.lblFundingSource.TabIndex = 5
        Me.lblFundingSource.Text = "Funding Source:"
        Me.uceClaimAmount.Location = New System.Drawing.Point(551, 64)
        Me.uceClaimAmount.MaskInput = ""
        Me.uceClaimAmount.Name = "uceClaimAmount"
        Me.uceClaimAmount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceClaimAmount.Size = New System.Drawing.Size(72, 24)
        Me.uceClaimAmount.TabIndex = 11
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblClaimAmount.Appearance = Appearance50
        Me.lblClaimAmount.Location = New System.Drawing.Point(439, 64)
        Me.lblClaimAmount.Name = "lblClaimAmount"
        Me.lblClaimAmount.Size = New System.Drawing.Size(96, 24)
        Me.lblClaimAmount.TabIndex = 18
        Me.lblClaimAmount.Text = "Claim Amount:"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblTypeofClaim.Appearance = Appearance51
        Me.lblTypeofClaim.Location = New System.Drawing.Point(8, 95)
        Me.lblTypeofClaim.Name = "lblTypeofClaim"
        Me.lblTypeofClaim.Size = New System.Drawing.Size(96, 24)
        Me.lblTypeofClaim.TabIndex = 7
        Me.lblTypeofClaim.Text = "Type of Claim:"
        Appearance52.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdAddClaim.Appearance = Appearance52
        Me.cmdAddClaim.Location = New System.Drawing.Point(586, 477)
        Me.cmdAddClaim.Name = "cmdAddClaim"
        Me.cmdAddClaim.Size = New System.Drawing.Size(128, 24)
        Me.cmdAddClaim.TabIndex = 19
        Me.cmdAddClaim.Text = "Add &Claim"
        Appearance53.ForeColorDisabled = System.Drawing.Color.Black
        Me.cmdRemoveClaim.Appearance = Appearance53
        Me.cmdRemoveClaim.Location = New System.Drawing.Point(720, 477)
        Me.cmdRemoveClaim.Name = "cmdRemoveClaim"
        Me.cmdRemoveClaim.Size = New System.Drawing.Size(128, 24)
        Me.cmdRemoveClaim.TabIndex = 20
        Me.cmdRemoveClaim.Text = "Remove Claim"
        Me.grdClaims.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance54.FontData.SizeInPoints = 8.0!
        Me.grdClaims.DisplayLayout.Appearance = Appearance54
        Me.grdClaims.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        NewBand6.AddButtonCaption = "Band 0"
        NewColumn7.DataType = GetType(Date)
        NewColumn7.Header.Caption = "Claim Date"
        NewColumn7.Width = 85
        NewColumn8.Header.Caption = "Vendor"
        NewColumn8.Width = 151
        NewColumn9.DataType = GetType(Decimal)
        NewColumn9.Format = "$#,##0.00"
        NewColumn9.Header.Caption = "Amount"
        NewColumn9.Width = 108
        NewColumn10.Header.Caption = "Fund Source"
        NewColumn10.Width = 172
        NewColumn11.DataType = GetType(Date)
        NewColumn11.Header.Caption = "Date Paid"
        NewColumn11.Width = 110
        NewColumn12.Header.Caption = "Account #"
        NewColumn12.Width = 193
        NewBand6.Columns.AddRange(New Object() {NewColumn7, NewColumn8, NewColumn9, NewColumn10, NewColumn11, NewColumn12})
        NewBand6.GroupHeadersVisible = False
        UltraGridGroup6.Key = "0"
        NewBand6.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup6})
        NewBand6.Indentation = 0
        NewBand6.ScrollTipField = "dteClaim"
        Me.grdClaims.DisplayLayout.BandsSerializer.Add(NewBand6)
        Appearance1.BackColor = System.Drawing.Color.LightGray
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdClaims.DisplayLayout.Override.ActiveRowAppearance = Appearance1
        Me.grdClaims.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdClaims.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
    End Sub

#End Region
End Class
