Partial Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatrixCategoryDesc", 0, Nothing, 38195463, 0, 0)
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Factors", 1, Nothing, 38195463, 1, 0)
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PointValue", 2, Nothing, 38195463, 2, 0)
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PointAward", 3, Nothing, 38195463, 3, 0)
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sequence", 4, Nothing, 38195463, 4, 0)
        Dim UltraGridGroup58 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 38195463)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeKey", 0, Nothing, 38195473, 0, 0)
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeDescription", 1, Nothing, 38195473, 1, 0)
        Dim UltraGridGroup59 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195473)
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance26.FontData.SizeInPoints = 8.0!
        Appearance26.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtBasicBenefit.Appearance = Appearance26
        Me.txtBasicBenefit.Enabled = False
        Me.txtBasicBenefit.FormatString = "#,##0.00"
        Me.txtBasicBenefit.Location = New System.Drawing.Point(254, 386)
        Me.txtBasicBenefit.Name = "txtBasicBenefit"
        Me.txtBasicBenefit.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtBasicBenefit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtBasicBenefit.Size = New System.Drawing.Size(56, 21)
        Me.txtBasicBenefit.TabIndex = 14
        Appearance27.FontData.SizeInPoints = 8.0!
        Appearance27.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtDollarsPerPoint.Appearance = Appearance27
        Me.txtDollarsPerPoint.Enabled = False
        Me.txtDollarsPerPoint.FormatString = "#,##0.00"
        Me.txtDollarsPerPoint.Location = New System.Drawing.Point(166, 386)
        Me.txtDollarsPerPoint.Name = "txtDollarsPerPoint"
        Me.txtDollarsPerPoint.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDollarsPerPoint.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDollarsPerPoint.Size = New System.Drawing.Size(56, 21)
        Me.txtDollarsPerPoint.TabIndex = 12
        Appearance28.FontData.SizeInPoints = 8.0!
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTotalPoints.Appearance = Appearance28
        Me.txtTotalPoints.Enabled = False
        Me.txtTotalPoints.FormatString = "#,##0.00"
        Me.txtTotalPoints.Location = New System.Drawing.Point(86, 386)
        Me.txtTotalPoints.Name = "txtTotalPoints"
        Me.txtTotalPoints.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotalPoints.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTotalPoints.Size = New System.Drawing.Size(56, 21)
        Me.txtTotalPoints.TabIndex = 10
        Appearance29.ForeColor = System.Drawing.Color.Red
        Me.lblSubsHeatInclud.Appearance = Appearance29
        Me.lblSubsHeatInclud.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubsHeatInclud.Location = New System.Drawing.Point(534, 418)
        Me.lblSubsHeatInclud.Name = "lblSubsHeatInclud"
        Me.lblSubsHeatInclud.Size = New System.Drawing.Size(120, 16)
        Me.lblSubsHeatInclud.TabIndex = 26
        Me.lblSubsHeatInclud.Text = "*Subs/Heat Incl*"
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 12.0!
        Appearance30.TextVAlignAsString = "Bottom"
        Me.lblMatrixIncomeLevelNum.Appearance = Appearance30
        Me.lblMatrixIncomeLevelNum.Location = New System.Drawing.Point(350, 410)
        Me.lblMatrixIncomeLevelNum.Name = "lblMatrixIncomeLevelNum"
        Me.lblMatrixIncomeLevelNum.Size = New System.Drawing.Size(160, 24)
        Me.lblMatrixIncomeLevelNum.TabIndex = 25
        Me.lblMatrixIncomeLevel.Location = New System.Drawing.Point(246, 418)
        Me.lblMatrixIncomeLevel.Name = "lblMatrixIncomeLevel"
        Me.lblMatrixIncomeLevel.Size = New System.Drawing.Size(96, 16)
        Me.lblMatrixIncomeLevel.TabIndex = 105
        Me.lblMatrixIncomeLevel.Text = "Income Level"
        Me.lblTotalEAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEAP.Location = New System.Drawing.Point(686, 354)
        Me.lblTotalEAP.Name = "lblTotalEAP"
        Me.lblTotalEAP.Size = New System.Drawing.Size(56, 32)
        Me.lblTotalEAP.TabIndex = 9
        Me.lblTotalEAP.Text = "Total EAP Benefit"
        Me.lblEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals.Location = New System.Drawing.Point(662, 386)
        Me.lblEquals.Name = "lblEquals"
        Me.lblEquals.Size = New System.Drawing.Size(16, 16)
        Me.lblEquals.TabIndex = 23
        Me.lblEquals.Text = "="
        Me.lblCrisisEAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrisisEAP.Location = New System.Drawing.Point(606, 354)
        Me.lblCrisisEAP.Name = "lblCrisisEAP"
        Me.lblCrisisEAP.Size = New System.Drawing.Size(40, 24)
        Me.lblCrisisEAP.TabIndex = 8
        Me.lblCrisisEAP.Text = "Crisis EAP"
        Me.lblPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus.Location = New System.Drawing.Point(582, 386)
        Me.lblPlus.Name = "lblPlus"
        Me.lblPlus.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus.TabIndex = 21
        Me.lblPlus.Text = "+"
        Me.lblSummerFillPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummerFillPrev.Location = New System.Drawing.Point(518, 354)
        Me.lblSummerFillPrev.Name = "lblSummerFillPrev"
        Me.lblSummerFillPrev.Size = New System.Drawing.Size(56, 24)
        Me.lblSummerFillPrev.TabIndex = 7
        Me.lblSummerFillPrev.Text = "Summer Fill - Prev"
        Me.lblMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinus.Location = New System.Drawing.Point(494, 386)
        Me.lblMinus.Name = "lblMinus"
        Me.lblMinus.Padding = New System.Drawing.Size(2, 0)
        Me.lblMinus.Size = New System.Drawing.Size(16, 16)
        Me.lblMinus.TabIndex = 19
        Me.lblMinus.Text = "-"
        Me.lblElectricAdder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricAdder.Location = New System.Drawing.Point(430, 354)
        Me.lblElectricAdder.Name = "lblElectricAdder"
        Me.lblElectricAdder.Size = New System.Drawing.Size(56, 24)
        Me.lblElectricAdder.TabIndex = 6
        Me.lblElectricAdder.Text = "Electric Adder"
        Me.lblPlus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus1.Location = New System.Drawing.Point(406, 386)
        Me.lblPlus1.Name = "lblPlus1"
        Me.lblPlus1.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus1.TabIndex = 17
        Me.lblPlus1.Text = "+"
        Me.lblRegionDifferential.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegionDifferential.Location = New System.Drawing.Point(342, 354)
        Me.lblRegionDifferential.Name = "lblRegionDifferential"
        Me.lblRegionDifferential.Size = New System.Drawing.Size(64, 24)
        Me.lblRegionDifferential.TabIndex = 5
        Me.lblRegionDifferential.Text = "Region Differential"
        Me.lblPlus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus2.Location = New System.Drawing.Point(318, 386)
        Me.lblPlus2.Name = "lblPlus2"
        Me.lblPlus2.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus2.TabIndex = 15
        Me.lblPlus2.Text = "+"
        Me.lblBasicBenefit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasicBenefit.Location = New System.Drawing.Point(254, 354)
        Me.lblBasicBenefit.Name = "lblBasicBenefit"
        Me.lblBasicBenefit.Size = New System.Drawing.Size(48, 24)
        Me.lblBasicBenefit.TabIndex = 4
        Me.lblBasicBenefit.Text = "Basic Benefit"
        Me.lblEquals1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals1.Location = New System.Drawing.Point(230, 386)
        Me.lblEquals1.Name = "lblEquals1"
        Me.lblEquals1.Size = New System.Drawing.Size(16, 16)
        Me.lblEquals1.TabIndex = 13
        Me.lblEquals1.Text = "="
        Me.lblDollarsPerPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDollarsPerPoint.Location = New System.Drawing.Point(166, 354)
        Me.lblDollarsPerPoint.Name = "lblDollarsPerPoint"
        Me.lblDollarsPerPoint.Size = New System.Drawing.Size(64, 24)
        Me.lblDollarsPerPoint.TabIndex = 3
        Me.lblDollarsPerPoint.Text = "Dollars Per Point"
        Appearance31.FontData.SizeInPoints = 8.0!
        Me.lblTimes.Appearance = Appearance31
        Me.lblTimes.Location = New System.Drawing.Point(142, 386)
        Me.lblTimes.Name = "lblTimes"
        Me.lblTimes.Padding = New System.Drawing.Size(2, 2)
        Me.lblTimes.Size = New System.Drawing.Size(16, 16)
        Me.lblTimes.TabIndex = 11
        Me.lblTimes.Text = "X"
        Me.lblTotalPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPoints.Location = New System.Drawing.Point(86, 354)
        Me.lblTotalPoints.Name = "lblTotalPoints"
        Me.lblTotalPoints.Size = New System.Drawing.Size(40, 24)
        Me.lblTotalPoints.TabIndex = 2
        Me.lblTotalPoints.Text = "Total Points"
        Me.grdMatrix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMatrix.Cursor = System.Windows.Forms.Cursors.Default
        Appearance32.FontData.SizeInPoints = 8.0!
        Me.grdMatrix.DisplayLayout.Appearance = Appearance32
        Me.grdMatrix.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand19.AddButtonCaption = "Band 0"
        UltraGridColumn138.Header.Caption = "Category"
        UltraGridColumn138.Width = 225
        UltraGridColumn139.Width = 300
        UltraGridColumn140.DataType = GetType(Integer)
        UltraGridColumn140.Header.Caption = "Possible"
        UltraGridColumn140.Width = 109
        UltraGridColumn141.DataType = GetType(Integer)
        UltraGridColumn141.Header.Caption = "Point Award"
        UltraGridColumn141.Width = 178
        UltraGridColumn142.DataType = GetType(Integer)
        UltraGridColumn142.Hidden = True
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142})
        UltraGridBand19.GroupHeadersVisible = False
        UltraGridGroup58.Key = "NewGroup0"
        UltraGridBand19.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup58})
        UltraGridBand19.ScrollTipField = "MatrixCategoryDesc"
        Me.grdMatrix.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Me.grdMatrix.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdMatrix.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdMatrix.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdMatrix.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMatrix.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdMatrix.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdMatrix.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.grdMatrix.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMatrix.Location = New System.Drawing.Point(6, 74)
        Me.grdMatrix.Name = "grdMatrix"
        Me.grdMatrix.Size = New System.Drawing.Size(833, 272)
        Me.grdMatrix.TabIndex = 1
        Appearance33.TextHAlignAsString = "Center"
        Me.lblMatrix.Appearance = Appearance33
        Me.lblMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix.Location = New System.Drawing.Point(341, 0)
        Me.lblMatrix.Name = "lblMatrix"
        Me.lblMatrix.Size = New System.Drawing.Size(168, 24)
        Me.lblMatrix.TabIndex = 28
        Me.lblMatrix.Text = "Matrix"
        Me.tpcAppStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpcAppStatus.Controls.Add(Me.chkAppliedForWap)
        Me.tpcAppStatus.Controls.Add(Me.lblAppliedWAP)
        Me.tpcAppStatus.Controls.Add(Me.lblRemoteIntakeNum)
        Me.tpcAppStatus.Controls.Add(Me.lblRemoteSite)
        Me.tpcAppStatus.Controls.Add(Me.Panel1)
        Me.tpcAppStatus.Controls.Add(Me.Panel2)
        Me.tpcAppStatus.Controls.Add(Me.cboLocalFundingProgram)
        Me.tpcAppStatus.Controls.Add(Me.lblLocalFunding)
        Me.tpcAppStatus.Controls.Add(Me.cboSummerCoolStatus)
        Me.tpcAppStatus.Controls.Add(Me.cboSummerFillStatus)
        Me.tpcAppStatus.Controls.Add(Me.cboEAPStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblApplicationKey)
        Me.tpcAppStatus.Controls.Add(Me.lblApplicationKeyNumber)
        Me.tpcAppStatus.Controls.Add(Me.lblSummerCoolAppStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblSummerFillAppStatus)
        Me.tpcAppStatus.Controls.Add(Me.lblEAPApp)
        Me.tpcAppStatus.Controls.Add(Me.lblAppStatus)
        Me.tpcAppStatus.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcAppStatus.Name = "tpcAppStatus"
        Me.tpcAppStatus.Size = New System.Drawing.Size(855, 508)
        Me.chkAppliedForWap.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAppliedForWap.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAppliedForWap.Location = New System.Drawing.Point(17, 137)
        Me.chkAppliedForWap.Name = "chkAppliedForWap"
        Me.chkAppliedForWap.Size = New System.Drawing.Size(16, 16)
        Me.chkAppliedForWap.TabIndex = 2
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblAppliedWAP.Appearance = Appearance34
        Me.lblAppliedWAP.Location = New System.Drawing.Point(37, 137)
        Me.lblAppliedWAP.Name = "lblAppliedWAP"
        Me.lblAppliedWAP.Size = New System.Drawing.Size(152, 16)
        Me.lblAppliedWAP.TabIndex = 160
        Me.lblAppliedWAP.Text = "Applied for WAP"
        Appearance35.BorderColor = System.Drawing.SystemColors.GrayText
        Me.lblRemoteIntakeNum.Appearance = Appearance35
        Me.lblRemoteIntakeNum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRemoteIntakeNum.Location = New System.Drawing.Point(139, 436)
        Me.lblRemoteIntakeNum.Name = "lblRemoteIntakeNum"
        Me.lblRemoteIntakeNum.Size = New System.Drawing.Size(232, 24)
        Me.lblRemoteIntakeNum.TabIndex = 3
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblRemoteSite.Appearance = Appearance36
        Me.lblRemoteSite.Location = New System.Drawing.Point(11, 436)
        Me.lblRemoteSite.Name = "lblRemoteSite"
        Me.lblRemoteSite.Size = New System.Drawing.Size(128, 24)
        Me.lblRemoteSite.TabIndex = 129
        Me.lblRemoteSite.Text = "Remote Intake Site:"
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtTotChild0to18)
        Me.Panel1.Controls.Add(Me.txtTotChild0to5)
        Me.Panel1.Controls.Add(Me.txtTotChild3to5)
        Me.Panel1.Controls.Add(Me.txtTotChild0to2)
        Me.Panel1.Controls.Add(Me.lblTotElderly)
        Me.Panel1.Controls.Add(Me.txtTotEderly)
        Me.Panel1.Controls.Add(Me.txtTotVeterans)
        Me.Panel1.Controls.Add(Me.txtTotNativeAmerican)
        Me.Panel1.Controls.Add(Me.txtTotDisabled)
        Me.Panel1.Controls.Add(Me.lblTotChild0to18)
        Me.Panel1.Controls.Add(Me.lblTotChild0to5)
        Me.Panel1.Controls.Add(Me.lblTotChild3to5)
        Me.Panel1.Controls.Add(Me.lblTotChild0to2)
        Me.Panel1.Controls.Add(Me.lblTotChildren)
        Me.Panel1.Controls.Add(Me.lblTotVeterans)
        Me.Panel1.Controls.Add(Me.lblTotNativeAmerican)
        Me.Panel1.Controls.Add(Me.lblTotDisabled)
        Me.Panel1.Controls.Add(Me.lblTotinHousehold)
        Me.Panel1.Controls.Add(Me.lblHouseholdItems)
        Me.Panel1.Controls.Add(Me.txtTotinHousehold)
        Me.Panel1.Location = New System.Drawing.Point(9, 167)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 160)
        Me.Panel1.TabIndex = 128
        Me.txtTotChild0to18.Enabled = False
        Me.txtTotChild0to18.Location = New System.Drawing.Point(248, 112)
        Me.txtTotChild0to18.MaxLength = 50
        Me.txtTotChild0to18.Name = "txtTotChild0to18"
        Me.txtTotChild0to18.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to18.TabIndex = 17
        Me.txtTotChild0to5.Enabled = False
        Me.txtTotChild0to5.Location = New System.Drawing.Point(248, 88)
        Me.txtTotChild0to5.MaxLength = 50
        Me.txtTotChild0to5.Name = "txtTotChild0to5"
        Me.txtTotChild0to5.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to5.TabIndex = 15
        Me.txtTotChild3to5.Enabled = False
        Me.txtTotChild3to5.Location = New System.Drawing.Point(248, 64)
        Me.txtTotChild3to5.MaxLength = 50
        Me.txtTotChild3to5.Name = "txtTotChild3to5"
        Me.txtTotChild3to5.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild3to5.TabIndex = 13
        Me.txtTotChild0to2.Enabled = False
        Me.txtTotChild0to2.Location = New System.Drawing.Point(248, 40)
        Me.txtTotChild0to2.MaxLength = 50
        Me.txtTotChild0to2.Name = "txtTotChild0to2"
        Me.txtTotChild0to2.Size = New System.Drawing.Size(40, 24)
        Me.txtTotChild0to2.TabIndex = 11
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblTotElderly.Appearance = Appearance37
        Me.lblTotElderly.Location = New System.Drawing.Point(56, 88)
        Me.lblTotElderly.Name = "lblTotElderly"
        Me.lblTotElderly.Size = New System.Drawing.Size(152, 24)
        Me.lblTotElderly.TabIndex = 6
        Me.lblTotElderly.Text = "Total No. Elderly"
        Me.txtTotEderly.Enabled = False
        Me.txtTotEderly.Location = New System.Drawing.Point(8, 88)
        Me.txtTotEderly.MaxLength = 50
        Me.txtTotEderly.Name = "txtTotEderly"
        Me.txtTotEderly.Size = New System.Drawing.Size(40, 24)
        Me.txtTotEderly.TabIndex = 5
        Me.txtTotVeterans.Enabled = False
        Me.txtTotVeterans.Location = New System.Drawing.Point(8, 112)
        Me.txtTotVeterans.MaxLength = 50
        Me.txtTotVeterans.Name = "txtTotVeterans"
        Me.txtTotVeterans.Size = New System.Drawing.Size(40, 24)
        Me.txtTotVeterans.TabIndex = 8
        Me.txtTotNativeAmerican.Enabled = False
        Me.txtTotNativeAmerican.Location = New System.Drawing.Point(176, 136)
        Me.txtTotNativeAmerican.MaxLength = 50
        Me.txtTotNativeAmerican.Name = "txtTotNativeAmerican"
        Me.txtTotNativeAmerican.Size = New System.Drawing.Size(40, 24)
        Me.txtTotNativeAmerican.TabIndex = 19
        Me.txtTotNativeAmerican.Visible = False
        Me.txtTotDisabled.Enabled = False
        Me.txtTotDisabled.Location = New System.Drawing.Point(8, 64)
        Me.txtTotDisabled.MaxLength = 50
        Me.txtTotDisabled.Name = "txtTotDisabled"
        Me.txtTotDisabled.Size = New System.Drawing.Size(40, 24)
        Me.txtTotDisabled.TabIndex = 3
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTotChild0to18.Appearance = Appearance38
        Me.lblTotChild0to18.Location = New System.Drawing.Point(296, 112)
        Me.lblTotChild0to18.Name = "lblTotChild0to18"
        Me.lblTotChild0to18.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to18.TabIndex = 18
        Me.lblTotChild0to18.Text = "0-18 yrs Old"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTotChild0to5.Appearance = Appearance39
        Me.lblTotChild0to5.Location = New System.Drawing.Point(296, 88)
        Me.lblTotChild0to5.Name = "lblTotChild0to5"
        Me.lblTotChild0to5.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to5.TabIndex = 16
        Me.lblTotChild0to5.Text = "0-5 yrs Old"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblTotChild3to5.Appearance = Appearance40
        Me.lblTotChild3to5.Location = New System.Drawing.Point(296, 64)
        Me.lblTotChild3to5.Name = "lblTotChild3to5"
        Me.lblTotChild3to5.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild3to5.TabIndex = 14
        Me.lblTotChild3to5.Text = "3-5 yrs Old"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTotChild0to2.Appearance = Appearance41
        Me.lblTotChild0to2.Location = New System.Drawing.Point(296, 40)
        Me.lblTotChild0to2.Name = "lblTotChild0to2"
        Me.lblTotChild0to2.Size = New System.Drawing.Size(80, 24)
        Me.lblTotChild0to2.TabIndex = 12
        Me.lblTotChild0to2.Text = "0-2 yrs Old"
        Me.lblTotChildren.Location = New System.Drawing.Point(240, 16)
        Me.lblTotChildren.Name = "lblTotChildren"
        Me.lblTotChildren.Size = New System.Drawing.Size(144, 16)
        Me.lblTotChildren.TabIndex = 10
        Me.lblTotChildren.Text = "Total of Children Age:"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblTotVeterans.Appearance = Appearance42
        Me.lblTotVeterans.Location = New System.Drawing.Point(56, 112)
        Me.lblTotVeterans.Name = "lblTotVeterans"
        Me.lblTotVeterans.Size = New System.Drawing.Size(152, 26)
        Me.lblTotVeterans.TabIndex = 9
        Me.lblTotVeterans.Text = "Total No. Veterans"
        Me.lblTotNativeAmerican.Location = New System.Drawing.Point(224, 136)
        Me.lblTotNativeAmerican.Name = "lblTotNativeAmerican"
        Me.lblTotNativeAmerican.Size = New System.Drawing.Size(24, 16)
        Me.lblTotNativeAmerican.TabIndex = 0
        Me.lblTotNativeAmerican.Text = "Total No. Native American"
        Me.lblTotNativeAmerican.Visible = False
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTotDisabled.Appearance = Appearance43
        Me.lblTotDisabled.Location = New System.Drawing.Point(56, 64)
        Me.lblTotDisabled.Name = "lblTotDisabled"
        Me.lblTotDisabled.Size = New System.Drawing.Size(152, 22)
        Me.lblTotDisabled.TabIndex = 4
        Me.lblTotDisabled.Text = "Total No. Disabled"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblTotinHousehold.Appearance = Appearance44
        Me.lblTotinHousehold.Location = New System.Drawing.Point(56, 40)
        Me.lblTotinHousehold.Name = "lblTotinHousehold"
        Me.lblTotinHousehold.Size = New System.Drawing.Size(152, 24)
        Me.lblTotinHousehold.TabIndex = 2
        Me.lblTotinHousehold.Text = "Total No. in Household"
        Me.lblHouseholdItems.Location = New System.Drawing.Point(8, 16)
        Me.lblHouseholdItems.Name = "lblHouseholdItems"
        Me.lblHouseholdItems.Size = New System.Drawing.Size(128, 16)
        Me.lblHouseholdItems.TabIndex = 0
        Me.lblHouseholdItems.Text = "Household Totals:"
        Me.txtTotinHousehold.Enabled = False
        Me.txtTotinHousehold.Location = New System.Drawing.Point(8, 40)
        Me.txtTotinHousehold.MaxLength = 50
        Me.txtTotinHousehold.Name = "txtTotinHousehold"
        Me.txtTotinHousehold.Size = New System.Drawing.Size(40, 24)
        Me.txtTotinHousehold.TabIndex = 1
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.chkEAPFoodStamps)
        Me.Panel2.Controls.Add(Me.lblEAPFoodStamps)
        Me.Panel2.Controls.Add(Me.chkFarmer)
        Me.Panel2.Controls.Add(Me.lblFarmer)
        Me.Panel2.Controls.Add(Me.chkSeasonalFarmer)
        Me.Panel2.Controls.Add(Me.lblSeasonalFarmer)
        Me.Panel2.Controls.Add(Me.lblHouseholdInfo)
        Me.Panel2.Controls.Add(Me.chkMigrant)
        Me.Panel2.Controls.Add(Me.lblMigrant)
        Me.Panel2.Location = New System.Drawing.Point(433, 167)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(192, 160)
        Me.Panel2.TabIndex = 131
        Me.chkEAPFoodStamps.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEAPFoodStamps.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEAPFoodStamps.Location = New System.Drawing.Point(12, 112)
        Me.chkEAPFoodStamps.Name = "chkEAPFoodStamps"
        Me.chkEAPFoodStamps.Size = New System.Drawing.Size(16, 16)
        Me.chkEAPFoodStamps.TabIndex = 7
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblEAPFoodStamps.Appearance = Appearance45
        Me.lblEAPFoodStamps.Location = New System.Drawing.Point(40, 112)
        Me.lblEAPFoodStamps.Name = "lblEAPFoodStamps"
        Me.lblEAPFoodStamps.Size = New System.Drawing.Size(112, 16)
        Me.lblEAPFoodStamps.TabIndex = 8
        Me.lblEAPFoodStamps.Text = "Food Stamp"
        Me.chkFarmer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFarmer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFarmer.Location = New System.Drawing.Point(12, 88)
        Me.chkFarmer.Name = "chkFarmer"
        Me.chkFarmer.Size = New System.Drawing.Size(16, 16)
        Me.chkFarmer.TabIndex = 5
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblFarmer.Appearance = Appearance46
        Me.lblFarmer.Location = New System.Drawing.Point(40, 88)
        Me.lblFarmer.Name = "lblFarmer"
        Me.lblFarmer.Size = New System.Drawing.Size(112, 16)
        Me.lblFarmer.TabIndex = 6
        Me.lblFarmer.Text = "Farmer"
        Me.chkSeasonalFarmer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSeasonalFarmer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSeasonalFarmer.Location = New System.Drawing.Point(12, 64)
        Me.chkSeasonalFarmer.Name = "chkSeasonalFarmer"
        Me.chkSeasonalFarmer.Size = New System.Drawing.Size(16, 16)
        Me.chkSeasonalFarmer.TabIndex = 3
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblSeasonalFarmer.Appearance = Appearance47
        Me.lblSeasonalFarmer.Location = New System.Drawing.Point(40, 64)
        Me.lblSeasonalFarmer.Name = "lblSeasonalFarmer"
        Me.lblSeasonalFarmer.Size = New System.Drawing.Size(112, 16)
        Me.lblSeasonalFarmer.TabIndex = 4
        Me.lblSeasonalFarmer.Text = "Seasonal Farmer"
        Me.lblHouseholdInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblHouseholdInfo.Name = "lblHouseholdInfo"
        Me.lblHouseholdInfo.Size = New System.Drawing.Size(88, 16)
        Me.lblHouseholdInfo.TabIndex = 0
        Me.lblHouseholdInfo.Text = "Household:"
        Me.chkMigrant.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMigrant.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMigrant.Location = New System.Drawing.Point(12, 40)
        Me.chkMigrant.Name = "chkMigrant"
        Me.chkMigrant.Size = New System.Drawing.Size(16, 16)
        Me.chkMigrant.TabIndex = 1
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblMigrant.Appearance = Appearance48
        Me.lblMigrant.Location = New System.Drawing.Point(40, 40)
        Me.lblMigrant.Name = "lblMigrant"
        Me.lblMigrant.Size = New System.Drawing.Size(104, 16)
        Me.lblMigrant.TabIndex = 2
        Me.lblMigrant.Text = "Migrant"
        Appearance49.FontData.SizeInPoints = 10.0!
        Appearance49.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboLocalFundingProgram.Appearance = Appearance49
        Me.cboLocalFundingProgram.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboLocalFundingProgram.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand20.ColHeadersVisible = False
        UltraGridColumn143.Hidden = True
        UltraGridColumn143.Width = 12
        UltraGridColumn144.Width = 273
        UltraGridBand20.Columns.AddRange(New Object() {UltraGridColumn143, UltraGridColumn144})
        UltraGridBand20.GroupHeadersVisible = False
        UltraGridBand20.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup59})
        Me.cboLocalFundingProgram.DisplayLayout.BandsSerializer.Add(UltraGridBand20)
        Me.cboLocalFundingProgram.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboLocalFundingProgram.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboLocalFundingProgram.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboLocalFundingProgram.Location = New System.Drawing.Point(433, 95)
        Me.cboLocalFundingProgram.Name = "cboLocalFundingProgram"
        Me.cboLocalFundingProgram.Size = New System.Drawing.Size(304, 25)
        Me.cboLocalFundingProgram.TabIndex = 143
        Me.cboLocalFundingProgram.ValueMember = "CodeKey"
        Me.lblLocalFunding.Location = New System.Drawing.Point(433, 79)
        Me.lblLocalFunding.Name = "lblLocalFunding"
        Me.lblLocalFunding.Size = New System.Drawing.Size(280, 16)
        Me.lblLocalFunding.TabIndex = 117
        Me.lblLocalFunding.Text = "Local Funding Application Status"
        Appearance50.FontData.SizeInPoints = 10.0!
        Appearance50.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboSummerCoolStatus.Appearance = Appearance50
        Me.cboSummerCoolStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSummerCoolStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class
