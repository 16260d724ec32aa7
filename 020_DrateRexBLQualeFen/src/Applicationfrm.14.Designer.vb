Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinSchedule.CalendarCombo

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteDisbursed", 0, Nothing, 38195563, 0, 0)
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StickerCount", 1, Nothing, 38195563, 1, 0)
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BagCount", 2, Nothing, 38195563, 2, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195563)
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'chkActiveInSocialGroups
        '
        Me.chkActiveInSocialGroups.TabIndex = 2
        Me.chkActiveInSocialGroups.TabStop = False
        Me.chkActiveInSocialGroups.Text = "3.  Are you actively involved in social groups, such as your church, child(ren)'" & _
            "s schools or others?"
        '
        'chkRelyOnOthersToAccessServices
        '
        Appearance177.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkRelyOnOthersToAccessServices.Appearance = Appearance177
        Me.chkRelyOnOthersToAccessServices.Location = New System.Drawing.Point(8, 44)
        Me.chkRelyOnOthersToAccessServices.Name = "chkRelyOnOthersToAccessServices"
        Me.chkRelyOnOthersToAccessServices.Size = New System.Drawing.Size(616, 16)
        Me.chkRelyOnOthersToAccessServices.TabIndex = 1
        Me.chkRelyOnOthersToAccessServices.Text = "2.  Do you rely on others to access resrouces for you and your family?"
        '
        'chkCanAccessServices
        '
        Appearance186.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkCanAccessServices.Appearance = Appearance186
        Me.chkCanAccessServices.Location = New System.Drawing.Point(8, 22)
        Me.chkCanAccessServices.Name = "chkCanAccessServices"
        Me.chkCanAccessServices.Size = New System.Drawing.Size(616, 16)
        Me.chkCanAccessServices.TabIndex = 0
        Me.chkCanAccessServices.Text = "1.  Can you access necessary services in your community?"
        '
        'lblSocialGroups
        '
        Me.lblSocialGroups.Location = New System.Drawing.Point(26, 101)
        Me.lblSocialGroups.Name = "lblSocialGroups"
        Me.lblSocialGroups.Size = New System.Drawing.Size(112, 16)
        Me.lblSocialGroups.TabIndex = 30
        Me.lblSocialGroups.Text = "If yes, please list:"
        '
        'txtSocialGroups
        '
        Me.txtSocialGroups.Location = New System.Drawing.Point(170, 96)
        Me.txtSocialGroups.Name = "txtSocialGroups"
        Me.txtSocialGroups.Size = New System.Drawing.Size(432, 24)
        Me.txtSocialGroups.TabIndex = 3
        '
        'tpcSubstance
        '
        Me.tpcSubstance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcSubstance.Controls.Add(Me.grpSubstance)
        Me.tpcSubstance.Controls.Add(Me.lblSubstance)
        Me.tpcSubstance.Controls.Add(Me.grpFamilyRelations)
        Me.tpcSubstance.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcSubstance.Name = "tpcSubstance"
        Me.tpcSubstance.Size = New System.Drawing.Size(855, 508)
        '
        'grpSubstance
        '
        Me.grpSubstance.BackColor = System.Drawing.SystemColors.Control
        Me.grpSubstance.Controls.Add(Me.chkHadRecourseFromSubstanceAbuse)
        Me.grpSubstance.Controls.Add(Me.chkAnyoneUseIllegalDrugs)
        Me.grpSubstance.Controls.Add(Me.chkBeenInvolvedInSubstanceAbuse)
        Me.grpSubstance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSubstance.Location = New System.Drawing.Point(16, 24)
        Me.grpSubstance.Name = "grpSubstance"
        Me.grpSubstance.Size = New System.Drawing.Size(821, 112)
        Me.grpSubstance.TabIndex = 39
        Me.grpSubstance.TabStop = False
        Me.grpSubstance.Text = "SUBSTANCE USE"
        '
        'chkHadRecourseFromSubstanceAbuse
        '
        Appearance178.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHadRecourseFromSubstanceAbuse.Appearance = Appearance178
        Me.chkHadRecourseFromSubstanceAbuse.Location = New System.Drawing.Point(8, 56)
        Me.chkHadRecourseFromSubstanceAbuse.Name = "chkHadRecourseFromSubstanceAbuse"
        Me.chkHadRecourseFromSubstanceAbuse.Size = New System.Drawing.Size(782, 32)
        Me.chkHadRecourseFromSubstanceAbuse.TabIndex = 246
        Me.chkHadRecourseFromSubstanceAbuse.Text = "2.  Have you or anyone in your family ever lost a job, not gotten a job or had leg" & _
            "al problems because of substance use?"
        '
        'chkAnyoneUseIllegalDrugs
        '
        Appearance187.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAnyoneUseIllegalDrugs.Appearance = Appearance187
        Me.chkAnyoneUseIllegalDrugs.Location = New System.Drawing.Point(8, 88)
        Me.chkAnyoneUseIllegalDrugs.Name = "chkAnyoneUseIllegalDrugs"
        Me.chkAnyoneUseIllegalDrugs.Size = New System.Drawing.Size(616, 16)
        Me.chkAnyoneUseIllegalDrugs.TabIndex = 247
        Me.chkAnyoneUseIllegalDrugs.Text = "3.  Does anyone in your family use illegal drugs?"
        '
        'chkBeenInvolvedInSubstanceAbuse
        '
        Appearance179.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBeenInvolvedInSubstanceAbuse.Appearance = Appearance179
        Me.chkBeenInvolvedInSubstanceAbuse.Location = New System.Drawing.Point(8, 24)
        Me.chkBeenInvolvedInSubstanceAbuse.Name = "chkBeenInvolvedInSubstanceAbuse"
        Me.chkBeenInvolvedInSubstanceAbuse.Size = New System.Drawing.Size(782, 32)
        Me.chkBeenInvolvedInSubstanceAbuse.TabIndex = 245
        Me.chkBeenInvolvedInSubstanceAbuse.Text = "1.  Have you or anyone in your family ever been involved in substance abuse or eve" & _
            "r attended a recovery program?"
        '
        'lblSubstance
        '
        Appearance199.TextHAlignAsString = "Center"
        Me.lblSubstance.Appearance = Appearance199
        Me.lblSubstance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubstance.Location = New System.Drawing.Point(266, 0)
        Me.lblSubstance.Name = "lblSubstance"
        Me.lblSubstance.Size = New System.Drawing.Size(318, 24)
        Me.lblSubstance.TabIndex = 38
        Me.lblSubstance.Text = "Client Information Continued"
        '
        'grpFamilyRelations
        '
        Me.grpFamilyRelations.BackColor = System.Drawing.SystemColors.Control
        Me.grpFamilyRelations.Controls.Add(Me.chkFamilyBeenExposedToDomesticViolence)
        Me.grpFamilyRelations.Controls.Add(Me.chkHaveSoughtCounselingForAbuse)
        Me.grpFamilyRelations.Controls.Add(Me.chkBeenExposedToDomesticViolence)
        Me.grpFamilyRelations.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFamilyRelations.Location = New System.Drawing.Point(16, 152)
        Me.grpFamilyRelations.Name = "grpFamilyRelations"
        Me.grpFamilyRelations.Size = New System.Drawing.Size(821, 112)
        Me.grpFamilyRelations.TabIndex = 40
        Me.grpFamilyRelations.TabStop = False
        Me.grpFamilyRelations.Text = "FAMILY RELATIONS/DOMESTIC VIOLENCE"
        '
        'chkFamilyBeenExposedToDomesticViolence
        '
        Appearance180.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkFamilyBeenExposedToDomesticViolence.Appearance = Appearance180
        Me.chkFamilyBeenExposedToDomesticViolence.Location = New System.Drawing.Point(8, 56)
        Me.chkFamilyBeenExposedToDomesticViolence.Name = "chkFamilyBeenExposedToDomesticViolence"
        Me.chkFamilyBeenExposedToDomesticViolence.Size = New System.Drawing.Size(758, 32)
        Me.chkFamilyBeenExposedToDomesticViolence.TabIndex = 249
        Me.chkFamilyBeenExposedToDomesticViolence.Text = "2.  Is domestic violence or child abuse/neglect currently happening in your family" & _
            " or has happened in the past?"
        '
        'chkHaveSoughtCounselingForAbuse
        '
        Appearance181.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkHaveSoughtCounselingForAbuse.Appearance = Appearance181
        Me.chkHaveSoughtCounselingForAbuse.Location = New System.Drawing.Point(8, 88)
        Me.chkHaveSoughtCounselingForAbuse.Name = "chkHaveSoughtCounselingForAbuse"
        Me.chkHaveSoughtCounselingForAbuse.Size = New System.Drawing.Size(616, 16)
        Me.chkHaveSoughtCounselingForAbuse.TabIndex = 250
        Me.chkHaveSoughtCounselingForAbuse.Text = "3.  If there has been abuse/neglect are you seeking counseling?"
        '
        'chkBeenExposedToDomesticViolence
        '
        Appearance182.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkBeenExposedToDomesticViolence.Appearance = Appearance182
        Me.chkBeenExposedToDomesticViolence.Location = New System.Drawing.Point(8, 24)
        Me.chkBeenExposedToDomesticViolence.Name = "chkBeenExposedToDomesticViolence"
        Me.chkBeenExposedToDomesticViolence.Size = New System.Drawing.Size(710, 32)
        Me.chkBeenExposedToDomesticViolence.TabIndex = 248
        Me.chkBeenExposedToDomesticViolence.Text = "1.  Have you or anyone close to you ever experienced domestic violence or child ab" & _
            "use/neglect?"
        '
        'tpcTrash
        '
        Me.tpcTrash.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcTrash.Controls.Add(Me.cmdRemoveTrashSticker)
        Me.tpcTrash.Controls.Add(Me.cmdAddTrashSticker)
        Me.tpcTrash.Controls.Add(Me.grdTrashStickers)
        Me.tpcTrash.Controls.Add(Me.lblTrash)
        Me.tpcTrash.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcTrash.Name = "tpcTrash"
        Me.tpcTrash.Size = New System.Drawing.Size(855, 508)
        '
        'cmdRemoveTrashSticker
        '
        Appearance183.FontData.SizeInPoints = 8.0!
        Me.cmdRemoveTrashSticker.Appearance = Appearance183
        Me.cmdRemoveTrashSticker.Location = New System.Drawing.Point(472, 102)
        Me.cmdRemoveTrashSticker.Name = "cmdRemoveTrashSticker"
        Me.cmdRemoveTrashSticker.Size = New System.Drawing.Size(128, 24)
        Me.cmdRemoveTrashSticker.TabIndex = 253
        Me.cmdRemoveTrashSticker.Text = "Remove Trash Sticker"
        '
        'cmdAddTrashSticker
        '
        Appearance184.FontData.SizeInPoints = 8.0!
        Me.cmdAddTrashSticker.Appearance = Appearance184
        Me.cmdAddTrashSticker.Location = New System.Drawing.Point(472, 72)
        Me.cmdAddTrashSticker.Name = "cmdAddTrashSticker"
        Me.cmdAddTrashSticker.Size = New System.Drawing.Size(128, 24)
        Me.cmdAddTrashSticker.TabIndex = 251
        Me.cmdAddTrashSticker.Text = "Add &Trash Sticker"
        '
        'grdTrashStickers
        '
        Appearance185.FontData.SizeInPoints = 8.0!
        Me.grdTrashStickers.DisplayLayout.Appearance = Appearance185
        Me.grdTrashStickers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn68.DataType = GetType(Date)
        UltraGridColumn68.Header.Caption = "Date Disbursed"
        UltraGridColumn68.Width = 134
        UltraGridColumn69.DataType = GetType(Integer)
        UltraGridColumn69.Header.Caption = "Sticker Count"
        UltraGridColumn69.Width = 157
        UltraGridColumn70.DataType = GetType(Integer)
        UltraGridColumn70.Header.Caption = "Bag Count"
        UltraGridColumn70.Width = 111
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn68, UltraGridColumn69, UltraGridColumn70})
        UltraGridBand8.GroupHeadersVisible = False
        UltraGridBand8.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        UltraGridBand8.ScrollTipField = "dteDisbursed"
        Me.grdTrashStickers.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.grdTrashStickers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdTrashStickers.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdTrashStickers.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdTrashStickers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdTrashStickers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTrashStickers.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdTrashStickers.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdTrashStickers.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.grdTrashStickers.Location = New System.Drawing.Point(16, 40)
        Me.grdTrashStickers.Name = "grdTrashStickers"
        Me.grdTrashStickers.Size = New System.Drawing.Size(440, 210)
        Me.grdTrashStickers.TabIndex = 252
        Me.grdTrashStickers.Text = "Trash Stickers"
        '
        'lblTrash
        '
        Appearance188.TextHAlignAsString = "Center"
        Me.lblTrash.Appearance = Appearance188
        Me.lblTrash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrash.Location = New System.Drawing.Point(331, 0)
        Me.lblTrash.Name = "lblTrash"
        Me.lblTrash.Size = New System.Drawing.Size(189, 24)
        Me.lblTrash.TabIndex = 39
        Me.lblTrash.Text = "Trash Sticker Program"
        '
        'tpcWater
        '
        Me.tpcWater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcWater.Controls.Add(Me.lblDateofService2)
        Me.tpcWater.Controls.Add(Me.uccDateOfService2)
        Me.tpcWater.Controls.Add(Me.uceBenefitAmount2)
        Me.tpcWater.Controls.Add(Me.lblBenefitAmount2)
        Me.tpcWater.Controls.Add(Me.lblIneligibleAssisted)
        Me.tpcWater.Controls.Add(Me.chkAlreadyBeenAssisted)
        Me.tpcWater.Controls.Add(Me.lblIneligibleOverdue)
        Me.tpcWater.Controls.Add(Me.chkOverdueBill)
        Me.tpcWater.Controls.Add(Me.lblDateofService)
        Me.tpcWater.Controls.Add(Me.uccDateofService)
        Me.tpcWater.Controls.Add(Me.uceBenefitAmount)
        Me.tpcWater.Controls.Add(Me.lblBenefitAmount)
        Me.tpcWater.Controls.Add(Me.txtNameonAccount)
        Me.tpcWater.Controls.Add(Me.lblNameonAccount)
        Me.tpcWater.Controls.Add(Me.txtAccountNumber)
        Me.tpcWater.Controls.Add(Me.lblAccountNumber)
        Me.tpcWater.Controls.Add(Me.lblWater)
        Me.tpcWater.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcWater.Name = "tpcWater"
        Me.tpcWater.Size = New System.Drawing.Size(855, 508)
        '
        'lblDateofService2
        '
        Me.lblDateofService2.Location = New System.Drawing.Point(320, 112)
        Me.lblDateofService2.Name = "lblDateofService2"
        Me.lblDateofService2.Size = New System.Drawing.Size(128, 23)
        Me.lblDateofService2.TabIndex = 11
        Me.lblDateofService2.Text = "2nd Date of Service"
        '
        'uccDateOfService2
        '
        Appearance189.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccDateOfService2.Appearance = Appearance189
        Me.uccDateOfService2.BackColor = System.Drawing.SystemColors.Window
        Me.uccDateOfService2.DateButtons.Add(DateButton1)
        Me.uccDateOfService2.Location = New System.Drawing.Point(456, 112)
        Me.uccDateOfService2.Name = "uccDateOfService2"
        Me.uccDateOfService2.NonAutoSizeHeight = 21
        Me.uccDateOfService2.Size = New System.Drawing.Size(104, 21)
        Me.uccDateOfService2.TabIndex = 12
        Me.uccDateOfService2.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'uceBenefitAmount2
        '
        Me.uceBenefitAmount2.Location = New System.Drawing.Point(160, 112)
        Me.uceBenefitAmount2.Name = "uceBenefitAmount2"
        Me.uceBenefitAmount2.Size = New System.Drawing.Size(100, 24)
        Me.uceBenefitAmount2.TabIndex = 10
        '
        'lblBenefitAmount2
        '
        Me.lblBenefitAmount2.Location = New System.Drawing.Point(24, 112)
        Me.lblBenefitAmount2.Name = "lblBenefitAmount2"
        Me.lblBenefitAmount2.Size = New System.Drawing.Size(128, 23)
        Me.lblBenefitAmount2.TabIndex = 9
        Me.lblBenefitAmount2.Text = "2nd Benefit Amount"
        '
        'lblIneligibleAssisted
        '
        Appearance190.ForeColor = System.Drawing.Color.Red
        Me.lblIneligibleAssisted.Appearance = Appearance190
        Me.lblIneligibleAssisted.Location = New System.Drawing.Point(48, 240)
        Me.lblIneligibleAssisted.Name = "lblIneligibleAssisted"
        Me.lblIneligibleAssisted.Size = New System.Drawing.Size(224, 23)
        Me.lblIneligibleAssisted.TabIndex = 16
        Me.lblIneligibleAssisted.Text = "**Client is Ineligible if  checked."
        '
        'chkAlreadyBeenAssisted
        '
        Appearance191.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkAlreadyBeenAssisted.Appearance = Appearance191
        Me.chkAlreadyBeenAssisted.Location = New System.Drawing.Point(32, 216)
        Me.chkAlreadyBeenAssisted.Name = "chkAlreadyBeenAssisted"
        Me.chkAlreadyBeenAssisted.Size = New System.Drawing.Size(440, 20)
        Me.chkAlreadyBeenAssisted.TabIndex = 15
        Me.chkAlreadyBeenAssisted.Text = "Has client already been assisted this calendar year?"
        '
        'lblIneligibleOverdue
        '
        Appearance192.ForeColor = System.Drawing.Color.Red
        Me.lblIneligibleOverdue.Appearance = Appearance192
        Me.lblIneligibleOverdue.Location = New System.Drawing.Point(48, 176)
        Me.lblIneligibleOverdue.Name = "lblIneligibleOverdue"
        Me.lblIneligibleOverdue.Size = New System.Drawing.Size(224, 23)
        Me.lblIneligibleOverdue.TabIndex = 14
        Me.lblIneligibleOverdue.Text = "**Client is Ineligible if not checked."
        '
        'chkOverdueBill
        '
        Appearance193.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkOverdueBill.Appearance = Appearance193
        Me.chkOverdueBill.Location = New System.Drawing.Point(32, 152)
        Me.chkOverdueBill.Name = "chkOverdueBill"
        Me.chkOverdueBill.Size = New System.Drawing.Size(440, 20)
        Me.chkOverdueBill.TabIndex = 13
        Me.chkOverdueBill.Text = "Does overdue bill include at least two months of service charges?"
        '
        'lblDateofService
        '
        Me.lblDateofService.Location = New System.Drawing.Point(320, 72)
        Me.lblDateofService.Name = "lblDateofService"
        Me.lblDateofService.Size = New System.Drawing.Size(104, 23)
        Me.lblDateofService.TabIndex = 7
        Me.lblDateofService.Text = "Date of Service"
        '
        'uccDateofService
        '
        Appearance194.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccDateofService.Appearance = Appearance194
        Me.uccDateofService.BackColor = System.Drawing.SystemColors.Window
        Me.uccDateofService.DateButtons.Add(DateButton2)
        Me.uccDateofService.Location = New System.Drawing.Point(456, 72)
        Me.uccDateofService.Name = "uccDateofService"
        Me.uccDateofService.NonAutoSizeHeight = 21
        Me.uccDateofService.Size = New System.Drawing.Size(104, 21)
        Me.uccDateofService.TabIndex = 8
        Me.uccDateofService.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'uceBenefitAmount
        '
        Me.uceBenefitAmount.Location = New System.Drawing.Point(160, 72)
        Me.uceBenefitAmount.Name = "uceBenefitAmount"
        Me.uceBenefitAmount.Size = New System.Drawing.Size(100, 24)
        Me.uceBenefitAmount.TabIndex = 6
        '
        'lblBenefitAmount
        '
        Me.lblBenefitAmount.Location = New System.Drawing.Point(24, 72)
        Me.lblBenefitAmount.Name = "lblBenefitAmount"
        Me.lblBenefitAmount.Size = New System.Drawing.Size(120, 23)
        Me.lblBenefitAmount.TabIndex = 5
        Me.lblBenefitAmount.Text = "Benefit Amount"
        '
        'txtNameonAccount
        '
        Me.txtNameonAccount.Location = New System.Drawing.Point(456, 32)
        Me.txtNameonAccount.Name = "txtNameonAccount"
        Me.txtNameonAccount.Size = New System.Drawing.Size(160, 24)
        Me.txtNameonAccount.TabIndex = 4
        '
        'lblNameonAccount
        '
        Me.lblNameonAccount.Location = New System.Drawing.Point(320, 32)
        Me.lblNameonAccount.Name = "lblNameonAccount"
        Me.lblNameonAccount.Size = New System.Drawing.Size(120, 16)
        Me.lblNameonAccount.TabIndex = 3
        Me.lblNameonAccount.Text = "Name on Account"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(160, 32)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(120, 24)
        Me.txtAccountNumber.TabIndex = 2
        '
        'lblAccountNumber
        '
        Me.lblAccountNumber.Location = New System.Drawing.Point(24, 32)
        Me.lblAccountNumber.Name = "lblAccountNumber"
        Me.lblAccountNumber.Size = New System.Drawing.Size(120, 23)
        Me.lblAccountNumber.TabIndex = 1
        Me.lblAccountNumber.Text = "Account Number"
        '
        'lblWater
        '
        Appearance195.TextHAlignAsString = "Center"
        Me.lblWater.Appearance = Appearance195
        Me.lblWater.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWater.Location = New System.Drawing.Point(358, 0)
        Me.lblWater.Name = "lblWater"
        Me.lblWater.Size = New System.Drawing.Size(134, 24)
        Me.lblWater.TabIndex = 0
        Me.lblWater.Text = "Water Program"
        '
        'tpcWheels
        '
        Me.tpcWheels.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcWheels.Controls.Add(Me.grpNeeds)
        Me.tpcWheels.Controls.Add(Me.grpCarInsuranceInfo)
        Me.tpcWheels.Controls.Add(Me.lblWheelsToWork)
        Me.tpcWheels.Controls.Add(Me.grpVehicleInfo)
        Me.tpcWheels.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcWheels.Name = "tpcWheels"
        Me.tpcWheels.Size = New System.Drawing.Size(855, 508)
        '
        'grpNeeds
        '
        Me.grpNeeds.BackColor = System.Drawing.SystemColors.Control
        Me.grpNeeds.Controls.Add(Me.chkOperateStandardTrans)
        Me.grpNeeds.Controls.Add(Me.chkNeedCarForSchool)
        Me.grpNeeds.Controls.Add(Me.lblNeedCarReasons)
        Me.grpNeeds.Controls.Add(Me.chkDriveMiles)
        Me.grpNeeds.Controls.Add(Me.chkTransportChildren)
        Me.grpNeeds.Controls.Add(Me.chkShiftWorked)
        Me.grpNeeds.Controls.Add(Me.chkNeedCarForWork)
        Me.grpNeeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpNeeds.Location = New System.Drawing.Point(24, 224)
        Me.grpNeeds.Name = "grpNeeds"
        Me.grpNeeds.Size = New System.Drawing.Size(632, 194)
        Me.grpNeeds.TabIndex = 52
        Me.grpNeeds.TabStop = False
        Me.grpNeeds.Text = "TRANSPORTATION NEEDS QUESTIONS"
        '
        'chkOperateStandardTrans
        '
        Appearance196.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkOperateStandardTrans.Appearance = Appearance196
        Me.chkOperateStandardTrans.Location = New System.Drawing.Point(16, 148)
        Me.chkOperateStandardTrans.Name = "chkOperateStandardTrans"
        Me.chkOperateStandardTrans.Size = New System.Drawing.Size(584, 16)
        Me.chkOperateStandardTrans.TabIndex = 272
        Me.chkOperateStandardTrans.Text = "Can the applicant operate a vehicle with standard transmission?"
        '
        'chkNeedCarForSchool
        '
        Appearance197.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkNeedCarForSchool.Appearance = Appearance197
        Me.chkNeedCarForSchool.Location = New System.Drawing.Point(248, 126)
        Me.chkNeedCarForSchool.Name = "chkNeedCarForSchool"
        Me.chkNeedCarForSchool.Size = New System.Drawing.Size(64, 16)
        Me.chkNeedCarForSchool.TabIndex = 271
        Me.chkNeedCarForSchool.Text = "school"
        '
        'lblNeedCarReasons
        '
        Me.lblNeedCarReasons.Location = New System.Drawing.Point(32, 104)
        Me.lblNeedCarReasons.Name = "lblNeedCarReasons"
        Me.lblNeedCarReasons.Size = New System.Drawing.Size(192, 16)
        Me.lblNeedCarReasons.TabIndex = 52
        Me.lblNeedCarReasons.Text = "Does applicant need a car for:"
        '
        'chkDriveMiles
        '
        Appearance198.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkDriveMiles.Appearance = Appearance198
        Me.chkDriveMiles.Location = New System.Drawing.Point(16, 72)
        Me.chkDriveMiles.Name = "chkDriveMiles"
        Me.chkDriveMiles.Size = New System.Drawing.Size(584, 24)
        Me.chkDriveMiles.TabIndex = 269
        Me.chkDriveMiles.Text = "Is there an adult family member driving more than 20 miles to work/school/childca" & _
            "re?"
        '
        'chkTransportChildren
        '
        Appearance200.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkTransportChildren.Appearance = Appearance200
        Me.chkTransportChildren.Location = New System.Drawing.Point(16, 24)
        Me.chkTransportChildren.Name = "chkTransportChildren"
        Me.chkTransportChildren.Size = New System.Drawing.Size(584, 16)
        Me.chkTransportChildren.TabIndex = 267
        Me.chkTransportChildren.Text = "Does Applicant transport children to child care?"
        '
        'chkShiftWorked
        '
        Appearance201.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkShiftWorked.Appearance = Appearance201
        Me.chkShiftWorked.Location = New System.Drawing.Point(16, 48)
        Me.chkShiftWorked.Name = "chkShiftWorked"
        Me.chkShiftWorked.Size = New System.Drawing.Size(584, 16)
        Me.chkShiftWorked.TabIndex = 268
        Me.chkShiftWorked.Text = "Is there an adult family member working 2nd or 3rd shift?"
        '
        'chkNeedCarForWork
        '
        Appearance202.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkNeedCarForWork.Appearance = Appearance202
        Me.chkNeedCarForWork.Location = New System.Drawing.Point(248, 104)
        Me.chkNeedCarForWork.Name = "chkNeedCarForWork"
        Me.chkNeedCarForWork.Size = New System.Drawing.Size(56, 16)
        Me.chkNeedCarForWork.TabIndex = 270
        Me.chkNeedCarForWork.Text = "work"
        '
        'grpCarInsuranceInfo
        '
        Me.grpCarInsuranceInfo.BackColor = System.Drawing.SystemColors.Control
        Me.grpCarInsuranceInfo.Controls.Add(Me.txtPolicyNumber)
        Me.grpCarInsuranceInfo.Controls.Add(Me.lblPolicyNumber)
        Me.grpCarInsuranceInfo.Controls.Add(Me.lblCarInsuranceCompany)
        Me.grpCarInsuranceInfo.Controls.Add(Me.txtCarInsuranceCompany)
        Me.grpCarInsuranceInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCarInsuranceInfo.Location = New System.Drawing.Point(24, 32)
        Me.grpCarInsuranceInfo.Name = "grpCarInsuranceInfo"
        Me.grpCarInsuranceInfo.Size = New System.Drawing.Size(632, 88)
        Me.grpCarInsuranceInfo.TabIndex = 47
        Me.grpCarInsuranceInfo.TabStop = False
        Me.grpCarInsuranceInfo.Text = "CAR INSURANCE INFORMATION"
        '
        'txtPolicyNumber
        '
        Me.txtPolicyNumber.Location = New System.Drawing.Point(152, 56)
        Me.txtPolicyNumber.Name = "txtPolicyNumber"
        Me.txtPolicyNumber.Size = New System.Drawing.Size(448, 24)
        Me.txtPolicyNumber.TabIndex = 261
        '
        'lblPolicyNumber
        '
        Me.lblPolicyNumber.Location = New System.Drawing.Point(32, 56)
        Me.lblPolicyNumber.Name = "lblPolicyNumber"
        Me.lblPolicyNumber.Size = New System.Drawing.Size(112, 16)
        Me.lblPolicyNumber.TabIndex = 49
        Me.lblPolicyNumber.Text = "Policy Number"
        '
        'lblCarInsuranceCompany
        '
        Me.lblCarInsuranceCompany.Location = New System.Drawing.Point(32, 24)
        Me.lblCarInsuranceCompany.Name = "lblCarInsuranceCompany"
        Me.lblCarInsuranceCompany.Size = New System.Drawing.Size(112, 16)
        Me.lblCarInsuranceCompany.TabIndex = 48
        Me.lblCarInsuranceCompany.Text = "Company Name"
        '
        'txtCarInsuranceCompany
        '
        Me.txtCarInsuranceCompany.Location = New System.Drawing.Point(152, 24)
        Me.txtCarInsuranceCompany.Name = "txtCarInsuranceCompany"
        Me.txtCarInsuranceCompany.Size = New System.Drawing.Size(448, 24)
        Me.txtCarInsuranceCompany.TabIndex = 260
        '
        'lblWheelsToWork
        '
        Appearance203.TextHAlignAsString = "Center"
        Me.lblWheelsToWork.Appearance = Appearance203
        Me.lblWheelsToWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheelsToWork.Location = New System.Drawing.Point(324, 0)
        Me.lblWheelsToWork.Name = "lblWheelsToWork"
        Me.lblWheelsToWork.Size = New System.Drawing.Size(203, 24)
        Me.lblWheelsToWork.TabIndex = 41
        Me.lblWheelsToWork.Text = "Wheels to Work Program"
        '
        'grpVehicleInfo
        '
        Me.grpVehicleInfo.BackColor = System.Drawing.SystemColors.Control
        Me.grpVehicleInfo.Controls.Add(Me.txtVINNumber)
        Me.grpVehicleInfo.Controls.Add(Me.lblVINNumber)
        Me.grpVehicleInfo.Controls.Add(Me.uneCarYear)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarYear)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarModel)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarModel)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarColor)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarColor)
        Me.grpVehicleInfo.Controls.Add(Me.lblCarMake)
        Me.grpVehicleInfo.Controls.Add(Me.txtCarMake)
        Me.grpVehicleInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVehicleInfo.Location = New System.Drawing.Point(24, 128)
        Me.grpVehicleInfo.Name = "grpVehicleInfo"
        Me.grpVehicleInfo.Size = New System.Drawing.Size(632, 88)
        Me.grpVehicleInfo.TabIndex = 51
        Me.grpVehicleInfo.TabStop = False
        Me.grpVehicleInfo.Text = "VEHICLE INFORMATION"
        '
        'txtVINNumber
        '
        Me.txtVINNumber.Location = New System.Drawing.Point(296, 56)
        Me.txtVINNumber.Name = "txtVINNumber"
        Me.txtVINNumber.Size = New System.Drawing.Size(256, 24)
        Me.txtVINNumber.TabIndex = 266
        '
        'lblVINNumber
        '
        Me.lblVINNumber.Location = New System.Drawing.Point(208, 56)
        Me.lblVINNumber.Name = "lblVINNumber"
        Me.lblVINNumber.Size = New System.Drawing.Size(80, 16)
        Me.lblVINNumber.TabIndex = 55
        Me.lblVINNumber.Text = "VIN Number"
        '
        'uneCarYear
        '
        Me.uneCarYear.Location = New System.Drawing.Point(472, 24)
        Me.uneCarYear.MaxValue = 2010
        Me.uneCarYear.MinValue = 1900
        Me.uneCarYear.Name = "uneCarYear"
        Me.uneCarYear.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneCarYear.Size = New System.Drawing.Size(80, 24)
        Me.uneCarYear.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.uneCarYear.TabIndex = 264
        Me.uneCarYear.Value = 2004
        '
        'lblCarYear
        '
        Me.lblCarYear.Location = New System.Drawing.Point(424, 24)
        Me.lblCarYear.Name = "lblCarYear"
        Me.lblCarYear.Size = New System.Drawing.Size(40, 16)
        Me.lblCarYear.TabIndex = 53
        Me.lblCarYear.Text = "Year"
        '
        'txtCarModel
        '
        Me.txtCarModel.Location = New System.Drawing.Point(256, 24)
        Me.txtCarModel.Name = "txtCarModel"
        Me.txtCarModel.Size = New System.Drawing.Size(128, 24)
        Me.txtCarModel.TabIndex = 263
        '
        'lblCarModel
        '
        Me.lblCarModel.Location = New System.Drawing.Point(208, 24)
        Me.lblCarModel.Name = "lblCarModel"
        Me.lblCarModel.Size = New System.Drawing.Size(48, 16)
        Me.lblCarModel.TabIndex = 51
        Me.lblCarModel.Text = "Model"
        '
        'txtCarColor
        '
        Me.txtCarColor.Location = New System.Drawing.Point(72, 56)
        Me.txtCarColor.Name = "txtCarColor"
        Me.txtCarColor.Size = New System.Drawing.Size(120, 24)
        Me.txtCarColor.TabIndex = 265
        '
        'lblCarColor
        '
        Me.lblCarColor.Location = New System.Drawing.Point(32, 56)
        Me.lblCarColor.Name = "lblCarColor"
        Me.lblCarColor.Size = New System.Drawing.Size(40, 16)
        Me.lblCarColor.TabIndex = 49
        Me.lblCarColor.Text = "Color"
        '
        'lblCarMake
        '
        Me.lblCarMake.Location = New System.Drawing.Point(32, 24)
        Me.lblCarMake.Name = "lblCarMake"
        Me.lblCarMake.Size = New System.Drawing.Size(48, 16)
        Me.lblCarMake.TabIndex = 48
        Me.lblCarMake.Text = "Make"
        '
        'txtCarMake
        '
        Me.txtCarMake.Location = New System.Drawing.Point(80, 24)
        Me.txtCarMake.Name = "txtCarMake"
        Me.txtCarMake.Size = New System.Drawing.Size(88, 24)
        Me.txtCarMake.TabIndex = 262
        '
        'tpcAppDet
        '
        Me.tpcAppDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAppDet.Controls.Add(Me.cmdReValidate)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveNote)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveReferral)
        Me.tpcAppDet.Controls.Add(Me.cboActionKey)
        Me.tpcAppDet.Controls.Add(Me.cmdRemoveAction)
        Me.tpcAppDet.Controls.Add(Me.cmdAddAction)
        Me.tpcAppDet.Controls.Add(Me.grdActions)
        Me.tpcAppDet.Controls.Add(Me.cboReferralDropdown)
        Me.tpcAppDet.Controls.Add(Me.cmdAddReferral)
        Me.tpcAppDet.Controls.Add(Me.grdReferrals)
        Me.tpcAppDet.Controls.Add(Me.cmdAddNote)
        Me.tpcAppDet.Controls.Add(Me.grdNotes)
        Me.tpcAppDet.Controls.Add(Me.UltraLabel1)
        Me.tpcAppDet.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAppDet.Name = "tpcAppDet"
    End Sub

End Class
