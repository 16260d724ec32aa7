<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddNewAppFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmdAdd As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtSSN As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblAddNewApp As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFirstName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFirstName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtLastName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblLastName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSSN As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDOB As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNotComplete As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSuffix As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMI As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblMI As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDOB As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboCurrentProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmdAdd = New Infragistics.Win.Misc.UltraButton()
        Me.txtSSN = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.lblAddNewApp = New Infragistics.Win.Misc.UltraLabel()
        Me.txtFirstName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblFirstName = New Infragistics.Win.Misc.UltraLabel()
        Me.txtLastName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblLastName = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSSN = New Infragistics.Win.Misc.UltraLabel()
        Me.lblDOB = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNotComplete = New System.Windows.Forms.Label()
        Me.txtSuffix = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblSuffix = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMI = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblMI = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDOB = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.cboCurrentProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuffix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(8, 0)
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(8, 312)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.TabIndex = 8
        Me.cmdAdd.Text = "Add"
        '
        'txtSSN
        '
        Me.txtSSN.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Text
        Me.txtSSN.InputMask = "###-##-####"
        Me.txtSSN.Location = New System.Drawing.Point(8, 80)
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSSN.Size = New System.Drawing.Size(80, 20)
        Me.txtSSN.TabIndex = 2
        Me.txtSSN.Text = "--"
        '
        'lblAddNewApp
        '
        Me.lblAddNewApp.Location = New System.Drawing.Point(8, 8)
        Me.lblAddNewApp.Name = "lblAddNewApp"
        Me.lblAddNewApp.Size = New System.Drawing.Size(280, 16)
        Me.lblAddNewApp.TabIndex = 107
        Me.lblAddNewApp.Text = "Demographic Information of HOH for New Application"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(8, 200)
        Me.txtFirstName.MaxLength = 50
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(256, 21)
        Me.txtFirstName.TabIndex = 5
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(8, 184)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(88, 16)
        Me.lblFirstName.TabIndex = 112
        Me.lblFirstName.Text = "First Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(8, 160)
        Me.txtLastName.MaxLength = 50
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(256, 21)
        Me.txtLastName.TabIndex = 4
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(8, 144)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(72, 16)
        Me.lblLastName.TabIndex = 110
        Me.lblLastName.Text = "Last Name"
        '
        'lblSSN
        '
        Me.lblSSN.Location = New System.Drawing.Point(8, 64)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(40, 16)
        Me.lblSSN.TabIndex = 114
        Me.lblSSN.Text = "SSN"
        '
        'lblDOB
        '
        Me.lblDOB.Location = New System.Drawing.Point(8, 104)
        Me.lblDOB.Name = "lblDOB"
        Me.lblDOB.Size = New System.Drawing.Size(80, 16)
        Me.lblDOB.TabIndex = 115
        Me.lblDOB.Text = "Date of Birth"
        '
        'lblNotComplete
        '
        Me.lblNotComplete.ForeColor = System.Drawing.Color.Red
        Me.lblNotComplete.Location = New System.Drawing.Point(88, 312)
        Me.lblNotComplete.Name = "lblNotComplete"
        Me.lblNotComplete.Size = New System.Drawing.Size(176, 56)
        Me.lblNotComplete.TabIndex = 9
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(8, 280)
        Me.txtSuffix.MaxLength = 5
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(40, 21)
        Me.txtSuffix.TabIndex = 7
        '
        'lblSuffix
        '
        Me.lblSuffix.Location = New System.Drawing.Point(8, 264)
        Me.lblSuffix.Name = "lblSuffix"
        Me.lblSuffix.Size = New System.Drawing.Size(40, 16)
        Me.lblSuffix.TabIndex = 119
        Me.lblSuffix.Text = "Suffix"
        '
        'txtMI
        '
        Me.txtMI.Location = New System.Drawing.Point(8, 240)
        Me.txtMI.MaxLength = 1
        Me.txtMI.Name = "txtMI"
        Me.txtMI.Size = New System.Drawing.Size(24, 21)
        Me.txtMI.TabIndex = 6
        '
        'lblMI
        '
        Me.lblMI.Location = New System.Drawing.Point(8, 224)
        Me.lblMI.Name = "lblMI"
        Me.lblMI.Size = New System.Drawing.Size(24, 16)
        Me.lblMI.TabIndex = 117
        Me.lblMI.Text = "MI"
        '
        'txtDOB
        '
        Me.txtDOB.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.txtDOB.Location = New System.Drawing.Point(8, 120)
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDOB.Size = New System.Drawing.Size(80, 20)
        Me.txtDOB.TabIndex = 3
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(8, 344)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(8, 40)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(104, 24)
        Me.UltraLabel7.TabIndex = 137
        Me.UltraLabel7.Text = "For Program Year:"
        '
        'cboCurrentProgramYear
        '
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCurrentProgramYear.Appearance = Appearance1
        Me.cboCurrentProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCurrentProgramYear.DisplayMember = ""
        Me.cboCurrentProgramYear.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCurrentProgramYear.Location = New System.Drawing.Point(112, 40)
        Me.cboCurrentProgramYear.Name = "cboCurrentProgramYear"
        Me.cboCurrentProgramYear.Size = New System.Drawing.Size(104, 24)
        Me.cboCurrentProgramYear.TabIndex = 1
        Me.cboCurrentProgramYear.ValueMember = ""
        '
        'AddNewAppFrm
        '
        Me.AcceptButton = Me.cmdAdd
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(272, 374)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.cboCurrentProgramYear)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtDOB)
        Me.Controls.Add(Me.txtSuffix)
        Me.Controls.Add(Me.lblSuffix)
        Me.Controls.Add(Me.txtMI)
        Me.Controls.Add(Me.lblMI)
        Me.Controls.Add(Me.lblNotComplete)
        Me.Controls.Add(Me.lblDOB)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.txtSSN)
        Me.Controls.Add(Me.lblAddNewApp)
        Me.HelpKeyword = "Adding a New Application.htm"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddNewAppFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Application"
        Me.Controls.SetChildIndex(Me.lblAddNewApp, 0)
        Me.Controls.SetChildIndex(Me.txtSSN, 0)
        Me.Controls.SetChildIndex(Me.cmdAdd, 0)
        Me.Controls.SetChildIndex(Me.lblLastName, 0)
        Me.Controls.SetChildIndex(Me.txtLastName, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.txtFirstName, 0)
        Me.Controls.SetChildIndex(Me.lblSSN, 0)
        Me.Controls.SetChildIndex(Me.lblDOB, 0)
        Me.Controls.SetChildIndex(Me.lblNotComplete, 0)
        Me.Controls.SetChildIndex(Me.lblMI, 0)
        Me.Controls.SetChildIndex(Me.txtMI, 0)
        Me.Controls.SetChildIndex(Me.lblSuffix, 0)
        Me.Controls.SetChildIndex(Me.txtSuffix, 0)
        Me.Controls.SetChildIndex(Me.txtDOB, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cboCurrentProgramYear, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel7, 0)
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuffix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
