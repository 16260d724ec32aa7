Imports Infragistics.Win.UltraWinGrid

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim layout1 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout("test")
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim dteClaim As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteClaim")
        Dim VendorName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName")
        Dim ClaimAmount As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaimAmount")
        Dim FundName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FundName")
        Dim dtePaid As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dtePaid")
        Dim AccountNmbr As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountNmbr")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195513, 0, 0)
        Dim CodeDescription1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195513, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195513)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim EAPVendorKey As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EAPVendorKey", 0, Nothing, 38195523, 0, 0)
        Dim VendorName1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 1, Nothing, 38195523, 1, 0)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195523)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195523, 0, 0)
        Dim CodeDescription2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195523, 1, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195523)
        Dim layout2 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim CodeDescription3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim layout3 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim CodeDescription4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup5 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim band21 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim CodeKey5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195583, 0, 0)
        Dim CodeDescription5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195583, 1, 0)
        Dim UltraGridGroup6 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195583)
        Me.grdClaims.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdClaims.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdClaims.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdClaims.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdClaims.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdClaims.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdClaims.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdClaims.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdClaims.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        appearance1.FontData.SizeInPoints = 8.0!
        layout1.Appearance = appearance1
        layout1.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        dteClaim.Header.Caption = "Claim Date"
        dteClaim.Header.VisiblePosition = 0
        dteClaim.Width = 87
        VendorName.Header.Caption = "Vendor"
        VendorName.Header.VisiblePosition = 1
        VendorName.Width = 96
        ClaimAmount.Header.Caption = "Amount"
        ClaimAmount.Header.VisiblePosition = 2
        ClaimAmount.Width = 80
        FundName.Header.Caption = "Fund Source"
        FundName.Header.VisiblePosition = 3
        FundName.Width = 96
        dtePaid.Header.Caption = "Date Paid"
        dtePaid.Header.VisiblePosition = 4
        dtePaid.Width = 96
        AccountNmbr.Header.Caption = "Account #"
        AccountNmbr.Header.VisiblePosition = 5
        AccountNmbr.Width = 100
        Band0.Columns.AddRange(New Object() {dteClaim, VendorName, ClaimAmount, FundName, dtePaid, AccountNmbr})
        Band0.UseRowLayout = True
        layout1.BandsSerializer.Add(Band0)
        layout1.Key = "test"
        layout1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        layout1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        layout1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        layout1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        layout1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        layout1.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        layout1.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdClaims.Layouts.Add(layout1)
        Me.grdClaims.Location = New System.Drawing.Point(8, 273)
        Me.grdClaims.Name = "grdClaims"
        Me.grdClaims.Size = New System.Drawing.Size(840, 199)
        Me.grdClaims.TabIndex = 21
        Me.grdClaims.Text = "Claims Submitted"
        Appearance2.TextHAlignAsString = "Center"
        Me.lblClaims.Appearance = Appearance2
        Me.lblClaims.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaims.Location = New System.Drawing.Point(341, 0)
        Me.lblClaims.Name = "lblClaims"
        Me.lblClaims.Size = New System.Drawing.Size(168, 24)
        Me.lblClaims.TabIndex = 0
        Me.lblClaims.Text = "Claims"
        Me.tpcAdditionalInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSalvationArmy)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkEF_SP)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboMedSelectInfoFrom)
        Me.tpcAdditionalInfo.Controls.Add(Me.UltraLabel2)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFSS)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkIDA)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFoodPantry)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkFoodStamps)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboUtilityCo)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblUtilityCo)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboCIHeating)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIHeating)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboCIDwellingType)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIDwelling)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblCIOwnership)
        Me.tpcAdditionalInfo.Controls.Add(Me.cboOwnerInfo)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkMedSelectReturned)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkMedSelectReceive)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkECWorkshop)
        Me.tpcAdditionalInfo.Controls.Add(Me.lblAdditionalInfo)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSection8)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkCaseManagement)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkEmergencyShelter)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkWIC)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkChildScholarshipprogram)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkAddInfoHeadStart)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkWAPApp)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkSafetynet)
        Me.tpcAdditionalInfo.Controls.Add(Me.chkCCDF)
        Me.tpcAdditionalInfo.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAdditionalInfo.Name = "tpcAdditionalInfo"
        Me.tpcAdditionalInfo.Size = New System.Drawing.Size(855, 508)
        Me.chkSalvationArmy.Location = New System.Drawing.Point(504, 420)
        Me.chkSalvationArmy.Name = "chkSalvationArmy"
        Me.chkSalvationArmy.Size = New System.Drawing.Size(200, 20)
        Me.chkSalvationArmy.TabIndex = 203
        Me.chkSalvationArmy.Text = "Salvation Army"
        Me.chkEF_SP.Location = New System.Drawing.Point(504, 444)
        Me.chkEF_SP.Name = "chkEF_SP"
        Me.chkEF_SP.Size = New System.Drawing.Size(200, 20)
        Me.chkEF_SP.TabIndex = 202
        Me.chkEF_SP.Text = "EF&SP"
        appearance64.FontData.SizeInPoints = 10.0!
        appearance64.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMedSelectInfoFrom.Appearance = appearance64
        Me.cboMedSelectInfoFrom.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMedSelectInfoFrom.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band13.ColHeadersVisible = False
        CodeKey1.Hidden = True
        CodeKey1.Width = 12
        CodeDescription1.Width = 113
        band13.Columns.AddRange(New Object() {CodeKey1, CodeDescription1})
        band13.GroupHeadersVisible = False
        band13.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.cboMedSelectInfoFrom.DisplayLayout.BandsSerializer.Add(band13)
        Me.cboMedSelectInfoFrom.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboMedSelectInfoFrom.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMedSelectInfoFrom.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMedSelectInfoFrom.Location = New System.Drawing.Point(256, 348)
        Me.cboMedSelectInfoFrom.Name = "cboMedSelectInfoFrom"
        Me.cboMedSelectInfoFrom.Size = New System.Drawing.Size(144, 25)
        Me.cboMedSelectInfoFrom.TabIndex = 192
        Me.cboMedSelectInfoFrom.ValueMember = "CodeKey"
        Me.UltraLabel2.Location = New System.Drawing.Point(128, 348)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(128, 16)
        Me.UltraLabel2.TabIndex = 191
        Me.UltraLabel2.Text = "If yes, where from?"
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFSS.Appearance = Appearance3
        Me.chkFSS.Location = New System.Drawing.Point(32, 276)
        Me.chkFSS.Name = "chkFSS"
        Me.chkFSS.Size = New System.Drawing.Size(368, 20)
        Me.chkFSS.TabIndex = 187
        Me.chkFSS.Text = "Are you on the FSS. Program?"
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkIDA.Appearance = Appearance4
        Me.chkIDA.Location = New System.Drawing.Point(32, 252)
        Me.chkIDA.Name = "chkIDA"
        Me.chkIDA.Size = New System.Drawing.Size(368, 20)
        Me.chkIDA.TabIndex = 186
        Me.chkIDA.Text = "Do you have an I.D.A. Account?"
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFoodPantry.Appearance = Appearance5
        Me.chkFoodPantry.Location = New System.Drawing.Point(32, 228)
        Me.chkFoodPantry.Name = "chkFoodPantry"
        Me.chkFoodPantry.Size = New System.Drawing.Size(368, 20)
        Me.chkFoodPantry.TabIndex = 185
        Me.chkFoodPantry.Text = "Do you receive Food Pantry?"
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFoodStamps.Appearance = Appearance6
        Me.chkFoodStamps.Location = New System.Drawing.Point(32, 204)
        Me.chkFoodStamps.Name = "chkFoodStamps"
        Me.chkFoodStamps.Size = New System.Drawing.Size(368, 20)
        Me.chkFoodStamps.TabIndex = 184
        Me.chkFoodStamps.Text = "Do you receive Food Stamps?"
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboUtilityCo.Appearance = Appearance7
        Me.cboUtilityCo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboUtilityCo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band17.ColHeadersVisible = False
        EAPVendorKey.Hidden = True
        EAPVendorKey.Width = 108
        band17.Columns.AddRange(New Object() {EAPVendorKey, VendorName1})
        band17.GroupHeadersVisible = False
        band17.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboUtilityCo.DisplayLayout.BandsSerializer.Add(band17)
        Me.cboUtilityCo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboUtilityCo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboUtilityCo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboUtilityCo.Location = New System.Drawing.Point(142, 150)
        Me.cboUtilityCo.Name = "cboUtilityCo"
        Me.cboUtilityCo.Size = New System.Drawing.Size(247, 25)
        Me.cboUtilityCo.TabIndex = 183
        Me.cboUtilityCo.ValueMember = "EAPVendorKey"
        Me.lblUtilityCo.Location = New System.Drawing.Point(32, 159)
        Me.lblUtilityCo.Name = "lblUtilityCo"
        Me.lblUtilityCo.Size = New System.Drawing.Size(104, 16)
        Me.lblUtilityCo.TabIndex = 92
        Me.lblUtilityCo.Text = "Heating Vendor"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCIHeating.Appearance = Appearance8
        Me.cboCIHeating.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCIHeating.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band18.ColHeadersVisible = False
        CodeKey2.Hidden = True
        CodeKey2.Width = 111
        CodeDescription2.Width = 117
        band18.Columns.AddRange(New Object() {CodeKey2, CodeDescription2})
        band18.GroupHeadersVisible = False
        band18.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        Me.cboCIHeating.DisplayLayout.BandsSerializer.Add(band18)
        Me.cboCIHeating.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCIHeating.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCIHeating.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCIHeating.Layouts.Add(layout2)
        Me.cboCIHeating.Location = New System.Drawing.Point(142, 119)
        Me.cboCIHeating.Name = "cboCIHeating"
        Me.cboCIHeating.Size = New System.Drawing.Size(247, 25)
        Me.cboCIHeating.TabIndex = 182
        Me.cboCIHeating.ValueMember = "CodeKey"
        Me.lblCIHeating.Location = New System.Drawing.Point(32, 128)
        Me.lblCIHeating.Name = "lblCIHeating"
        Me.lblCIHeating.Size = New System.Drawing.Size(96, 16)
        Me.lblCIHeating.TabIndex = 90
        Me.lblCIHeating.Text = "Heating Fuel"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCIDwellingType.Appearance = Appearance9
        Me.cboCIDwellingType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCIDwellingType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band19.ColHeadersVisible = False
        CodeKey3.Hidden = True
        CodeKey3.Width = 111
        CodeDescription3.Width = 117
        band19.Columns.AddRange(New Object() {CodeKey3, CodeDescription3})
        band19.GroupHeadersVisible = False
        band19.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        Me.cboCIDwellingType.DisplayLayout.BandsSerializer.Add(band19)
        Me.cboCIDwellingType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCIDwellingType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCIDwellingType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCIDwellingType.Layouts.Add(layout3)
        Me.cboCIDwellingType.Location = New System.Drawing.Point(142, 88)
        Me.cboCIDwellingType.Name = "cboCIDwellingType"
        Me.cboCIDwellingType.Size = New System.Drawing.Size(247, 25)
        Me.cboCIDwellingType.TabIndex = 181
        Me.cboCIDwellingType.ValueMember = "CodeKey"
        Me.lblCIDwelling.Location = New System.Drawing.Point(32, 97)
        Me.lblCIDwelling.Name = "lblCIDwelling"
        Me.lblCIDwelling.Size = New System.Drawing.Size(96, 16)
        Me.lblCIDwelling.TabIndex = 85
        Me.lblCIDwelling.Text = "Dwelling Type"
        Me.lblCIOwnership.Location = New System.Drawing.Point(32, 66)
        Me.lblCIOwnership.Name = "lblCIOwnership"
        Me.lblCIOwnership.Size = New System.Drawing.Size(80, 16)
        Me.lblCIOwnership.TabIndex = 84
        Me.lblCIOwnership.Text = "Ownership"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboOwnerInfo.Appearance = Appearance10
        Me.cboOwnerInfo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboOwnerInfo.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band20.ColHeadersVisible = False
        CodeKey4.Hidden = True
        CodeKey4.Width = 118
        CodeDescription4.Width = 110
        band20.Columns.AddRange(New Object() {CodeKey4, CodeDescription4})
        band20.GroupHeadersVisible = False
        band20.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup5})
        Me.cboOwnerInfo.DisplayLayout.BandsSerializer.Add(band20)
        Me.cboOwnerInfo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboOwnerInfo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboOwnerInfo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboOwnerInfo.Location = New System.Drawing.Point(142, 57)
        Me.cboOwnerInfo.Name = "cboOwnerInfo"
        Me.cboOwnerInfo.Size = New System.Drawing.Size(247, 25)
        Me.cboOwnerInfo.TabIndex = 180
        Me.cboOwnerInfo.ValueMember = "CodeKey"
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMedSelectReturned.Appearance = Appearance11
        Me.chkMedSelectReturned.Location = New System.Drawing.Point(32, 372)
        Me.chkMedSelectReturned.Name = "chkMedSelectReturned"
        Me.chkMedSelectReturned.Size = New System.Drawing.Size(368, 20)
        Me.chkMedSelectReturned.TabIndex = 190
        Me.chkMedSelectReturned.Text = "Have you returned the information for Medicaid Select?"
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMedSelectReceive.Appearance = Appearance12
        Me.chkMedSelectReceive.Location = New System.Drawing.Point(32, 324)
        Me.chkMedSelectReceive.Name = "chkMedSelectReceive"
        Me.chkMedSelectReceive.Size = New System.Drawing.Size(368, 20)
        Me.chkMedSelectReceive.TabIndex = 189
        Me.chkMedSelectReceive.Text = "Have you received information about Medicaid Select?"
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkECWorkshop.Appearance = Appearance13
        Me.chkECWorkshop.Location = New System.Drawing.Point(32, 300)
        Me.chkECWorkshop.Name = "chkECWorkshop"
        Me.chkECWorkshop.Size = New System.Drawing.Size(368, 20)
        Me.chkECWorkshop.TabIndex = 188
        Me.chkECWorkshop.Text = "Have you attended our Energy Conservation Workshop?"
        Appearance73.TextHAlignAsString = "Center"
        Me.lblAdditionalInfo.Appearance = Appearance73
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(205, 0)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(440, 24)
        Me.lblAdditionalInfo.TabIndex = 29
        Me.lblAdditionalInfo.Text = "Additional Information for Initial Application for Services"
        Me.chkSection8.Location = New System.Drawing.Point(504, 324)
        Me.chkSection8.Name = "chkSection8"
        Me.chkSection8.Size = New System.Drawing.Size(200, 20)
        Me.chkSection8.TabIndex = 197
        Me.chkSection8.Text = "Section 8"
        Me.chkCaseManagement.Location = New System.Drawing.Point(504, 204)
        Me.chkCaseManagement.Name = "chkCaseManagement"
        Me.chkCaseManagement.Size = New System.Drawing.Size(200, 20)
        Me.chkCaseManagement.TabIndex = 196
        Me.chkCaseManagement.Text = "Case Management"
        Me.chkEmergencyShelter.Location = New System.Drawing.Point(504, 228)
        Me.chkEmergencyShelter.Name = "chkEmergencyShelter"
        Me.chkEmergencyShelter.Size = New System.Drawing.Size(200, 20)
        Me.chkEmergencyShelter.TabIndex = 193
        Me.chkEmergencyShelter.Text = "Emergency Shelter"
        Me.chkWIC.Location = New System.Drawing.Point(504, 348)
        Me.chkWIC.Name = "chkWIC"
        Me.chkWIC.Size = New System.Drawing.Size(200, 20)
        Me.chkWIC.TabIndex = 195
        Me.chkWIC.Text = "WIC"
        Me.chkChildScholarshipprogram.Location = New System.Drawing.Point(504, 252)
        Me.chkChildScholarshipprogram.Name = "chkChildScholarshipprogram"
        Me.chkChildScholarshipprogram.Size = New System.Drawing.Size(200, 20)
        Me.chkChildScholarshipprogram.TabIndex = 194
        Me.chkChildScholarshipprogram.Text = "Child Scholarship program"
        Me.chkAddInfoHeadStart.Location = New System.Drawing.Point(504, 396)
        Me.chkAddInfoHeadStart.Name = "chkAddInfoHeadStart"
        Me.chkAddInfoHeadStart.Size = New System.Drawing.Size(200, 20)
        Me.chkAddInfoHeadStart.TabIndex = 200
        Me.chkAddInfoHeadStart.Text = "Head Start"
        Me.chkWAPApp.Location = New System.Drawing.Point(504, 372)
        Me.chkWAPApp.Name = "chkWAPApp"
        Me.chkWAPApp.Size = New System.Drawing.Size(200, 20)
        Me.chkWAPApp.TabIndex = 201
        Me.chkWAPApp.Text = "Applied For Wap"
        Me.chkSafetynet.Location = New System.Drawing.Point(504, 276)
        Me.chkSafetynet.Name = "chkSafetynet"
        Me.chkSafetynet.Size = New System.Drawing.Size(200, 20)
        Me.chkSafetynet.TabIndex = 199
        Me.chkSafetynet.Text = "Safety Net"
        Me.chkCCDF.Location = New System.Drawing.Point(504, 300)
        Me.chkCCDF.Name = "chkCCDF"
        Me.chkCCDF.Size = New System.Drawing.Size(200, 20)
        Me.chkCCDF.TabIndex = 198
        Me.chkCCDF.Text = "CCDF"
        Me.tpcEnergyHousing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEnergyHousing.Controls.Add(Me.lblClientInfo)
        Me.tpcEnergyHousing.Controls.Add(Me.grpEnergyHousing)
        Me.tpcEnergyHousing.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEnergyHousing.Name = "tpcEnergyHousing"
        Me.tpcEnergyHousing.Size = New System.Drawing.Size(855, 508)
        appearance74.TextHAlignAsString = "Center"
        Me.lblClientInfo.Appearance = appearance74
        Me.lblClientInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientInfo.Location = New System.Drawing.Point(349, 0)
        Me.lblClientInfo.Name = "lblClientInfo"
        Me.lblClientInfo.Size = New System.Drawing.Size(152, 24)
        Me.lblClientInfo.TabIndex = 32
        Me.lblClientInfo.Text = "Client Information"
        Me.grpEnergyHousing.Controls.Add(Me.txtUtilityCompany)
        Me.grpEnergyHousing.Controls.Add(Me.txtWorkshopLocation)
        Me.grpEnergyHousing.Controls.Add(Me.lblWorkshopLocation)
        Me.grpEnergyHousing.Controls.Add(Me.uceDwellingMonthlyCost)
        Me.grpEnergyHousing.Controls.Add(Me.lblDwellingMonthlyCost)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingPaymentPaidConsistently)
        Me.grpEnergyHousing.Controls.Add(Me.chkReceivedAssistance)
        Me.grpEnergyHousing.Controls.Add(Me.chkAttendedEnergyConservationWorkshop)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingSafeAndSecure)
        Me.grpEnergyHousing.Controls.Add(Me.chkDwellingPreviouslyWeatherized)
        Me.grpEnergyHousing.Controls.Add(Me.lblIfNoSelect)
        Me.grpEnergyHousing.Controls.Add(Me.chkUtiltiesOn)
        Me.grpEnergyHousing.Location = New System.Drawing.Point(8, 32)
        Me.grpEnergyHousing.Name = "grpEnergyHousing"
        Me.grpEnergyHousing.Size = New System.Drawing.Size(648, 256)
        Me.grpEnergyHousing.TabIndex = 31
        Me.grpEnergyHousing.TabStop = False
        Me.grpEnergyHousing.Text = "ENERGY/HOUSING"
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtUtilityCompany.Appearance = Appearance14
        Me.txtUtilityCompany.Location = New System.Drawing.Point(448, 24)
        Me.txtUtilityCompany.Name = "txtUtilityCompany"
        Me.txtUtilityCompany.ReadOnly = True
        Me.txtUtilityCompany.Size = New System.Drawing.Size(144, 24)
        Me.txtUtilityCompany.TabIndex = 192
        Me.txtWorkshopLocation.Location = New System.Drawing.Point(168, 136)
        Me.txtWorkshopLocation.Name = "txtWorkshopLocation"
        Me.txtWorkshopLocation.Size = New System.Drawing.Size(424, 24)
        Me.txtWorkshopLocation.TabIndex = 196
        Me.lblWorkshopLocation.Location = New System.Drawing.Point(72, 139)
        Me.lblWorkshopLocation.Name = "lblWorkshopLocation"
        Me.lblWorkshopLocation.Size = New System.Drawing.Size(96, 16)
        Me.lblWorkshopLocation.TabIndex = 11
        Me.lblWorkshopLocation.Text = "If yes, where?"
        Me.uceDwellingMonthlyCost.FormatString = "$#,##0.00"
        Me.uceDwellingMonthlyCost.Location = New System.Drawing.Point(280, 224)
        Me.uceDwellingMonthlyCost.Name = "uceDwellingMonthlyCost"
        Me.uceDwellingMonthlyCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceDwellingMonthlyCost.Size = New System.Drawing.Size(100, 24)
        Me.uceDwellingMonthlyCost.TabIndex = 199
        Me.lblDwellingMonthlyCost.Location = New System.Drawing.Point(34, 224)
        Me.lblDwellingMonthlyCost.Name = "lblDwellingMonthlyCost"
        Me.lblDwellingMonthlyCost.Size = New System.Drawing.Size(239, 16)
        Me.lblDwellingMonthlyCost.TabIndex = 199
        Me.lblDwellingMonthlyCost.Text = "7.  What do you pay for rent/mortgage?"
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingPaymentPaidConsistently.Appearance = Appearance15
        Me.chkDwellingPaymentPaidConsistently.Location = New System.Drawing.Point(16, 192)
        Me.chkDwellingPaymentPaidConsistently.Name = "chkDwellingPaymentPaidConsistently"
        Me.chkDwellingPaymentPaidConsistently.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingPaymentPaidConsistently.TabIndex = 198
        Me.chkDwellingPaymentPaidConsistently.Text = "6.  Do you pay your rent/mortgage each month in full and on time?"
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkReceivedAssistance.Appearance = Appearance16
        Me.chkReceivedAssistance.Location = New System.Drawing.Point(16, 160)
        Me.chkReceivedAssistance.Name = "chkReceivedAssistance"
        Me.chkReceivedAssistance.Size = New System.Drawing.Size(488, 20)
        Me.chkReceivedAssistance.TabIndex = 197
        Me.chkReceivedAssistance.Text = "5.  Have you ever received utility assistance (EAP, Trustee)?"
        Appearance17.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendedEnergyConservationWorkshop.Appearance = Appearance17
        Me.chkAttendedEnergyConservationWorkshop.Enabled = False
        Me.chkAttendedEnergyConservationWorkshop.Location = New System.Drawing.Point(16, 112)
        Me.chkAttendedEnergyConservationWorkshop.Name = "chkAttendedEnergyConservationWorkshop"
        Me.chkAttendedEnergyConservationWorkshop.Size = New System.Drawing.Size(488, 20)
        Me.chkAttendedEnergyConservationWorkshop.TabIndex = 195
        Me.chkAttendedEnergyConservationWorkshop.TabStop = False
        Me.chkAttendedEnergyConservationWorkshop.Text = "4.  Have you ever attended a class or workshop about energy use?"
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingSafeAndSecure.Appearance = Appearance18
        Me.chkDwellingSafeAndSecure.Location = New System.Drawing.Point(16, 86)
        Me.chkDwellingSafeAndSecure.Name = "chkDwellingSafeAndSecure"
        Me.chkDwellingSafeAndSecure.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingSafeAndSecure.TabIndex = 194
        Me.chkDwellingSafeAndSecure.Text = "3.  Is the house you live in safe and secure (do all the doors; windows lock)?"
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDwellingPreviouslyWeatherized.Appearance = Appearance19
        Me.chkDwellingPreviouslyWeatherized.Location = New System.Drawing.Point(16, 56)
        Me.chkDwellingPreviouslyWeatherized.Name = "chkDwellingPreviouslyWeatherized"
        Me.chkDwellingPreviouslyWeatherized.Size = New System.Drawing.Size(488, 20)
        Me.chkDwellingPreviouslyWeatherized.TabIndex = 193
        Me.chkDwellingPreviouslyWeatherized.Text = "2.  Has your home been weatherized?"
        Me.lblIfNoSelect.Location = New System.Drawing.Point(272, 24)
        Me.lblIfNoSelect.Name = "lblIfNoSelect"
        Me.lblIfNoSelect.Size = New System.Drawing.Size(176, 16)
        Me.lblIfNoSelect.TabIndex = 2
        Me.lblIfNoSelect.Text = "If no, select utility company."
        Appearance20.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkUtiltiesOn.Appearance = Appearance20
        Me.chkUtiltiesOn.Location = New System.Drawing.Point(16, 24)
        Me.chkUtiltiesOn.Name = "chkUtiltiesOn"
        Me.chkUtiltiesOn.Size = New System.Drawing.Size(168, 20)
        Me.chkUtiltiesOn.TabIndex = 191
        Me.chkUtiltiesOn.Text = "1.  Are your Utilities on?"
        Me.tpcIncome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcIncome.Controls.Add(Me.grpIncomeEmployment)
        Me.tpcIncome.Controls.Add(Me.lblIncomeEmpl)
        Me.tpcIncome.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcIncome.Name = "tpcIncome"
        Me.tpcIncome.Size = New System.Drawing.Size(855, 508)
        Me.grpIncomeEmployment.Controls.Add(Me.cboAssistanceWhere)
        Me.grpIncomeEmployment.Controls.Add(Me.txtSpecialSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.txtLengthJob)
        Me.grpIncomeEmployment.Controls.Add(Me.lblSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.lblLengthJob)
        Me.grpIncomeEmployment.Controls.Add(Me.chkBenefits)
        Me.grpIncomeEmployment.Controls.Add(Me.opgWorking)
        Me.grpIncomeEmployment.Controls.Add(Me.lblAssistanceWhere)
        Me.grpIncomeEmployment.Controls.Add(Me.chkSpecialSkills)
        Me.grpIncomeEmployment.Controls.Add(Me.chkLackChildCareTrans)
        Me.grpIncomeEmployment.Controls.Add(Me.lblWorking)
        Me.grpIncomeEmployment.Controls.Add(Me.chkSeekAssistance)
        Me.grpIncomeEmployment.Controls.Add(Me.chkIncomeMeetsBasicExpenses)
        Me.grpIncomeEmployment.Controls.Add(Me.lblIncomeSource)
        Me.grpIncomeEmployment.Controls.Add(Me.txtIncome)
        Me.grpIncomeEmployment.Location = New System.Drawing.Point(16, 32)
        Me.grpIncomeEmployment.Name = "grpIncomeEmployment"
        Me.grpIncomeEmployment.Size = New System.Drawing.Size(812, 359)
        Me.grpIncomeEmployment.TabIndex = 33
        Me.grpIncomeEmployment.TabStop = False
        Me.grpIncomeEmployment.Text = "INCOME/EMPLOYMENT"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboAssistanceWhere.Appearance = Appearance21
        Me.cboAssistanceWhere.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboAssistanceWhere.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        band21.ColHeadersVisible = False
        CodeKey5.Hidden = True
        CodeKey5.Width = 12
        CodeDescription5.Width = 113
        band21.Columns.AddRange(New Object() {CodeKey5, CodeDescription5})
        band21.GroupHeadersVisible = False
        band21.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup6})
        Me.cboAssistanceWhere.DisplayLayout.BandsSerializer.Add(band21)
        Me.cboAssistanceWhere.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboAssistanceWhere.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboAssistanceWhere.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    End Sub

#End Region

End Class
