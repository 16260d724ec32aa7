' Maintains vendor records in a Windows form. A VendorSource loads the vendors and lookup lists,
' and every editor on the form is data-bound to the current row of its Vendors list. A
' CurrencyManager over that list tracks the row, and its CurrentChanged event refreshes the
' vendor-type extras and re-enables Add. The bIsLoading flag, set in the constructor and cleared
' at the end of Load, keeps the vendor-type handler quiet while bindings are built. Saving
' validates the form, calls Save with the current position, and reruns Load after a new record so
' the list shows it.
#Region " Namespaces "

Imports DrateRex.BL.Codes
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.Security
#End Region

Public Class VendorFrm

#Region " Constructor "

    ''' <summary>
    ''' Creates the VendorSource before Load runs, and starts with bIsLoading set so selection
    ''' events fired during binding do not toggle the Other description controls.
    ''' </summary>
    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _oVendors = New VendorSource
        bIsLoading = True
    End Sub

#End Region

#Region " Objects "
    ''' <summary>
    ''' Owns the vendor data; it is disposed and cleared in Closing.
    ''' </summary>
    Private WithEvents _oVendors As VendorSource
    Private _bViewOnly As Boolean
    Private bIsLoading As Boolean
    ''' <summary>
    ''' Tracks the current row of the Vendors list; its Position is the row handed to Save.
    ''' </summary>
    Private WithEvents _oVendorVendorsCM As CurrencyManager
    ''' <summary>
    ''' The cast is evaluated when the form is constructed, and CType raises InvalidCastException if
    ''' the current principal's identity is not an RIAAIdentity.
    ''' </summary>
    Private _oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    Private AccountMask As String
    Private PremiseMask As String
