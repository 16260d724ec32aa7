Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullName", 0, Nothing, 38195633, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeTypeAbbrev", 1, Nothing, 38195633, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeDesc", 2, Nothing, 38195633, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeAmount", 3, Nothing, 38195633, 3, 0)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PayCount", 4, Nothing, 38195633, 4, 0)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyCount", 5, Nothing, 38195633, 5, 0)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FrequencyDesc", 6, Nothing, 38195633, 6, 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StartDate", 7, Nothing, 38195633, 7, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EndDate", 8, Nothing, 38195633, 8, 0)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PayPeriodCount", 9, Nothing, 38195633, 9, 0)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeLineTotal", 10, Nothing, 38195633, 10, 0)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("IncomeGroup", 38195633)
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand31 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup31 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand32 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195423, 0, 0)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195423, 1, 0)
        Dim UltraGridGroup32 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195423)
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand33 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup33 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand34 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Initials", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridGroup34 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppliedAt", 0, Nothing, 38195433, 0, 0)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppliedAtDescription", 1, Nothing, 38195433, 1, 0)
        Dim UltraGridGroup35 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195433)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'grdIncomeDetails
        '
        Me.grdIncomeDetails.Cursor = Cursors.Hand
        Appearance18.FontData.SizeInPoints = 8.0!
        Me.grdIncomeDetails.DisplayLayout.Appearance = Appearance18
        UltraGridBand1.AddButtonCaption = "Band 0"
        UltraGridColumn1.Header.Caption = "Member"
        UltraGridColumn1.Width = 84
        UltraGridColumn2.Header.Caption = ""
        UltraGridColumn2.Width = 18
        UltraGridColumn3.Header.Caption = "Description"
        UltraGridColumn3.Width = 116
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance19
        UltraGridColumn4.Format = "###,##0.00"
        UltraGridColumn4.Header.Caption = "Amount"
        UltraGridColumn4.Width = 64
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance20
        UltraGridColumn5.Format = "##0.00"
        UltraGridColumn5.Header.Caption = "How Often"
        UltraGridColumn5.Width = 68
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance21
        UltraGridColumn6.Format = "##0.00"
        UltraGridColumn6.Header.Caption = "Every"
        UltraGridColumn6.Width = 44
        UltraGridColumn7.Header.Caption = ""
        UltraGridColumn7.Width = 48
        UltraGridColumn8.Header.Caption = "Start"
        UltraGridColumn8.Width = 66
        UltraGridColumn9.Header.Caption = "End"
        UltraGridColumn9.Width = 66
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance22
        UltraGridColumn10.Format = "##0.00"
        UltraGridColumn10.Header.Caption = "# Paid"
        UltraGridColumn10.Width = 44
        Appearance23.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance23
        UltraGridColumn11.Format = "###,##0.00"
        UltraGridColumn11.Header.Caption = "Total Paid"
        UltraGridColumn11.Width = 68
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridGroup1.Key = "IncomeGroup"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.ScrollTipField = "FullName"
        Me.grdIncomeDetails.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance82.BackColor = System.Drawing.Color.LightGray
        Appearance82.ForeColor = System.Drawing.Color.Black
        Appearance82.ForeColorDisabled = System.Drawing.Color.Black
        Me.grdIncomeDetails.DisplayLayout.Override.ActiveRowAppearance = Appearance82
        Me.grdIncomeDetails.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdIncomeDetails.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdIncomeDetails.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdIncomeDetails.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdIncomeDetails.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdIncomeDetails.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdIncomeDetails.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdIncomeDetails.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.grdIncomeDetails.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdIncomeDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdIncomeDetails.Location = New System.Drawing.Point(8, 233)
        Me.grdIncomeDetails.Name = "grdIncomeDetails"
        Me.grdIncomeDetails.Size = New System.Drawing.Size(836, 230)
        Me.grdIncomeDetails.TabIndex = 14
        Me.grdIncomeDetails.Text = "Income Details"
        '
        'lblIncomeCalculatorTitle
        '
        Appearance156.TextHAlignAsString = "Center"
        Me.lblIncomeCalculatorTitle.Appearance = Appearance156
        Me.lblIncomeCalculatorTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncomeCalculatorTitle.Location = New System.Drawing.Point(341, 0)
        Me.lblIncomeCalculatorTitle.Name = "lblIncomeCalculatorTitle"
        Me.lblIncomeCalculatorTitle.Size = New System.Drawing.Size(168, 24)
        Me.lblIncomeCalculatorTitle.TabIndex = 26
        Me.lblIncomeCalculatorTitle.Text = "Income Calculator"
        '
        'tpcDwelling
        '
        Me.tpcDwelling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcDwelling.Controls.Add(Me.grpNotifications)
        Me.tpcDwelling.Controls.Add(Me.HeatSourceOperableChk)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel35)
        Me.tpcDwelling.Controls.Add(Me.cboCoolingSource)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel23)
        Me.tpcDwelling.Controls.Add(Me.YearBuiltNE)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel22)
        Me.tpcDwelling.Controls.Add(Me.WaterHeaterInstallationYearTxt)
        Me.tpcDwelling.Controls.Add(Me.HeatSourceInstallationYearTxt)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel19)
        Me.tpcDwelling.Controls.Add(Me.UltraLabel17)
        Me.tpcDwelling.Controls.Add(Me.chkHoosierRX)
        Me.tpcDwelling.Controls.Add(Me.lblHoosierRX)
        Me.tpcDwelling.Controls.Add(Me.chkLifeline)
        Me.tpcDwelling.Controls.Add(Me.lblLifelineLinkup)
        Me.tpcDwelling.Controls.Add(Me.chkDoNotMail)
        Me.tpcDwelling.Controls.Add(Me.lblDoNotMail)
        Me.tpcDwelling.Controls.Add(Me.chkElectricIncluded)
        Me.tpcDwelling.Controls.Add(Me.lblElectIncluded)
        Me.tpcDwelling.Controls.Add(Me.chkHeatIncluded)
        Me.tpcDwelling.Controls.Add(Me.lblHeatIncluded)
        Me.tpcDwelling.Controls.Add(Me.chkSubsidized)
        Me.tpcDwelling.Controls.Add(Me.lblSubsidized)
        Me.tpcDwelling.Controls.Add(Me.txtDteApplication)
        Me.tpcDwelling.Controls.Add(Me.cboFamilyType)
        Me.tpcDwelling.Controls.Add(Me.cboRelationshipToHOH)
        Me.tpcDwelling.Controls.Add(Me.cboInterviewer)
        Me.tpcDwelling.Controls.Add(Me.cboWhereAppTaken)
        Me.tpcDwelling.Controls.Add(Me.txtSite)
        Me.tpcDwelling.Controls.Add(Me.lblSite)
        Me.tpcDwelling.Controls.Add(Me.lblFamilyType)
        Me.tpcDwelling.Controls.Add(Me.lblRelationshiptoHOH)
        Me.tpcDwelling.Controls.Add(Me.txtApplicationSignedBy)
        Me.tpcDwelling.Controls.Add(Me.lblSignedBy)
        Me.tpcDwelling.Controls.Add(Me.lblInterviewer)
        Me.tpcDwelling.Controls.Add(Me.lblApplicationDate)
        Me.tpcDwelling.Controls.Add(Me.lblWhereAppTaken)
        Me.tpcDwelling.Controls.Add(Me.cboSecondaryFuel)
        Me.tpcDwelling.Controls.Add(Me.cboHeatingFuel)
        Me.tpcDwelling.Controls.Add(Me.cboOwnership)
        Me.tpcDwelling.Controls.Add(Me.cboDwellingtype)
        Me.tpcDwelling.Controls.Add(Me.lblIncomeLevelNumber)
        Me.tpcDwelling.Controls.Add(Me.lblIncomeLevel)
        Me.tpcDwelling.Controls.Add(Me.lblSecondaryFuel)
        Me.tpcDwelling.Controls.Add(Me.lblHeatingFuel)
        Me.tpcDwelling.Controls.Add(Me.lblOwnership)
        Me.tpcDwelling.Controls.Add(Me.lblDwellingType)
        Me.tpcDwelling.Controls.Add(Me.lblDwellingInfo)
        Me.tpcDwelling.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcDwelling.Name = "tpcDwelling"
        Me.tpcDwelling.Size = New System.Drawing.Size(855, 508)
        '
        'grpNotifications
        '
        Me.grpNotifications.Controls.Add(Me.chkEmailNotify)
        Me.grpNotifications.Controls.Add(Me.UltraLabel40)
        Me.grpNotifications.Controls.Add(Me.AppNotificationEmailTxt)
        Me.grpNotifications.Controls.Add(Me.lblNotificationQuestion)
        Me.grpNotifications.Controls.Add(Me.cboMobileCarrier)
        Me.grpNotifications.Controls.Add(Me.UltraLabel12)
        Me.grpNotifications.Controls.Add(Me.mskMobileNumber)
        Me.grpNotifications.Controls.Add(Me.lblMobileNotify)
        Me.grpNotifications.Controls.Add(Me.lblMobileCarrier)
        Me.grpNotifications.Controls.Add(Me.chkMobileNotification)
        Me.grpNotifications.Controls.Add(Me.lblMobileNumber)
        Me.grpNotifications.Location = New System.Drawing.Point(522, 239)
        Me.grpNotifications.Name = "grpNotifications"
        Me.grpNotifications.Size = New System.Drawing.Size(322, 181)
        Me.grpNotifications.TabIndex = 183
        Me.grpNotifications.TabStop = False
        '
        'chkEmailNotify
        '
        Me.chkEmailNotify.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEmailNotify.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEmailNotify.Location = New System.Drawing.Point(76, 59)
        Me.chkEmailNotify.Name = "chkEmailNotify"
        Me.chkEmailNotify.Size = New System.Drawing.Size(16, 16)
        Me.chkEmailNotify.TabIndex = 186
        '
        'UltraLabel40
        '
        Appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance189
        Me.UltraLabel40.Location = New System.Drawing.Point(12, 55)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(64, 24)
        Me.UltraLabel40.TabIndex = 185
        Me.UltraLabel40.Text = "Email"
        '
        'AppNotificationEmailTxt
        '
        Me.AppNotificationEmailTxt.Location = New System.Drawing.Point(110, 55)
        Me.AppNotificationEmailTxt.MaxLength = 250
        Me.AppNotificationEmailTxt.Name = "AppNotificationEmailTxt"
        Me.AppNotificationEmailTxt.Size = New System.Drawing.Size(200, 24)
        Me.AppNotificationEmailTxt.TabIndex = 184
        Me.AppNotificationEmailTxt.WordWrap = False
        '
        'lblNotificationQuestion
        '
        Me.lblNotificationQuestion.Location = New System.Drawing.Point(12, 12)
        Me.lblNotificationQuestion.Name = "lblNotificationQuestion"
        Me.lblNotificationQuestion.Size = New System.Drawing.Size(296, 37)
        Me.lblNotificationQuestion.TabIndex = 150
        Me.lblNotificationQuestion.Text = "Do you wish to recieve notifications of benefit payments and other information?"
        '
        'cboMobileCarrier
        '
        Me.cboMobileCarrier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMobileCarrier.FormattingEnabled = True
        Me.cboMobileCarrier.Location = New System.Drawing.Point(110, 143)
        Me.cboMobileCarrier.Name = "cboMobileCarrier"
        Me.cboMobileCarrier.Size = New System.Drawing.Size(198, 24)
        Me.cboMobileCarrier.TabIndex = 182
        '
        'UltraLabel12
        '
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance190
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(116, 84)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(194, 24)
        Me.UltraLabel12.TabIndex = 177
        Me.UltraLabel12.Text = "Standard Text Rates Apply"
        '
        'mskMobileNumber
        '
        Me.mskMobileNumber.Location = New System.Drawing.Point(110, 113)
        Me.mskMobileNumber.Mask = "(999) 000-0000"
        Me.mskMobileNumber.Name = "mskMobileNumber"
        Me.mskMobileNumber.Size = New System.Drawing.Size(198, 23)
        Me.mskMobileNumber.TabIndex = 178
        '
        'lblMobileNotify
        '
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblMobileNotify.Appearance = Appearance188
        Me.lblMobileNotify.Location = New System.Drawing.Point(12, 84)
        Me.lblMobileNotify.Name = "lblMobileNotify"
        Me.lblMobileNotify.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileNotify.TabIndex = 179
        Me.lblMobileNotify.Text = "Text"
        '
        'lblMobileCarrier
        '
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblMobileCarrier.Appearance = Appearance187
        Me.lblMobileCarrier.Location = New System.Drawing.Point(28, 142)
        Me.lblMobileCarrier.Name = "lblMobileCarrier"
        Me.lblMobileCarrier.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileCarrier.TabIndex = 181
        Me.lblMobileCarrier.Text = "Carrier"
        '
        'chkMobileNotification
        '
        Me.chkMobileNotification.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMobileNotification.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMobileNotification.Location = New System.Drawing.Point(76, 88)
        Me.chkMobileNotification.Name = "chkMobileNotification"
        Me.chkMobileNotification.Size = New System.Drawing.Size(16, 16)
        Me.chkMobileNotification.TabIndex = 176
        '
        'lblMobileNumber
        '
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblMobileNumber.Appearance = Appearance186
        Me.lblMobileNumber.Location = New System.Drawing.Point(28, 112)
        Me.lblMobileNumber.Name = "lblMobileNumber"
        Me.lblMobileNumber.Size = New System.Drawing.Size(64, 24)
        Me.lblMobileNumber.TabIndex = 180
        Me.lblMobileNumber.Text = "Mobile #"
        '
        'HeatSourceOperableChk
        '
        Me.HeatSourceOperableChk.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HeatSourceOperableChk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.HeatSourceOperableChk.Location = New System.Drawing.Point(708, 105)
        Me.HeatSourceOperableChk.Name = "HeatSourceOperableChk"
        Me.HeatSourceOperableChk.Size = New System.Drawing.Size(16, 16)
        Me.HeatSourceOperableChk.TabIndex = 7
        '
        'UltraLabel35
        '
        Appearance175.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance175
        Me.UltraLabel35.AutoSize = True
        Me.UltraLabel35.Location = New System.Drawing.Point(608, 105)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(94, 17)
        Me.UltraLabel35.TabIndex = 175
        Me.UltraLabel35.Text = "Heat Operable"
        '
        'cboCoolingSource
        '
        Appearance176.FontData.SizeInPoints = 10.0!
        Appearance176.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCoolingSource.Appearance = Appearance176
        Me.cboCoolingSource.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCoolingSource.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand31.ColHeadersVisible = False
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 36
        UltraGridColumn13.Width = 129
        UltraGridBand31.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13})
        UltraGridBand31.GroupHeadersVisible = False
        UltraGridBand31.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup31})
        Me.cboCoolingSource.DisplayLayout.BandsSerializer.Add(UltraGridBand31)
        Me.cboCoolingSource.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCoolingSource.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboCoolingSource.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCoolingSource.Location = New System.Drawing.Point(136, 239)
        Me.cboCoolingSource.Name = "cboCoolingSource"
        Me.cboCoolingSource.Size = New System.Drawing.Size(184, 25)
        Me.cboCoolingSource.TabIndex = 11
        Me.cboCoolingSource.ValueMember = "CodeKey"
        '
        'UltraLabel23
        '
        Me.UltraLabel23.Location = New System.Drawing.Point(8, 248)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(112, 16)
        Me.UltraLabel23.TabIndex = 172
        Me.UltraLabel23.Text = "Cooling Source"
        '
        'YearBuiltNE
        '
        Me.YearBuiltNE.FormatString = "####"
        Me.YearBuiltNE.Location = New System.Drawing.Point(546, 72)
        Me.YearBuiltNE.MaxValue = 2045
        Me.YearBuiltNE.MinValue = 0
        Me.YearBuiltNE.Name = "YearBuiltNE"
        Me.YearBuiltNE.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.YearBuiltNE.Size = New System.Drawing.Size(56, 24)
        Me.YearBuiltNE.TabIndex = 5
        '
        'UltraLabel22
        '
        Me.UltraLabel22.AutoSize = True
        Me.UltraLabel22.Location = New System.Drawing.Point(467, 79)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(64, 17)
        Me.UltraLabel22.TabIndex = 169
        Me.UltraLabel22.Text = "Year Built"
        '
        'WaterHeaterInstallationYearTxt
        '
        Me.WaterHeaterInstallationYearTxt.FormatString = "####"
        Me.WaterHeaterInstallationYearTxt.Location = New System.Drawing.Point(546, 131)
        Me.WaterHeaterInstallationYearTxt.MaskInput = "nnnn"
        Me.WaterHeaterInstallationYearTxt.MaxValue = 2012.0R
        Me.WaterHeaterInstallationYearTxt.MinValue = 0.0R
        Me.WaterHeaterInstallationYearTxt.Name = "WaterHeaterInstallationYearTxt"
        Me.WaterHeaterInstallationYearTxt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WaterHeaterInstallationYearTxt.Size = New System.Drawing.Size(56, 24)
        Me.WaterHeaterInstallationYearTxt.TabIndex = 8
        '
        'HeatSourceInstallationYearTxt
        '
        Me.HeatSourceInstallationYearTxt.FormatString = "####"
        Me.HeatSourceInstallationYearTxt.Location = New System.Drawing.Point(546, 102)
        Me.HeatSourceInstallationYearTxt.MaxValue = 2012.0R
        Me.HeatSourceInstallationYearTxt.MinValue = 0
        Me.HeatSourceInstallationYearTxt.Name = "HeatSourceInstallationYearTxt"
        Me.HeatSourceInstallationYearTxt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.HeatSourceInstallationYearTxt.Size = New System.Drawing.Size(56, 24)
        Me.HeatSourceInstallationYearTxt.TabIndex = 6
        '
        'UltraLabel19
        '
        Me.UltraLabel19.AutoSize = True
        Me.UltraLabel19.Location = New System.Drawing.Point(357, 105)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(183, 17)
        Me.UltraLabel19.TabIndex = 166
        Me.UltraLabel19.Text = "Heat Source Installation Year"
        '
        'UltraLabel17
        '
        Me.UltraLabel17.AutoSize = True
        Me.UltraLabel17.Location = New System.Drawing.Point(353, 135)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(189, 17)
        Me.UltraLabel17.TabIndex = 165
        Me.UltraLabel17.Text = "Water Heater Installation Year"
        '
        'chkHoosierRX
        '
        Me.chkHoosierRX.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHoosierRX.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHoosierRX.Location = New System.Drawing.Point(828, 477)
        Me.chkHoosierRX.Name = "chkHoosierRX"
        Me.chkHoosierRX.Size = New System.Drawing.Size(16, 16)
        Me.chkHoosierRX.TabIndex = 21
        Me.chkHoosierRX.Visible = False
        '
        'lblHoosierRX
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblHoosierRX.Appearance = Appearance151
        Me.lblHoosierRX.AutoSize = True
        Me.lblHoosierRX.Location = New System.Drawing.Point(271, 476)
        Me.lblHoosierRX.Name = "lblHoosierRX"
        Me.lblHoosierRX.Size = New System.Drawing.Size(551, 17)
        Me.lblHoosierRX.TabIndex = 148
        Me.lblHoosierRX.Text = "Would you like to receive information on HoosierRx, Indiana's Drug Prescription P" & _
    "rogram?"
        Me.lblHoosierRX.Visible = False
        '
        'chkLifeline
        '
        Me.chkLifeline.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLifeline.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkLifeline.Location = New System.Drawing.Point(828, 453)
        Me.chkLifeline.Name = "chkLifeline"
        Me.chkLifeline.Size = New System.Drawing.Size(16, 16)
        Me.chkLifeline.TabIndex = 20
        '
        'lblLifelineLinkup
        '
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblLifelineLinkup.Appearance = Appearance152
        Me.lblLifelineLinkup.AutoSize = True
        Me.lblLifelineLinkup.Location = New System.Drawing.Point(468, 452)
        Me.lblLifelineLinkup.Name = "lblLifelineLinkup"
        Me.lblLifelineLinkup.Size = New System.Drawing.Size(354, 17)
        Me.lblLifelineLinkup.TabIndex = 147
        Me.lblLifelineLinkup.Text = "Would you like to receive information on Lifeline/Link-Up?"
        '
        'chkDoNotMail
        '
        Me.chkDoNotMail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDoNotMail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDoNotMail.Location = New System.Drawing.Point(828, 425)
        Me.chkDoNotMail.Name = "chkDoNotMail"
        Me.chkDoNotMail.Size = New System.Drawing.Size(16, 16)
        Me.chkDoNotMail.TabIndex = 19
        '
        'lblDoNotMail
        '
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblDoNotMail.Appearance = Appearance150
        Me.lblDoNotMail.AutoSize = True
        Me.lblDoNotMail.Location = New System.Drawing.Point(654, 424)
        Me.lblDoNotMail.Name = "lblDoNotMail"
        Me.lblDoNotMail.Size = New System.Drawing.Size(168, 17)
        Me.lblDoNotMail.TabIndex = 145
        Me.lblDoNotMail.Text = "Do Not Include in Mailings:"
        '
        'chkElectricIncluded
        '
        Me.chkElectricIncluded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkElectricIncluded.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkElectricIncluded.Location = New System.Drawing.Point(176, 124)
        Me.chkElectricIncluded.Name = "chkElectricIncluded"
        Me.chkElectricIncluded.Size = New System.Drawing.Size(16, 16)
        Me.chkElectricIncluded.TabIndex = 4
        '
        'lblElectIncluded
        '
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblElectIncluded.Appearance = Appearance168
        Me.lblElectIncluded.Location = New System.Drawing.Point(8, 124)
        Me.lblElectIncluded.Name = "lblElectIncluded"
        Me.lblElectIncluded.Size = New System.Drawing.Size(160, 16)
        Me.lblElectIncluded.TabIndex = 143
        Me.lblElectIncluded.Text = "Electric Included in Rent"
        '
        'chkHeatIncluded
        '
        Me.chkHeatIncluded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHeatIncluded.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkHeatIncluded.Location = New System.Drawing.Point(176, 102)
        Me.chkHeatIncluded.Name = "chkHeatIncluded"
        Me.chkHeatIncluded.Size = New System.Drawing.Size(16, 16)
        Me.chkHeatIncluded.TabIndex = 3
        '
        'lblHeatIncluded
        '
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblHeatIncluded.Appearance = Appearance169
        Me.lblHeatIncluded.Location = New System.Drawing.Point(8, 102)
        Me.lblHeatIncluded.Name = "lblHeatIncluded"
        Me.lblHeatIncluded.Size = New System.Drawing.Size(144, 16)
        Me.lblHeatIncluded.TabIndex = 141
        Me.lblHeatIncluded.Text = "Heat Included in Rent"
        '
        'chkSubsidized
        '
        Me.chkSubsidized.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSubsidized.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSubsidized.Location = New System.Drawing.Point(176, 80)
        Me.chkSubsidized.Name = "chkSubsidized"
        Me.chkSubsidized.Size = New System.Drawing.Size(16, 16)
        Me.chkSubsidized.TabIndex = 2
        '
        'lblSubsidized
        '
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblSubsidized.Appearance = Appearance167
        Me.lblSubsidized.Location = New System.Drawing.Point(8, 80)
        Me.lblSubsidized.Name = "lblSubsidized"
        Me.lblSubsidized.Size = New System.Drawing.Size(80, 16)
        Me.lblSubsidized.TabIndex = 139
        Me.lblSubsidized.Text = "Subsidized"
        '
        'txtDteApplication
        '
        Appearance170.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtDteApplication.Appearance = Appearance170
        Me.txtDteApplication.DateTime = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.txtDteApplication.Location = New System.Drawing.Point(136, 375)
        Me.txtDteApplication.Name = "txtDteApplication"
        Me.txtDteApplication.Size = New System.Drawing.Size(120, 24)
        Me.txtDteApplication.TabIndex = 16
        Me.txtDteApplication.Value = New Date(2011, 8, 17, 0, 0, 0, 0)
        '
        'cboFamilyType
        '
        Appearance177.FontData.SizeInPoints = 10.0!
        Appearance177.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboFamilyType.Appearance = Appearance177
        Me.cboFamilyType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboFamilyType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand32.ColHeadersVisible = False
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 12
        UltraGridColumn15.Width = 153
        UltraGridBand32.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15})
        UltraGridBand32.GroupHeadersVisible = False
        UltraGridBand32.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup32})
        Me.cboFamilyType.DisplayLayout.BandsSerializer.Add(UltraGridBand32)
        Me.cboFamilyType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboFamilyType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboFamilyType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboFamilyType.Location = New System.Drawing.Point(531, 176)
        Me.cboFamilyType.Name = "cboFamilyType"
        Me.cboFamilyType.Size = New System.Drawing.Size(184, 25)
        Me.cboFamilyType.TabIndex = 12
        Me.cboFamilyType.ValueMember = "CodeKey"
        '
        'cboRelationshipToHOH
        '
        Appearance98.FontData.SizeInPoints = 10.0!
        Appearance98.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboRelationshipToHOH.Appearance = Appearance98
        Me.cboRelationshipToHOH.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboRelationshipToHOH.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand33.ColHeadersVisible = False
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.Width = 12
        UltraGridColumn17.Width = 129
        UltraGridBand33.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17})
        UltraGridBand33.GroupHeadersVisible = False
        UltraGridBand33.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup33})
        Me.cboRelationshipToHOH.DisplayLayout.BandsSerializer.Add(UltraGridBand33)
        Me.cboRelationshipToHOH.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboRelationshipToHOH.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboRelationshipToHOH.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboRelationshipToHOH.Location = New System.Drawing.Point(531, 207)
        Me.cboRelationshipToHOH.Name = "cboRelationshipToHOH"
        Me.cboRelationshipToHOH.Size = New System.Drawing.Size(160, 25)
        Me.cboRelationshipToHOH.TabIndex = 13
        Me.cboRelationshipToHOH.ValueMember = "CodeKey"
        '
        'cboInterviewer
        '
        Appearance7.FontData.SizeInPoints = 10.0!
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboInterviewer.Appearance = Appearance7
        Me.cboInterviewer.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboInterviewer.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand34.ColHeadersVisible = False
        UltraGridColumn18.Width = 101
        UltraGridBand34.Columns.AddRange(New Object() {UltraGridColumn18})
        UltraGridBand34.GroupHeadersVisible = False
        UltraGridBand34.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup34})
        Me.cboInterviewer.DisplayLayout.BandsSerializer.Add(UltraGridBand34)
        Me.cboInterviewer.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboInterviewer.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboInterviewer.Location = New System.Drawing.Point(136, 405)
        Me.cboInterviewer.Name = "cboInterviewer"
        Me.cboInterviewer.Size = New System.Drawing.Size(120, 25)
        Me.cboInterviewer.TabIndex = 17
        Me.cboInterviewer.ValueMember = "Initials"
        '
        'cboWhereAppTaken
        '
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboWhereAppTaken.Appearance = Appearance8
        Me.cboWhereAppTaken.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboWhereAppTaken.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand35.ColHeadersVisible = False
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 12
        UltraGridColumn20.Width = 153
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20})
        UltraGridBand35.GroupHeadersVisible = False
        UltraGridBand35.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup35})
        Me.cboWhereAppTaken.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Me.cboWhereAppTaken.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboWhereAppTaken.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboWhereAppTaken.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboWhereAppTaken.Location = New System.Drawing.Point(136, 314)
        Me.cboWhereAppTaken.Name = "cboWhereAppTaken"
        Me.cboWhereAppTaken.Size = New System.Drawing.Size(184, 25)
        Me.cboWhereAppTaken.TabIndex = 14
        Me.cboWhereAppTaken.ValueMember = "AppliedAt"
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(136, 345)
        Me.txtSite.MaxLength = 50
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(120, 24)
        Me.txtSite.TabIndex = 15
        '
        'lblSite
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSite.Appearance = Appearance9
        Me.lblSite.Location = New System.Drawing.Point(8, 345)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(102, 24)
        Me.lblSite.TabIndex = 135
        Me.lblSite.Text = "Site if not office:"
        '
        'lblFamilyType
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFamilyType.Appearance = Appearance6
        Me.lblFamilyType.Location = New System.Drawing.Point(403, 177)
        Me.lblFamilyType.Name = "lblFamilyType"
        Me.lblFamilyType.Size = New System.Drawing.Size(88, 24)
        Me.lblFamilyType.TabIndex = 134
        Me.lblFamilyType.Text = "Family Type:"
        '
        'lblRelationshiptoHOH
        '
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblRelationshiptoHOH.Appearance = Appearance99
        Me.lblRelationshiptoHOH.Location = New System.Drawing.Point(401, 208)
        Me.lblRelationshiptoHOH.Name = "lblRelationshiptoHOH"
        Me.lblRelationshiptoHOH.Size = New System.Drawing.Size(136, 24)
        Me.lblRelationshiptoHOH.TabIndex = 133
        Me.lblRelationshiptoHOH.Text = "Relationship to HOH:"
    End Sub

End Class
