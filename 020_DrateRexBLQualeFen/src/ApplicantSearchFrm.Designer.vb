Imports DrateRex.BL.WelleFen
Imports Infragistics.Win.UltraWinTabs

Partial Class ApplicantSearchFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmdSelect = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.txtAddress1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtHouseNmbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAddress1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtFirstName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFirstName = New Infragistics.Win.Misc.UltraLabel
        Me.txtLastName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblLastName = New Infragistics.Win.Misc.UltraLabel
        Me.lblSearch = New Infragistics.Win.Misc.UltraLabel
        Me.lblSSN = New Infragistics.Win.Misc.UltraLabel
        Me.cmdFind = New Infragistics.Win.Misc.UltraButton
        Me.txtSSN = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.chkOnlyHOH = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.opgOnlyCurrentFiscalYear = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.grdClientSearch = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblNotComplete = New System.Windows.Forms.Label
        Me.cmdClear = New Infragistics.Win.Misc.UltraButton
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.uteApplicationKey = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHouseNmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opgOnlyCurrentFiscalYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdClientSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uteApplicationKey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSelect
        '
        Me.cmdSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSelect.Location = New System.Drawing.Point(12, 416)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(75, 23)
        Me.cmdSelect.TabIndex = 8
        Me.cmdSelect.Text = "&Select"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(96, 416)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        '
        'txtAddress1
        '
        Me.txtAddress1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress1.Location = New System.Drawing.Point(88, 136)
        Me.txtAddress1.MaxLength = 100
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(424, 21)
        Me.txtAddress1.TabIndex = 5
        '
        'txtHouseNmbr
        '
        Me.txtHouseNmbr.Location = New System.Drawing.Point(12, 136)
        Me.txtHouseNmbr.MaxLength = 50
        Me.txtHouseNmbr.Name = "txtHouseNmbr"
        Me.txtHouseNmbr.Size = New System.Drawing.Size(64, 21)
        Me.txtHouseNmbr.TabIndex = 4
        '
        'lblAddress1
        '
        Me.lblAddress1.Location = New System.Drawing.Point(12, 120)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(56, 16)
        Me.lblAddress1.TabIndex = 96
        Me.lblAddress1.Text = "Address 1"
        '
        'txtFirstName
        '
        Me.txtFirstName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFirstName.Location = New System.Drawing.Point(392, 88)
        Me.txtFirstName.MaxLength = 100
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(288, 21)
        Me.txtFirstName.TabIndex = 3
        '
        'lblFirstName
        '
        Me.lblFirstName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstName.Location = New System.Drawing.Point(392, 72)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(88, 16)
        Me.lblFirstName.TabIndex = 94
        Me.lblFirstName.Text = "First Name"
        '
        'txtLastName
        '
        Me.txtLastName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLastName.Location = New System.Drawing.Point(96, 88)
        Me.txtLastName.MaxLength = 100
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(288, 21)
        Me.txtLastName.TabIndex = 2
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(96, 72)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(88, 16)
        Me.lblLastName.TabIndex = 92
        Me.lblLastName.Text = "Last Name"
        '
        'lblSearch
        '
        Me.lblSearch.Location = New System.Drawing.Point(12, 16)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(248, 16)
        Me.lblSearch.TabIndex = 99
        Me.lblSearch.Text = "Enter Search Criteria and click the Find Button"
        '
        'lblSSN
        '
        Me.lblSSN.Location = New System.Drawing.Point(12, 72)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(72, 16)
        Me.lblSSN.TabIndex = 100
        Me.lblSSN.Text = "SSN"
        '
        'cmdFind
        '
        Me.cmdFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFind.Location = New System.Drawing.Point(520, 136)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(75, 23)
        Me.cmdFind.TabIndex = 6
        Me.cmdFind.Text = "Find"
        '
        'txtSSN
        '
        Me.txtSSN.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtSSN.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.txtSSN.InputMask = "###-##-####"
        Me.txtSSN.Location = New System.Drawing.Point(12, 88)
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSSN.Size = New System.Drawing.Size(80, 20)
        Me.txtSSN.TabIndex = 1
        Me.txtSSN.Text = "--"
        '
        'chkOnlyHOH
        '
        Me.chkOnlyHOH.Checked = True
        Me.chkOnlyHOH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOnlyHOH.Location = New System.Drawing.Point(320, 16)
        Me.chkOnlyHOH.Name = "chkOnlyHOH"
        Me.chkOnlyHOH.Size = New System.Drawing.Size(120, 20)
        Me.chkOnlyHOH.TabIndex = 10
        Me.chkOnlyHOH.Text = "Search HOH Only"
        '
        'opgOnlyCurrentFiscalYear
        '
        Me.opgOnlyCurrentFiscalYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.opgOnlyCurrentFiscalYear.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opgOnlyCurrentFiscalYear.CheckedIndex = 0
        ValueListItem1.DataValue = "0"
        ValueListItem1.DisplayText = "Current Year"
        ValueListItem2.DataValue = "1"
        ValueListItem2.DisplayText = "All"
        Me.opgOnlyCurrentFiscalYear.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.opgOnlyCurrentFiscalYear.Location = New System.Drawing.Point(580, 16)
        Me.opgOnlyCurrentFiscalYear.Name = "opgOnlyCurrentFiscalYear"
        Me.opgOnlyCurrentFiscalYear.Size = New System.Drawing.Size(96, 32)
        Me.opgOnlyCurrentFiscalYear.TabIndex = 11
        Me.opgOnlyCurrentFiscalYear.Text = "Current Year"
        '
        'grdClientSearch
        '
        Me.grdClientSearch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdClientSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdClientSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdClientSearch.Location = New System.Drawing.Point(16, 168)
        Me.grdClientSearch.Name = "grdClientSearch"
        Me.grdClientSearch.Size = New System.Drawing.Size(664, 232)
        Me.grdClientSearch.TabIndex = 108
        '
        'lblNotComplete
        '
        Me.lblNotComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNotComplete.ForeColor = System.Drawing.Color.Red
        Me.lblNotComplete.Location = New System.Drawing.Point(316, 416)
        Me.lblNotComplete.Name = "lblNotComplete"
        Me.lblNotComplete.Size = New System.Drawing.Size(360, 24)
        Me.lblNotComplete.TabIndex = 109
        '
        'cmdClear
        '
        Me.cmdClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClear.Location = New System.Drawing.Point(601, 136)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(75, 23)
        Me.cmdClear.TabIndex = 110
        Me.cmdClear.Text = "Clear"
        '
        'uteApplicationKey
        '
        Me.uteApplicationKey.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.TextVAlignAsString = "Bottom"
        Me.uteApplicationKey.Appearance = Appearance4
        Me.uteApplicationKey.Location = New System.Drawing.Point(104, 40)
        Me.uteApplicationKey.MaxLength = 100
        Me.uteApplicationKey.Name = "uteApplicationKey"
        Me.uteApplicationKey.Size = New System.Drawing.Size(80, 21)
        Me.uteApplicationKey.TabIndex = 111
        '
        'UltraLabel1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance5
        Me.UltraLabel1.Location = New System.Drawing.Point(16, 40)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel1.TabIndex = 112
        Me.UltraLabel1.Text = "Application Key"
        '
        'ApplicantSearchFrm
        '
        Me.AcceptButton = Me.cmdFind
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(688, 446)
        Me.Controls.Add(Me.uteApplicationKey)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.lblNotComplete)
        Me.Controls.Add(Me.grdClientSearch)
        Me.Controls.Add(Me.opgOnlyCurrentFiscalYear)
        Me.Controls.Add(Me.chkOnlyHOH)
        Me.Controls.Add(Me.txtSSN)
        Me.Controls.Add(Me.cmdFind)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.txtHouseNmbr)
        Me.Controls.Add(Me.lblAddress1)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSelect)
        Me.HelpKeyword = "Finding EAP Clients.htm"
        Me.MaximizeBox = False
        Me.Name = "ApplicantSearchFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Locate Applicant"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdSelect, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblLastName, 0)
        Me.Controls.SetChildIndex(Me.txtLastName, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.txtFirstName, 0)
        Me.Controls.SetChildIndex(Me.lblAddress1, 0)
        Me.Controls.SetChildIndex(Me.txtHouseNmbr, 0)
        Me.Controls.SetChildIndex(Me.txtAddress1, 0)
        Me.Controls.SetChildIndex(Me.lblSearch, 0)
        Me.Controls.SetChildIndex(Me.lblSSN, 0)
        Me.Controls.SetChildIndex(Me.cmdFind, 0)
        Me.Controls.SetChildIndex(Me.txtSSN, 0)
        Me.Controls.SetChildIndex(Me.chkOnlyHOH, 0)
        Me.Controls.SetChildIndex(Me.opgOnlyCurrentFiscalYear, 0)
        Me.Controls.SetChildIndex(Me.grdClientSearch, 0)
        Me.Controls.SetChildIndex(Me.lblNotComplete, 0)
        Me.Controls.SetChildIndex(Me.cmdClear, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.uteApplicationKey, 0)
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHouseNmbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opgOnlyCurrentFiscalYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdClientSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uteApplicationKey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSelect As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtAddress1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtHouseNmbr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAddress1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFirstName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFirstName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtLastName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblLastName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSearch As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSSN As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdFind As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtSSN As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents chkOnlyHOH As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents opgOnlyCurrentFiscalYear As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents grdClientSearch As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblNotComplete As System.Windows.Forms.Label
    Friend WithEvents cmdClear As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uteApplicationKey As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