#End Region

    Private Sub VendorFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            ' Loads vendors before any binding, since every BindField call below reads from
            ' _oVendors.Vendors.
            _oVendors.LoadExisting(True, 0, -1, True, True)
            ' The combos hold their lists before their values are bound, so the vendor's own show.
            _oVendors.LoadVendorTypesComboBox(cboVendorType)
            _oVendors.LoadCountiesComboBox(cboCounty)
            BindTheFields()

            ' Taken after BindTheFields, so it is the manager for the same list the editors
            ' follow.
            _oVendorVendorsCM = DirectCast(BindingContext.Item(_oVendors.Vendors), CurrencyManager)
            PremiseCodeTT.SetToolTip(txtPremiseMask, "To set mask use 'A' for letters and '#' for numbers. '-' may also be used for grouping. EX: ##-AAA-##")
            AccountMaskTT.SetToolTip(txtVendorAccountMask, "To set mask use 'A' for letters and '#' for numbers. '-' may also be used for grouping. EX: ##-AAA-##")
            Me.BindField(Me.lbVendors, "DataSource", _oVendors, "Vendors")
            Me.lbVendors.DisplayMember = "VendorName"

            ' With more than one entry, the entry at index 0 is skipped and the second is
            ' selected; a list of one selects index 0.
            If Me.lbVendors.Items.Count > 1 Then
                lbVendors.SelectedIndex = 1
            Else
                lbVendors.SelectedIndex = 0
            End If

            ' The master vendor combo is bound and shown only when the ping reports online;
            ' offline it is disabled and hidden, and its field is left unbound.
            If CymeNia.Ping.IsOnline() Then
                MasterVendorCBO.DataSource = _oVendors.MasterVendors
                MasterVendorCBO.ValueMember = "EAPVendorMasterKey"
                MasterVendorCBO.DisplayMember = "MasterVendorName"
                BindField(MasterVendorCBO, "SelectedValue", _oVendors.Vendors, "EAPVendorMasterKey")
                MasterVendorCBO.Enabled = True
                MasterVendorCBO.Visible = True
                MasterVendorLbl.Visible = True
            Else
                MasterVendorCBO.Enabled = False
                MasterVendorCBO.Visible = False
                MasterVendorLbl.Visible = False
            End If

            ' View-only mode disables OK, so Save cannot be reached from this form.
            If _bViewOnly = True Then
                cmdOK.Enabled = False
            End If

            ' Clearing the flag and calling the handler once applies the Other description
            ' visibility for the row selected above.
            bIsLoading = False
            cboVendorType_SelectedValueChanged(Me, EventArgs.Empty)

        Catch ex As Exception
            ' Errors are wrapped in an RIAAException and their message is shown; Finally runs
            ' NotWorking on both paths.
            Dim objEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Selects list entry 0, puts the type and county combos on their first items and sets the
    ''' master vendor to value 1. Add then stays disabled until OK finishes or the current row
    ''' changes.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Working()
            Me.lbVendors.SelectedIndex = 0
            Me.cboVendorType.SelectedIndex = 0
            Me.cboCounty.SelectedIndex = 0
            Me.MasterVendorCBO.SelectedValue = 1
            cmdAdd.Enabled = False

        Catch ex As Exception
            Dim objEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' The name is read before saving because reloading rebinds the text box to whatever row
    ''' becomes current.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim bIsNewRecord As Boolean = False
        Dim bIsSuccessful As Boolean = False
        Dim sVendorName As String = txtVenName.Text

        Try
            Working()
            If ValidateTheForm() Then
                ' Save reports back through its ByRef flags, and only a successful new record
                ' triggers a reload.
                _oVendors.Save(_oVendorVendorsCM.Position, bIsSuccessful, bIsNewRecord)
                If bIsNewRecord = True And bIsSuccessful = True Then
                    ' Reruns the whole Load, including LoadExisting and all bindings, then selects
                    ' the saved vendor by exact name. If FindStringExact finds nothing it returns
                    ' -1, and the list is left with no selection.
                    VendorFrm_Load(sender, e)
                    Me.lbVendors.SelectedIndex = Me.lbVendors.FindStringExact(sVendorName)
                End If
            End If

        Catch ex As Exception
            Dim objEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Add is re-enabled in Finally whether validation, saving or reloading succeeded.
            cmdAdd.Enabled = True
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Collects every failing rule into one message, separated by blank lines, and shows it once.
    ''' Example: code "AB" with vendor type index 0 gives both texts; if only the type fails, the
    ''' message starts with two carriage returns.
    ''' </summary>
    Private Function ValidateTheForm() As Boolean
        Dim sErrorMessage As String = ""
        If ValidatetxtNumCode() = False Then
            sErrorMessage = "The vendor number/code you entered is not valid; it must be 4 characters and cannot be blank."
        End If

        ' Index 0 of the vendor type combo counts as no selection.
        If cboVendorType.SelectedIndex = 0 Then
            sErrorMessage &= vbCr & vbCr & "You must select a vendor type."
        End If

        ' An empty address passes. Otherwise both "@" and "." must appear after the first
        ' character: "@x.com" fails because "@" is at 0, "a@b" fails because "." is missing, and
        ' "a.b@c" passes.
        If Not txtEMailAddr.Text.Equals("") And (txtEMailAddr.Text.IndexOf("@") <= 0 Or txtEMailAddr.Text.IndexOf(".") <= 0) Then
            sErrorMessage &= vbCr & vbCr & "Incorrectly formatted email address. (xxx@xxx.xxx)"
        End If

        If sErrorMessage <> "" Then
            MessageBox.Show(sErrorMessage)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables the seven transmittal code boxes only while the box is checked. Because the check
    ''' box is bound, moving to another row fires this too and reapplies the state.
    ''' </summary>
    Private Sub chkEltronicTransmittals_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEltronicTransmittals.CheckedChanged
        If chkEltronicTransmittals.Checked Then
            txtCompanyCodeFHeader.Enabled = True
            txtSourceCodeBHeader.Enabled = True
            txtAgencyCodeBHeader.Enabled = True
            txtAgencyCodeBFooter.Enabled = True
            txtSourceCodeBFooter.Enabled = True
            txtAgencyCodePayDetail.Enabled = True
            txtSourceCodePayDetail.Enabled = True
        Else
            txtCompanyCodeFHeader.Enabled = False
            txtSourceCodeBHeader.Enabled = False
            txtAgencyCodeBHeader.Enabled = False
            txtAgencyCodeBFooter.Enabled = False
            txtSourceCodeBFooter.Enabled = False
            txtAgencyCodePayDetail.Enabled = False
            txtSourceCodePayDetail.Enabled = False
        End If
    End Sub

