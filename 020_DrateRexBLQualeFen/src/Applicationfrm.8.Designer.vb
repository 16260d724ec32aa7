Imports DrateRex.BL.WelleFen
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 0, Nothing, 38195413, 3, 0)
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationMembertoAgencyRelationshipKey", 1, Nothing, 38195413, 0, 0)
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MembertoAgencyRelationshipCode", 2, Nothing, 38195413, 1, 0)
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppMemberKey", 3, Nothing, 38195413, 2, 0)
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RelationshipDesc", 4, Nothing, 38195413, 4, 0)
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsSelected", 5, Nothing, 38195413, 5, 0)
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListOrder", 6, Nothing, 38195413, 6, 0)
        Dim UltraGridGroup10 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195413)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton("MembEditorButton")
        Dim DropDownEditorButton1 As Infragistics.Win.UltraWinEditors.DropDownEditorButton = New Infragistics.Win.UltraWinEditors.DropDownEditorButton("MembCalculator")
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn502 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195383, 0, 0)
        Dim UltraGridColumn503 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195383, 1, 0)
        Dim UltraGridGroup21 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195383)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand154 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1757 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195393, 0, 0)
        Dim UltraGridColumn1758 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195393, 1, 0)
        Dim UltraGridGroup162 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195393)
        Dim Appearance20229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand155 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1759 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195393, 0, 0)
        Dim UltraGridColumn1760 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195393, 1, 0)
        Dim UltraGridGroup163 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195393)
        Dim Appearance20230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.lblCongressionalDistrict.Text = "Cong Dist"
        '
        'txtPhoneType
        '
        Me.txtPhoneType.Location = New System.Drawing.Point(286, 269)
        Me.txtPhoneType.MaxLength = 20
        Me.txtPhoneType.Name = "txtPhoneType"
        Me.txtPhoneType.Size = New System.Drawing.Size(335, 24)
        Me.txtPhoneType.TabIndex = 22
        '
        'lblPhoneType
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblPhoneType.Appearance = Appearance6
        Me.lblPhoneType.Location = New System.Drawing.Point(238, 269)
        Me.lblPhoneType.Name = "lblPhoneType"
        Me.lblPhoneType.Size = New System.Drawing.Size(40, 24)
        Me.lblPhoneType.TabIndex = 30
        Me.lblPhoneType.Text = "Type"
        '
        'mskPhone
        '
        Me.mskPhone.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.mskPhone.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[String]
        Me.mskPhone.InputMask = "(999)999-9999"
        Me.mskPhone.Location = New System.Drawing.Point(86, 269)
        Me.mskPhone.Name = "mskPhone"
        Me.mskPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mskPhone.Size = New System.Drawing.Size(112, 23)
        Me.mskPhone.TabIndex = 21
        Me.mskPhone.Text = "()-"
        '
        'lblPhone
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblPhone.Appearance = Appearance7
        Me.lblPhone.Location = New System.Drawing.Point(15, 269)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(56, 24)
        Me.lblPhone.TabIndex = 28
        Me.lblPhone.Text = "Phone"
        '
        'lblCounty
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblCounty.Appearance = Appearance8
        Me.lblCounty.Location = New System.Drawing.Point(239, 209)
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Size = New System.Drawing.Size(80, 24)
        Me.lblCounty.TabIndex = 25
        Me.lblCounty.Text = "County"
        Me.lblCounty.WrapText = False
        '
        'lblZip4
        '
        Me.lblZip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip4.Location = New System.Drawing.Point(151, 209)
        Me.lblZip4.Name = "lblZip4"
        Me.lblZip4.Size = New System.Drawing.Size(16, 24)
        Me.lblZip4.TabIndex = 14
        Me.lblZip4.Text = "-"
        '
        'nedZipCode
        '
        Me.nedZipCode.Location = New System.Drawing.Point(87, 209)
        Me.nedZipCode.MaskInput = "99999"
        Me.nedZipCode.MaxValue = 99999
        Me.nedZipCode.MinValue = 0
        Me.nedZipCode.Name = "nedZipCode"
        Me.nedZipCode.Nullable = True
        Me.nedZipCode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.nedZipCode.Size = New System.Drawing.Size(64, 24)
        Me.nedZipCode.TabIndex = 13
        '
        'lblZipCode
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZipCode.Appearance = Appearance9
        Me.lblZipCode.Location = New System.Drawing.Point(15, 209)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(64, 24)
        Me.lblZipCode.TabIndex = 22
        Me.lblZipCode.Text = "Zip Code"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(391, 179)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(32, 24)
        Me.txtState.TabIndex = 17
        '
        'lblState
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblState.Appearance = Appearance17
        Me.lblState.Location = New System.Drawing.Point(343, 179)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(40, 24)
        Me.lblState.TabIndex = 12
        Me.lblState.Text = "State"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(87, 179)
        Me.txtCity.MaxLength = 100
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(256, 24)
        Me.txtCity.TabIndex = 16
        '
        'lblCity
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblCity.Appearance = Appearance18
        Me.lblCity.Location = New System.Drawing.Point(15, 179)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(48, 24)
        Me.lblCity.TabIndex = 16
        Me.lblCity.Text = "City"
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(86, 149)
        Me.txtAddress2.MaxLength = 100
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(336, 24)
        Me.txtAddress2.TabIndex = 9
        '
        'lblAddress2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblAddress2.Appearance = Appearance19
        Me.lblAddress2.Location = New System.Drawing.Point(14, 149)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(72, 24)
        Me.lblAddress2.TabIndex = 14
        Me.lblAddress2.Text = "Address 2"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(87, 119)
        Me.txtAddress1.MaxLength = 100
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(504, 24)
        Me.txtAddress1.TabIndex = 8
        '
        'txtHouseNmbr
        '
        Me.txtHouseNmbr.Location = New System.Drawing.Point(12, 119)
        Me.txtHouseNmbr.MaxLength = 50
        Me.txtHouseNmbr.Name = "txtHouseNmbr"
        Me.txtHouseNmbr.Size = New System.Drawing.Size(64, 24)
        Me.txtHouseNmbr.TabIndex = 7
        '
        'lblAddress1
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblAddress1.Appearance = Appearance21
        Me.lblAddress1.Location = New System.Drawing.Point(15, 99)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(61, 24)
        Me.lblAddress1.TabIndex = 11
        Me.lblAddress1.Text = "House #"
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(508, 69)
        Me.txtSuffix.MaxLength = 5
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(40, 24)
        Me.txtSuffix.TabIndex = 5
        '
        'lblSuffix
        '
        Me.lblSuffix.Location = New System.Drawing.Point(508, 53)
        Me.lblSuffix.Name = "lblSuffix"
        Me.lblSuffix.Size = New System.Drawing.Size(40, 24)
        Me.lblSuffix.TabIndex = 7
        Me.lblSuffix.Text = "Suffix"
        '
        'txtMI
        '
        Me.txtMI.Location = New System.Drawing.Point(460, 69)
        Me.txtMI.MaxLength = 1
        Me.txtMI.Name = "txtMI"
        Me.txtMI.Size = New System.Drawing.Size(24, 24)
        Me.txtMI.TabIndex = 4
        '
        'lblMI
        '
        Me.lblMI.Location = New System.Drawing.Point(460, 53)
        Me.lblMI.Name = "lblMI"
        Me.lblMI.Size = New System.Drawing.Size(24, 24)
        Me.lblMI.TabIndex = 5
        Me.lblMI.Text = "MI"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(236, 69)
        Me.txtFirstName.MaxLength = 100
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(200, 24)
        Me.txtFirstName.TabIndex = 3
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(236, 53)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(88, 24)
        Me.lblFirstName.TabIndex = 3
        Me.lblFirstName.Text = "First Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(12, 69)
        Me.txtLastName.MaxLength = 100
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(200, 24)
        Me.txtLastName.TabIndex = 2
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(12, 53)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(72, 24)
        Me.lblLastName.TabIndex = 18
        Me.lblLastName.Text = "Last Name"
        '
        'lblHohInfoPage
        '
        Appearance23.TextHAlignAsString = "Center"
        Me.lblHohInfoPage.Appearance = Appearance23
        Me.lblHohInfoPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohInfoPage.Location = New System.Drawing.Point(345, 3)
        Me.lblHohInfoPage.Name = "lblHohInfoPage"
        Me.lblHohInfoPage.Size = New System.Drawing.Size(160, 24)
        Me.lblHohInfoPage.TabIndex = 0
        Me.lblHohInfoPage.Text = "HOH Information"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(572, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "SSN"
        '
        'UltraLabel9
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance13
        Me.UltraLabel9.Location = New System.Drawing.Point(87, 99)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel9.TabIndex = 136
        Me.UltraLabel9.Text = "Street"
        '
        'tpcMembers
        '
        Me.tpcMembers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcMembers.Controls.Add(Me.grdMemberRelationships)
        Me.tpcMembers.Controls.Add(Me.lblEmailNotify)
        Me.tpcMembers.Controls.Add(Me.PreviousIncomeCodesMemberLbl)
        Me.tpcMembers.Controls.Add(Me.UltraLabel28)
        Me.tpcMembers.Controls.Add(Me.txtMemberEmailAddress)
        Me.tpcMembers.Controls.Add(Me.oMembCalculator)
        Me.tpcMembers.Controls.Add(Me.ulHoH)
        Me.tpcMembers.Controls.Add(Me.cbHoH)
        Me.tpcMembers.Controls.Add(Me.chkHealthInsurance)
        Me.tpcMembers.Controls.Add(Me.lblMembHasHealthIns)
        Me.tpcMembers.Controls.Add(Me.chkMembDisabled)
        Me.tpcMembers.Controls.Add(Me.lblMembDisabled)
        Me.tpcMembers.Controls.Add(Me.chkMembVeteran)
        Me.tpcMembers.Controls.Add(Me.lblMembVeteran)
        Me.tpcMembers.Controls.Add(Me.txtMembAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.cboMembEthnicity)
        Me.tpcMembers.Controls.Add(Me.lblMembEthnicity)
        Me.tpcMembers.Controls.Add(Me.txtMembDOB)
        Me.tpcMembers.Controls.Add(Me.txtMembEducation)
        Me.tpcMembers.Controls.Add(Me.cmdSelectMemberIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMemberIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMembAge)
        Me.tpcMembers.Controls.Add(Me.cboMembInsuranceType)
        Me.tpcMembers.Controls.Add(Me.cboMembRace)
        Me.tpcMembers.Controls.Add(Me.cboMembGender)
        Me.tpcMembers.Controls.Add(Me.lblMembInsuranceType)
        Me.tpcMembers.Controls.Add(Me.txtMembTotalAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.txtMembSSN)
        Me.tpcMembers.Controls.Add(Me.lblMembSSN)
        Me.tpcMembers.Controls.Add(Me.lblMembTotalIncome)
        Me.tpcMembers.Controls.Add(Me.lblMembAnnualIncome)
        Me.tpcMembers.Controls.Add(Me.lblMembIncomeCodes)
        Me.tpcMembers.Controls.Add(Me.lblMembEducation)
        Me.tpcMembers.Controls.Add(Me.lblMembDob)
        Me.tpcMembers.Controls.Add(Me.lblMembRace)
        Me.tpcMembers.Controls.Add(Me.lblMembGender)
        Me.tpcMembers.Controls.Add(Me.txtMembSuffix)
        Me.tpcMembers.Controls.Add(Me.lblMembSuffix)
        Me.tpcMembers.Controls.Add(Me.txtMembMI)
        Me.tpcMembers.Controls.Add(Me.lblMembMI)
        Me.tpcMembers.Controls.Add(Me.txtMembFirstName)
        Me.tpcMembers.Controls.Add(Me.lblMembFirstName)
        Me.tpcMembers.Controls.Add(Me.txtMembLastName)
        Me.tpcMembers.Controls.Add(Me.lblMembLastName)
        Me.tpcMembers.Controls.Add(Me.btnAddMember)
        Me.tpcMembers.Controls.Add(Me.btnRemoveMember)
        Me.tpcMembers.Controls.Add(Me.ugdMembers)
        Me.tpcMembers.Controls.Add(Me.lblMembersTabTitle)
        Me.tpcMembers.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcMembers.Name = "tpcMembers"
        Me.tpcMembers.Size = New System.Drawing.Size(855, 508)
        '
        'grdMemberRelationships
        '
        Me.grdMemberRelationships.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance20.FontData.SizeInPoints = 8.0!
        Me.grdMemberRelationships.DisplayLayout.Appearance = Appearance20
        Me.grdMemberRelationships.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand10.AddButtonCaption = "Band 0"
        UltraGridColumn109.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn109.Header.Caption = "Name"
        UltraGridColumn109.Width = 88
        UltraGridColumn142.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn142.Hidden = True
        UltraGridColumn142.Width = 118
        UltraGridColumn143.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn143.Hidden = True
        UltraGridColumn143.Width = 118
        UltraGridColumn144.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn144.Hidden = True
        UltraGridColumn144.Width = 8
        UltraGridColumn151.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn151.Header.Caption = "Relationship"
        UltraGridColumn151.Width = 88
        UltraGridColumn152.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn152.Hidden = True
        UltraGridColumn153.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn153.Hidden = True
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn109, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153})
        UltraGridBand10.GroupHeadersVisible = False
        UltraGridGroup10.Key = "NewGroup0"
        UltraGridBand10.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup10})
        UltraGridBand10.Indentation = 0
        UltraGridBand10.ScrollTipField = "FullNameReversed"
        Me.grdMemberRelationships.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance22.BackColor = System.Drawing.Color.LightGray
        Appearance22.ForeColor = System.Drawing.Color.Black
        Appearance22.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdMemberRelationships.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.grdMemberRelationships.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdMemberRelationships.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdMemberRelationships.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdMemberRelationships.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.grdMemberRelationships.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.grdMemberRelationships.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdMemberRelationships.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMemberRelationships.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdMemberRelationships.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdMemberRelationships.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdMemberRelationships.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdMemberRelationships.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMemberRelationships.Location = New System.Drawing.Point(525, 143)
        Me.grdMemberRelationships.Name = "grdMemberRelationships"
        Me.grdMemberRelationships.Size = New System.Drawing.Size(315, 170)
        Me.grdMemberRelationships.TabIndex = 152
        Me.grdMemberRelationships.Text = "Related to at Agency"
        Me.grdMemberRelationships.Visible = False
        '
        'lblEmailNotify
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblEmailNotify.Appearance = Appearance15
        Me.lblEmailNotify.AutoSize = True
        Me.lblEmailNotify.Location = New System.Drawing.Point(525, 111)
        Me.lblEmailNotify.Name = "lblEmailNotify"
        Me.lblEmailNotify.Size = New System.Drawing.Size(39, 17)
        Me.lblEmailNotify.TabIndex = 13
        Me.lblEmailNotify.Text = "Email"
        '
        'PreviousIncomeCodesMemberLbl
        '
        Appearance16.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance16.TextVAlignAsString = "Middle"
        Me.PreviousIncomeCodesMemberLbl.Appearance = Appearance16
        Me.PreviousIncomeCodesMemberLbl.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PreviousIncomeCodesMemberLbl.Location = New System.Drawing.Point(258, 197)
        Me.PreviousIncomeCodesMemberLbl.Name = "PreviousIncomeCodesMemberLbl"
        Me.PreviousIncomeCodesMemberLbl.Size = New System.Drawing.Size(251, 24)
        Me.PreviousIncomeCodesMemberLbl.TabIndex = 19
        '
        'UltraLabel28
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance14
        Me.UltraLabel28.Location = New System.Drawing.Point(12, 197)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(240, 24)
        Me.UltraLabel28.TabIndex = 151
        Me.UltraLabel28.Text = "Household Previous Income Code(s)"
        '
        'txtMemberEmailAddress
        '
        Me.txtMemberEmailAddress.Location = New System.Drawing.Point(566, 108)
        Me.txtMemberEmailAddress.MaxLength = 250
        Me.txtMemberEmailAddress.Name = "txtMemberEmailAddress"
        Me.txtMemberEmailAddress.Size = New System.Drawing.Size(274, 24)
        Me.txtMemberEmailAddress.TabIndex = 14
        Me.txtMemberEmailAddress.WordWrap = False
        '
        'oMembCalculator
        '
        Me.oMembCalculator.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.oMembCalculator.Location = New System.Drawing.Point(676, 323)
        Me.oMembCalculator.Name = "oMembCalculator"
        Me.oMembCalculator.Size = New System.Drawing.Size(171, 178)
        Me.oMembCalculator.TabIndex = 26
        Me.oMembCalculator.Text = "0."
        '
        'ulHoH
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.ulHoH.Appearance = Appearance1
        Me.ulHoH.Location = New System.Drawing.Point(12, 31)
        Me.ulHoH.Name = "ulHoH"
        Me.ulHoH.Size = New System.Drawing.Size(32, 16)
        Me.ulHoH.TabIndex = 136
        Me.ulHoH.Text = "HoH"
        '
        'cbHoH
        '
        Me.cbHoH.Location = New System.Drawing.Point(20, 55)
        Me.cbHoH.Name = "cbHoH"
        Me.cbHoH.Size = New System.Drawing.Size(16, 16)
        Me.cbHoH.TabIndex = 2
        '
        'chkHealthInsurance
        '
        Me.chkHealthInsurance.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHealthInsurance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHealthInsurance.Location = New System.Drawing.Point(156, 143)
        Me.chkHealthInsurance.Name = "chkHealthInsurance"
        Me.chkHealthInsurance.Size = New System.Drawing.Size(16, 16)
        Me.chkHealthInsurance.TabIndex = 15
        '
        'lblMembHasHealthIns
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMembHasHealthIns.Appearance = Appearance2
        Me.lblMembHasHealthIns.Location = New System.Drawing.Point(12, 137)
        Me.lblMembHasHealthIns.Name = "lblMembHasHealthIns"
        Me.lblMembHasHealthIns.Size = New System.Drawing.Size(144, 24)
        Me.lblMembHasHealthIns.TabIndex = 134
        Me.lblMembHasHealthIns.Text = "Has Health Insurance"
        '
        'chkMembDisabled
        '
        Me.chkMembDisabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMembDisabled.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMembDisabled.Location = New System.Drawing.Point(493, 112)
        Me.chkMembDisabled.Name = "chkMembDisabled"
        Me.chkMembDisabled.Size = New System.Drawing.Size(16, 16)
        Me.chkMembDisabled.TabIndex = 12
        '
        'lblMembDisabled
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMembDisabled.Appearance = Appearance3
        Me.lblMembDisabled.Location = New System.Drawing.Point(430, 108)
        Me.lblMembDisabled.Name = "lblMembDisabled"
        Me.lblMembDisabled.Size = New System.Drawing.Size(64, 24)
        Me.lblMembDisabled.TabIndex = 11
        Me.lblMembDisabled.Text = "Disabled"
        '
        'chkMembVeteran
        '
        Me.chkMembVeteran.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMembVeteran.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMembVeteran.Location = New System.Drawing.Point(364, 112)
        Me.chkMembVeteran.Name = "chkMembVeteran"
        Me.chkMembVeteran.Size = New System.Drawing.Size(16, 16)
        Me.chkMembVeteran.TabIndex = 10
        '
        'lblMembVeteran
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMembVeteran.Appearance = Appearance4
        Me.lblMembVeteran.Location = New System.Drawing.Point(308, 108)
        Me.lblMembVeteran.Name = "lblMembVeteran"
        Me.lblMembVeteran.Size = New System.Drawing.Size(56, 24)
        Me.lblMembVeteran.TabIndex = 13
        Me.lblMembVeteran.Text = "Veteran"
        '
        'txtMembAnnualIncome
        '
        Appearance82.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtMembAnnualIncome.Appearance = Appearance82
        EditorButton1.Key = "MembEditorButton"
        EditorButton1.Text = "Zero"
        Me.txtMembAnnualIncome.ButtonsLeft.Add(EditorButton1)
        DropDownEditorButton1.Key = "MembCalculator"
        Me.txtMembAnnualIncome.ButtonsRight.Add(DropDownEditorButton1)
        Me.txtMembAnnualIncome.Location = New System.Drawing.Point(116, 228)
        Me.txtMembAnnualIncome.Name = "txtMembAnnualIncome"
        Me.txtMembAnnualIncome.Size = New System.Drawing.Size(176, 24)
        Me.txtMembAnnualIncome.TabIndex = 20
        '
        'cboMembEthnicity
        '
        Appearance174.FontData.SizeInPoints = 10.0!
        Appearance174.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembEthnicity.Appearance = Appearance174
        Me.cboMembEthnicity.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembEthnicity.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand35.ColHeadersVisible = False
        UltraGridColumn502.Hidden = True
        UltraGridColumn502.Width = 153
        UltraGridColumn503.Width = 73
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn502, UltraGridColumn503})
        UltraGridBand35.GroupHeadersVisible = False
        UltraGridBand35.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup21})
        Me.cboMembEthnicity.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Me.cboMembEthnicity.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembEthnicity.DisplayMember = "CodeDescription"
        Me.cboMembEthnicity.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembEthnicity.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembEthnicity.Location = New System.Drawing.Point(595, 76)
        Me.cboMembEthnicity.Name = "cboMembEthnicity"
        Me.cboMembEthnicity.Size = New System.Drawing.Size(245, 25)
        Me.cboMembEthnicity.TabIndex = 7
        Me.cboMembEthnicity.ValueMember = "CodeKey"
        '
        'lblMembEthnicity
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMembEthnicity.Appearance = Appearance5
        Me.lblMembEthnicity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMembEthnicity.Location = New System.Drawing.Point(525, 78)
        Me.lblMembEthnicity.Name = "lblMembEthnicity"
        Me.lblMembEthnicity.Size = New System.Drawing.Size(64, 24)
        Me.lblMembEthnicity.TabIndex = 124
        Me.lblMembEthnicity.Text = "Ethnicity"
        '
        'txtMembDOB
        '
        Me.txtMembDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateWithDefaultMask
        Me.txtMembDOB.Location = New System.Drawing.Point(84, 107)
        Me.txtMembDOB.Name = "txtMembDOB"
        Me.txtMembDOB.Size = New System.Drawing.Size(96, 23)
        Me.txtMembDOB.TabIndex = 8
        Me.txtMembDOB.Text = "//"
        '
        'txtMembEducation
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.txtMembEducation.Appearance = Appearance10
        Me.txtMembEducation.Location = New System.Drawing.Point(180, 289)
        Me.txtMembEducation.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembEducation.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtMembEducation.MaxValue = 99
        Me.txtMembEducation.MinValue = 0
        Me.txtMembEducation.Name = "txtMembEducation"
        Me.txtMembEducation.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtMembEducation.Size = New System.Drawing.Size(40, 24)
        Me.txtMembEducation.TabIndex = 22
        '
        'cmdSelectMemberIncomeCodes
        '
        Me.cmdSelectMemberIncomeCodes.Location = New System.Drawing.Point(421, 165)
        Me.cmdSelectMemberIncomeCodes.Name = "cmdSelectMemberIncomeCodes"
        Me.cmdSelectMemberIncomeCodes.Size = New System.Drawing.Size(88, 24)
        Me.cmdSelectMemberIncomeCodes.TabIndex = 18
        Me.cmdSelectMemberIncomeCodes.Text = "Edit Codes"
        '
        'lblMemberIncomeCodes
        '
        Appearance24.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblMemberIncomeCodes.Appearance = Appearance24
        Me.lblMemberIncomeCodes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMemberIncomeCodes.Location = New System.Drawing.Point(124, 167)
        Me.lblMemberIncomeCodes.Name = "lblMemberIncomeCodes"
        Me.lblMemberIncomeCodes.Size = New System.Drawing.Size(284, 24)
        Me.lblMemberIncomeCodes.TabIndex = 17
        '
        'lblMembAge
        '
        Appearance25.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblMembAge.Appearance = Appearance25
        Me.lblMembAge.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMembAge.Location = New System.Drawing.Point(188, 107)
        Me.lblMembAge.Name = "lblMembAge"
        Me.lblMembAge.Size = New System.Drawing.Size(32, 23)
        Me.lblMembAge.TabIndex = 9
        '
        'cboMembInsuranceType
        '
        Appearance20228.FontData.SizeInPoints = 10.0!
        Appearance20228.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembInsuranceType.Appearance = Appearance20228
        Me.cboMembInsuranceType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembInsuranceType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand154.ColHeadersVisible = False
        UltraGridColumn1757.Hidden = True
        UltraGridColumn1757.Width = 56
        UltraGridColumn1758.Width = 109
        UltraGridBand154.Columns.AddRange(New Object() {UltraGridColumn1757, UltraGridColumn1758})
        UltraGridBand154.GroupHeadersVisible = False
        UltraGridBand154.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup162})
        Me.cboMembInsuranceType.DisplayLayout.BandsSerializer.Add(UltraGridBand154)
        Me.cboMembInsuranceType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembInsuranceType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembInsuranceType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembInsuranceType.Location = New System.Drawing.Point(325, 136)
        Me.cboMembInsuranceType.Name = "cboMembInsuranceType"
        Me.cboMembInsuranceType.Size = New System.Drawing.Size(184, 25)
        Me.cboMembInsuranceType.TabIndex = 16
        Me.cboMembInsuranceType.ValueMember = "CodeKey"
        '
        'cboMembRace
        '
        Appearance20229.FontData.SizeInPoints = 10.0!
        Appearance20229.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembRace.Appearance = Appearance20229
        Me.cboMembRace.AutoSize = False
        Me.cboMembRace.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembRace.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand155.ColHeadersVisible = False
        UltraGridColumn1759.Hidden = True
        UltraGridColumn1759.Width = 12
        UltraGridColumn1760.Width = 73
        UltraGridBand155.Columns.AddRange(New Object() {UltraGridColumn1759, UltraGridColumn1760})
        UltraGridBand155.GroupHeadersVisible = False
        UltraGridBand155.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup163})
        Me.cboMembRace.DisplayLayout.BandsSerializer.Add(UltraGridBand155)
        Me.cboMembRace.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboMembRace.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboMembRace.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboMembRace.Location = New System.Drawing.Point(309, 77)
        Me.cboMembRace.Name = "cboMembRace"
        Me.cboMembRace.Size = New System.Drawing.Size(104, 24)
        Me.cboMembRace.TabIndex = 6
        Me.cboMembRace.ValueMember = "CodeKey"
        '
        'cboMembGender
        '
        Appearance20230.FontData.SizeInPoints = 10.0!
        Appearance20230.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboMembGender.Appearance = Appearance20230
        Me.cboMembGender.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboMembGender.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class 'Applicationfrm
