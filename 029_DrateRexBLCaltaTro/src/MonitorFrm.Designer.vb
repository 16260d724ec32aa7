Partial Class MonitorFrm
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserKey", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DatePulled", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateOnSite", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SessionTitle", 3)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Me.tabmain = New System.Windows.Forms.TabControl
        Me.PageGeneral = New System.Windows.Forms.TabPage
        Me.grdPreviousSessions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cboUser = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdPrintLetter = New Infragistics.Win.Misc.UltraButton
        Me.cmdPrintList = New Infragistics.Win.Misc.UltraButton
        Me.PageCriteria = New System.Windows.Forms.TabPage
        Me.cmdPullSession = New Infragistics.Win.Misc.UltraButton
        Me.txtAppCount = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.dteEnd = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.dteStart = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSelectedValues = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grdCriteriaValues = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdCriteria = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PageApplications = New System.Windows.Forms.TabPage
        Me.cboSeverityTypes = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.grdApplicationComments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdApplications = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PageTransmittals = New System.Windows.Forms.TabPage
        Me.grdTransmittalComments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdTransmittals = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PageActions = New System.Windows.Forms.TabPage
        Me.grdSessionComments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdFinings = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdRequiredActions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cboCategories = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dteResponse = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtSuggestions = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PageInterview = New System.Windows.Forms.TabPage
        Me.grdInterviewResponses = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grdQuestions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdOk = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdSave = New Infragistics.Win.Misc.UltraButton
        Me.ugeExport = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
        Me.ExportSFD = New System.Windows.Forms.SaveFileDialog
        Me.cmdExport = New Infragistics.Win.Misc.UltraButton
        Me.tabmain.SuspendLayout()
        Me.PageGeneral.SuspendLayout()
        CType(Me.grdPreviousSessions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PageCriteria.SuspendLayout()
        CType(Me.txtAppCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelectedValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCriteriaValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageApplications.SuspendLayout()
        CType(Me.cboSeverityTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApplicationComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdApplications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageTransmittals.SuspendLayout()
        CType(Me.grdTransmittalComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTransmittals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageActions.SuspendLayout()
        CType(Me.grdSessionComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdFinings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRequiredActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuggestions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageInterview.SuspendLayout()
        CType(Me.grdInterviewResponses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.TabIndex = 4
        '
        'tabmain
        '
        Me.tabmain.Controls.Add(Me.PageGeneral)
        Me.tabmain.Controls.Add(Me.PageCriteria)
        Me.tabmain.Controls.Add(Me.PageApplications)
        Me.tabmain.Controls.Add(Me.PageTransmittals)
        Me.tabmain.Controls.Add(Me.PageActions)
        Me.tabmain.Controls.Add(Me.PageInterview)
        Me.tabmain.Location = New System.Drawing.Point(8, 16)
        Me.tabmain.Name = "tabmain"
        Me.tabmain.SelectedIndex = 0
        Me.tabmain.Size = New System.Drawing.Size(776, 464)
        Me.tabmain.TabIndex = 0
        '
        'PageGeneral
        '
        Me.PageGeneral.Controls.Add(Me.grdPreviousSessions)
        Me.PageGeneral.Controls.Add(Me.cboUser)
        Me.PageGeneral.Controls.Add(Me.GroupBox1)
        Me.PageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.PageGeneral.Name = "PageGeneral"
        Me.PageGeneral.Size = New System.Drawing.Size(768, 438)
        Me.PageGeneral.TabIndex = 0
        Me.PageGeneral.Text = "General"
        '
        'grdPreviousSessions
        '
        UltraGridColumn1.Header.Caption = "Monitor"
        UltraGridColumn1.Width = 242
        UltraGridColumn2.DataType = GetType(Date)
        UltraGridColumn2.Header.Caption = "Date Created"
        UltraGridColumn2.Width = 101
        UltraGridColumn3.DataType = GetType(Date)
        UltraGridColumn3.Header.Caption = "On-Site Date"
        UltraGridColumn3.Width = 103
        UltraGridColumn4.Header.Caption = "Description"
        UltraGridColumn4.Width = 282
        UltraGridBand1.Columns.Add(UltraGridColumn1)
        UltraGridBand1.Columns.Add(UltraGridColumn2)
        UltraGridBand1.Columns.Add(UltraGridColumn3)
        UltraGridBand1.Columns.Add(UltraGridColumn4)
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdPreviousSessions.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdPreviousSessions.Location = New System.Drawing.Point(8, 8)
        Me.grdPreviousSessions.Name = "grdPreviousSessions"
        Me.grdPreviousSessions.Size = New System.Drawing.Size(752, 376)
        Me.grdPreviousSessions.TabIndex = 1
        Me.grdPreviousSessions.Text = "Monitorings"
        Me.grdPreviousSessions.Visible = False
        '
        'cboUser
        '
        Me.cboUser.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboUser.DisplayMember = ""
        Me.cboUser.Location = New System.Drawing.Point(0, 352)
        Me.cboUser.Name = "cboUser"
        Me.cboUser.Size = New System.Drawing.Size(242, 21)
        Me.cboUser.TabIndex = 10
        Me.cboUser.Text = "UltraCombo1"
        Me.cboUser.ValueMember = ""
        Me.cboUser.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdPrintLetter)
        Me.GroupBox1.Controls.Add(Me.cmdPrintList)
        Me.GroupBox1.Location = New System.Drawing.Point(424, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 48)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print (for selected monitoring)"
        '
        'cmdPrintLetter
        '
        Me.cmdPrintLetter.Location = New System.Drawing.Point(200, 16)
        Me.cmdPrintLetter.Name = "cmdPrintLetter"
        Me.cmdPrintLetter.Size = New System.Drawing.Size(120, 23)
        Me.cmdPrintLetter.TabIndex = 3
        Me.cmdPrintLetter.Text = "Letter To Agency"
        '
        'cmdPrintList
        '
        Me.cmdPrintList.Location = New System.Drawing.Point(16, 16)
        Me.cmdPrintList.Name = "cmdPrintList"
        Me.cmdPrintList.Size = New System.Drawing.Size(176, 23)
        Me.cmdPrintList.TabIndex = 2
        Me.cmdPrintList.Text = "Applicants/Transmittals List"
        '
        'PageCriteria
        '
        Me.PageCriteria.Controls.Add(Me.cmdPullSession)
        Me.PageCriteria.Controls.Add(Me.txtAppCount)
        Me.PageCriteria.Controls.Add(Me.dteEnd)
        Me.PageCriteria.Controls.Add(Me.dteStart)
        Me.PageCriteria.Controls.Add(Me.Label5)
        Me.PageCriteria.Controls.Add(Me.Label4)
        Me.PageCriteria.Controls.Add(Me.Label3)
        Me.PageCriteria.Controls.Add(Me.txtSelectedValues)
        Me.PageCriteria.Controls.Add(Me.grdCriteriaValues)
        Me.PageCriteria.Controls.Add(Me.grdCriteria)
        Me.PageCriteria.Location = New System.Drawing.Point(4, 22)
        Me.PageCriteria.Name = "PageCriteria"
        Me.PageCriteria.Size = New System.Drawing.Size(768, 438)
        Me.PageCriteria.TabIndex = 1
        Me.PageCriteria.Text = "Criteria"
        '
        'cmdPullSession
        '
        Me.cmdPullSession.Location = New System.Drawing.Point(624, 408)
        Me.cmdPullSession.Name = "cmdPullSession"
        Me.cmdPullSession.Size = New System.Drawing.Size(136, 23)
        Me.cmdPullSession.TabIndex = 9
        Me.cmdPullSession.Text = "Pull Applications"
        '
        'txtAppCount
        '
        Me.txtAppCount.AlwaysInEditMode = True
        Me.txtAppCount.Location = New System.Drawing.Point(168, 8)
        Me.txtAppCount.MaxValue = 9999
        Me.txtAppCount.MinValue = 0
        Me.txtAppCount.Name = "txtAppCount"
        Me.txtAppCount.Size = New System.Drawing.Size(72, 21)
        Me.txtAppCount.TabIndex = 4
        '
        'dteEnd
        '
        Me.dteEnd.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteEnd.Location = New System.Drawing.Point(680, 8)
        Me.dteEnd.Name = "dteEnd"
        Me.dteEnd.Size = New System.Drawing.Size(80, 20)
        Me.dteEnd.TabIndex = 6
        Me.dteEnd.Text = "//"
        '
        'dteStart
        '
        Me.dteStart.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteStart.Location = New System.Drawing.Point(416, 8)
        Me.dteStart.Name = "dteStart"
        Me.dteStart.Size = New System.Drawing.Size(80, 20)
        Me.dteStart.TabIndex = 5
        Me.dteStart.Text = "//"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Number of Applications to pull:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(552, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Application End Date:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(288, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Application Start Date:"
        '
        'txtSelectedValues
        '
        Me.txtSelectedValues.Location = New System.Drawing.Point(2, 376)
        Me.txtSelectedValues.Multiline = True
        Me.txtSelectedValues.Name = "txtSelectedValues"
        Me.txtSelectedValues.ReadOnly = True
        Me.txtSelectedValues.Size = New System.Drawing.Size(576, 56)
        Me.txtSelectedValues.TabIndex = 2
        Me.txtSelectedValues.TabStop = False
        '
        'grdCriteriaValues
        '
        UltraGridBand2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCriteriaValues.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdCriteriaValues.Location = New System.Drawing.Point(584, 32)
        Me.grdCriteriaValues.Name = "grdCriteriaValues"
        Me.grdCriteriaValues.Size = New System.Drawing.Size(176, 368)
        Me.grdCriteriaValues.TabIndex = 8
        Me.grdCriteriaValues.Text = "Selected"
        Me.grdCriteriaValues.Visible = False
        '
        'grdCriteria
        '
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridBand3.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        UltraGridBand3.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdCriteria.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.grdCriteria.DisplayLayout.Override.GroupByColumnsHidden = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdCriteria.Location = New System.Drawing.Point(2, 32)
        Me.grdCriteria.Name = "grdCriteria"
        Me.grdCriteria.Size = New System.Drawing.Size(576, 336)
        Me.grdCriteria.TabIndex = 7
        Me.grdCriteria.Text = "Monitor Criteria"
        Me.grdCriteria.Visible = False
        '
        'PageApplications
        '
        Me.PageApplications.Controls.Add(Me.cboSeverityTypes)
        Me.PageApplications.Controls.Add(Me.grdApplicationComments)
        Me.PageApplications.Controls.Add(Me.grdApplications)
        Me.PageApplications.Location = New System.Drawing.Point(4, 22)
        Me.PageApplications.Name = "PageApplications"
        Me.PageApplications.Size = New System.Drawing.Size(768, 438)
        Me.PageApplications.TabIndex = 2
        Me.PageApplications.Text = "Applications"
        '
        'cboSeverityTypes
        '
        Me.cboSeverityTypes.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboSeverityTypes.DisplayMember = ""
        Me.cboSeverityTypes.Location = New System.Drawing.Point(656, 408)
        Me.cboSeverityTypes.Name = "cboSeverityTypes"
        Me.cboSeverityTypes.TabIndex = 8
        Me.cboSeverityTypes.Text = "UltraCombo1"
        Me.cboSeverityTypes.ValueMember = ""
        Me.cboSeverityTypes.Visible = False
        '
        'grdApplicationComments
        '
        UltraGridBand4.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand4.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdApplicationComments.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.grdApplicationComments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.grdApplicationComments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdApplicationComments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdApplicationComments.Location = New System.Drawing.Point(8, 320)
        Me.grdApplicationComments.Name = "grdApplicationComments"
        Me.grdApplicationComments.Size = New System.Drawing.Size(752, 112)
        Me.grdApplicationComments.TabIndex = 11
        Me.grdApplicationComments.Text = "Comments (for the selected Application)"
        Me.grdApplicationComments.Visible = False
        '
        'grdApplications
        '
        UltraGridBand5.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand5.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand5.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand5.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        UltraGridBand5.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdApplications.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.grdApplications.Location = New System.Drawing.Point(8, 8)
        Me.grdApplications.Name = "grdApplications"
        Me.grdApplications.Size = New System.Drawing.Size(752, 304)
        Me.grdApplications.TabIndex = 10
        Me.grdApplications.Text = "Clients"
        Me.grdApplications.Visible = False
        '
        'PageTransmittals
        '
        Me.PageTransmittals.Controls.Add(Me.grdTransmittalComments)
        Me.PageTransmittals.Controls.Add(Me.grdTransmittals)
        Me.PageTransmittals.Location = New System.Drawing.Point(4, 22)
        Me.PageTransmittals.Name = "PageTransmittals"
        Me.PageTransmittals.Size = New System.Drawing.Size(768, 438)
        Me.PageTransmittals.TabIndex = 3
        Me.PageTransmittals.Text = "Transmittals"
        '
        'grdTransmittalComments
        '
        UltraGridBand6.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand6.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTransmittalComments.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.grdTransmittalComments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.grdTransmittalComments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTransmittalComments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTransmittalComments.Location = New System.Drawing.Point(8, 320)
        Me.grdTransmittalComments.Name = "grdTransmittalComments"
        Me.grdTransmittalComments.Size = New System.Drawing.Size(752, 112)
        Me.grdTransmittalComments.TabIndex = 13
        Me.grdTransmittalComments.Text = "Comments (for the selected Transmittal)"
        Me.grdTransmittalComments.Visible = False
        '
        'grdTransmittals
        '
        UltraGridBand7.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand7.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand7.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand7.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        UltraGridBand7.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdTransmittals.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.grdTransmittals.Location = New System.Drawing.Point(8, 7)
        Me.grdTransmittals.Name = "grdTransmittals"
        Me.grdTransmittals.Size = New System.Drawing.Size(752, 304)
        Me.grdTransmittals.TabIndex = 12
        Me.grdTransmittals.Text = "Transmittals"
        Me.grdTransmittals.Visible = False
        '
        'PageActions
        '
        Me.PageActions.Controls.Add(Me.grdSessionComments)
        Me.PageActions.Controls.Add(Me.grdFinings)
        Me.PageActions.Controls.Add(Me.grdRequiredActions)
        Me.PageActions.Controls.Add(Me.cboCategories)
        Me.PageActions.Controls.Add(Me.dteResponse)
        Me.PageActions.Controls.Add(Me.txtSuggestions)
        Me.PageActions.Controls.Add(Me.Label7)
        Me.PageActions.Controls.Add(Me.Label6)
        Me.PageActions.Location = New System.Drawing.Point(4, 22)
        Me.PageActions.Name = "PageActions"
        Me.PageActions.Size = New System.Drawing.Size(768, 438)
        Me.PageActions.TabIndex = 4
        Me.PageActions.Text = "Required Actions:"
        '
        'grdSessionComments
        '
        Me.grdSessionComments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.grdSessionComments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdSessionComments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdSessionComments.Location = New System.Drawing.Point(256, 136)
        Me.grdSessionComments.Name = "grdSessionComments"
        Me.grdSessionComments.Size = New System.Drawing.Size(504, 136)
        Me.grdSessionComments.TabIndex = 16
        Me.grdSessionComments.Text = "Comments"
        Me.grdSessionComments.Visible = False
        '
        'grdFinings
        '
        Me.grdFinings.Location = New System.Drawing.Point(8, 136)
        Me.grdFinings.Name = "grdFinings"
        Me.grdFinings.Size = New System.Drawing.Size(240, 136)
        Me.grdFinings.TabIndex = 15
        Me.grdFinings.Text = "Findings"
        Me.grdFinings.Visible = False
        '
        'grdRequiredActions
        '
        Me.grdRequiredActions.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.grdRequiredActions.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdRequiredActions.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdRequiredActions.Location = New System.Drawing.Point(8, 8)
        Me.grdRequiredActions.Name = "grdRequiredActions"
        Me.grdRequiredActions.Size = New System.Drawing.Size(752, 120)
        Me.grdRequiredActions.TabIndex = 14
        Me.grdRequiredActions.Text = "Required Actions"
        Me.grdRequiredActions.Visible = False
        '
        'cboCategories
        '
        Me.cboCategories.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCategories.DisplayMember = ""
        Me.cboCategories.Location = New System.Drawing.Point(592, 424)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.TabIndex = 14
        Me.cboCategories.Text = "UltraCombo1"
        Me.cboCategories.ValueMember = ""
        Me.cboCategories.Visible = False
        '
        'dteResponse
        '
        Me.dteResponse.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.dteResponse.Location = New System.Drawing.Point(200, 408)
        Me.dteResponse.Name = "dteResponse"
        Me.dteResponse.Size = New System.Drawing.Size(80, 20)
        Me.dteResponse.TabIndex = 18
        Me.dteResponse.Text = "//"
        '
        'txtSuggestions
        '
        Me.txtSuggestions.Location = New System.Drawing.Point(8, 304)
        Me.txtSuggestions.Multiline = True
        Me.txtSuggestions.Name = "txtSuggestions"
        Me.txtSuggestions.Size = New System.Drawing.Size(752, 96)
        Me.txtSuggestions.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Date Agency Response Is Required:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Suggested Improvements"
        '
        'PageInterview
        '
        Me.PageInterview.Controls.Add(Me.grdInterviewResponses)
        Me.PageInterview.Controls.Add(Me.grdQuestions)
        Me.PageInterview.Location = New System.Drawing.Point(4, 22)
        Me.PageInterview.Name = "PageInterview"
        Me.PageInterview.Size = New System.Drawing.Size(768, 438)
        Me.PageInterview.TabIndex = 5
        Me.PageInterview.Text = "Interview"
        '
        'grdInterviewResponses
        '
        Me.grdInterviewResponses.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.grdInterviewResponses.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdInterviewResponses.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdInterviewResponses.Location = New System.Drawing.Point(8, 280)
        Me.grdInterviewResponses.Name = "grdInterviewResponses"
        Me.grdInterviewResponses.Size = New System.Drawing.Size(752, 152)
        Me.grdInterviewResponses.TabIndex = 20
        Me.grdInterviewResponses.Text = "Responses"
        Me.grdInterviewResponses.Visible = False
        '
        'grdQuestions
        '
        Me.grdQuestions.Location = New System.Drawing.Point(8, 8)
        Me.grdQuestions.Name = "grdQuestions"
        Me.grdQuestions.Size = New System.Drawing.Size(752, 264)
        Me.grdQuestions.TabIndex = 19
        Me.grdQuestions.Text = "Questions"
        Me.grdQuestions.Visible = False
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(472, 488)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.TabIndex = 26
        Me.cmdOk.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(709, 488)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 27
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(552, 488)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 21
        Me.cmdSave.Text = "Save"
        '
        'cmdExport
        '
        Me.cmdExport.Location = New System.Drawing.Point(632, 488)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.TabIndex = 28
        Me.cmdExport.Text = "Export"
        '
        'MonitorFrm
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(792, 518)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.tabmain)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MonitorFrm"
        Me.Text = "Client Monitoring"
        Me.Controls.SetChildIndex(Me.tabmain, 0)
        Me.Controls.SetChildIndex(Me.cmdOk, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdExport, 0)
        Me.tabmain.ResumeLayout(False)
        Me.PageGeneral.ResumeLayout(False)
        CType(Me.grdPreviousSessions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.PageCriteria.ResumeLayout(False)
        CType(Me.txtAppCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelectedValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCriteriaValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageApplications.ResumeLayout(False)
        CType(Me.cboSeverityTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApplicationComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdApplications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageTransmittals.ResumeLayout(False)
        CType(Me.grdTransmittalComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTransmittals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageActions.ResumeLayout(False)
        CType(Me.grdSessionComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdFinings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRequiredActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategories, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuggestions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageInterview.ResumeLayout(False)
        CType(Me.grdInterviewResponses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdPreviousSessions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdOk As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdCriteria As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdCriteriaValues As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtSelectedValues As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents grdApplications As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdApplicationComments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboSeverityTypes As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboUser As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents grdTransmittalComments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdTransmittals As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents dteResponse As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents txtSuggestions As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAppCount As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents dteEnd As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents dteStart As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCategories As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents grdRequiredActions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdFinings As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdSessionComments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdQuestions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grdInterviewResponses As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents PageCriteria As System.Windows.Forms.TabPage
    Friend WithEvents PageApplications As System.Windows.Forms.TabPage
    Friend WithEvents PageTransmittals As System.Windows.Forms.TabPage
    Friend WithEvents PageActions As System.Windows.Forms.TabPage
    Friend WithEvents PageInterview As System.Windows.Forms.TabPage
    Friend WithEvents tabmain As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPrintLetter As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdPrintList As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdPullSession As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ugeExport As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents ExportSFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdExport As Infragistics.Win.Misc.UltraButton
End Class