#Region " Binding and Validation Functions "
    ''' <summary>
    ''' Binds the dirty flag to the source itself and every other editor to columns of the Vendors
    ''' list, so they all follow the same current row. The two combos bind SelectedValue, so they
    ''' show the key's matching list item.
    ''' </summary>
    Private Sub BindTheFields()
        BindField(Me.chkIsDirty, "Checked", _oVendors, "IsDirty")
        BindField(txtVendorAccountMask, "Text", _oVendors.Vendors, "AccountNumberMask")
        BindField(txtPremiseMask, "Text", _oVendors.Vendors, "PremiseCodeMask")
        BindField(Me.txtVenName, "Text", _oVendors.Vendors, "VendorName")
        BindField(Me.txtNumCode, "Text", _oVendors.Vendors, "VendorCode")
        BindField(Me.txtVenAddr1, "Text", _oVendors.Vendors, "Address1")
        BindField(Me.txtVenAddr2, "Text", _oVendors.Vendors, "Address2")
        BindField(Me.txtVenCity, "Text", _oVendors.Vendors, "City")
        BindField(Me.txtVenState, "Text", _oVendors.Vendors, "State")
        BindField(Me.meZip, "Text", _oVendors.Vendors, "ZipCode")
        BindField(Me.txtEMailAddr, "Text", _oVendors.Vendors, "EmailAddress")
        BindField(Me.mePhoneNmbr, "Text", _oVendors.Vendors, "BusinessNmbr")
        BindField(Me.me800Nmbr, "Text", _oVendors.Vendors, "TollFreeNmbr")
        BindField(Me.meFaxNmbr, "Text", _oVendors.Vendors, "FaxNmbr")
        BindField(Me.txtVenContact, "Text", _oVendors.Vendors, "ContactName")

        BindField(Me.chkElectric, "Checked", _oVendors.Vendors, "IsElectric")
        BindField(Me.chkHeat, "Checked", _oVendors.Vendors, "IsHeatingFuel")
        BindField(Me.chkBulkFuel, "Checked", _oVendors.Vendors, "IsBulkFuel")
        BindField(Me.chkIsActive, "Checked", _oVendors.Vendors, "IsActive")
        BindField(Me.txtOtherDesc, "Text", _oVendors.Vendors, "VendorTypeDesc")
        BindField(Me.chkEltronicTransmittals, "Checked", _oVendors.Vendors, "DoesElectronicTransmittals")
        BindField(Me.chkGroupTransmittals, "Checked", _oVendors.Vendors, "GroupTransmittals")

        BindField(Me.cboVendorType, "SelectedValue", _oVendors.Vendors, "VendorTypeCK")
        BindField(Me.cboCounty, "SelectedValue", _oVendors.Vendors, "CountyKey")

        BindField(Me.txtCompanyCodeFHeader, "Text", _oVendors.Vendors, "FileHeaderCompanyCode")
        BindField(Me.txtSourceCodeBHeader, "Text", _oVendors.Vendors, "BatchHeaderSourceCode")
        BindField(Me.txtAgencyCodeBHeader, "Text", _oVendors.Vendors, "BatchHeaderAgencyCode")
        BindField(Me.txtAgencyCodeBFooter, "Text", _oVendors.Vendors, "BatchFooterAgencyCode")
        BindField(Me.txtSourceCodeBFooter, "Text", _oVendors.Vendors, "BatchFooterSourceCode")
        BindField(Me.txtAgencyCodePayDetail, "Text", _oVendors.Vendors, "PaymentDetailAgencyCode")
        BindField(Me.txtSourceCodePayDetail, "Text", _oVendors.Vendors, "PaymentDetailSourceCode")
    End Sub
#End Region

    ''' <summary>
    ''' Checks only that the length is exactly 4, and any characters are accepted; an empty code has
    ''' length 0 and fails.
    ''' </summary>
    Private Function ValidatetxtNumCode() As Boolean
        If txtNumCode.Text.Length = 4 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows an inactive vendor's check box label in Firebrick, otherwise in black.
    ''' </summary>
    Private Sub chkIsActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsActive.CheckedChanged
        If chkIsActive.Checked = False Then
            chkIsActive.ForeColor = Color.Firebrick
        Else
            chkIsActive.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Shows the Other description label and box only when the combo's display text is exactly
    ''' "Other", and does nothing while bIsLoading is set.
    ''' </summary>
    Private Sub cboVendorType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendorType.SelectedValueChanged
        If bIsLoading = False Then
            If cboVendorType.Text = "Other" Then
                lblOtherDesc.Visible = True
                txtOtherDesc.Visible = True
            Else
                lblOtherDesc.Visible = False
                txtOtherDesc.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on each row change, so the Other description visibility follows the newly current
    ''' vendor and Add becomes available again after an add.
    ''' </summary>
    Private Sub _oVendorVendorsCM_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oVendorVendorsCM.CurrentChanged
        cboVendorType_SelectedValueChanged(sender, e)

        cmdAdd.Enabled = True
    End Sub

    ''' <summary>
    ''' Unbinds the list and both combos before disposing the VendorSource; the Nothing check keeps
    ''' a second Closing from disposing it again.
    ''' </summary>
    Private Sub VendorFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'unbind the data grid control.
        Me.lbVendors.DataSource = Nothing
        Me.cboVendorType.DataSource = Nothing
        Me.cboCounty.DataSource = Nothing
        _oVendorVendorsCM = Nothing
        If _oVendors IsNot Nothing Then
            _oVendors.Dispose()
            _oVendors = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Assigns the typed mask to a temporary masked-edit control that the Using block disposes; the
    ''' handler never sets e.Cancel.
    ''' </summary>
    Private Sub txtVendorAccountMask_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVendorAccountMask.Validating
        Using um As New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit

            um.InputMask = CStr(txtVendorAccountMask.Value)
        End Using
    End Sub

    ''' <summary>
    ''' Does the same as the account mask handler, applied to the premise code mask.
    ''' </summary>
    Private Sub txtPremiseMask_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPremiseMask.Validating
        Using um As New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit

            um.InputMask = CStr(txtPremiseMask.Value)
        End Using
    End Sub

End Class
