<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditingFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ApplicationsMonitored", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationKey")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHFirstName")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHLastName")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHSSN")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHDOB")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyPulled")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StatePulled")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAgencyPulled")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateStatePulled")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyCompleted")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StateCompleted")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAgencyCompleted")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateStateCompleted")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHName")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyUser")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StateUser")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyAuditDate")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StateAuditDate")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyFindingsCount")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StateFindingsCount")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CountyName")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteApplication")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ApplicationStats", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListOrder")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descr")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LongDescr")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AppCount")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PercentEAP")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Show")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsState")
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.utpcSummary = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.cmdReport = New Infragistics.Win.Misc.UltraButton
        Me.cmdRefresh = New Infragistics.Win.Misc.UltraButton
        Me.grpViewApps = New System.Windows.Forms.GroupBox
        Me.chkViewState = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkViewAgency = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblViewState = New Infragistics.Win.Misc.UltraLabel
        Me.lblViewAgency = New Infragistics.Win.Misc.UltraLabel
        Me.lblYear = New Infragistics.Win.Misc.UltraLabel
        Me.lblMonitoredApplications = New Infragistics.Win.Misc.UltraLabel
        Me.cboYear = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.grdApps = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.AuditingDS1 = New DrateRex.BL.CaltaTro.AuditingDS
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdSelect = New Infragistics.Win.Misc.UltraButton
        Me.grpPullSingle = New System.Windows.Forms.GroupBox
        Me.lblAppKey = New Infragistics.Win.Misc.UltraLabel
        Me.txtApplicationKey = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmdPull = New Infragistics.Win.Misc.UltraButton
        Me.grpPullMulti = New System.Windows.Forms.GroupBox
        Me.cmdPullMulti = New Infragistics.Win.Misc.UltraButton
        Me.utpcStatistics = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grdStatistics = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ultraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.ultraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.utpcSummary.SuspendLayout()
        Me.grpViewApps.SuspendLayout()
        CType(Me.cboYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditingDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPullSingle.SuspendLayout()
        CType(Me.txtApplicationKey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPullMulti.SuspendLayout()
        Me.utpcStatistics.SuspendLayout()
        CType(Me.grdStatistics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ultraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'utpcSummary
        '
        Me.utpcSummary.Controls.Add(Me.cmdReport)
        Me.utpcSummary.Controls.Add(Me.cmdRefresh)
        Me.utpcSummary.Controls.Add(Me.grpViewApps)
        Me.utpcSummary.Controls.Add(Me.lblYear)
        Me.utpcSummary.Controls.Add(Me.lblMonitoredApplications)
        Me.utpcSummary.Controls.Add(Me.cboYear)
        Me.utpcSummary.Controls.Add(Me.grdApps)
        Me.utpcSummary.Controls.Add(Me.cmdCancel)
        Me.utpcSummary.Controls.Add(Me.cmdSelect)
        Me.utpcSummary.Controls.Add(Me.grpPullSingle)
        Me.utpcSummary.Controls.Add(Me.grpPullMulti)
        Me.utpcSummary.Location = New System.Drawing.Point(6, 28)
        Me.utpcSummary.Name = "utpcSummary"
        Me.utpcSummary.Size = New System.Drawing.Size(678, 513)
        '
        'cmdReport
        '
        Me.cmdReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReport.Location = New System.Drawing.Point(470, 456)
        Me.cmdReport.Name = "cmdReport"
        Me.cmdReport.Size = New System.Drawing.Size(69, 23)
        Me.cmdReport.TabIndex = 277
        Me.cmdReport.Text = "Report"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.Location = New System.Drawing.Point(470, 488)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(69, 23)
        Me.cmdRefresh.TabIndex = 276
        Me.cmdRefresh.Text = "Refresh"
        '
        'grpViewApps
        '
        Me.grpViewApps.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpViewApps.Controls.Add(Me.chkViewState)
        Me.grpViewApps.Controls.Add(Me.chkViewAgency)
        Me.grpViewApps.Controls.Add(Me.lblViewState)
        Me.grpViewApps.Controls.Add(Me.lblViewAgency)
        Me.grpViewApps.Location = New System.Drawing.Point(384, 456)
        Me.grpViewApps.Name = "grpViewApps"
        Me.grpViewApps.Size = New System.Drawing.Size(80, 56)
        Me.grpViewApps.TabIndex = 140
        Me.grpViewApps.TabStop = False
        Me.grpViewApps.Text = "View"
        '
        'chkViewState
        '
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkViewState.Appearance = Appearance2
        Me.chkViewState.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkViewState.Location = New System.Drawing.Point(56, 16)
        Me.chkViewState.Name = "chkViewState"
        Me.chkViewState.Size = New System.Drawing.Size(16, 16)
        Me.chkViewState.TabIndex = 273
        '
        'chkViewAgency
        '
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Me.chkViewAgency.Appearance = Appearance4
        Me.chkViewAgency.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkViewAgency.Location = New System.Drawing.Point(56, 32)
        Me.chkViewAgency.Name = "chkViewAgency"
        Me.chkViewAgency.Size = New System.Drawing.Size(16, 16)
        Me.chkViewAgency.TabIndex = 272
        '
        'lblViewState
        '
        Appearance6.FontData.SizeInPoints = 8.0!
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblViewState.Appearance = Appearance6
        Me.lblViewState.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblViewState.Location = New System.Drawing.Point(8, 16)
        Me.lblViewState.Name = "lblViewState"
        Me.lblViewState.Size = New System.Drawing.Size(48, 16)
        Me.lblViewState.TabIndex = 142
        Me.lblViewState.Text = "State:"
        '
        'lblViewAgency
        '
        Appearance1.FontData.SizeInPoints = 8.0!
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblViewAgency.Appearance = Appearance1
        Me.lblViewAgency.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblViewAgency.Location = New System.Drawing.Point(8, 32)
        Me.lblViewAgency.Name = "lblViewAgency"
        Me.lblViewAgency.Size = New System.Drawing.Size(48, 16)
        Me.lblViewAgency.TabIndex = 140
        Me.lblViewAgency.Text = "Agency:"
        '
        'lblYear
        '
        Me.lblYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYear.Location = New System.Drawing.Point(484, 6)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(88, 16)
        Me.lblYear.TabIndex = 114
        Me.lblYear.Text = "Program Year:"
        '
        'lblMonitoredApplications
        '
        Me.lblMonitoredApplications.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitoredApplications.Location = New System.Drawing.Point(0, 0)
        Me.lblMonitoredApplications.Name = "lblMonitoredApplications"
        Me.lblMonitoredApplications.Size = New System.Drawing.Size(152, 23)
        Me.lblMonitoredApplications.TabIndex = 113
        Me.lblMonitoredApplications.Text = "Monitored Applications"
        '
        'cboYear
        '
        Me.cboYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboYear.Appearance = Appearance3
        Me.cboYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboYear.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(574, 0)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(104, 25)
        Me.cboYear.TabIndex = 46
        '
        'grdApps
        '
        Me.grdApps.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdApps.DataMember = "ApplicationsMonitored"
        Me.grdApps.DataSource = Me.AuditingDS1
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Width = 74
        UltraGridColumn15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn16.Width = 67
        UltraGridColumn17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn17.Width = 62
        UltraGridColumn18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn19.Header.VisiblePosition = 9
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn20.Header.VisiblePosition = 10
        UltraGridColumn20.Width = 65
        UltraGridColumn21.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn21.Header.VisiblePosition = 11
        UltraGridColumn21.Width = 62
        UltraGridColumn22.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn22.Header.VisiblePosition = 12
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn23.Header.VisiblePosition = 13
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridColumn24.Width = 118
        UltraGridColumn25.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn25.Header.VisiblePosition = 14
        UltraGridColumn26.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn26.Header.VisiblePosition = 15
        UltraGridColumn27.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn27.Header.VisiblePosition = 16
        UltraGridColumn28.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn28.Header.VisiblePosition = 17
        UltraGridColumn29.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn29.Header.VisiblePosition = 18
        UltraGridColumn30.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn30.Header.VisiblePosition = 19
        UltraGridColumn31.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn31.Header.VisiblePosition = 20
        UltraGridColumn32.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn32.Header.VisiblePosition = 21
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        Me.grdApps.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdApps.Location = New System.Drawing.Point(0, 24)
        Me.grdApps.Name = "grdApps"
        Me.grdApps.Size = New System.Drawing.Size(677, 424)
        Me.grdApps.TabIndex = 44
        '
        'AuditingDS1
        '
        Me.AuditingDS1.DataSetName = "AuditingDS"
        Me.AuditingDS1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.AuditingDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(608, 488)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(69, 23)
        Me.cmdCancel.TabIndex = 43
        Me.cmdCancel.Text = "Close"
        '
        'cmdSelect
        '
        Me.cmdSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSelect.Location = New System.Drawing.Point(539, 488)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(69, 23)
        Me.cmdSelect.TabIndex = 42
        Me.cmdSelect.Text = "Select"
        '
        'grpPullSingle
        '
        Me.grpPullSingle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpPullSingle.Controls.Add(Me.lblAppKey)
        Me.grpPullSingle.Controls.Add(Me.txtApplicationKey)
        Me.grpPullSingle.Controls.Add(Me.cmdPull)
        Me.grpPullSingle.Location = New System.Drawing.Point(0, 456)
        Me.grpPullSingle.Name = "grpPullSingle"
        Me.grpPullSingle.Size = New System.Drawing.Size(256, 56)
        Me.grpPullSingle.TabIndex = 274
        Me.grpPullSingle.TabStop = False
        Me.grpPullSingle.Text = "Single Application"
        '
        'lblAppKey
        '
        Appearance13.FontData.SizeInPoints = 8.0!
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblAppKey.Appearance = Appearance13
        Me.lblAppKey.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblAppKey.Location = New System.Drawing.Point(88, 28)
        Me.lblAppKey.Name = "lblAppKey"
        Me.lblAppKey.Size = New System.Drawing.Size(80, 16)
        Me.lblAppKey.TabIndex = 141
        Me.lblAppKey.Text = "App Key (opt.):"
        '
        'txtApplicationKey
        '
        Me.txtApplicationKey.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance14.TextVAlignAsString = "Bottom"
        Me.txtApplicationKey.Appearance = Appearance14
        Me.txtApplicationKey.Location = New System.Drawing.Point(168, 24)
        Me.txtApplicationKey.MaxLength = 100
        Me.txtApplicationKey.Name = "txtApplicationKey"
        Me.txtApplicationKey.Size = New System.Drawing.Size(80, 21)
        Me.txtApplicationKey.TabIndex = 113
        '
        'cmdPull
        '
        Me.cmdPull.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPull.Location = New System.Drawing.Point(8, 24)
        Me.cmdPull.Name = "cmdPull"
        Me.cmdPull.Size = New System.Drawing.Size(75, 23)
        Me.cmdPull.TabIndex = 50
        Me.cmdPull.Text = "Pull"
        '
        'grpPullMulti
        '
        Me.grpPullMulti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpPullMulti.Controls.Add(Me.cmdPullMulti)
        Me.grpPullMulti.Location = New System.Drawing.Point(260, 456)
        Me.grpPullMulti.Name = "grpPullMulti"
        Me.grpPullMulti.Size = New System.Drawing.Size(120, 56)
        Me.grpPullMulti.TabIndex = 275
        Me.grpPullMulti.TabStop = False
        Me.grpPullMulti.Text = "Multiple Application"
        '
        'cmdPullMulti
        '
        Me.cmdPullMulti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPullMulti.Location = New System.Drawing.Point(22, 24)
        Me.cmdPullMulti.Name = "cmdPullMulti"
        Me.cmdPullMulti.Size = New System.Drawing.Size(75, 23)
        Me.cmdPullMulti.TabIndex = 50
        Me.cmdPullMulti.Text = "Multi-Pull"
        '
        'utpcStatistics
        '
        Me.utpcStatistics.Controls.Add(Me.grdStatistics)
        Me.utpcStatistics.Location = New System.Drawing.Point(-10000, -10000)
        Me.utpcStatistics.Name = "utpcStatistics"
        Me.utpcStatistics.Size = New System.Drawing.Size(678, 513)
        '
        'grdStatistics
        '
        Me.grdStatistics.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStatistics.DataMember = "ApplicationStats"
        Me.grdStatistics.DataSource = Me.AuditingDS1
        UltraGridColumn33.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn37.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn38.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn39.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        Me.grdStatistics.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdStatistics.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdStatistics.Location = New System.Drawing.Point(2, 0)
        Me.grdStatistics.Name = "grdStatistics"
        Me.grdStatistics.Size = New System.Drawing.Size(674, 509)
        Me.grdStatistics.TabIndex = 45
        '
        'ultraTabControl1
        '
        Me.ultraTabControl1.Controls.Add(Me.ultraTabSharedControlsPage1)
        Me.ultraTabControl1.Controls.Add(Me.utpcSummary)
        Me.ultraTabControl1.Controls.Add(Me.utpcStatistics)
        Me.ultraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.ultraTabControl1.Name = "ultraTabControl1"
        Me.ultraTabControl1.SharedControlsPage = Me.ultraTabSharedControlsPage1
        Me.ultraTabControl1.Size = New System.Drawing.Size(692, 549)
        Me.ultraTabControl1.TabIndex = 41
        Me.ultraTabControl1.TabPageMargins.Bottom = 5
        Me.ultraTabControl1.TabPageMargins.Left = 5
        Me.ultraTabControl1.TabPageMargins.Right = 5
        Me.ultraTabControl1.TabPageMargins.Top = 5
        UltraTab1.TabPage = Me.utpcSummary
        UltraTab1.Text = "Applications"
        UltraTab2.TabPage = Me.utpcStatistics
        UltraTab2.Text = "Statistics"
        Me.ultraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'ultraTabSharedControlsPage1
        '
        Me.ultraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1"
        Me.ultraTabSharedControlsPage1.Size = New System.Drawing.Size(678, 513)
        '
        'AuditingFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(692, 549)
        Me.Controls.Add(Me.ultraTabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "AuditingFrm"
        Me.Text = "QC Audit"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.ultraTabControl1, 0)
        Me.utpcSummary.ResumeLayout(False)
        Me.utpcSummary.PerformLayout()
        Me.grpViewApps.ResumeLayout(False)
        CType(Me.cboYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditingDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPullSingle.ResumeLayout(False)
        Me.grpPullSingle.PerformLayout()
        CType(Me.txtApplicationKey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPullMulti.ResumeLayout(False)
        Me.utpcStatistics.ResumeLayout(False)
        CType(Me.grdStatistics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ultraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ultraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents ultraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents utpcSummary As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents utpcStatistics As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdApps As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboYear As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents grdStatistics As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdSelect As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AuditingDS1 As DrateRex.BL.CaltaTro.AuditingDS
    Friend WithEvents lblMonitoredApplications As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblYear As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblViewState As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblViewAgency As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkViewState As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkViewAgency As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents grpViewApps As System.Windows.Forms.GroupBox
    Friend WithEvents grpPullSingle As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPull As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtApplicationKey As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAppKey As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpPullMulti As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPullMulti As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRefresh As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdReport As Infragistics.Win.Misc.UltraButton
End Class
