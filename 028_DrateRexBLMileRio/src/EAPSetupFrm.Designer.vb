<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EAPSetupFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblAgencyName As System.Windows.Forms.Label
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents txtAgencyName As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboFiscalDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cbTransmittalDetailedReport As System.Windows.Forms.CheckBox
    Friend WithEvents cbSSNOnTtransmittals As System.Windows.Forms.CheckBox
    Friend WithEvents mePhone As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents txtPhoneExt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents meZip As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblMainLocation As System.Windows.Forms.Label
    Friend WithEvents txtMainLocation As System.Windows.Forms.TextBox
    Friend WithEvents cbGroupTransmittals As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAppealToPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCurrentProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMatrixValue As System.Windows.Forms.TextBox
    Friend WithEvents grpClmsMgmtUsr As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClmsMgmtUsr As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblClmsMgmtUsr As System.Windows.Forms.Label
    Friend WithEvents cbBudgetValidation As System.Windows.Forms.CheckBox
    Friend WithEvents cbEnableNotifications As System.Windows.Forms.CheckBox
    Friend WithEvents btnClmsMgmtUsr As Infragistics.Win.Misc.UltraButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EAPSetupFrm))
        Me.lblAgencyName = New System.Windows.Forms.Label
        Me.txtAgencyName = New System.Windows.Forms.TextBox
        Me.lblAddress1 = New System.Windows.Forms.Label
        Me.lblAddress2 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblZip = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblContact = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtContact = New System.Windows.Forms.TextBox
        Me.cbTransmittalDetailedReport = New System.Windows.Forms.CheckBox
        Me.cbSSNOnTtransmittals = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboFiscalDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.mePhone = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtPhoneExt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.meZip = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.lblMainLocation = New System.Windows.Forms.Label
        Me.txtMainLocation = New System.Windows.Forms.TextBox
        Me.cbGroupTransmittals = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAppealToPerson = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboCurrentProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMatrixValue = New System.Windows.Forms.TextBox
        Me.grpClmsMgmtUsr = New System.Windows.Forms.GroupBox
        Me.btnClmsMgmtUsr = New Infragistics.Win.Misc.UltraButton
        Me.lblClmsMgmtUsr = New System.Windows.Forms.Label
        Me.cmdClmsMgmtUsr = New Infragistics.Win.Misc.UltraButton
        Me.cbBudgetValidation = New System.Windows.Forms.CheckBox
        Me.cbEnableNotifications = New System.Windows.Forms.CheckBox
        CType(Me.cboFiscalDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpClmsMgmtUsr.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAgencyName
        '
        Me.lblAgencyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgencyName.Location = New System.Drawing.Point(16, 16)
        Me.lblAgencyName.Name = "lblAgencyName"
        Me.lblAgencyName.Size = New System.Drawing.Size(104, 24)
        Me.lblAgencyName.TabIndex = 26
        Me.lblAgencyName.Text = "Agency Name:"
        Me.lblAgencyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgencyName
        '
        Me.txtAgencyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencyName.Location = New System.Drawing.Point(144, 16)
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Size = New System.Drawing.Size(408, 23)
        Me.txtAgencyName.TabIndex = 1
        '
        'lblAddress1
        '
        Me.lblAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress1.Location = New System.Drawing.Point(16, 104)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(104, 24)
        Me.lblAddress1.TabIndex = 28
        Me.lblAddress1.Text = "Address #1:"
        Me.lblAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAddress2
        '
        Me.lblAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress2.Location = New System.Drawing.Point(16, 128)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(96, 24)
        Me.lblAddress2.TabIndex = 29
        Me.lblAddress2.Text = "Address #2:"
        Me.lblAddress2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddress1
        '
        Me.txtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Location = New System.Drawing.Point(144, 104)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(408, 23)
        Me.txtAddress1.TabIndex = 4
        '
        'txtAddress2
        '
        Me.txtAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.Location = New System.Drawing.Point(144, 128)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(408, 23)
        Me.txtAddress2.TabIndex = 5
        '
        'lblCity
        '
        Me.lblCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(16, 152)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(104, 24)
        Me.lblCity.TabIndex = 32
        Me.lblCity.Text = "City:"
        Me.lblCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblState
        '
        Me.lblState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(344, 152)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(48, 24)
        Me.lblState.TabIndex = 34
        Me.lblState.Text = "State:"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblZip
        '
        Me.lblZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip.Location = New System.Drawing.Point(432, 152)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(40, 24)
        Me.lblZip.TabIndex = 35
        Me.lblZip.Text = "Zip:"
        Me.lblZip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPhone
        '
        Me.lblPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.Location = New System.Drawing.Point(16, 184)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(72, 24)
        Me.lblPhone.TabIndex = 36
        Me.lblPhone.Text = "Phone:"
        Me.lblPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblContact
        '
        Me.lblContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact.Location = New System.Drawing.Point(16, 48)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(88, 24)
        Me.lblContact.TabIndex = 37
        Me.lblContact.Text = "EAP Contact:"
        Me.lblContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCity
        '
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(144, 152)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(192, 23)
        Me.txtCity.TabIndex = 6
        '
        'txtState
        '
        Me.txtState.Enabled = False
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(392, 152)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(32, 23)
        Me.txtState.TabIndex = 7
        Me.txtState.Text = "IN"
        '
        'txtContact
        '
        Me.txtContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContact.Location = New System.Drawing.Point(144, 48)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(240, 23)
        Me.txtContact.TabIndex = 2
        '
        'cbTransmittalDetailedReport
        '
        Me.cbTransmittalDetailedReport.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbTransmittalDetailedReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransmittalDetailedReport.Location = New System.Drawing.Point(16, 256)
        Me.cbTransmittalDetailedReport.Name = "cbTransmittalDetailedReport"
        Me.cbTransmittalDetailedReport.Size = New System.Drawing.Size(536, 40)
        Me.cbTransmittalDetailedReport.TabIndex = 12
        Me.cbTransmittalDetailedReport.Text = "Transmittals can be printed summarized or in detail view.  Check this box if  you " & _
            "want the detailed report."
        '
        'cbSSNOnTtransmittals
        '
        Me.cbSSNOnTtransmittals.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSSNOnTtransmittals.Enabled = False
        Me.cbSSNOnTtransmittals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSSNOnTtransmittals.Location = New System.Drawing.Point(16, 296)
        Me.cbSSNOnTtransmittals.Name = "cbSSNOnTtransmittals"
        Me.cbSSNOnTtransmittals.Size = New System.Drawing.Size(536, 32)
        Me.cbSSNOnTtransmittals.TabIndex = 13
        Me.cbSSNOnTtransmittals.Text = "Check this box if you want to print Social Security numbers on transmittals."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 592)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(424, 40)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "EAP Fiscal Year Start.  This is the starting date of the current fiscal year.  Th" & _
            "is value should be updated when you start a new fiscal year."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFiscalDt
        '
        Me.cboFiscalDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboFiscalDt.Location = New System.Drawing.Point(448, 592)
        Me.cboFiscalDt.Name = "cboFiscalDt"
        Me.cboFiscalDt.NonAutoSizeHeight = 23
        Me.cboFiscalDt.Size = New System.Drawing.Size(96, 21)
        Me.cboFiscalDt.TabIndex = 16
        Me.cboFiscalDt.TabStop = False
        Me.cboFiscalDt.Value = New Date(2010, 9, 21, 0, 0, 0, 0)
        Me.cboFiscalDt.Visible = False
        '
        'mePhone
        '
        Me.mePhone.AutoSize = False
        Me.mePhone.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.mePhone.InputMask = "(999) 999-9999"
        Me.mePhone.Location = New System.Drawing.Point(144, 184)
        Me.mePhone.Name = "mePhone"
        Me.mePhone.Size = New System.Drawing.Size(96, 23)
        Me.mePhone.TabIndex = 9
        Me.mePhone.Text = "() -"
        '
        'txtPhoneExt
        '
        Me.txtPhoneExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhoneExt.Location = New System.Drawing.Point(280, 184)
        Me.txtPhoneExt.MaxLength = 5
        Me.txtPhoneExt.Name = "txtPhoneExt"
        Me.txtPhoneExt.Size = New System.Drawing.Size(40, 23)
        Me.txtPhoneExt.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 24)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Ext."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'meZip
        '
        Me.meZip.AutoSize = False
        Me.meZip.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.meZip.InputMask = "99999-9999"
        Me.meZip.Location = New System.Drawing.Point(472, 152)
        Me.meZip.Name = "meZip"
        Me.meZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.meZip.Size = New System.Drawing.Size(80, 23)
        Me.meZip.TabIndex = 8
        Me.meZip.Text = "-"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(96, 549)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "Close"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(15, 549)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 17
        Me.cmdOK.Text = "OK"
        '
        'lblMainLocation
        '
        Me.lblMainLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainLocation.Location = New System.Drawing.Point(16, 216)
        Me.lblMainLocation.Name = "lblMainLocation"
        Me.lblMainLocation.Size = New System.Drawing.Size(104, 24)
        Me.lblMainLocation.TabIndex = 83
        Me.lblMainLocation.Text = "Main Location:"
        Me.lblMainLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMainLocation
        '
        Me.txtMainLocation.Enabled = False
        Me.txtMainLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMainLocation.Location = New System.Drawing.Point(144, 216)
        Me.txtMainLocation.Name = "txtMainLocation"
        Me.txtMainLocation.Size = New System.Drawing.Size(240, 23)
        Me.txtMainLocation.TabIndex = 11
        '
        'cbGroupTransmittals
        '
        Me.cbGroupTransmittals.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbGroupTransmittals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGroupTransmittals.Location = New System.Drawing.Point(16, 328)
        Me.cbGroupTransmittals.Name = "cbGroupTransmittals"
        Me.cbGroupTransmittals.Size = New System.Drawing.Size(536, 40)
        Me.cbGroupTransmittals.TabIndex = 14
        Me.cbGroupTransmittals.Text = "Check this box if you wish to separate the Funding Sources onto separate transmit" & _
            "tals."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Appeal To Person:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAppealToPerson
        '
        Me.txtAppealToPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppealToPerson.Location = New System.Drawing.Point(144, 72)
        Me.txtAppealToPerson.Name = "txtAppealToPerson"
        Me.txtAppealToPerson.Size = New System.Drawing.Size(240, 23)
        Me.txtAppealToPerson.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 445)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 48)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Current EAP Program Year.  This is the Program Year for the current fiscal year. " & _
            " This value should be updated when you start a new fiscal year."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCurrentProgramYear
        '
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboCurrentProgramYear.Appearance = Appearance1
        Me.cboCurrentProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCurrentProgramYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboCurrentProgramYear.Location = New System.Drawing.Point(448, 463)
        Me.cboCurrentProgramYear.Name = "cboCurrentProgramYear"
        Me.cboCurrentProgramYear.Size = New System.Drawing.Size(104, 22)
        Me.cboCurrentProgramYear.TabIndex = 99
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Matrix Point Value"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMatrixValue
        '
        Me.txtMatrixValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatrixValue.Location = New System.Drawing.Point(520, 216)
        Me.txtMatrixValue.MaxLength = 5
        Me.txtMatrixValue.Name = "txtMatrixValue"
        Me.txtMatrixValue.Size = New System.Drawing.Size(32, 23)
        Me.txtMatrixValue.TabIndex = 100
        '
        'grpClmsMgmtUsr
        '
        Me.grpClmsMgmtUsr.Controls.Add(Me.btnClmsMgmtUsr)
        Me.grpClmsMgmtUsr.Controls.Add(Me.lblClmsMgmtUsr)
        Me.grpClmsMgmtUsr.Controls.Add(Me.cmdClmsMgmtUsr)
        Me.grpClmsMgmtUsr.Location = New System.Drawing.Point(16, 495)
        Me.grpClmsMgmtUsr.Name = "grpClmsMgmtUsr"
        Me.grpClmsMgmtUsr.Size = New System.Drawing.Size(536, 48)
        Me.grpClmsMgmtUsr.TabIndex = 275
        Me.grpClmsMgmtUsr.TabStop = False
        Me.grpClmsMgmtUsr.Text = "Claims Management User"
        '
        'btnClmsMgmtUsr
        '
        Me.btnClmsMgmtUsr.Location = New System.Drawing.Point(432, 17)
        Me.btnClmsMgmtUsr.Name = "btnClmsMgmtUsr"
        Me.btnClmsMgmtUsr.Size = New System.Drawing.Size(75, 23)
        Me.btnClmsMgmtUsr.TabIndex = 89
        Me.btnClmsMgmtUsr.Text = "Set"
        '
        'lblClmsMgmtUsr
        '
        Me.lblClmsMgmtUsr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClmsMgmtUsr.Location = New System.Drawing.Point(8, 16)
        Me.lblClmsMgmtUsr.Name = "lblClmsMgmtUsr"
        Me.lblClmsMgmtUsr.Size = New System.Drawing.Size(392, 24)
        Me.lblClmsMgmtUsr.TabIndex = 88
        Me.lblClmsMgmtUsr.Text = "A Claims management user is not set."
        Me.lblClmsMgmtUsr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdClmsMgmtUsr
        '
        Me.cmdClmsMgmtUsr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClmsMgmtUsr.Location = New System.Drawing.Point(448, 53)
        Me.cmdClmsMgmtUsr.Name = "cmdClmsMgmtUsr"
        Me.cmdClmsMgmtUsr.Size = New System.Drawing.Size(75, 23)
        Me.cmdClmsMgmtUsr.TabIndex = 50
        Me.cmdClmsMgmtUsr.Text = "Set"
        '
        'cbBudgetValidation
        '
        Me.cbBudgetValidation.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbBudgetValidation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBudgetValidation.Location = New System.Drawing.Point(16, 366)
        Me.cbBudgetValidation.Name = "cbBudgetValidation"
        Me.cbBudgetValidation.Size = New System.Drawing.Size(536, 40)
        Me.cbBudgetValidation.TabIndex = 276
        Me.cbBudgetValidation.Text = "Check this box to activate EAP budget validation"
        '
        'cbEnableNotifications
        '
        Me.cbEnableNotifications.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEnableNotifications.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnableNotifications.Location = New System.Drawing.Point(15, 402)
        Me.cbEnableNotifications.Name = "cbEnableNotifications"
        Me.cbEnableNotifications.Size = New System.Drawing.Size(536, 40)
        Me.cbEnableNotifications.TabIndex = 280
        Me.cbEnableNotifications.Text = "Check this box to enable notifications for email and/or text messages"
        '
        'EAPSetupFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 584)
        Me.Controls.Add(Me.cbEnableNotifications)
        Me.Controls.Add(Me.cbBudgetValidation)
        Me.Controls.Add(Me.grpClmsMgmtUsr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMatrixValue)
        Me.Controls.Add(Me.cboCurrentProgramYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAppealToPerson)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbGroupTransmittals)
        Me.Controls.Add(Me.txtMainLocation)
        Me.Controls.Add(Me.lblMainLocation)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.meZip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPhoneExt)
        Me.Controls.Add(Me.mePhone)
        Me.Controls.Add(Me.cboFiscalDt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbSSNOnTtransmittals)
        Me.Controls.Add(Me.cbTransmittalDetailedReport)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.lblZip)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.lblAddress2)
        Me.Controls.Add(Me.lblAddress1)
        Me.Controls.Add(Me.txtAgencyName)
        Me.Controls.Add(Me.lblAgencyName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpKeyword = "EAP Setup.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "EAPSetupFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EAP Agency Setup Information"
        Me.Controls.SetChildIndex(Me.lblAgencyName, 0)
        Me.Controls.SetChildIndex(Me.txtAgencyName, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblAddress1, 0)
        Me.Controls.SetChildIndex(Me.lblAddress2, 0)
        Me.Controls.SetChildIndex(Me.txtAddress1, 0)
        Me.Controls.SetChildIndex(Me.txtAddress2, 0)
        Me.Controls.SetChildIndex(Me.lblCity, 0)
        Me.Controls.SetChildIndex(Me.lblState, 0)
        Me.Controls.SetChildIndex(Me.lblZip, 0)
        Me.Controls.SetChildIndex(Me.lblPhone, 0)
        Me.Controls.SetChildIndex(Me.lblContact, 0)
        Me.Controls.SetChildIndex(Me.txtCity, 0)
        Me.Controls.SetChildIndex(Me.txtState, 0)
        Me.Controls.SetChildIndex(Me.txtContact, 0)
        Me.Controls.SetChildIndex(Me.cbTransmittalDetailedReport, 0)
        Me.Controls.SetChildIndex(Me.cbSSNOnTtransmittals, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.cboFiscalDt, 0)
        Me.Controls.SetChildIndex(Me.mePhone, 0)
        Me.Controls.SetChildIndex(Me.txtPhoneExt, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.meZip, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblMainLocation, 0)
        Me.Controls.SetChildIndex(Me.txtMainLocation, 0)
        Me.Controls.SetChildIndex(Me.cbGroupTransmittals, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtAppealToPerson, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cboCurrentProgramYear, 0)
        Me.Controls.SetChildIndex(Me.txtMatrixValue, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.grpClmsMgmtUsr, 0)
        Me.Controls.SetChildIndex(Me.cbBudgetValidation, 0)
        Me.Controls.SetChildIndex(Me.cbEnableNotifications, 0)
        CType(Me.cboFiscalDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCurrentProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpClmsMgmtUsr.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
