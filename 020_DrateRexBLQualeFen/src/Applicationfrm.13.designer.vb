Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195533, 0, 0)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195533, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195533)
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195543, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195543, 1, 0)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195543)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cboAssistanceWhere.Location = New System.Drawing.Point(288, 161)
        Me.cboAssistanceWhere.Name = "cboAssistanceWhere"
        Me.cboAssistanceWhere.Size = New System.Drawing.Size(144, 25)
        Me.cboAssistanceWhere.TabIndex = 8
        Me.cboAssistanceWhere.ValueMember = "CodeKey"
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSpecialSkills.Appearance = Appearance42
        Me.txtSpecialSkills.Location = New System.Drawing.Point(288, 252)
        Me.txtSpecialSkills.Name = "txtSpecialSkills"
        Me.txtSpecialSkills.Size = New System.Drawing.Size(352, 24)
        Me.txtSpecialSkills.TabIndex = 12
        Appearance43.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtLengthJob.Appearance = Appearance43
        Me.txtLengthJob.Location = New System.Drawing.Point(580, 73)
        Me.txtLengthJob.Name = "txtLengthJob"
        Me.txtLengthJob.Size = New System.Drawing.Size(44, 24)
        Me.txtLengthJob.TabIndex = 4
        Me.lblSkills.Location = New System.Drawing.Point(112, 254)
        Me.lblSkills.Name = "lblSkills"
        Me.lblSkills.Size = New System.Drawing.Size(184, 16)
        Me.lblSkills.TabIndex = 11
        Me.lblSkills.Text = "Please list any special skills:"
        Me.lblLengthJob.Location = New System.Drawing.Point(414, 81)
        Me.lblLengthJob.Name = "lblLengthJob"
        Me.lblLengthJob.Size = New System.Drawing.Size(160, 16)
        Me.lblLengthJob.TabIndex = 3
        Me.lblLengthJob.Text = "How long at current job?"
        Appearance44.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBenefits.Appearance = Appearance44
        Me.chkBenefits.Location = New System.Drawing.Point(288, 77)
        Me.chkBenefits.Name = "chkBenefits"
        Me.chkBenefits.Size = New System.Drawing.Size(80, 20)
        Me.chkBenefits.TabIndex = 2
        Me.chkBenefits.Text = "Benefits"
        Appearance45.ForeColorDisabled = System.Drawing.Color.Black
        Me.opgWorking.Appearance = Appearance45
        Me.opgWorking.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Me.opgWorking.ItemOrigin = New System.Drawing.Point(5, 1)
        ValueListItem1.DataValue = 228
        ValueListItem1.DisplayText = "Full-time"
        ValueListItem2.DataValue = 229
        ValueListItem2.DisplayText = "Part-time"
        Me.opgWorking.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.opgWorking.ItemSpacingVertical = 1
        Me.opgWorking.Location = New System.Drawing.Point(288, 48)
        Me.opgWorking.Name = "opgWorking"
        Me.opgWorking.Size = New System.Drawing.Size(168, 24)
        Me.opgWorking.TabIndex = 1
        Me.lblAssistanceWhere.Location = New System.Drawing.Point(184, 169)
        Me.lblAssistanceWhere.Name = "lblAssistanceWhere"
        Me.lblAssistanceWhere.Size = New System.Drawing.Size(100, 16)
        Me.lblAssistanceWhere.TabIndex = 7
        Me.lblAssistanceWhere.Text = "If yes, where?"
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkSpecialSkills.Appearance = Appearance6
        Me.chkSpecialSkills.Enabled = False
        Me.chkSpecialSkills.Location = New System.Drawing.Point(16, 230)
        Me.chkSpecialSkills.Name = "chkSpecialSkills"
        Me.chkSpecialSkills.Size = New System.Drawing.Size(568, 16)
        Me.chkSpecialSkills.TabIndex = 10
        Me.chkSpecialSkills.TabStop = False
        Me.chkSpecialSkills.Text = "6.  Do you have special skills that would help you in a job?"
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkLackChildCareTrans.Appearance = Appearance1
        Me.chkLackChildCareTrans.Location = New System.Drawing.Point(16, 192)
        Me.chkLackChildCareTrans.Name = "chkLackChildCareTrans"
        Me.chkLackChildCareTrans.Size = New System.Drawing.Size(728, 32)
        Me.chkLackChildCareTrans.TabIndex = 9
        Me.chkLackChildCareTrans.Text = "5.  Is a lack of available/affordable child care or transportation keeping you fr" & _
            "om getting a or keeping a job?"
        Me.lblWorking.Location = New System.Drawing.Point(34, 48)
        Me.lblWorking.Name = "lblWorking"
        Me.lblWorking.Size = New System.Drawing.Size(248, 16)
        Me.lblWorking.TabIndex = 10
        Me.lblWorking.Text = "2.  If you are working, are you working?"
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkSeekAssistance.Appearance = Appearance2
        Me.chkSeekAssistance.Location = New System.Drawing.Point(16, 139)
        Me.chkSeekAssistance.Name = "chkSeekAssistance"
        Me.chkSeekAssistance.Size = New System.Drawing.Size(568, 16)
        Me.chkSeekAssistance.TabIndex = 6
        Me.chkSeekAssistance.Text = "4.  Do you ever seek assistance with rent, utilities or food pantries?"
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkIncomeMeetsBasicExpenses.Appearance = Appearance3
        Me.chkIncomeMeetsBasicExpenses.Location = New System.Drawing.Point(16, 103)
        Me.chkIncomeMeetsBasicExpenses.Name = "chkIncomeMeetsBasicExpenses"
        Me.chkIncomeMeetsBasicExpenses.Size = New System.Drawing.Size(774, 30)
        Me.chkIncomeMeetsBasicExpenses.TabIndex = 5
        Me.chkIncomeMeetsBasicExpenses.Text = "3.  Does your income meet your basic household expenses, which include food, shelt" & _
            "er, clothing and household supplies?"
        Me.lblIncomeSource.Location = New System.Drawing.Point(34, 24)
        Me.lblIncomeSource.Name = "lblIncomeSource"
        Me.lblIncomeSource.Size = New System.Drawing.Size(216, 16)
        Me.lblIncomeSource.TabIndex = 2
        Me.lblIncomeSource.Text = "1.  What is your source of income?"
        Appearance46.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtIncome.Appearance = Appearance46
        Me.txtIncome.Enabled = False
        Me.txtIncome.Location = New System.Drawing.Point(288, 16)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Size = New System.Drawing.Size(368, 24)
        Me.txtIncome.TabIndex = 0
        Appearance25.TextHAlignAsString = "Center"
        Me.lblIncomeEmpl.Appearance = Appearance25
        Me.lblIncomeEmpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncomeEmpl.Location = New System.Drawing.Point(296, 0)
        Me.lblIncomeEmpl.Name = "lblIncomeEmpl"
        Me.lblIncomeEmpl.Size = New System.Drawing.Size(258, 24)
        Me.lblIncomeEmpl.TabIndex = 32
        Me.lblIncomeEmpl.Text = "Client Information Continued"
        Me.tpcEducation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcEducation.Controls.Add(Me.grpAdultEducation)
        Me.tpcEducation.Controls.Add(Me.lblEducationTab)
        Me.tpcEducation.Controls.Add(Me.grpChildEducation)
        Me.tpcEducation.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcEducation.Name = "tpcEducation"
        Me.tpcEducation.Size = New System.Drawing.Size(855, 508)
        Me.grpAdultEducation.Controls.Add(Me.cboDiplomaGED)
        Me.grpAdultEducation.Controls.Add(Me.chkTechProTraining)
        Me.grpAdultEducation.Controls.Add(Me.lblDiplomaGED)
        Me.grpAdultEducation.Location = New System.Drawing.Point(8, 24)
        Me.grpAdultEducation.Name = "grpAdultEducation"
        Me.grpAdultEducation.Size = New System.Drawing.Size(825, 88)
        Me.grpAdultEducation.TabIndex = 33
        Me.grpAdultEducation.TabStop = False
        Me.grpAdultEducation.Text = "ADULT EDUCATION"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboDiplomaGED.Appearance = Appearance4
        Me.cboDiplomaGED.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboDiplomaGED.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 183
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn1})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.cboDiplomaGED.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboDiplomaGED.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDiplomaGED.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboDiplomaGED.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboDiplomaGED.Location = New System.Drawing.Point(352, 24)
        Me.cboDiplomaGED.Name = "cboDiplomaGED"
        Me.cboDiplomaGED.Size = New System.Drawing.Size(302, 25)
        Me.cboDiplomaGED.TabIndex = 1
        Me.cboDiplomaGED.ValueMember = "CodeKey"
        Appearance47.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkTechProTraining.Appearance = Appearance47
        Me.chkTechProTraining.Location = New System.Drawing.Point(16, 56)
        Me.chkTechProTraining.Name = "chkTechProTraining"
        Me.chkTechProTraining.Size = New System.Drawing.Size(790, 30)
        Me.chkTechProTraining.TabIndex = 2
        Me.chkTechProTraining.Text = "2.  Are you (or another adult) or have you (or another adult) ever attended a te" & _
            "chnical or professional training program?"
        Me.lblDiplomaGED.Location = New System.Drawing.Point(33, 28)
        Me.lblDiplomaGED.Name = "lblDiplomaGED"
        Me.lblDiplomaGED.Size = New System.Drawing.Size(288, 24)
        Me.lblDiplomaGED.TabIndex = 0
        Me.lblDiplomaGED.Text = "1.  Do you or another adult in the house have:"
        Appearance26.TextHAlignAsString = "Center"
        Me.lblEducationTab.Appearance = Appearance26
        Me.lblEducationTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducationTab.Location = New System.Drawing.Point(294, 0)
        Me.lblEducationTab.Name = "lblEducationTab"
        Me.lblEducationTab.Size = New System.Drawing.Size(262, 24)
        Me.lblEducationTab.TabIndex = 31
        Me.lblEducationTab.Text = "Client Information Continued"
        Me.grpChildEducation.Controls.Add(Me.txtChildConcerns)
        Me.grpChildEducation.Controls.Add(Me.chkHeadStart)
        Me.grpChildEducation.Controls.Add(Me.chkDayCare)
        Me.grpChildEducation.Controls.Add(Me.chkAttendRegularly)
        Me.grpChildEducation.Controls.Add(Me.txtChildSchoolPerformance)
        Me.grpChildEducation.Controls.Add(Me.txtSchoolName)
        Me.grpChildEducation.Controls.Add(Me.lblSchoolName)
        Me.grpChildEducation.Controls.Add(Me.lblPrimaryLanguage)
        Me.grpChildEducation.Controls.Add(Me.chkHavePositiveInteractionWithChildren)
        Me.grpChildEducation.Controls.Add(Me.lblHaveChildrenDevelopmentConcerns)
        Me.grpChildEducation.Controls.Add(Me.chkAttendSchool)
        Me.grpChildEducation.Controls.Add(Me.lblChildrenSchoolPerformance)
        Me.grpChildEducation.Controls.Add(Me.chkReceiveDayCareBooksSchoolLunchAssistance)
        Me.grpChildEducation.Controls.Add(Me.lblChildAttend)
        Me.grpChildEducation.Controls.Add(Me.cboPrimaryLanguage)
        Me.grpChildEducation.Location = New System.Drawing.Point(8, 120)
        Me.grpChildEducation.Name = "grpChildEducation"
        Me.grpChildEducation.Size = New System.Drawing.Size(825, 342)
        Me.grpChildEducation.TabIndex = 34
        Me.grpChildEducation.TabStop = False
        Me.grpChildEducation.Text = "CHILD DEVELOPMENT AND EDUCATION"
        Me.txtChildConcerns.Location = New System.Drawing.Point(54, 198)
        Me.txtChildConcerns.Name = "txtChildConcerns"
        Me.txtChildConcerns.Size = New System.Drawing.Size(600, 24)
        Me.txtChildConcerns.TabIndex = 10
        Appearance48.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHeadStart.Appearance = Appearance48
        Me.chkHeadStart.Location = New System.Drawing.Point(390, 69)
        Me.chkHeadStart.Name = "chkHeadStart"
        Me.chkHeadStart.Size = New System.Drawing.Size(88, 16)
        Me.chkHeadStart.TabIndex = 4
        Me.chkHeadStart.Text = "Head Start"
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDayCare.Appearance = Appearance5
        Me.chkDayCare.Location = New System.Drawing.Point(390, 46)
        Me.chkDayCare.Name = "chkDayCare"
        Me.chkDayCare.Size = New System.Drawing.Size(80, 16)
        Me.chkDayCare.TabIndex = 3
        Me.chkDayCare.Text = "day care"
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendRegularly.Appearance = Appearance8
        Me.chkAttendRegularly.Location = New System.Drawing.Point(16, 148)
        Me.chkAttendRegularly.Name = "chkAttendRegularly"
        Me.chkAttendRegularly.Size = New System.Drawing.Size(600, 24)
        Me.chkAttendRegularly.TabIndex = 8
        Me.chkAttendRegularly.Text = "4.  Does your child(ren) attend school regularly?"
        Me.txtChildSchoolPerformance.Location = New System.Drawing.Point(342, 124)
        Me.txtChildSchoolPerformance.Name = "txtChildSchoolPerformance"
        Me.txtChildSchoolPerformance.Size = New System.Drawing.Size(312, 24)
        Me.txtChildSchoolPerformance.TabIndex = 7
        Me.txtSchoolName.Location = New System.Drawing.Point(594, 16)
        Me.txtSchoolName.Name = "txtSchoolName"
        Me.txtSchoolName.Size = New System.Drawing.Size(212, 24)
        Me.txtSchoolName.TabIndex = 2
        Me.lblSchoolName.Location = New System.Drawing.Point(501, 24)
        Me.lblSchoolName.Name = "lblSchoolName"
        Me.lblSchoolName.Size = New System.Drawing.Size(96, 16)
        Me.lblSchoolName.TabIndex = 20
        Me.lblSchoolName.Text = "School Name"
        Me.lblPrimaryLanguage.Location = New System.Drawing.Point(33, 266)
        Me.lblPrimaryLanguage.Name = "lblPrimaryLanguage"
        Me.lblPrimaryLanguage.Size = New System.Drawing.Size(368, 16)
        Me.lblPrimaryLanguage.TabIndex = 12
        Me.lblPrimaryLanguage.Text = "7.  What primary language does your child speak at home?"
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHavePositiveInteractionWithChildren.Appearance = Appearance7
        Me.chkHavePositiveInteractionWithChildren.Location = New System.Drawing.Point(16, 228)
        Me.chkHavePositiveInteractionWithChildren.Name = "chkHavePositiveInteractionWithChildren"
        Me.chkHavePositiveInteractionWithChildren.Size = New System.Drawing.Size(600, 32)
        Me.chkHavePositiveInteractionWithChildren.TabIndex = 11
        Me.chkHavePositiveInteractionWithChildren.Text = "6.  Do you feel that most of the time you interact in a positive manner with your " & _
            "child(ren)?"
        Me.lblHaveChildrenDevelopmentConcerns.Location = New System.Drawing.Point(33, 177)
        Me.lblHaveChildrenDevelopmentConcerns.Name = "lblHaveChildrenDevelopmentConcerns"
        Me.lblHaveChildrenDevelopmentConcerns.Size = New System.Drawing.Size(710, 32)
        Me.lblHaveChildrenDevelopmentConcerns.TabIndex = 9
        Me.lblHaveChildrenDevelopmentConcerns.Text = "5.  What concerns do you have about your child(ren) academic and social behavior " & _
            "or physical development?"
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAttendSchool.Appearance = Appearance9
        Me.chkAttendSchool.Location = New System.Drawing.Point(390, 24)
        Me.chkAttendSchool.Name = "chkAttendSchool"
        Me.chkAttendSchool.Size = New System.Drawing.Size(64, 16)
        Me.chkAttendSchool.TabIndex = 1
        Me.chkAttendSchool.Text = "school"
        Me.lblChildrenSchoolPerformance.Location = New System.Drawing.Point(34, 127)
        Me.lblChildrenSchoolPerformance.Name = "lblChildrenSchoolPerformance"
        Me.lblChildrenSchoolPerformance.Size = New System.Drawing.Size(288, 16)
        Me.lblChildrenSchoolPerformance.TabIndex = 6
        Me.lblChildrenSchoolPerformance.Text = "3.  How well does your child(ren) do in school?"
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Appearance = Appearance10
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Location = New System.Drawing.Point(16, 100)
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Name = "chkReceiveDayCareBooksSchoolLunchAssistance"
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Size = New System.Drawing.Size(600, 24)
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.TabIndex = 5
        Me.chkReceiveDayCareBooksSchoolLunchAssistance.Text = "2. Do you receive assistance in paying for daycare/reduced books/lunches?"
        Me.lblChildAttend.Location = New System.Drawing.Point(33, 24)
        Me.lblChildAttend.Name = "lblChildAttend"
        Me.lblChildAttend.Size = New System.Drawing.Size(328, 16)
        Me.lblChildAttend.TabIndex = 0
        Me.lblChildAttend.Text = "1.  Does your child(ren) attend  (pick any that apply):"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboPrimaryLanguage.Appearance = Appearance11
        Me.cboPrimaryLanguage.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn42.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn42, UltraGridColumn2})
        UltraGridBand2.GroupHeadersVisible = False
        UltraGridBand2.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup2})
        Me.cboPrimaryLanguage.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboPrimaryLanguage.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboPrimaryLanguage.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboPrimaryLanguage.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboPrimaryLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrimaryLanguage.Location = New System.Drawing.Point(406, 257)
        Me.cboPrimaryLanguage.Name = "cboPrimaryLanguage"
        Me.cboPrimaryLanguage.Size = New System.Drawing.Size(248, 25)
        Me.cboPrimaryLanguage.TabIndex = 13
        Me.cboPrimaryLanguage.ValueMember = "CodeKey"
        Me.tpcHealth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcHealth.Controls.Add(Me.lblHealth)
        Me.tpcHealth.Controls.Add(Me.grpHealth)
        Me.tpcHealth.Controls.Add(Me.grpTransportation)
        Me.tpcHealth.Controls.Add(Me.grpSupportServices)
        Me.tpcHealth.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcHealth.Name = "tpcHealth"
        Me.tpcHealth.Size = New System.Drawing.Size(855, 508)
        Appearance39.TextHAlignAsString = "Center"
        Me.lblHealth.Appearance = Appearance39
        Me.lblHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.Location = New System.Drawing.Point(290, 0)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(271, 24)
        Me.lblHealth.TabIndex = 37
        Me.lblHealth.Text = "Client Information Continued"
        Me.grpHealth.BackColor = System.Drawing.SystemColors.Control
        Me.grpHealth.Controls.Add(Me.chkCanObtainPrescriptions)
        Me.grpHealth.Controls.Add(Me.chkCoPaymentsPaid)
        Me.grpHealth.Controls.Add(Me.chkYouPrimaryDoctor)
        Me.grpHealth.Controls.Add(Me.chkImmediateMedicalAttentionMet)
        Me.grpHealth.Controls.Add(Me.chkUseFreeClinics)
        Me.grpHealth.Controls.Add(Me.chkChildPrimaryDoctor)
        Me.grpHealth.Controls.Add(Me.chkCurrentImmunizations)
        Me.grpHealth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHealth.Location = New System.Drawing.Point(16, 24)
        Me.grpHealth.Name = "grpHealth"
        Me.grpHealth.Size = New System.Drawing.Size(832, 117)
        Me.grpHealth.TabIndex = 36
        Me.grpHealth.TabStop = False
        Me.grpHealth.Text = "HEALTH - Select all that pertains to you/your family:"
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCanObtainPrescriptions.Appearance = Appearance12
        Me.chkCanObtainPrescriptions.Location = New System.Drawing.Point(8, 90)
        Me.chkCanObtainPrescriptions.Name = "chkCanObtainPrescriptions"
        Me.chkCanObtainPrescriptions.Size = New System.Drawing.Size(480, 16)
        Me.chkCanObtainPrescriptions.TabIndex = 3
        Me.chkCanObtainPrescriptions.Text = "Can obtain medical prescriptions that have been prescribed by your doctor."
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCoPaymentsPaid.Appearance = Appearance13
        Me.chkCoPaymentsPaid.Location = New System.Drawing.Point(542, 68)
        Me.chkCoPaymentsPaid.Name = "chkCoPaymentsPaid"
        Me.chkCoPaymentsPaid.Size = New System.Drawing.Size(168, 16)
        Me.chkCoPaymentsPaid.TabIndex = 6
        Me.chkCoPaymentsPaid.Text = "Co-payments are paid"
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkYouPrimaryDoctor.Appearance = Appearance14
        Me.chkYouPrimaryDoctor.Location = New System.Drawing.Point(542, 46)
        Me.chkYouPrimaryDoctor.Name = "chkYouPrimaryDoctor"
        Me.chkYouPrimaryDoctor.Size = New System.Drawing.Size(256, 16)
        Me.chkYouPrimaryDoctor.TabIndex = 5
        Me.chkYouPrimaryDoctor.Text = "You have a Primary Care Doctor"
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkImmediateMedicalAttentionMet.Appearance = Appearance15
        Me.chkImmediateMedicalAttentionMet.Location = New System.Drawing.Point(8, 68)
        Me.chkImmediateMedicalAttentionMet.Name = "chkImmediateMedicalAttentionMet"
        Me.chkImmediateMedicalAttentionMet.Size = New System.Drawing.Size(344, 16)
        Me.chkImmediateMedicalAttentionMet.TabIndex = 2
        Me.chkImmediateMedicalAttentionMet.Text = "Medical treatment is sought right away when needed"
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkUseFreeClinics.Appearance = Appearance16
        Me.chkUseFreeClinics.Location = New System.Drawing.Point(8, 46)
        Me.chkUseFreeClinics.Name = "chkUseFreeClinics"
        Me.chkUseFreeClinics.Size = New System.Drawing.Size(232, 16)
        Me.chkUseFreeClinics.TabIndex = 1
        Me.chkUseFreeClinics.Text = "Use free or sliding scale fee clinics"
        Appearance17.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkChildPrimaryDoctor.Appearance = Appearance17
        Me.chkChildPrimaryDoctor.Location = New System.Drawing.Point(542, 24)
        Me.chkChildPrimaryDoctor.Name = "chkChildPrimaryDoctor"
        Me.chkChildPrimaryDoctor.Size = New System.Drawing.Size(256, 16)
        Me.chkChildPrimaryDoctor.TabIndex = 4
        Me.chkChildPrimaryDoctor.Text = "Child(ren) have a Primary Care Doctor"
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCurrentImmunizations.Appearance = Appearance18
        Me.chkCurrentImmunizations.Location = New System.Drawing.Point(8, 24)
        Me.chkCurrentImmunizations.Name = "chkCurrentImmunizations"
        Me.chkCurrentImmunizations.Size = New System.Drawing.Size(232, 16)
        Me.chkCurrentImmunizations.TabIndex = 0
        Me.chkCurrentImmunizations.Text = "Child(ren) immunizations current"
        Me.grpTransportation.BackColor = System.Drawing.SystemColors.Control
        Me.grpTransportation.Controls.Add(Me.chkCurrentLicense)
        Me.grpTransportation.Controls.Add(Me.txtTransportationNeedsDescription)
        Me.grpTransportation.Controls.Add(Me.lblTransportationNeedsDesc)
        Me.grpTransportation.Controls.Add(Me.chkMostTransportationNeedsMet)
        Me.grpTransportation.Controls.Add(Me.chkPlatesRegisteredInYourName)
        Me.grpTransportation.Controls.Add(Me.chkPlatesRegistered)
        Me.grpTransportation.Controls.Add(Me.chkCarInsurance)
        Me.grpTransportation.Controls.Add(Me.chkDoYouOwnCar)
        Me.grpTransportation.Controls.Add(Me.chkVehiclesReliable)
        Me.grpTransportation.Controls.Add(Me.chkDoYouDrive)
        Me.grpTransportation.Controls.Add(Me.chkDriversLicense)
        Me.grpTransportation.Controls.Add(Me.chkPublicTransportationAvailable)
        Me.grpTransportation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTransportation.Location = New System.Drawing.Point(16, 147)
        Me.grpTransportation.Name = "grpTransportation"
        Me.grpTransportation.Size = New System.Drawing.Size(832, 188)
        Me.grpTransportation.TabIndex = 37
        Me.grpTransportation.TabStop = False
        Me.grpTransportation.Text = "TRANSPORTATION - Select all that pertains to your Household"
        Appearance19.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCurrentLicense.Appearance = Appearance19
        Me.chkCurrentLicense.Location = New System.Drawing.Point(542, 46)
        Me.chkCurrentLicense.Name = "chkCurrentLicense"
        Me.chkCurrentLicense.Size = New System.Drawing.Size(112, 16)
        Me.chkCurrentLicense.TabIndex = 7
        Me.chkCurrentLicense.Text = "Is it Current?"
        Me.txtTransportationNeedsDescription.Location = New System.Drawing.Point(170, 150)
        Me.txtTransportationNeedsDescription.Name = "txtTransportationNeedsDescription"
        Me.txtTransportationNeedsDescription.Size = New System.Drawing.Size(432, 24)
        Me.txtTransportationNeedsDescription.TabIndex = 6
        Me.lblTransportationNeedsDesc.Location = New System.Drawing.Point(26, 156)
        Me.lblTransportationNeedsDesc.Name = "lblTransportationNeedsDesc"
        Me.lblTransportationNeedsDesc.Size = New System.Drawing.Size(136, 16)
        Me.lblTransportationNeedsDesc.TabIndex = 28
        Me.lblTransportationNeedsDesc.Text = "If not, please explain:"
        Appearance20.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkMostTransportationNeedsMet.Appearance = Appearance20
        Me.chkMostTransportationNeedsMet.Location = New System.Drawing.Point(8, 134)
        Me.chkMostTransportationNeedsMet.Name = "chkMostTransportationNeedsMet"
        Me.chkMostTransportationNeedsMet.Size = New System.Drawing.Size(616, 16)
        Me.chkMostTransportationNeedsMet.TabIndex = 5
        Me.chkMostTransportationNeedsMet.Text = "Would you say that most or all of your transportation needs are met?"
        Appearance21.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPlatesRegisteredInYourName.Appearance = Appearance21
        Me.chkPlatesRegisteredInYourName.Location = New System.Drawing.Point(542, 112)
        Me.chkPlatesRegisteredInYourName.Name = "chkPlatesRegisteredInYourName"
        Me.chkPlatesRegisteredInYourName.Size = New System.Drawing.Size(240, 16)
        Me.chkPlatesRegisteredInYourName.TabIndex = 10
        Me.chkPlatesRegisteredInYourName.Text = "Is your car registered in your name?"
        Appearance22.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPlatesRegistered.Appearance = Appearance22
        Me.chkPlatesRegistered.Location = New System.Drawing.Point(8, 112)
        Me.chkPlatesRegistered.Name = "chkPlatesRegistered"
        Me.chkPlatesRegistered.Size = New System.Drawing.Size(280, 16)
        Me.chkPlatesRegistered.TabIndex = 4
        Me.chkPlatesRegistered.Text = "Is your car registered with current plates?"
        Appearance23.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCarInsurance.Appearance = Appearance23
        Me.chkCarInsurance.Location = New System.Drawing.Point(542, 90)
        Me.chkCarInsurance.Name = "chkCarInsurance"
        Me.chkCarInsurance.Size = New System.Drawing.Size(192, 16)
        Me.chkCarInsurance.TabIndex = 9
        Me.chkCarInsurance.Text = "Do you have car insurance?"
        Appearance24.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDoYouOwnCar.Appearance = Appearance24
        Me.chkDoYouOwnCar.Location = New System.Drawing.Point(542, 68)
        Me.chkDoYouOwnCar.Name = "chkDoYouOwnCar"
        Me.chkDoYouOwnCar.Size = New System.Drawing.Size(136, 16)
        Me.chkDoYouOwnCar.TabIndex = 8
        Me.chkDoYouOwnCar.Text = "Do you own a car?"
        Appearance40.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkVehiclesReliable.Appearance = Appearance40
        Me.chkVehiclesReliable.Location = New System.Drawing.Point(8, 90)
        Me.chkVehiclesReliable.Name = "chkVehiclesReliable"
        Me.chkVehiclesReliable.Size = New System.Drawing.Size(280, 16)
        Me.chkVehiclesReliable.TabIndex = 3
        Me.chkVehiclesReliable.Text = "If you own a car, is it reliable and safe?"
        Appearance41.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDoYouDrive.Appearance = Appearance41
        Me.chkDoYouDrive.Location = New System.Drawing.Point(8, 68)
        Me.chkDoYouDrive.Name = "chkDoYouDrive"
        Me.chkDoYouDrive.Size = New System.Drawing.Size(232, 16)
        Me.chkDoYouDrive.TabIndex = 2
        Me.chkDoYouDrive.Text = "Do you drive?"
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDriversLicense.Appearance = Appearance28
        Me.chkDriversLicense.Location = New System.Drawing.Point(8, 46)
        Me.chkDriversLicense.Name = "chkDriversLicense"
        Me.chkDriversLicense.Size = New System.Drawing.Size(232, 16)
        Me.chkDriversLicense.TabIndex = 1
        Me.chkDriversLicense.Text = "Do you have a driver's license?"
        Appearance29.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkPublicTransportationAvailable.Appearance = Appearance29
        Me.chkPublicTransportationAvailable.Location = New System.Drawing.Point(8, 24)
        Me.chkPublicTransportationAvailable.Name = "chkPublicTransportationAvailable"
        Me.chkPublicTransportationAvailable.Size = New System.Drawing.Size(616, 16)
        Me.chkPublicTransportationAvailable.TabIndex = 0
        Me.chkPublicTransportationAvailable.Text = "Is public transportation available to you or available in your area?"
        Me.grpSupportServices.BackColor = System.Drawing.SystemColors.Control
        Me.grpSupportServices.Controls.Add(Me.chkActiveInSocialGroups)
        Me.grpSupportServices.Controls.Add(Me.chkRelyOnOthersToAccessServices)
        Me.grpSupportServices.Controls.Add(Me.chkCanAccessServices)
        Me.grpSupportServices.Controls.Add(Me.lblSocialGroups)
        Me.grpSupportServices.Controls.Add(Me.txtSocialGroups)
        Me.grpSupportServices.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSupportServices.Location = New System.Drawing.Point(16, 341)
        Me.grpSupportServices.Name = "grpSupportServices"
        Me.grpSupportServices.Size = New System.Drawing.Size(832, 151)
        Me.grpSupportServices.TabIndex = 0
        Me.grpSupportServices.TabStop = False
        Me.grpSupportServices.Text = "SUPPORT SERVICES"
        Appearance30.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkActiveInSocialGroups.Appearance = Appearance30
        Me.chkActiveInSocialGroups.Enabled = False
        Me.chkActiveInSocialGroups.Location = New System.Drawing.Point(8, 66)
        Me.chkActiveInSocialGroups.Name = "chkActiveInSocialGroups"
        Me.chkActiveInSocialGroups.Size = New System.Drawing.Size(616, 24)

    End Sub

End Class
