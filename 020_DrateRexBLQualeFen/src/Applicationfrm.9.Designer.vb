Partial Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        ' This method is required for the Windows Form Designer.
        ' Do not change it using the code editor.

        Dim _cboMembGender_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim _cboMembGender_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gender", 0, Nothing, 38195403, 0, 0)
        Dim _cboMembGender_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenderDescription", 1, Nothing, 38195403, 1, 0)
        Dim cboMembGender_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195403)
        Dim lblMembInsuranceType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim txtMembTotalAnnualIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembTotalIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembAnnualIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembIncomeCodes_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembEducation_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembDob_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembRace_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembGender_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAddMember_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnRemoveMember_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ugdMembers_DesignerDisplayLayout As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ugdMembers_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullNameReversed", 0, Nothing, 38195413, 0, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SSNMasked", 1, Nothing, 38195413, 1, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Column_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate", 2, Nothing, 38195413, 2, 0)
        Dim ugdMembers_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195413)
        Dim ugdMembers_DesignerDisplayLayout_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMembersTabTitle_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim uceTotalThisLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblGrandTotalIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel16_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIncomePeriod_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel13_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel11_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ucePaymentAmount_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNumPayments_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboIncomeType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboIncomeType_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195623, 0, 0)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195623, 1, 0)
        Dim cboIncomeType_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195623)
        Dim cboTimeType_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboTimeType_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeFrequencyKey", 0, Nothing, 38195623, 0, 0)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyDesc", 1, Nothing, 38195623, 1, 0)
        Dim cboTimeType_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195623)
        Dim cboMemberForIncome_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppMemberKey", 0, Nothing, 38195633, 0, 0)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 1, Nothing, 38195633, 1, 0)
        Dim cboMemberForIncome_DesignerDisplayLayout_Band_0_Group_0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195633)
        Dim UltraLabel18_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel20_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel21_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel24_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel26_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAddIncomeLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnRemoveIncomeLine_DesignerAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'cboMembGender
        '
        _cboMembGender_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        _cboMembGender_DesignerDisplayLayout_Band_0_Column_1.Width = 33
        _cboMembGender_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {_cboMembGender_DesignerDisplayLayout_Band_0_Column_0, _cboMembGender_DesignerDisplayLayout_Band_0_Column_1})
        _cboMembGender_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        _cboMembGender_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboMembGender_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboMembGender.DisplayLayout.BandsSerializer.Add(_cboMembGender_DesignerDisplayLayout_Band_0)
        Me.cboMembGender.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembGender.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembGender.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembGender.Location = New System.Drawing.Point(84, 77)
        Me.cboMembGender.Name = "cboMembGender"
        Me.cboMembGender.Size = New System.Drawing.Size(64, 25)
        Me.cboMembGender.TabIndex = 5
        Me.cboMembGender.ValueMember = "Gender"
        '
        'lblMembInsuranceType
        '
        lblMembInsuranceType_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembInsuranceType.Appearance = lblMembInsuranceType_DesignerAppearance
        Me.lblMembInsuranceType.Location = New System.Drawing.Point(219, 137)
        Me.lblMembInsuranceType.Name = "lblMembInsuranceType"
        Me.lblMembInsuranceType.Size = New System.Drawing.Size(100, 24)
        Me.lblMembInsuranceType.TabIndex = 28
        Me.lblMembInsuranceType.Text = "Insurance Type"
        '
        'txtMembTotalAnnualIncome
        '
        txtMembTotalAnnualIncome_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        txtMembTotalAnnualIncome_DesignerAppearance.TextHAlignAsString = "Right"
        Me.txtMembTotalAnnualIncome.Appearance = txtMembTotalAnnualIncome_DesignerAppearance
        Me.txtMembTotalAnnualIncome.Enabled = False
        Me.txtMembTotalAnnualIncome.FormatString = "$#,##0.00"
        Me.txtMembTotalAnnualIncome.Location = New System.Drawing.Point(216, 258)
        Me.txtMembTotalAnnualIncome.Name = "txtMembTotalAnnualIncome"
        Me.txtMembTotalAnnualIncome.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMembTotalAnnualIncome.Size = New System.Drawing.Size(102, 24)
        Me.txtMembTotalAnnualIncome.TabIndex = 21
        Me.txtMembTotalAnnualIncome.TabStop = False
        '
        'txtMembSSN
        '
        Me.txtMembSSN.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembSSN.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtMembSSN.InputMask = "999-99-9999"
        Me.txtMembSSN.Location = New System.Drawing.Point(641, 47)
        Me.txtMembSSN.Name = "txtMembSSN"
        Me.txtMembSSN.PromptChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMembSSN.Size = New System.Drawing.Size(92, 23)
        Me.txtMembSSN.TabIndex = 4
        '
        'lblMembSSN
        '
        Me.lblMembSSN.Location = New System.Drawing.Point(641, 31)
        Me.lblMembSSN.Name = "lblMembSSN"
        Me.lblMembSSN.Size = New System.Drawing.Size(40, 16)
        Me.lblMembSSN.TabIndex = 8
        Me.lblMembSSN.Text = "SSN"
        '
        'lblMembTotalIncome
        '
        lblMembTotalIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembTotalIncome.Appearance = lblMembTotalIncome_DesignerAppearance
        Me.lblMembTotalIncome.Location = New System.Drawing.Point(12, 258)
        Me.lblMembTotalIncome.Name = "lblMembTotalIncome"
        Me.lblMembTotalIncome.Size = New System.Drawing.Size(200, 24)
        Me.lblMembTotalIncome.TabIndex = 26
        Me.lblMembTotalIncome.Text = "Household Total Annual Income"
        '
        'lblMembAnnualIncome
        '
        lblMembAnnualIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembAnnualIncome.Appearance = lblMembAnnualIncome_DesignerAppearance
        Me.lblMembAnnualIncome.Location = New System.Drawing.Point(12, 228)
        Me.lblMembAnnualIncome.Name = "lblMembAnnualIncome"
        Me.lblMembAnnualIncome.Size = New System.Drawing.Size(96, 24)
        Me.lblMembAnnualIncome.TabIndex = 23
        Me.lblMembAnnualIncome.Text = "Annual Income"
        '
        'lblMembIncomeCodes
        '
        lblMembIncomeCodes_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembIncomeCodes.Appearance = lblMembIncomeCodes_DesignerAppearance
        Me.lblMembIncomeCodes.Location = New System.Drawing.Point(12, 167)
        Me.lblMembIncomeCodes.Name = "lblMembIncomeCodes"
        Me.lblMembIncomeCodes.Size = New System.Drawing.Size(104, 24)
        Me.lblMembIncomeCodes.TabIndex = 21
        Me.lblMembIncomeCodes.Text = "Income Code(s)"
        '
        'lblMembEducation
        '
        lblMembEducation_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembEducation.Appearance = lblMembEducation_DesignerAppearance
        Me.lblMembEducation.Location = New System.Drawing.Point(12, 289)
        Me.lblMembEducation.Name = "lblMembEducation"
        Me.lblMembEducation.Size = New System.Drawing.Size(160, 24)
        Me.lblMembEducation.TabIndex = 17
        Me.lblMembEducation.Text = "School Years Completed"
        '
        'lblMembDob
        '
        lblMembDob_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembDob.Appearance = lblMembDob_DesignerAppearance
        Me.lblMembDob.Location = New System.Drawing.Point(12, 107)
        Me.lblMembDob.Name = "lblMembDob"
        Me.lblMembDob.Size = New System.Drawing.Size(64, 24)
        Me.lblMembDob.TabIndex = 14
        Me.lblMembDob.Text = "DOB/Age"
        '
        'lblMembRace
        '
        lblMembRace_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembRace.Appearance = lblMembRace_DesignerAppearance
        Me.lblMembRace.Location = New System.Drawing.Point(269, 77)
        Me.lblMembRace.Name = "lblMembRace"
        Me.lblMembRace.Size = New System.Drawing.Size(40, 24)
        Me.lblMembRace.TabIndex = 12
        Me.lblMembRace.Text = "Race"
        '
        'lblMembGender
        '
        lblMembGender_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblMembGender.Appearance = lblMembGender_DesignerAppearance
        Me.lblMembGender.Location = New System.Drawing.Point(12, 77)
        Me.lblMembGender.Name = "lblMembGender"
        Me.lblMembGender.Size = New System.Drawing.Size(56, 24)
        Me.lblMembGender.TabIndex = 10
        Me.lblMembGender.Text = "Gender"
        '
        'txtMembSuffix
        '
        Me.txtMembSuffix.Location = New System.Drawing.Point(561, 47)
        Me.txtMembSuffix.MaxLength = 5
        Me.txtMembSuffix.Name = "txtMembSuffix"
        Me.txtMembSuffix.Size = New System.Drawing.Size(40, 24)
        Me.txtMembSuffix.TabIndex = 3
        '
        'lblMembSuffix
        '
        Me.lblMembSuffix.Location = New System.Drawing.Point(561, 31)
        Me.lblMembSuffix.Name = "lblMembSuffix"
        Me.lblMembSuffix.Size = New System.Drawing.Size(40, 16)
        Me.lblMembSuffix.TabIndex = 6
        Me.lblMembSuffix.Text = "Suffix"
        '
        'txtMembMI
        '
        Me.txtMembMI.Location = New System.Drawing.Point(525, 47)
        Me.txtMembMI.MaxLength = 1
        Me.txtMembMI.Name = "txtMembMI"
        Me.txtMembMI.Size = New System.Drawing.Size(24, 24)
        Me.txtMembMI.TabIndex = 2
        '
        'lblMembMI
        '
        Me.lblMembMI.Location = New System.Drawing.Point(525, 31)
        Me.lblMembMI.Name = "lblMembMI"
        Me.lblMembMI.Size = New System.Drawing.Size(24, 16)
        Me.lblMembMI.TabIndex = 4
        Me.lblMembMI.Text = "MI"
        '
        'txtMembFirstName
        '
        Me.txtMembFirstName.Location = New System.Drawing.Point(309, 47)
        Me.txtMembFirstName.MaxLength = 100
        Me.txtMembFirstName.Name = "txtMembFirstName"
        Me.txtMembFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtMembFirstName.TabIndex = 1
        '
        'lblMembFirstName
        '
        Me.lblMembFirstName.Location = New System.Drawing.Point(309, 31)
        Me.lblMembFirstName.Name = "lblMembFirstName"
        Me.lblMembFirstName.Size = New System.Drawing.Size(88, 16)
        Me.lblMembFirstName.TabIndex = 2
        Me.lblMembFirstName.Text = "First Name"
        '
        'txtMembLastName
        '
        Me.txtMembLastName.Location = New System.Drawing.Point(52, 47)
        Me.txtMembLastName.MaxLength = 100
        Me.txtMembLastName.Name = "txtMembLastName"
        Me.txtMembLastName.Size = New System.Drawing.Size(200, 24)
        Me.txtMembLastName.TabIndex = 0
        '
        'lblMembLastName
        '
        Me.lblMembLastName.Location = New System.Drawing.Point(52, 31)
        Me.lblMembLastName.Name = "lblMembLastName"
        Me.lblMembLastName.Size = New System.Drawing.Size(88, 16)
        Me.lblMembLastName.TabIndex = 0
        Me.lblMembLastName.Text = "Last Name"
        '
        'btnAddMember
        '
        btnAddMember_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnAddMember.Appearance = btnAddMember_DesignerAppearance
        Me.btnAddMember.Location = New System.Drawing.Point(12, 319)
        Me.btnAddMember.Name = "btnAddMember"
        Me.btnAddMember.Size = New System.Drawing.Size(128, 24)
        Me.btnAddMember.TabIndex = 23
        Me.btnAddMember.Text = "Add &Member"
        '
        'btnRemoveMember
        '
        btnRemoveMember_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnRemoveMember.Appearance = btnRemoveMember_DesignerAppearance
        Me.btnRemoveMember.Location = New System.Drawing.Point(146, 319)
        Me.btnRemoveMember.Name = "btnRemoveMember"
        Me.btnRemoveMember.Size = New System.Drawing.Size(128, 24)
        Me.btnRemoveMember.TabIndex = 24
        Me.btnRemoveMember.Text = "Remove Member"
        '
        'ugdMembers
        '
        Me.ugdMembers.Cursor = System.Windows.Forms.Cursors.Hand
        ugdMembers_DesignerDisplayLayout.FontData.SizeInPoints = 8.0!
        Me.ugdMembers.DisplayLayout.Appearance = ugdMembers_DesignerDisplayLayout
        Me.ugdMembers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ugdMembers_DesignerDisplayLayout_Band_0.AddButtonCaption = "Band 0"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_0.Header.Caption = "Name"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_0.Width = 302
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Format = "###-##-####"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Header.Caption = "SSN"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_1.Width = 194
        ugdMembers_DesignerDisplayLayout_Band_0_Column_3.Header.Caption = "DOB"
        ugdMembers_DesignerDisplayLayout_Band_0_Column_3.Width = 148
        ugdMembers_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {ugdMembers_DesignerDisplayLayout_Band_0_Column_0, ugdMembers_DesignerDisplayLayout_Band_0_Column_1, ugdMembers_DesignerDisplayLayout_Band_0_Column_3})
        ugdMembers_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        ugdMembers_DesignerDisplayLayout_Band_0_Group_0.Key = "NewGroup0"
        ugdMembers_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {ugdMembers_DesignerDisplayLayout_Band_0_Group_0})
        ugdMembers_DesignerDisplayLayout_Band_0.Indentation = 0
        ugdMembers_DesignerDisplayLayout_Band_0.ScrollTipField = "FullNameReversed"
        Me.ugdMembers.DisplayLayout.BandsSerializer.Add(ugdMembers_DesignerDisplayLayout_Band_0)
        ugdMembers_DesignerDisplayLayout_Appearance.BackColor = System.Drawing.Color.LightGray
        ugdMembers_DesignerDisplayLayout_Appearance.ForeColor = System.Drawing.Color.Black
        ugdMembers_DesignerDisplayLayout_Appearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.ugdMembers.DisplayLayout.Override.ActiveRowAppearance = ugdMembers_DesignerDisplayLayout_Appearance
        Me.ugdMembers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugdMembers.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ugdMembers.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.ugdMembers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugdMembers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugdMembers.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.ugdMembers.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugdMembers.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugdMembers.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ugdMembers.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugdMembers.Location = New System.Drawing.Point(8, 351)
        Me.ugdMembers.Name = "ugdMembers"
        Me.ugdMembers.Size = New System.Drawing.Size(665, 150)
        Me.ugdMembers.TabIndex = 25
        Me.ugdMembers.Text = "Application Members"
        '
        'lblMembersTabTitle
        '
        lblMembersTabTitle_DesignerAppearance.TextHAlignAsString = "Center"
        Me.lblMembersTabTitle.Appearance = lblMembersTabTitle_DesignerAppearance
        Me.lblMembersTabTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMembersTabTitle.Location = New System.Drawing.Point(341, 3)
        Me.lblMembersTabTitle.Name = "lblMembersTabTitle"
        Me.lblMembersTabTitle.Size = New System.Drawing.Size(168, 24)
        Me.lblMembersTabTitle.TabIndex = 26
        Me.lblMembersTabTitle.Text = "Application Members"
        '
        'tpcIncomeCalculator
        '
        Me.tpcIncomeCalculator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcIncomeCalculator.Controls.Add(Me.eIncomeCalculator)
        Me.tpcIncomeCalculator.Controls.Add(Me.uceActualValueHidden)
        Me.tpcIncomeCalculator.Controls.Add(Me.uceTotalThisLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblGrandTotalIncome)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel16)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel13)
        Me.tpcIncomeCalculator.Controls.Add(Me.txtIncomeDescription)
        Me.tpcIncomeCalculator.Controls.Add(Me.dteEndIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel11)
        Me.tpcIncomeCalculator.Controls.Add(Me.uneTimeFrame)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel10)
        Me.tpcIncomeCalculator.Controls.Add(Me.uneHowOften)
        Me.tpcIncomeCalculator.Controls.Add(Me.ucePaymentAmount)
        Me.tpcIncomeCalculator.Controls.Add(Me.dteStartIncomePeriod)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblNumPayments)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboIncomeType)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboTimeType)
        Me.tpcIncomeCalculator.Controls.Add(Me.cboMemberForIncome)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel18)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel20)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel21)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel24)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel26)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel29)
        Me.tpcIncomeCalculator.Controls.Add(Me.UltraLabel30)
        Me.tpcIncomeCalculator.Controls.Add(Me.btnAddIncomeLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.btnRemoveIncomeLine)
        Me.tpcIncomeCalculator.Controls.Add(Me.grdIncomeDetails)
        Me.tpcIncomeCalculator.Controls.Add(Me.lblIncomeCalculatorTitle)
        Me.tpcIncomeCalculator.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcIncomeCalculator.Name = "tpcIncomeCalculator"
        Me.tpcIncomeCalculator.Size = New System.Drawing.Size(855, 508)
        '
        'eIncomeCalculator
        '
        Me.eIncomeCalculator.BorderStyle = Infragistics.Win.UIElementBorderStyle.Underline
        Me.eIncomeCalculator.Location = New System.Drawing.Point(675, 32)
        Me.eIncomeCalculator.Name = "eIncomeCalculator"
        Me.eIncomeCalculator.Size = New System.Drawing.Size(171, 178)
        Me.eIncomeCalculator.TabIndex = 15
        Me.eIncomeCalculator.Text = "0."
        '
        'uceActualValueHidden
        '
        Me.uceActualValueHidden.Location = New System.Drawing.Point(592, 149)
        Me.uceActualValueHidden.Name = "uceActualValueHidden"
        Me.uceActualValueHidden.ReadOnly = True
        Me.uceActualValueHidden.Size = New System.Drawing.Size(48, 24)
        Me.uceActualValueHidden.TabIndex = 10
        Me.uceActualValueHidden.Visible = False
        '
        'uceTotalThisLine
        '
        uceTotalThisLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.uceTotalThisLine.Appearance = uceTotalThisLine_DesignerAppearance
        Me.uceTotalThisLine.FormatString = "$#####0.00"
        Me.uceTotalThisLine.Location = New System.Drawing.Point(496, 149)
        Me.uceTotalThisLine.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.uceTotalThisLine.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uceTotalThisLine.Name = "uceTotalThisLine"
        Me.uceTotalThisLine.Size = New System.Drawing.Size(88, 24)
        Me.uceTotalThisLine.TabIndex = 9
        '
        'lblGrandTotalIncome
        '
        lblGrandTotalIncome_DesignerAppearance.BorderColor = System.Drawing.SystemColors.GrayText
        lblGrandTotalIncome_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblGrandTotalIncome.Appearance = lblGrandTotalIncome_DesignerAppearance
        Me.lblGrandTotalIncome.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblGrandTotalIncome.Location = New System.Drawing.Point(723, 469)
        Me.lblGrandTotalIncome.Name = "lblGrandTotalIncome"
        Me.lblGrandTotalIncome.Size = New System.Drawing.Size(112, 23)
        Me.lblGrandTotalIncome.TabIndex = 16
        '
        'UltraLabel16
        '
        UltraLabel16_DesignerAppearance.TextHAlignAsString = "Right"
        UltraLabel16_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = UltraLabel16_DesignerAppearance
        Me.UltraLabel16.Location = New System.Drawing.Point(579, 469)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel16.TabIndex = 24
        Me.UltraLabel16.Text = "Grand Total Income"
        '
        'lblIncomePeriod
        '
        lblIncomePeriod_DesignerAppearance.FontData.BoldAsString = "True"
        lblIncomePeriod_DesignerAppearance.TextHAlignAsString = "Center"
        lblIncomePeriod_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblIncomePeriod.Appearance = lblIncomePeriod_DesignerAppearance
        Me.lblIncomePeriod.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblIncomePeriod.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIncomePeriod.Location = New System.Drawing.Point(374, 32)
        Me.lblIncomePeriod.Name = "lblIncomePeriod"
        Me.lblIncomePeriod.Size = New System.Drawing.Size(296, 37)
        Me.lblIncomePeriod.TabIndex = 27
        Me.lblIncomePeriod.Text = "Income Period 08/22/2009 to 08/21/2010"
        '
        'UltraLabel13
        '
        UltraLabel13_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = UltraLabel13_DesignerAppearance
        Me.UltraLabel13.Location = New System.Drawing.Point(360, 149)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel13.TabIndex = 17
        Me.UltraLabel13.Text = "Income, this Item"
        '
        'txtIncomeDescription
        '
        Me.txtIncomeDescription.Location = New System.Drawing.Point(102, 190)
        Me.txtIncomeDescription.MaxLength = 100
        Me.txtIncomeDescription.Name = "txtIncomeDescription"
        Me.txtIncomeDescription.Size = New System.Drawing.Size(298, 24)
        Me.txtIncomeDescription.TabIndex = 11
        '
        'dteEndIncomePeriod
        '
        Me.dteEndIncomePeriod.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteEndIncomePeriod.Location = New System.Drawing.Point(254, 111)
        Me.dteEndIncomePeriod.Name = "dteEndIncomePeriod"
        Me.dteEndIncomePeriod.Size = New System.Drawing.Size(96, 23)
        Me.dteEndIncomePeriod.TabIndex = 6
        Me.dteEndIncomePeriod.Text = "//"
        '
        'UltraLabel11
        '
        UltraLabel11_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = UltraLabel11_DesignerAppearance
        Me.UltraLabel11.Location = New System.Drawing.Point(206, 113)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(40, 18)
        Me.UltraLabel11.TabIndex = 11
        Me.UltraLabel11.Text = "thru"
        '
        'uneTimeFrame
        '
        Me.uneTimeFrame.FormatString = "##0.00"
        Me.uneTimeFrame.Location = New System.Drawing.Point(414, 76)
        Me.uneTimeFrame.MaxValue = 366
        Me.uneTimeFrame.MinValue = 1
        Me.uneTimeFrame.Name = "uneTimeFrame"
        Me.uneTimeFrame.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.uneTimeFrame.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneTimeFrame.Size = New System.Drawing.Size(56, 24)
        Me.uneTimeFrame.TabIndex = 3
        Me.uneTimeFrame.Value = 1.0R
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(334, 80)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(80, 18)
        Me.UltraLabel10.TabIndex = 6
        Me.UltraLabel10.Text = "times every"
        '
        'uneHowOften
        '
        Me.uneHowOften.FormatString = "##0.00"
        Me.uneHowOften.Location = New System.Drawing.Point(254, 76)
        Me.uneHowOften.MaxValue = 366
        Me.uneHowOften.MinValue = 1
        Me.uneHowOften.Name = "uneHowOften"
        Me.uneHowOften.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.uneHowOften.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneHowOften.Size = New System.Drawing.Size(56, 24)
        Me.uneHowOften.TabIndex = 2
        Me.uneHowOften.Value = 1.0R
        '
        'ucePaymentAmount
        '
        ucePaymentAmount_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.ucePaymentAmount.Appearance = ucePaymentAmount_DesignerAppearance
        Me.ucePaymentAmount.FormatString = "$#####0.00"
        Me.ucePaymentAmount.Location = New System.Drawing.Point(102, 76)
        Me.ucePaymentAmount.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.ucePaymentAmount.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ucePaymentAmount.Name = "ucePaymentAmount"
        Me.ucePaymentAmount.Size = New System.Drawing.Size(96, 24)
        Me.ucePaymentAmount.TabIndex = 1
        '
        'dteStartIncomePeriod
        '
        Me.dteStartIncomePeriod.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteStartIncomePeriod.Location = New System.Drawing.Point(102, 111)
        Me.dteStartIncomePeriod.Name = "dteStartIncomePeriod"
        Me.dteStartIncomePeriod.Size = New System.Drawing.Size(96, 23)
        Me.dteStartIncomePeriod.TabIndex = 5
        Me.dteStartIncomePeriod.Text = "//"
        '
        'lblNumPayments
        '
        lblNumPayments_DesignerAppearance.BorderColor = System.Drawing.SystemColors.GrayText
        lblNumPayments_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.lblNumPayments.Appearance = lblNumPayments_DesignerAppearance
        Me.lblNumPayments.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Underline
        Me.lblNumPayments.Location = New System.Drawing.Point(494, 111)
        Me.lblNumPayments.Name = "lblNumPayments"
        Me.lblNumPayments.Size = New System.Drawing.Size(88, 23)
        Me.lblNumPayments.TabIndex = 7
        '
        'cboIncomeType
        '
        cboIncomeType_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboIncomeType_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboIncomeType.Appearance = cboIncomeType_DesignerAppearance
        Me.cboIncomeType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboIncomeType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboIncomeType_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboIncomeType_DesignerDisplayLayout_Band_0_Column_1.Width = 209
        cboIncomeType_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboIncomeType_DesignerDisplayLayout_Band_0_Column_0, cboIncomeType_DesignerDisplayLayout_Band_0_Column_1})
        cboIncomeType_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboIncomeType_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboIncomeType_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboIncomeType.DisplayLayout.BandsSerializer.Add(cboIncomeType_DesignerDisplayLayout_Band_0)
        Me.cboIncomeType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboIncomeType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboIncomeType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboIncomeType.Location = New System.Drawing.Point(104, 149)
        Me.cboIncomeType.Name = "cboIncomeType"
        Me.cboIncomeType.Size = New System.Drawing.Size(240, 25)
        Me.cboIncomeType.TabIndex = 8
        Me.cboIncomeType.ValueMember = "CodeKey"
        '
        'cboTimeType
        '
        cboTimeType_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboTimeType_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboTimeType.Appearance = cboTimeType_DesignerAppearance
        Me.cboTimeType.AutoSize = False
        Me.cboTimeType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboTimeType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboTimeType_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboTimeType_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboTimeType_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboTimeType_DesignerDisplayLayout_Band_0_Column_1.Width = 105
        cboTimeType_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboTimeType_DesignerDisplayLayout_Band_0_Column_0, cboTimeType_DesignerDisplayLayout_Band_0_Column_1})
        cboTimeType_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboTimeType_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboTimeType_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboTimeType.DisplayLayout.BandsSerializer.Add(cboTimeType_DesignerDisplayLayout_Band_0)
        Me.cboTimeType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboTimeType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboTimeType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboTimeType.Location = New System.Drawing.Point(470, 76)
        Me.cboTimeType.Name = "cboTimeType"
        Me.cboTimeType.Size = New System.Drawing.Size(136, 24)
        Me.cboTimeType.TabIndex = 4
        Me.cboTimeType.ValueMember = "IncomeFrequencyKey"
        '
        'cboMemberForIncome
        '
        cboMemberForIncome_DesignerAppearance.FontData.SizeInPoints = 10.0!
        cboMemberForIncome_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMemberForIncome.Appearance = cboMemberForIncome_DesignerAppearance
        Me.cboMemberForIncome.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMemberForIncome.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        cboMemberForIncome_DesignerDisplayLayout_Band_0.ColHeadersVisible = False
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0.Hidden = True
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0.Width = 12
        cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1.Width = 235
        cboMemberForIncome_DesignerDisplayLayout_Band_0.Columns.AddRange(New Object() {cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_0, cboMemberForIncome_DesignerDisplayLayout_Band_0_Column_1})
        cboMemberForIncome_DesignerDisplayLayout_Band_0.GroupHeadersVisible = False
        cboMemberForIncome_DesignerDisplayLayout_Band_0.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {cboMemberForIncome_DesignerDisplayLayout_Band_0_Group_0})
        Me.cboMemberForIncome.DisplayLayout.BandsSerializer.Add(cboMemberForIncome_DesignerDisplayLayout_Band_0)
        Me.cboMemberForIncome.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMemberForIncome.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMemberForIncome.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMemberForIncome.Location = New System.Drawing.Point(102, 40)
        Me.cboMemberForIncome.Name = "cboMemberForIncome"
        Me.cboMemberForIncome.Size = New System.Drawing.Size(266, 25)
        Me.cboMemberForIncome.TabIndex = 0
        Me.cboMemberForIncome.ValueMember = "AppMemberKey"
        '
        'UltraLabel18
        '
        UltraLabel18_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = UltraLabel18_DesignerAppearance
        Me.UltraLabel18.Location = New System.Drawing.Point(8, 151)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(88, 18)
        Me.UltraLabel18.TabIndex = 15
        Me.UltraLabel18.Text = "Income Type"
        '
        'UltraLabel20
        '
        UltraLabel20_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = UltraLabel20_DesignerAppearance
        Me.UltraLabel20.Location = New System.Drawing.Point(8, 192)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(80, 18)
        Me.UltraLabel20.TabIndex = 19
        Me.UltraLabel20.Text = "Description"
        '
        'UltraLabel21
        '
        UltraLabel21_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = UltraLabel21_DesignerAppearance
        Me.UltraLabel21.Location = New System.Drawing.Point(358, 111)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(136, 18)
        Me.UltraLabel21.TabIndex = 13
        Me.UltraLabel21.Text = "Number of Payments"
        '
        'UltraLabel24
        '
        UltraLabel24_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = UltraLabel24_DesignerAppearance
        Me.UltraLabel24.Location = New System.Drawing.Point(8, 115)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel24.TabIndex = 9
        Me.UltraLabel24.Text = "Starting"
        '
        'UltraLabel26
        '
        UltraLabel26_DesignerAppearance.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = UltraLabel26_DesignerAppearance
        Me.UltraLabel26.Location = New System.Drawing.Point(8, 42)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = "Member"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(206, 80)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(40, 18)
        Me.UltraLabel29.TabIndex = 4
        Me.UltraLabel29.Text = "Paid"
        '
        'UltraLabel30
        '
        Me.UltraLabel30.Location = New System.Drawing.Point(6, 82)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(78, 18)
        Me.UltraLabel30.TabIndex = 2
        Me.UltraLabel30.Text = "Payment of"
        '
        'btnAddIncomeLine
        '
        btnAddIncomeLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnAddIncomeLine.Appearance = btnAddIncomeLine_DesignerAppearance
        Me.btnAddIncomeLine.Location = New System.Drawing.Point(416, 190)
        Me.btnAddIncomeLine.Name = "btnAddIncomeLine"
        Me.btnAddIncomeLine.Size = New System.Drawing.Size(80, 24)
        Me.btnAddIncomeLine.TabIndex = 12
        Me.btnAddIncomeLine.Text = "Add to list"
        '
        'btnRemoveIncomeLine
        '
        btnRemoveIncomeLine_DesignerAppearance.ForeColorDisabled = System.Drawing.Color.Black
        Me.btnRemoveIncomeLine.Appearance = btnRemoveIncomeLine_DesignerAppearance
        Me.btnRemoveIncomeLine.Location = New System.Drawing.Point(504, 190)
        Me.btnRemoveIncomeLine.Name = "btnRemoveIncomeLine"
        Me.btnRemoveIncomeLine.Size = New System.Drawing.Size(72, 24)
        Me.btnRemoveIncomeLine.TabIndex = 13
        Me.btnRemoveIncomeLine.Text = "Remove"
    End Sub

#End Region

End Class
