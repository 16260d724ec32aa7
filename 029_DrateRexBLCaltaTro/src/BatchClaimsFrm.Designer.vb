Partial Class BatchClaimsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationKey", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteApplication", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoHName", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 4)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BatchClaimsFrm))
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BillToAppMemberKey", 5)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsLandlord", 6)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsPOA", 7)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsThirdParty", 8)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboAllocatedFundingSrc = New System.Windows.Forms.ComboBox
        Me.cboAllocatedClaimType = New System.Windows.Forms.ComboBox
        Me.lblProgramYear = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbHoHIsElderlyTrue = New System.Windows.Forms.RadioButton
        Me.rbHoHIsElderlyIgnore = New System.Windows.Forms.RadioButton
        Me.rbHoHIsElderlyFalse = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbAtRiskGT0True = New System.Windows.Forms.RadioButton
        Me.rbAtRiskGT0Ignore = New System.Windows.Forms.RadioButton
        Me.rbAtRiskGT0False = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbDisabledGT0True = New System.Windows.Forms.RadioButton
        Me.rbDisabledGT0Ignore = New System.Windows.Forms.RadioButton
        Me.rbDisabledGT0False = New System.Windows.Forms.RadioButton
        Me.cboPrimaryHeatSrc = New System.Windows.Forms.ComboBox
        Me.rbPHSIgnore = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.rbEIRTrue = New System.Windows.Forms.RadioButton
        Me.rbEIRIgnore = New System.Windows.Forms.RadioButton
        Me.rbEIRFalse = New System.Windows.Forms.RadioButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.rbSubsidizedTrue = New System.Windows.Forms.RadioButton
        Me.rbSubsidizedIgnore = New System.Windows.Forms.RadioButton
        Me.rbSubsidizedFalse = New System.Windows.Forms.RadioButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.rbElderlyGT0True = New System.Windows.Forms.RadioButton
        Me.rbElderlyGT0Ignore = New System.Windows.Forms.RadioButton
        Me.rbElderlyGT0False = New System.Windows.Forms.RadioButton
        Me.cmdPullList = New System.Windows.Forms.Button
        Me.cmdCreateClaims = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.rbOTIgnore = New System.Windows.Forms.RadioButton
        Me.rbOTSelected = New System.Windows.Forms.RadioButton
        Me.cboOwnership = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.uceAllocatedPerClaim = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label17 = New System.Windows.Forms.Label
        Me.uceBatchDollarAmt = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboExistingFundSrc = New System.Windows.Forms.ComboBox
        Me.cboExistingClaimType = New System.Windows.Forms.ComboBox
        Me.rbPHSSelected = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.uceTtlDollarsAllocated = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label20 = New System.Windows.Forms.Label
        Me.uneTtlClaimsCreated = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Label19 = New System.Windows.Forms.Label
        Me.uneTtlClaimsToCreate = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBatchName = New System.Windows.Forms.TextBox
        Me.uceBatchDollarTtl = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ugQualifiedApps = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmdAlert = New System.Windows.Forms.Button
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.uceAllocatedPerClaim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceBatchDollarAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.uceTtlDollarsAllocated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneTtlClaimsCreated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneTtlClaimsToCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceBatchDollarTtl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.ugQualifiedApps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Existing Claim for:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Primary Heating Source..................................."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Electric Included in Rent.................................."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Subsidized......................................................."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "HOH is Elderly................................................."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(240, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Total At Risk in Household greater than 0......."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Total Disabled in Household greater than 0...."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(240, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Total Elderly in Household greater than 0......."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAllocatedFundingSrc
        '
        Me.cboAllocatedFundingSrc.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cboAllocatedFundingSrc.Location = New System.Drawing.Point(128, 216)
        Me.cboAllocatedFundingSrc.Name = "cboAllocatedFundingSrc"
        Me.cboAllocatedFundingSrc.Size = New System.Drawing.Size(168, 21)
        Me.cboAllocatedFundingSrc.TabIndex = 9
        Me.cboAllocatedFundingSrc.Text = "Funding Source"
        '
        'cboAllocatedClaimType
        '
        Me.cboAllocatedClaimType.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cboAllocatedClaimType.Location = New System.Drawing.Point(360, 216)
        Me.cboAllocatedClaimType.Name = "cboAllocatedClaimType"
        Me.cboAllocatedClaimType.Size = New System.Drawing.Size(160, 21)
        Me.cboAllocatedClaimType.TabIndex = 10
        Me.cboAllocatedClaimType.Text = "Claim Type"
        '
        'lblProgramYear
        '
        Me.lblProgramYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramYear.Location = New System.Drawing.Point(192, 40)
        Me.lblProgramYear.Name = "lblProgramYear"
        Me.lblProgramYear.Size = New System.Drawing.Size(48, 24)
        Me.lblProgramYear.TabIndex = 11
        Me.lblProgramYear.Text = "2008"
        Me.lblProgramYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Location = New System.Drawing.Point(312, 40)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(208, 32)
        Me.Panel7.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(160, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Ignore"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(80, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "False"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "True"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbHoHIsElderlyTrue)
        Me.Panel1.Controls.Add(Me.rbHoHIsElderlyIgnore)
        Me.Panel1.Controls.Add(Me.rbHoHIsElderlyFalse)
        Me.Panel1.Location = New System.Drawing.Point(312, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 24)
        Me.Panel1.TabIndex = 21
        '
        'rbHoHIsElderlyTrue
        '
        Me.rbHoHIsElderlyTrue.Location = New System.Drawing.Point(16, 8)
        Me.rbHoHIsElderlyTrue.Name = "rbHoHIsElderlyTrue"
        Me.rbHoHIsElderlyTrue.Size = New System.Drawing.Size(16, 16)
        Me.rbHoHIsElderlyTrue.TabIndex = 5
        Me.rbHoHIsElderlyTrue.Text = "RadioButton4"
        Me.rbHoHIsElderlyTrue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbHoHIsElderlyIgnore
        '
        Me.rbHoHIsElderlyIgnore.Location = New System.Drawing.Point(171, 6)
        Me.rbHoHIsElderlyIgnore.Name = "rbHoHIsElderlyIgnore"
        Me.rbHoHIsElderlyIgnore.Size = New System.Drawing.Size(16, 16)
        Me.rbHoHIsElderlyIgnore.TabIndex = 4
        Me.rbHoHIsElderlyIgnore.Text = "RadioButton5"
        '
        'rbHoHIsElderlyFalse
        '
        Me.rbHoHIsElderlyFalse.Location = New System.Drawing.Point(88, 8)
        Me.rbHoHIsElderlyFalse.Name = "rbHoHIsElderlyFalse"
        Me.rbHoHIsElderlyFalse.Size = New System.Drawing.Size(16, 16)
        Me.rbHoHIsElderlyFalse.TabIndex = 3
        Me.rbHoHIsElderlyFalse.Text = "RadioButton6"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbAtRiskGT0True)
        Me.Panel2.Controls.Add(Me.rbAtRiskGT0Ignore)
        Me.Panel2.Controls.Add(Me.rbAtRiskGT0False)
        Me.Panel2.Location = New System.Drawing.Point(312, 187)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(208, 24)
        Me.Panel2.TabIndex = 22
        '
        'rbAtRiskGT0True
        '
        Me.rbAtRiskGT0True.Location = New System.Drawing.Point(16, 8)
        Me.rbAtRiskGT0True.Name = "rbAtRiskGT0True"
        Me.rbAtRiskGT0True.Size = New System.Drawing.Size(16, 16)
        Me.rbAtRiskGT0True.TabIndex = 5
        Me.rbAtRiskGT0True.Text = "RadioButton4"
        Me.rbAtRiskGT0True.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbAtRiskGT0Ignore
        '
        Me.rbAtRiskGT0Ignore.Location = New System.Drawing.Point(171, 10)
        Me.rbAtRiskGT0Ignore.Name = "rbAtRiskGT0Ignore"
        Me.rbAtRiskGT0Ignore.Size = New System.Drawing.Size(16, 16)
        Me.rbAtRiskGT0Ignore.TabIndex = 4
        Me.rbAtRiskGT0Ignore.Text = "RadioButton5"
        '
        'rbAtRiskGT0False
        '
        Me.rbAtRiskGT0False.Location = New System.Drawing.Point(88, 8)
        Me.rbAtRiskGT0False.Name = "rbAtRiskGT0False"
        Me.rbAtRiskGT0False.Size = New System.Drawing.Size(16, 16)
        Me.rbAtRiskGT0False.TabIndex = 3
        Me.rbAtRiskGT0False.Text = "RadioButton6"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbDisabledGT0True)
        Me.Panel3.Controls.Add(Me.rbDisabledGT0Ignore)
        Me.Panel3.Controls.Add(Me.rbDisabledGT0False)
        Me.Panel3.Location = New System.Drawing.Point(312, 211)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(208, 24)
        Me.Panel3.TabIndex = 23
        '
        'rbDisabledGT0True
        '
        Me.rbDisabledGT0True.Location = New System.Drawing.Point(16, 8)
        Me.rbDisabledGT0True.Name = "rbDisabledGT0True"
        Me.rbDisabledGT0True.Size = New System.Drawing.Size(16, 16)
        Me.rbDisabledGT0True.TabIndex = 5
        Me.rbDisabledGT0True.Text = "RadioButton4"
        Me.rbDisabledGT0True.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbDisabledGT0Ignore
        '
        Me.rbDisabledGT0Ignore.Location = New System.Drawing.Point(171, 8)
        Me.rbDisabledGT0Ignore.Name = "rbDisabledGT0Ignore"
        Me.rbDisabledGT0Ignore.Size = New System.Drawing.Size(16, 16)
        Me.rbDisabledGT0Ignore.TabIndex = 4
        Me.rbDisabledGT0Ignore.Text = "RadioButton5"
        '
        'rbDisabledGT0False
        '
        Me.rbDisabledGT0False.Location = New System.Drawing.Point(88, 8)
        Me.rbDisabledGT0False.Name = "rbDisabledGT0False"
        Me.rbDisabledGT0False.Size = New System.Drawing.Size(16, 16)
        Me.rbDisabledGT0False.TabIndex = 3
        Me.rbDisabledGT0False.Text = "RadioButton6"
        '
        'cboPrimaryHeatSrc
        '
        Me.cboPrimaryHeatSrc.Location = New System.Drawing.Point(312, 74)
        Me.cboPrimaryHeatSrc.Name = "cboPrimaryHeatSrc"
        Me.cboPrimaryHeatSrc.Size = New System.Drawing.Size(144, 21)
        Me.cboPrimaryHeatSrc.TabIndex = 29
        Me.cboPrimaryHeatSrc.Text = "Heat Source"
        '
        'rbPHSIgnore
        '
        Me.rbPHSIgnore.Location = New System.Drawing.Point(484, 74)
        Me.rbPHSIgnore.Name = "rbPHSIgnore"
        Me.rbPHSIgnore.Size = New System.Drawing.Size(16, 16)
        Me.rbPHSIgnore.TabIndex = 4
        Me.rbPHSIgnore.Text = "RadioButton5"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rbEIRTrue)
        Me.Panel5.Controls.Add(Me.rbEIRIgnore)
        Me.Panel5.Controls.Add(Me.rbEIRFalse)
        Me.Panel5.Location = New System.Drawing.Point(312, 96)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(208, 19)
        Me.Panel5.TabIndex = 25
        '
        'rbEIRTrue
        '
        Me.rbEIRTrue.Location = New System.Drawing.Point(16, 3)
        Me.rbEIRTrue.Name = "rbEIRTrue"
        Me.rbEIRTrue.Size = New System.Drawing.Size(16, 16)
        Me.rbEIRTrue.TabIndex = 5
        Me.rbEIRTrue.Text = "RadioButton4"
        Me.rbEIRTrue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbEIRIgnore
        '
        Me.rbEIRIgnore.Location = New System.Drawing.Point(171, 4)
        Me.rbEIRIgnore.Name = "rbEIRIgnore"
        Me.rbEIRIgnore.Size = New System.Drawing.Size(16, 16)
        Me.rbEIRIgnore.TabIndex = 4
        Me.rbEIRIgnore.Text = "RadioButton5"
        '
        'rbEIRFalse
        '
        Me.rbEIRFalse.Location = New System.Drawing.Point(88, 3)
        Me.rbEIRFalse.Name = "rbEIRFalse"
        Me.rbEIRFalse.Size = New System.Drawing.Size(16, 16)
        Me.rbEIRFalse.TabIndex = 3
        Me.rbEIRFalse.Text = "RadioButton6"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.rbSubsidizedTrue)
        Me.Panel8.Controls.Add(Me.rbSubsidizedIgnore)
        Me.Panel8.Controls.Add(Me.rbSubsidizedFalse)
        Me.Panel8.Location = New System.Drawing.Point(312, 143)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(208, 20)
        Me.Panel8.TabIndex = 26
        '
        'rbSubsidizedTrue
        '
        Me.rbSubsidizedTrue.Location = New System.Drawing.Point(16, 3)
        Me.rbSubsidizedTrue.Name = "rbSubsidizedTrue"
        Me.rbSubsidizedTrue.Size = New System.Drawing.Size(16, 16)
        Me.rbSubsidizedTrue.TabIndex = 5
        Me.rbSubsidizedTrue.Text = "RadioButton4"
        Me.rbSubsidizedTrue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbSubsidizedIgnore
        '
        Me.rbSubsidizedIgnore.Location = New System.Drawing.Point(171, 1)
        Me.rbSubsidizedIgnore.Name = "rbSubsidizedIgnore"
        Me.rbSubsidizedIgnore.Size = New System.Drawing.Size(16, 16)
        Me.rbSubsidizedIgnore.TabIndex = 4
        Me.rbSubsidizedIgnore.Text = "RadioButton5"
        '
        'rbSubsidizedFalse
        '
        Me.rbSubsidizedFalse.Location = New System.Drawing.Point(88, 3)
        Me.rbSubsidizedFalse.Name = "rbSubsidizedFalse"
        Me.rbSubsidizedFalse.Size = New System.Drawing.Size(16, 16)
        Me.rbSubsidizedFalse.TabIndex = 3
        Me.rbSubsidizedFalse.Text = "RadioButton6"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.rbElderlyGT0True)
        Me.Panel9.Controls.Add(Me.rbElderlyGT0Ignore)
        Me.Panel9.Controls.Add(Me.rbElderlyGT0False)
        Me.Panel9.Location = New System.Drawing.Point(312, 235)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(208, 24)
        Me.Panel9.TabIndex = 27
        '
        'rbElderlyGT0True
        '
        Me.rbElderlyGT0True.Location = New System.Drawing.Point(16, 8)
        Me.rbElderlyGT0True.Name = "rbElderlyGT0True"
        Me.rbElderlyGT0True.Size = New System.Drawing.Size(16, 16)
        Me.rbElderlyGT0True.TabIndex = 5
        Me.rbElderlyGT0True.Text = "RadioButton4"
        Me.rbElderlyGT0True.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbElderlyGT0Ignore
        '
        Me.rbElderlyGT0Ignore.Location = New System.Drawing.Point(171, 6)
        Me.rbElderlyGT0Ignore.Name = "rbElderlyGT0Ignore"
        Me.rbElderlyGT0Ignore.Size = New System.Drawing.Size(16, 16)
        Me.rbElderlyGT0Ignore.TabIndex = 4
        Me.rbElderlyGT0Ignore.Text = "RadioButton5"
        '
        'rbElderlyGT0False
        '
        Me.rbElderlyGT0False.Location = New System.Drawing.Point(88, 8)
        Me.rbElderlyGT0False.Name = "rbElderlyGT0False"
        Me.rbElderlyGT0False.Size = New System.Drawing.Size(16, 16)
        Me.rbElderlyGT0False.TabIndex = 3
        Me.rbElderlyGT0False.Text = "RadioButton6"
        '
        'cmdPullList
        '
        Me.cmdPullList.Location = New System.Drawing.Point(12, 273)
        Me.cmdPullList.Name = "cmdPullList"
        Me.cmdPullList.Size = New System.Drawing.Size(152, 23)
        Me.cmdPullList.TabIndex = 28
        Me.cmdPullList.Text = "Pull Qualifying Applications"
        '
        'cmdCreateClaims
        '
        Me.cmdCreateClaims.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdCreateClaims.Location = New System.Drawing.Point(327, 312)
        Me.cmdCreateClaims.Name = "cmdCreateClaims"
        Me.cmdCreateClaims.Size = New System.Drawing.Size(93, 23)
        Me.cmdCreateClaims.TabIndex = 29
        Me.cmdCreateClaims.Text = "Create Claims"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel6)
        Me.Panel10.Controls.Add(Me.Panel4)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(524, 646)
        Me.Panel10.TabIndex = 30
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel11)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.uceAllocatedPerClaim)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.uceBatchDollarAmt)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.cboExistingFundSrc)
        Me.Panel6.Controls.Add(Me.cboExistingClaimType)
        Me.Panel6.Controls.Add(Me.rbPHSSelected)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.cmdPullList)
        Me.Panel6.Controls.Add(Me.lblProgramYear)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.rbPHSIgnore)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.cboPrimaryHeatSrc)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(524, 304)
        Me.Panel6.TabIndex = 86
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.rbOTIgnore)
        Me.Panel11.Controls.Add(Me.rbOTSelected)
        Me.Panel11.Controls.Add(Me.cboOwnership)
        Me.Panel11.Location = New System.Drawing.Point(312, 117)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(207, 25)
        Me.Panel11.TabIndex = 40
        '
        'rbOTIgnore
        '
        Me.rbOTIgnore.Location = New System.Drawing.Point(171, 5)
        Me.rbOTIgnore.Name = "rbOTIgnore"
        Me.rbOTIgnore.Size = New System.Drawing.Size(16, 16)
        Me.rbOTIgnore.TabIndex = 41
        '
        'rbOTSelected
        '
        Me.rbOTSelected.Location = New System.Drawing.Point(144, 5)
        Me.rbOTSelected.Name = "rbOTSelected"
        Me.rbOTSelected.Size = New System.Drawing.Size(16, 16)
        Me.rbOTSelected.TabIndex = 42
        Me.rbOTSelected.Visible = False
        '
        'cboOwnership
        '
        Me.cboOwnership.Location = New System.Drawing.Point(0, 0)
        Me.cboOwnership.Name = "cboOwnership"
        Me.cboOwnership.Size = New System.Drawing.Size(144, 21)
        Me.cboOwnership.TabIndex = 40
        Me.cboOwnership.Text = "Ownership"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 117)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 30)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Ownership........................................................"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uceAllocatedPerClaim
        '
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Me.uceAllocatedPerClaim.Appearance = Appearance1
        Me.uceAllocatedPerClaim.Location = New System.Drawing.Point(274, 273)
        Me.uceAllocatedPerClaim.Name = "uceAllocatedPerClaim"
        Me.uceAllocatedPerClaim.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceAllocatedPerClaim.Size = New System.Drawing.Size(78, 21)
        Me.uceAllocatedPerClaim.TabIndex = 35
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(170, 274)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 26)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Dollars Allocated per Claim"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uceBatchDollarAmt
        '
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Me.uceBatchDollarAmt.Appearance = Appearance2
        Me.uceBatchDollarAmt.Location = New System.Drawing.Point(441, 274)
        Me.uceBatchDollarAmt.Name = "uceBatchDollarAmt"
        Me.uceBatchDollarAmt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceBatchDollarAmt.Size = New System.Drawing.Size(78, 21)
        Me.uceBatchDollarAmt.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 23)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Current Program Year:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboExistingFundSrc
        '
        Me.cboExistingFundSrc.Location = New System.Drawing.Point(128, 8)
        Me.cboExistingFundSrc.Name = "cboExistingFundSrc"
        Me.cboExistingFundSrc.Size = New System.Drawing.Size(168, 21)
        Me.cboExistingFundSrc.TabIndex = 11
        Me.cboExistingFundSrc.Text = "Funding Source"
        '
        'cboExistingClaimType
        '
        Me.cboExistingClaimType.Location = New System.Drawing.Point(352, 8)
        Me.cboExistingClaimType.Name = "cboExistingClaimType"
        Me.cboExistingClaimType.Size = New System.Drawing.Size(160, 21)
        Me.cboExistingClaimType.TabIndex = 12
        Me.cboExistingClaimType.Text = "Claim Type"
        '
        'rbPHSSelected
        '
        Me.rbPHSSelected.Location = New System.Drawing.Point(456, 74)
        Me.rbPHSSelected.Name = "rbPHSSelected"
        Me.rbPHSSelected.Size = New System.Drawing.Size(16, 16)
        Me.rbPHSSelected.TabIndex = 31
        Me.rbPHSSelected.Text = "RadioButton5"
        Me.rbPHSSelected.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(358, 269)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 29)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Total Dollars to Allocate"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.cmdAlert)
        Me.Panel4.Controls.Add(Me.cmdPrint)
        Me.Panel4.Controls.Add(Me.uceTtlDollarsAllocated)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.uneTtlClaimsCreated)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.uneTtlClaimsToCreate)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.txtBatchName)
        Me.Panel4.Controls.Add(Me.uceBatchDollarTtl)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Panel12)
        Me.Panel4.Controls.Add(Me.cboAllocatedFundingSrc)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.cboAllocatedClaimType)
        Me.Panel4.Controls.Add(Me.cmdCreateClaims)
        Me.Panel4.Location = New System.Drawing.Point(-4, 302)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(532, 344)
        Me.Panel4.TabIndex = 85
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdPrint.Enabled = False
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(424, 312)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(96, 23)
        Me.cmdPrint.TabIndex = 99
        Me.cmdPrint.Text = "Batch Report"
        '
        'uceTtlDollarsAllocated
        '
        Me.uceTtlDollarsAllocated.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Me.uceTtlDollarsAllocated.Appearance = Appearance3
        Me.uceTtlDollarsAllocated.Enabled = False
        Me.uceTtlDollarsAllocated.Location = New System.Drawing.Point(424, 280)
        Me.uceTtlDollarsAllocated.Name = "uceTtlDollarsAllocated"
        Me.uceTtlDollarsAllocated.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceTtlDollarsAllocated.Size = New System.Drawing.Size(96, 21)
        Me.uceTtlDollarsAllocated.TabIndex = 98
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label20.Location = New System.Drawing.Point(312, 288)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "Dollars Allocated"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uneTtlClaimsCreated
        '
        Me.uneTtlClaimsCreated.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uneTtlClaimsCreated.FormatString = "##,###"
        Me.uneTtlClaimsCreated.Location = New System.Drawing.Point(472, 248)
        Me.uneTtlClaimsCreated.Name = "uneTtlClaimsCreated"
        Me.uneTtlClaimsCreated.ReadOnly = True
        Me.uneTtlClaimsCreated.Size = New System.Drawing.Size(48, 21)
        Me.uneTtlClaimsCreated.TabIndex = 96
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label19.Location = New System.Drawing.Point(312, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 16)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "Claims Created"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uneTtlClaimsToCreate
        '
        Me.uneTtlClaimsToCreate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uneTtlClaimsToCreate.FormatString = "##,###"
        Me.uneTtlClaimsToCreate.Location = New System.Drawing.Point(216, 248)
        Me.uneTtlClaimsToCreate.Name = "uneTtlClaimsToCreate"
        Me.uneTtlClaimsToCreate.ReadOnly = True
        Me.uneTtlClaimsToCreate.Size = New System.Drawing.Size(48, 21)
        Me.uneTtlClaimsToCreate.TabIndex = 94
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label18.Location = New System.Drawing.Point(16, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 16)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Total Claims To Create"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label16.Location = New System.Drawing.Point(16, 316)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 16)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Batch Name:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBatchName
        '
        Me.txtBatchName.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtBatchName.Location = New System.Drawing.Point(94, 312)
        Me.txtBatchName.Name = "txtBatchName"
        Me.txtBatchName.Size = New System.Drawing.Size(114, 20)
        Me.txtBatchName.TabIndex = 90
        '
        'uceBatchDollarTtl
        '
        Me.uceBatchDollarTtl.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Right"
        Me.uceBatchDollarTtl.Appearance = Appearance4
        Me.uceBatchDollarTtl.Enabled = False
        Me.uceBatchDollarTtl.Location = New System.Drawing.Point(168, 280)
        Me.uceBatchDollarTtl.Name = "uceBatchDollarTtl"
        Me.uceBatchDollarTtl.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uceBatchDollarTtl.Size = New System.Drawing.Size(96, 21)
        Me.uceBatchDollarTtl.TabIndex = 89
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label15.Location = New System.Drawing.Point(16, 285)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 16)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "Total Dollars to be Allocated"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.ugQualifiedApps)
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(532, 208)
        Me.Panel12.TabIndex = 86
        '
        'ugQualifiedApps
        '
        Me.ugQualifiedApps.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        UltraGridColumn1.Header.Caption = "Application"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 65
        UltraGridColumn2.Header.Caption = "Date"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 75
        UltraGridColumn3.Header.Caption = "HoH Name"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 115
        UltraGridColumn4.Header.Caption = "Vendor Name"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 200
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        UltraGridColumn5.CellButtonAppearance = Appearance5
        UltraGridColumn5.Header.Caption = ""
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 26
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.DataType = GetType(Boolean)
        UltraGridColumn7.Header.Caption = "Is Landlord"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.DataType = GetType(Boolean)
        UltraGridColumn8.Header.Caption = "Is POA"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.DataType = GetType(Boolean)
        UltraGridColumn9.Header.Caption = "Is ThirdParty"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.ugQualifiedApps.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugQualifiedApps.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded1
        Me.ugQualifiedApps.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugQualifiedApps.Location = New System.Drawing.Point(0, 0)
        Me.ugQualifiedApps.Name = "ugQualifiedApps"
        Me.ugQualifiedApps.Size = New System.Drawing.Size(530, 206)
        Me.ugQualifiedApps.TabIndex = 84
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label13.Location = New System.Drawing.Point(16, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Allocated for:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdAlert
        '
        Me.cmdAlert.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdAlert.Location = New System.Drawing.Point(227, 312)
        Me.cmdAlert.Name = "cmdAlert"
        Me.cmdAlert.Size = New System.Drawing.Size(94, 23)
        Me.cmdAlert.TabIndex = 100
        Me.cmdAlert.Text = "Generate Alerts"
        '
        'BatchClaimsFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(524, 646)
        Me.Controls.Add(Me.Panel10)
        Me.MaximumSize = New System.Drawing.Size(540, 1000)
        Me.MinimumSize = New System.Drawing.Size(540, 673)
        Me.Name = "BatchClaimsFrm"
        Me.Text = "Batch Claims Creation"
        Me.Controls.SetChildIndex(Me.Panel10, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Panel7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        CType(Me.uceAllocatedPerClaim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceBatchDollarAmt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.uceTtlDollarsAllocated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneTtlClaimsCreated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneTtlClaimsToCreate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceBatchDollarTtl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        CType(Me.ugQualifiedApps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblProgramYear As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents cmdPullList As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboAllocatedFundingSrc As System.Windows.Forms.ComboBox
    Friend WithEvents cboAllocatedClaimType As System.Windows.Forms.ComboBox
    Friend WithEvents rbHoHIsElderlyTrue As System.Windows.Forms.RadioButton
    Friend WithEvents rbHoHIsElderlyIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rbHoHIsElderlyFalse As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtRiskGT0True As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtRiskGT0Ignore As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtRiskGT0False As System.Windows.Forms.RadioButton
    Friend WithEvents rbDisabledGT0True As System.Windows.Forms.RadioButton
    Friend WithEvents rbDisabledGT0Ignore As System.Windows.Forms.RadioButton
    Friend WithEvents rbDisabledGT0False As System.Windows.Forms.RadioButton
    Friend WithEvents cboPrimaryHeatSrc As System.Windows.Forms.ComboBox
    Friend WithEvents rbPHSIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rbEIRTrue As System.Windows.Forms.RadioButton
    Friend WithEvents rbEIRIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rbEIRFalse As System.Windows.Forms.RadioButton
    Friend WithEvents rbSubsidizedTrue As System.Windows.Forms.RadioButton
    Friend WithEvents rbSubsidizedIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rbSubsidizedFalse As System.Windows.Forms.RadioButton
    Friend WithEvents rbElderlyGT0True As System.Windows.Forms.RadioButton
    Friend WithEvents rbElderlyGT0Ignore As System.Windows.Forms.RadioButton
    Friend WithEvents rbElderlyGT0False As System.Windows.Forms.RadioButton
    Friend WithEvents cboExistingFundSrc As System.Windows.Forms.ComboBox
    Friend WithEvents cboExistingClaimType As System.Windows.Forms.ComboBox
    Friend WithEvents cmdCreateClaims As System.Windows.Forms.Button
    Friend WithEvents rbPHSSelected As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ugQualifiedApps As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents uceBatchDollarAmt As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents uceBatchDollarTtl As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtBatchName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents uceAllocatedPerClaim As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents uneTtlClaimsToCreate As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents uneTtlClaimsCreated As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents uceTtlDollarsAllocated As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents rbOTIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rbOTSelected As System.Windows.Forms.RadioButton
    Friend WithEvents cboOwnership As System.Windows.Forms.ComboBox
    Friend WithEvents cmdAlert As System.Windows.Forms.Button
End Class
