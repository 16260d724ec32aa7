Partial Class VendorFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MasterVendorLbl As System.Windows.Forms.Label
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents MasterVendorCBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtVendorAccountMask As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtPremiseMask As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AccountMaskTT As System.Windows.Forms.ToolTip
    Friend WithEvents PremiseCodeTT As System.Windows.Forms.ToolTip
    Friend WithEvents lbVendors As System.Windows.Forms.ListBox
    Friend WithEvents txtEMailAddr As System.Windows.Forms.TextBox
    Friend WithEvents meZip As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents meFaxNmbr As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents me800Nmbr As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents mePhoneNmbr As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents cboCounty As System.Windows.Forms.ComboBox
    Friend WithEvents txtOtherDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboVendorType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBulkFuel As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkHeat As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkElectric As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAgencyCodePayDetail As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtSourceCodePayDetail As System.Windows.Forms.TextBox
    Friend WithEvents txtAgencyCodeBFooter As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSourceCodeBFooter As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAgencyCodeBHeader As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSourceCodeBHeader As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyCodeFHeader As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkEltronicTransmittals As System.Windows.Forms.CheckBox
    Friend WithEvents txtVenState As System.Windows.Forms.TextBox
    Friend WithEvents txtVenAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtNumCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents txtVenContact As System.Windows.Forms.TextBox
    Friend WithEvents txtVenAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVenCity As System.Windows.Forms.TextBox
    Friend WithEvents chkIsActive As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkGroupTransmittals As System.Windows.Forms.CheckBox
    Friend WithEvents lblOtherDesc As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lbVendors = New System.Windows.Forms.ListBox()
        Me.txtEMailAddr = New System.Windows.Forms.TextBox()
        Me.meZip = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.meFaxNmbr = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.me800Nmbr = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.mePhoneNmbr = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.cboCounty = New System.Windows.Forms.ComboBox()
        Me.txtOtherDesc = New System.Windows.Forms.TextBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cboVendorType = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkBulkFuel = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chkHeat = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chkElectric = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAgencyCodePayDetail = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtSourceCodePayDetail = New System.Windows.Forms.TextBox()
        Me.txtAgencyCodeBFooter = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSourceCodeBFooter = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAgencyCodeBHeader = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSourceCodeBHeader = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtCompanyCodeFHeader = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkEltronicTransmittals = New System.Windows.Forms.CheckBox()
        Me.txtVenState = New System.Windows.Forms.TextBox()
        Me.txtVenAddr2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtNumCode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtVenName = New System.Windows.Forms.TextBox()
        Me.txtVenContact = New System.Windows.Forms.TextBox()
        Me.txtVenAddr1 = New System.Windows.Forms.TextBox()
        Me.txtVenCity = New System.Windows.Forms.TextBox()
        Me.chkIsActive = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkGroupTransmittals = New System.Windows.Forms.CheckBox()
        Me.lblOtherDesc = New System.Windows.Forms.Label()
        Me.MasterVendorLbl = New System.Windows.Forms.Label()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.MasterVendorCBO = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtVendorAccountMask = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtPremiseMask = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AccountMaskTT = New System.Windows.Forms.ToolTip(Me.components)
        Me.PremiseCodeTT = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtVendorAccountMask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPremiseMask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbVendors
        '
        Me.lbVendors.CausesValidation = False
        Me.lbVendors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVendors.Location = New System.Drawing.Point(8, 24)
        Me.lbVendors.Name = "lbVendors"
        Me.lbVendors.Size = New System.Drawing.Size(240, 485)
        Me.lbVendors.TabIndex = 0
        '
        'txtEMailAddr
        '
        Me.txtEMailAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMailAddr.Location = New System.Drawing.Point(392, 393)
        Me.txtEMailAddr.MaxLength = 255
        Me.txtEMailAddr.Name = "txtEMailAddr"
        Me.txtEMailAddr.Size = New System.Drawing.Size(392, 22)
        Me.txtEMailAddr.TabIndex = 18
        '
        'meZip
        '
        Appearance.FontData.BoldAsString = "False"
        Appearance.FontData.SizeInPoints = 10.0!
        Me.meZip.Appearance = Appearance
        Me.meZip.AutoSize = False
        Me.meZip.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.meZip.InputMask = "99999-9999"
        Me.meZip.Location = New System.Drawing.Point(672, 303)
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.SizeInPoints = 10.0!
        Me.meZip.MaskLiteralsAppearance = Appearance2
        Me.meZip.Name = "meZip"
        Me.meZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.SizeInPoints = 10.0!
        Me.meZip.PromptCharacterAppearance = Appearance3
        Me.meZip.Size = New System.Drawing.Size(88, 23)
        Me.meZip.TabIndex = 14
        Me.meZip.Text = "-"
        '
        'meFaxNmbr
        '
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.SizeInPoints = 10.0!
        Me.meFaxNmbr.Appearance = Appearance4
        Me.meFaxNmbr.AutoSize = False
        Me.meFaxNmbr.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.meFaxNmbr.InputMask = "(###) ###-####"
        Me.meFaxNmbr.Location = New System.Drawing.Point(392, 364)
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.SizeInPoints = 10.0!
        Me.meFaxNmbr.MaskLiteralsAppearance = Appearance5
        Me.meFaxNmbr.Name = "meFaxNmbr"
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.SizeInPoints = 10.0!
        Me.meFaxNmbr.PromptCharacterAppearance = Appearance6
        Me.meFaxNmbr.Size = New System.Drawing.Size(112, 23)
        Me.meFaxNmbr.TabIndex = 17
        Me.meFaxNmbr.Text = "() -"
        '
        'me800Nmbr
        '
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.SizeInPoints = 10.0!
        Me.me800Nmbr.Appearance = Appearance7
        Me.me800Nmbr.AutoSize = False
        Me.me800Nmbr.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.me800Nmbr.InputMask = "(###) ###-####"
        Me.me800Nmbr.Location = New System.Drawing.Point(672, 332)
        Appearance8.FontData.BoldAsString = "False"
        Appearance8.FontData.SizeInPoints = 10.0!
        Me.me800Nmbr.MaskLiteralsAppearance = Appearance8
        Me.me800Nmbr.Name = "me800Nmbr"
        Appearance9.FontData.BoldAsString = "False"
        Appearance9.FontData.SizeInPoints = 10.0!
        Me.me800Nmbr.PromptCharacterAppearance = Appearance9
        Me.me800Nmbr.Size = New System.Drawing.Size(112, 23)
        Me.me800Nmbr.TabIndex = 16
        Me.me800Nmbr.Text = "() -"
        '
        'mePhoneNmbr
        '
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.SizeInPoints = 10.0!
        Me.mePhoneNmbr.Appearance = Appearance10
        Me.mePhoneNmbr.AutoSize = False
        Me.mePhoneNmbr.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.mePhoneNmbr.InputMask = "(###) ###-####"
        Me.mePhoneNmbr.Location = New System.Drawing.Point(392, 335)
        Appearance11.FontData.BoldAsString = "False"
        Appearance11.FontData.SizeInPoints = 10.0!
        Me.mePhoneNmbr.MaskLiteralsAppearance = Appearance11
        Me.mePhoneNmbr.Name = "mePhoneNmbr"
        Appearance12.FontData.BoldAsString = "False"
        Appearance12.FontData.SizeInPoints = 10.0!
        Me.mePhoneNmbr.PromptCharacterAppearance = Appearance12
        Me.mePhoneNmbr.Size = New System.Drawing.Size(112, 23)
        Me.mePhoneNmbr.TabIndex = 15
        Me.mePhoneNmbr.Text = "() -"
        Me.mePhoneNmbr.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'cboCounty
        '
        Me.cboCounty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCounty.Location = New System.Drawing.Point(392, 302)
        Me.cboCounty.Name = "cboCounty"
        Me.cboCounty.Size = New System.Drawing.Size(144, 24)
        Me.cboCounty.TabIndex = 12
        '
        'txtOtherDesc
        '
        Me.txtOtherDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherDesc.Location = New System.Drawing.Point(688, 168)
        Me.txtOtherDesc.MaxLength = 50
        Me.txtOtherDesc.Name = "txtOtherDesc"
        Me.txtOtherDesc.Size = New System.Drawing.Size(96, 22)
        Me.txtOtherDesc.TabIndex = 19
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(605, 17)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(48, 16)
        Me.lblType.TabIndex = 136
        Me.lblType.Text = "Type:"
        '
        'cboVendorType
        '
        Me.cboVendorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboVendorType.Location = New System.Drawing.Point(660, 14)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(124, 24)
        Me.cboVendorType.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkBulkFuel)
        Me.GroupBox1.Controls.Add(Me.chkHeat)
        Me.GroupBox1.Controls.Add(Me.chkElectric)
        Me.GroupBox1.Location = New System.Drawing.Point(664, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 72)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'chkBulkFuel
        '
        Me.chkBulkFuel.Location = New System.Drawing.Point(8, 50)
        Me.chkBulkFuel.Name = "chkBulkFuel"
        Me.chkBulkFuel.Size = New System.Drawing.Size(88, 17)
        Me.chkBulkFuel.TabIndex = 2
        Me.chkBulkFuel.Text = "Bulk Fuel"
        '
        'chkHeat
        '
        Me.chkHeat.Location = New System.Drawing.Point(8, 35)
        Me.chkHeat.Name = "chkHeat"
        Me.chkHeat.Size = New System.Drawing.Size(64, 15)
        Me.chkHeat.TabIndex = 1
        Me.chkHeat.Text = "Heat"
        '
        'chkElectric
        '
        Me.chkElectric.Location = New System.Drawing.Point(8, 18)
        Me.chkElectric.Name = "chkElectric"
        Me.chkElectric.Size = New System.Drawing.Size(80, 17)
        Me.chkElectric.TabIndex = 0
        Me.chkElectric.Text = "Electric"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(270, 574)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(144, 24)
        Me.Label25.TabIndex = 131
        Me.Label25.Text = "Payment-Detail Items"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgencyCodePayDetail
        '
        Me.txtAgencyCodePayDetail.Enabled = False
        Me.txtAgencyCodePayDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencyCodePayDetail.Location = New System.Drawing.Point(744, 576)
        Me.txtAgencyCodePayDetail.MaxLength = 3
        Me.txtAgencyCodePayDetail.Name = "txtAgencyCodePayDetail"
        Me.txtAgencyCodePayDetail.Size = New System.Drawing.Size(40, 22)
        Me.txtAgencyCodePayDetail.TabIndex = 29
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(642, 575)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 24)
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "Agency-Code"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(486, 575)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 24)
        Me.Label24.TabIndex = 128
        Me.Label24.Text = "Source-Code"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSourceCodePayDetail
        '
        Me.txtSourceCodePayDetail.Enabled = False
        Me.txtSourceCodePayDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSourceCodePayDetail.Location = New System.Drawing.Point(588, 575)
        Me.txtSourceCodePayDetail.MaxLength = 2
        Me.txtSourceCodePayDetail.Name = "txtSourceCodePayDetail"
        Me.txtSourceCodePayDetail.Size = New System.Drawing.Size(48, 22)
        Me.txtSourceCodePayDetail.TabIndex = 28
        '
        'txtAgencyCodeBFooter
        '
        Me.txtAgencyCodeBFooter.Enabled = False
        Me.txtAgencyCodeBFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencyCodeBFooter.Location = New System.Drawing.Point(744, 548)
        Me.txtAgencyCodeBFooter.MaxLength = 3
        Me.txtAgencyCodeBFooter.Name = "txtAgencyCodeBFooter"
        Me.txtAgencyCodeBFooter.Size = New System.Drawing.Size(40, 22)
        Me.txtAgencyCodeBFooter.TabIndex = 27
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(642, 547)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 24)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "Agency-Code"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(486, 547)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 24)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "Source-Code"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSourceCodeBFooter
        '
        Me.txtSourceCodeBFooter.Enabled = False
        Me.txtSourceCodeBFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSourceCodeBFooter.Location = New System.Drawing.Point(588, 547)
        Me.txtSourceCodeBFooter.MaxLength = 2
        Me.txtSourceCodeBFooter.Name = "txtSourceCodeBFooter"
        Me.txtSourceCodeBFooter.Size = New System.Drawing.Size(48, 22)
        Me.txtSourceCodeBFooter.TabIndex = 26
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(270, 546)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 24)
        Me.Label20.TabIndex = 122
        Me.Label20.Text = "Batch-Footer Items"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgencyCodeBHeader
        '
        Me.txtAgencyCodeBHeader.Enabled = False
        Me.txtAgencyCodeBHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencyCodeBHeader.Location = New System.Drawing.Point(744, 520)
        Me.txtAgencyCodeBHeader.MaxLength = 3
        Me.txtAgencyCodeBHeader.Name = "txtAgencyCodeBHeader"
        Me.txtAgencyCodeBHeader.Size = New System.Drawing.Size(40, 22)
        Me.txtAgencyCodeBHeader.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(642, 519)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 24)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Agency-Code"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(486, 519)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 24)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "Source-Code"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(471, 490)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 24)
        Me.Label17.TabIndex = 118
        Me.Label17.Text = "Company-Code"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSourceCodeBHeader
        '
        Me.txtSourceCodeBHeader.Enabled = False
        Me.txtSourceCodeBHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSourceCodeBHeader.Location = New System.Drawing.Point(588, 519)
        Me.txtSourceCodeBHeader.MaxLength = 2
        Me.txtSourceCodeBHeader.Name = "txtSourceCodeBHeader"
        Me.txtSourceCodeBHeader.Size = New System.Drawing.Size(48, 22)
        Me.txtSourceCodeBHeader.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(270, 518)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 24)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Batch-Header Items"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyCodeFHeader
        '
        Me.txtCompanyCodeFHeader.Enabled = False
        Me.txtCompanyCodeFHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyCodeFHeader.Location = New System.Drawing.Point(588, 491)
        Me.txtCompanyCodeFHeader.MaxLength = 2
        Me.txtCompanyCodeFHeader.Name = "txtCompanyCodeFHeader"
        Me.txtCompanyCodeFHeader.Size = New System.Drawing.Size(48, 22)
        Me.txtCompanyCodeFHeader.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(270, 490)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 24)
        Me.Label15.TabIndex = 114
        Me.Label15.Text = "File-Header Items"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEltronicTransmittals
        '
        Me.chkEltronicTransmittals.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEltronicTransmittals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEltronicTransmittals.Location = New System.Drawing.Point(488, 422)
        Me.chkEltronicTransmittals.Name = "chkEltronicTransmittals"
        Me.chkEltronicTransmittals.Size = New System.Drawing.Size(296, 24)
        Me.chkEltronicTransmittals.TabIndex = 20
        Me.chkEltronicTransmittals.Text = "This Vendor Uses Electronic Transmittals"
        '
        'txtVenState
        '
        Me.txtVenState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVenState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenState.Location = New System.Drawing.Point(602, 303)
        Me.txtVenState.MaxLength = 2
        Me.txtVenState.Name = "txtVenState"
        Me.txtVenState.Size = New System.Drawing.Size(24, 23)
        Me.txtVenState.TabIndex = 13
        '
        'txtVenAddr2
        '
        Me.txtVenAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenAddr2.Location = New System.Drawing.Point(392, 245)
        Me.txtVenAddr2.MaxLength = 100
        Me.txtVenAddr2.Name = "txtVenAddr2"
        Me.txtVenAddr2.Size = New System.Drawing.Size(248, 22)
        Me.txtVenAddr2.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(270, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 16)
        Me.Label13.TabIndex = 106
        Me.Label13.Text = "Contact Name:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(270, 396)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "E-mail Address:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(270, 368)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Fax Number:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(569, 335)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 16)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "800 Number:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(270, 339)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "Phone Number:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(632, 307)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "Zip:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(543, 307)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 16)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "State:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(270, 307)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "County:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(270, 276)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "City:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(270, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Address #2:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(270, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 16)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Address #1:"
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(270, 161)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(117, 16)
        Me.lblName.TabIndex = 95
        Me.lblName.Text = "Vendor Name:"
        '
        'txtNumCode
        '
        Me.txtNumCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumCode.Location = New System.Drawing.Point(448, 13)
        Me.txtNumCode.MaxLength = 4
        Me.txtNumCode.Name = "txtNumCode"
        Me.txtNumCode.Size = New System.Drawing.Size(56, 22)
        Me.txtNumCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(280, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Vendor Number/Code"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(288, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 16)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "(Must be 4 digits long)"
        '
        'txtVenName
        '
        Me.txtVenName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenName.Location = New System.Drawing.Point(392, 158)
        Me.txtVenName.MaxLength = 50
        Me.txtVenName.Name = "txtVenName"
        Me.txtVenName.Size = New System.Drawing.Size(248, 22)
        Me.txtVenName.TabIndex = 7
        Me.txtVenName.Text = "Enter Vendor Name"
        '
        'txtVenContact
        '
        Me.txtVenContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenContact.Location = New System.Drawing.Point(392, 187)
        Me.txtVenContact.MaxLength = 50
        Me.txtVenContact.Name = "txtVenContact"
        Me.txtVenContact.Size = New System.Drawing.Size(248, 22)
        Me.txtVenContact.TabIndex = 8
        Me.txtVenContact.Text = "Enter Contact Name"
        '
        'txtVenAddr1
        '
        Me.txtVenAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenAddr1.Location = New System.Drawing.Point(392, 216)
        Me.txtVenAddr1.MaxLength = 100
        Me.txtVenAddr1.Name = "txtVenAddr1"
        Me.txtVenAddr1.Size = New System.Drawing.Size(248, 22)
        Me.txtVenAddr1.TabIndex = 9
        Me.txtVenAddr1.Text = "Enter Address"
        '
        'txtVenCity
        '
        Me.txtVenCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenCity.Location = New System.Drawing.Point(392, 273)
        Me.txtVenCity.MaxLength = 100
        Me.txtVenCity.Name = "txtVenCity"
        Me.txtVenCity.Size = New System.Drawing.Size(248, 22)
        Me.txtVenCity.TabIndex = 11
        Me.txtVenCity.Text = "Enter City"
        '
        'chkIsActive
        '
        Me.chkIsActive.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsActive.Location = New System.Drawing.Point(598, 461)
        Me.chkIsActive.Name = "chkIsActive"
        Me.chkIsActive.Size = New System.Drawing.Size(186, 24)
        Me.chkIsActive.TabIndex = 22
        Me.chkIsActive.Text = "This vendor is active"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbVendors)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 548)
        Me.GroupBox3.TabIndex = 154
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Vendors"
        '
        'chkGroupTransmittals
        '
        Me.chkGroupTransmittals.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGroupTransmittals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGroupTransmittals.Location = New System.Drawing.Point(400, 442)
        Me.chkGroupTransmittals.Name = "chkGroupTransmittals"
        Me.chkGroupTransmittals.Size = New System.Drawing.Size(384, 24)
        Me.chkGroupTransmittals.TabIndex = 21
        Me.chkGroupTransmittals.Text = "Group Return Funding Source on Transmittals Separately"
        '
        'lblOtherDesc
        '
        Me.lblOtherDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherDesc.Location = New System.Drawing.Point(650, 149)
        Me.lblOtherDesc.Name = "lblOtherDesc"
        Me.lblOtherDesc.Size = New System.Drawing.Size(102, 16)
        Me.lblOtherDesc.TabIndex = 156
        Me.lblOtherDesc.Text = "Other Desc:"
        '
        'MasterVendorLbl
        '
        Me.MasterVendorLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterVendorLbl.Location = New System.Drawing.Point(270, 131)
        Me.MasterVendorLbl.Name = "MasterVendorLbl"
        Me.MasterVendorLbl.Size = New System.Drawing.Size(119, 21)
        Me.MasterVendorLbl.TabIndex = 158
        Me.MasterVendorLbl.Text = "Master Vendor:"
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Location = New System.Drawing.Point(549, 615)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 23)
        Me.cmdAdd.TabIndex = 30
        Me.cmdAdd.Text = "Add"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmdOK.Location = New System.Drawing.Point(631, 615)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 31
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.CausesValidation = False
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmdCancel.Location = New System.Drawing.Point(711, 615)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 32
        Me.cmdCancel.Text = "Cancel"
        '
        'MasterVendorCBO
        '
        Me.MasterVendorCBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MasterVendorCBO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterVendorCBO.Location = New System.Drawing.Point(392, 128)
        Me.MasterVendorCBO.Name = "MasterVendorCBO"
        Me.MasterVendorCBO.Size = New System.Drawing.Size(248, 24)
        Me.MasterVendorCBO.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 17)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Premise Code:"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(270, 67)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 15)
        Me.Label26.TabIndex = 162
        Me.Label26.Text = "Account Num:"
        '
        'txtVendorAccountMask
        '
        Me.txtVendorAccountMask.Location = New System.Drawing.Point(393, 66)
        Me.txtVendorAccountMask.MaxLength = 100
        Me.txtVendorAccountMask.Name = "txtVendorAccountMask"
        Me.txtVendorAccountMask.NullText = "Enter Account Number Mask"
        Me.txtVendorAccountMask.Size = New System.Drawing.Size(247, 21)
        Me.txtVendorAccountMask.TabIndex = 2
        '
        'txtPremiseMask
        '
        Me.txtPremiseMask.Location = New System.Drawing.Point(392, 93)
        Me.txtPremiseMask.MaxLength = 100
        Me.txtPremiseMask.Name = "txtPremiseMask"
        Me.txtPremiseMask.NullText = "Enter Premise Code Mask"
        Me.txtPremiseMask.Size = New System.Drawing.Size(247, 21)
        Me.txtPremiseMask.TabIndex = 4
        '
        'VendorFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(794, 645)
        Me.Controls.Add(Me.txtPremiseMask)
        Me.Controls.Add(Me.txtVendorAccountMask)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.MasterVendorCBO)
        Me.Controls.Add(Me.MasterVendorLbl)
        Me.Controls.Add(Me.lblOtherDesc)
        Me.Controls.Add(Me.chkGroupTransmittals)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.chkIsActive)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtVenCity)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.txtVenAddr1)
        Me.Controls.Add(Me.txtVenContact)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.txtEMailAddr)
        Me.Controls.Add(Me.meZip)
        Me.Controls.Add(Me.meFaxNmbr)
        Me.Controls.Add(Me.me800Nmbr)
        Me.Controls.Add(Me.mePhoneNmbr)
        Me.Controls.Add(Me.cboCounty)
        Me.Controls.Add(Me.txtOtherDesc)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cboVendorType)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtAgencyCodePayDetail)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtSourceCodePayDetail)
        Me.Controls.Add(Me.txtAgencyCodeBFooter)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtSourceCodeBFooter)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtAgencyCodeBHeader)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtSourceCodeBHeader)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtCompanyCodeFHeader)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.chkEltronicTransmittals)
        Me.Controls.Add(Me.txtVenState)
        Me.Controls.Add(Me.txtVenAddr2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtNumCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.HelpKeyword = "vendors.htm"
        Me.MaximizeBox = False
        Me.Name = "VendorFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor Setup"
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtNumCode, 0)
        Me.Controls.SetChildIndex(Me.lblName, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.txtVenAddr2, 0)
        Me.Controls.SetChildIndex(Me.txtVenState, 0)
        Me.Controls.SetChildIndex(Me.chkEltronicTransmittals, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.txtCompanyCodeFHeader, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.txtSourceCodeBHeader, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.txtAgencyCodeBHeader, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.txtSourceCodeBFooter, 0)
        Me.Controls.SetChildIndex(Me.Label22, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.txtAgencyCodeBFooter, 0)
        Me.Controls.SetChildIndex(Me.txtSourceCodePayDetail, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.txtAgencyCodePayDetail, 0)
        Me.Controls.SetChildIndex(Me.Label25, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.cboVendorType, 0)
        Me.Controls.SetChildIndex(Me.lblType, 0)
        Me.Controls.SetChildIndex(Me.txtOtherDesc, 0)
        Me.Controls.SetChildIndex(Me.cboCounty, 0)
        Me.Controls.SetChildIndex(Me.mePhoneNmbr, 0)
        Me.Controls.SetChildIndex(Me.me800Nmbr, 0)
        Me.Controls.SetChildIndex(Me.meFaxNmbr, 0)
        Me.Controls.SetChildIndex(Me.meZip, 0)
        Me.Controls.SetChildIndex(Me.txtEMailAddr, 0)
        Me.Controls.SetChildIndex(Me.txtVenName, 0)
        Me.Controls.SetChildIndex(Me.txtVenContact, 0)
        Me.Controls.SetChildIndex(Me.txtVenAddr1, 0)
        Me.Controls.SetChildIndex(Me.cmdAdd, 0)
        Me.Controls.SetChildIndex(Me.txtVenCity, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.chkIsActive, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.chkGroupTransmittals, 0)
        Me.Controls.SetChildIndex(Me.lblOtherDesc, 0)
        Me.Controls.SetChildIndex(Me.MasterVendorLbl, 0)
        Me.Controls.SetChildIndex(Me.MasterVendorCBO, 0)
        Me.Controls.SetChildIndex(Me.Label26, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.txtVendorAccountMask, 0)
        Me.Controls.SetChildIndex(Me.txtPremiseMask, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.txtVendorAccountMask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPremiseMask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
