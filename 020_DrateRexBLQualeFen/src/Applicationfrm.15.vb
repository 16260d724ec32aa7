Option Explicit On

Imports DrateRex.BL.App
Imports DrateRex.BL.Codes
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Agency
Imports DrateRex.BL.User
Imports DrateRex.BL.Funding
Imports DrateRex.BL.Vendors
Imports DrateRex.BL.Reports
Imports DrateRex.BL.Common
Imports DrateRex.BL
Imports DrateRex.UTL
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors

Partial Public Class Applicationfrm
    Inherits RIAAFormBase


#Region " Appearance Modifications "

    ''' <summary>
    ''' Each combo keeps its back color in step with Enabled, white when editable and the system
    ''' control color when not. A new combo needs its own handler to follow this rule.
    ''' </summary>
    Private Sub cboCIDwellingType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCIDwellingType.EnabledChanged
        If cboCIDwellingType.Enabled Then
            cboCIDwellingType.Appearance.BackColor = Color.White
        Else
            cboCIDwellingType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboCIHeating_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCIHeating.EnabledChanged
        If cboCIHeating.Enabled Then
            cboCIHeating.Appearance.BackColor = Color.White
        Else
            cboCIHeating.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboConnectStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConnectStatus.EnabledChanged
        If cboConnectStatus.Enabled Then
            cboConnectStatus.Appearance.BackColor = Color.White
        Else
            cboConnectStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboDiplomaGED_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDiplomaGED.EnabledChanged
        If cboDiplomaGED.Enabled Then
            cboDiplomaGED.Appearance.BackColor = Color.White
        Else
            cboDiplomaGED.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboDwellingtype_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDwellingtype.EnabledChanged
        If cboDwellingtype.Enabled Then
            cboDwellingtype.Appearance.BackColor = Color.White
        Else
            cboDwellingtype.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboEAPStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEAPStatus.EnabledChanged
        If cboEAPStatus.Enabled Then
            cboEAPStatus.Appearance.BackColor = Color.White
        Else
            cboEAPStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboFamilyType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFamilyType.EnabledChanged
        If cboFamilyType.Enabled Then
            cboFamilyType.Appearance.BackColor = Color.White
        Else
            cboFamilyType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboFundingSource_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFundingSource.EnabledChanged
        If cboFundingSource.Enabled Then
            cboFundingSource.Appearance.BackColor = Color.White
        Else
            cboFundingSource.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboGender_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGender.EnabledChanged
        If cboGender.Enabled Then
            cboGender.Appearance.BackColor = Color.White
        Else
            cboGender.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboHeatingFuel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHeatingFuel.EnabledChanged
        If cboHeatingFuel.Enabled Then
            cboHeatingFuel.Appearance.BackColor = Color.White
        Else
            cboHeatingFuel.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboInsuranceType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInsuranceType.EnabledChanged
        If cboInsuranceType.Enabled Then
            cboInsuranceType.Appearance.BackColor = Color.White
        Else
            cboInsuranceType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboInterviewer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInterviewer.EnabledChanged
        If cboInterviewer.Enabled Then
            cboInterviewer.Appearance.BackColor = Color.White
        Else
            cboInterviewer.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboLocalFundingProgram_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocalFundingProgram.EnabledChanged
        If cboLocalFundingProgram.Enabled Then
            cboLocalFundingProgram.Appearance.BackColor = Color.White
        Else
            cboLocalFundingProgram.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembGender_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembGender.EnabledChanged
        If cboMembGender.Enabled Then
            cboMembGender.Appearance.BackColor = Color.White
        Else
            cboMembGender.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembInsuranceType_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembInsuranceType.EnabledChanged
        If cboMembInsuranceType.Enabled Then
            cboMembInsuranceType.Appearance.BackColor = Color.White
        Else
            cboMembInsuranceType.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembRace_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembRace.EnabledChanged
        If cboMembRace.Enabled Then
            cboMembRace.Appearance.BackColor = Color.White
        Else
            cboMembRace.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboOwnerInfo_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOwnerInfo.EnabledChanged
        If cboOwnerInfo.Enabled Then
            cboOwnerInfo.Appearance.BackColor = Color.White
        Else
            cboOwnerInfo.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboOwnership_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOwnership.EnabledChanged
        If cboOwnership.Enabled Then
            cboOwnership.Appearance.BackColor = Color.White
        Else
            cboOwnership.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboRace_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRace.EnabledChanged
        If cboRace.Enabled Then
            cboRace.Appearance.BackColor = Color.White
        Else
            cboRace.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboRelationshipToHOH_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRelationshipToHOH.EnabledChanged
        If cboRelationshipToHOH.Enabled Then
            cboRelationshipToHOH.Appearance.BackColor = Color.White
        Else
            cboRelationshipToHOH.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSecondaryFuel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondaryFuel.EnabledChanged
        If cboSecondaryFuel.Enabled Then
            cboSecondaryFuel.Appearance.BackColor = Color.White
        Else
            cboSecondaryFuel.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSummerCoolStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSummerCoolStatus.EnabledChanged
        If cboSummerCoolStatus.Enabled Then
            cboSummerCoolStatus.Appearance.BackColor = Color.White
        Else
            cboSummerCoolStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboSummerFillStatus_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSummerFillStatus.EnabledChanged
        If cboSummerFillStatus.Enabled Then
            cboSummerFillStatus.Appearance.BackColor = Color.White
        Else
            cboSummerFillStatus.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboTypeofClaim_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypeOfClaim.EnabledChanged
        If cboTypeOfClaim.Enabled Then
            ' Once a transmittal number exists, the claim type is forced back to disabled whenever
            ' anything enables it. Setting Enabled here raises EnabledChanged again, and that
            ' nested call goes straight to the gray branch.
            If txtTransmittalNumber.Value <> Nothing AndAlso txtTransmittalNumber.Value.ToString.Length > 0 Then
                cboTypeOfClaim.Enabled = False
            End If
        End If

        If cboTypeOfClaim.Enabled Then
            cboTypeOfClaim.Appearance.BackColor = Color.White
        Else
            cboTypeOfClaim.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboUtilityCo_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUtilityCo.EnabledChanged
        If cboUtilityCo.Enabled Then
            cboUtilityCo.Appearance.BackColor = Color.White
        Else
            cboUtilityCo.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboVendorName_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendorName.EnabledChanged
        If cboVendorName.Enabled Then
            ' Same lock as the claim type: with a transmittal number present, the vendor combo
            ' cannot stay enabled.
            If txtTransmittalNumber.Value <> Nothing AndAlso txtTransmittalNumber.Value.ToString.Length > 0 Then
                cboVendorName.Enabled = False
            End If
        End If
        If cboVendorName.Enabled Then
            cboVendorName.Appearance.BackColor = Color.White
        Else
            cboVendorName.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboWhereAppTaken_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWhereAppTaken.EnabledChanged
        If cboWhereAppTaken.Enabled Then
            cboWhereAppTaken.Appearance.BackColor = Color.White
        Else
            cboWhereAppTaken.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboEthnicityHH_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEthnicityHH.EnabledChanged
        If cboEthnicityHH.Enabled Then
            cboEthnicityHH.Appearance.BackColor = Color.White
        Else
            cboEthnicityHH.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub cboMembEthnicity_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMembEthnicity.EnabledChanged
        If cboMembEthnicity.Enabled Then
            cboMembEthnicity.Appearance.BackColor = Color.White
        Else
            cboMembEthnicity.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    ''' <summary>
    ''' After the calculator closes, the whole value is selected so the next keystroke replaces it.
    ''' Only InvalidOperationException is ignored; other exceptions propagate.
    ''' </summary>
    Private Sub txtAnnualIncome_AfterEditorButtonCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtAnnualIncome.AfterEditorButtonCloseUp
        Try
            Dim oCalc As Infragistics.Win.EditorWithMask = CType(e.Button.Editor, Infragistics.Win.EditorWithMask)
            If oCalc IsNot Nothing Then oCalc.SelectAll()
        Catch ex As InvalidOperationException

        End Try
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only when attached to a calculator at
    ''' runtime. Only the "=" key commits the calculator's value to the HOH income editor and closes
    ''' the drop-down; other keys just edit the calculator.
    ''' </summary>
    Private Sub oHOHCalculator_AfterButtonClicked(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButtonEventArgs)
        Try
            If e.Button.Key = "=" Then
                ' FromControl returns Nothing when the calculator is not hosted in a drop-down
                ' editor button, and then nothing is committed.
                Dim button As DropDownEditorButton = DropDownEditorButton.FromControl(CType(sender, Control))
                If button IsNot Nothing Then
                    Dim calculator As UltraWinEditors.UltraWinCalc.UltraCalculator = CType(sender, UltraWinEditors.UltraWinCalc.UltraCalculator)

                    ' Set the editor button's value to the calculator's 
                    ' current DisplayValue property and then close the 
                    ' dropdown tool window of the editor button.
                    If calculator IsNot Nothing Then
                        CType(button, EditorButtonBase).Editor.Value = calculator.DisplayValue
                    End If

                    button.CloseUp()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The calculator is seeded with the field's current value each time it opens. Nothing or
    ''' DBNull becomes "0", so the calculator never starts from an empty string.
    ''' </summary>
    Private Sub txtAnnualIncome_BeforeEditorButtonDropDown(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.BeforeEditorButtonDropDownEventArgs) Handles txtAnnualIncome.BeforeEditorButtonDropDown

        Dim button As DropDownEditorButton = CType(e.Button, DropDownEditorButton)
        Dim calculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator = Nothing
        If button IsNot Nothing Then
            calculator = CType(button.Control, Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator)
        End If

        If calculator IsNot Nothing Then
            Dim editorobj As Object = CType(button, EditorButtonBase).Editor.Value

            If editorobj Is Nothing OrElse editorobj Is DBNull.Value Then
                calculator.Text = "0"
            Else
                calculator.Text = editorobj.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' A plain editor button on this field clears the income to 0 rather than to Nothing.
    ''' </summary>
    Private Sub txtAnnualIncome_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtAnnualIncome.EditorButtonClick
        e.Button.Editor.Value = 0
    End Sub
    Private Sub txtMembAnnualIncome_AfterEditorButtonCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtMembAnnualIncome.AfterEditorButtonCloseUp
        Try
            Dim oCalc As Infragistics.Win.EditorWithMask = CType(e.Button.Editor, Infragistics.Win.EditorWithMask)
            If oCalc IsNot Nothing Then oCalc.SelectAll()
        Catch ex As InvalidOperationException

        End Try
    End Sub
    ''' <summary>
    ''' This is the member-income twin of the HOH handler and likewise runs only when attached at
    ''' runtime.
    ''' </summary>
    Private Sub oMembCalculator_AfterButtonClicked(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButtonEventArgs)
        Try
            If e.Button.Key = "=" Then
                Dim button As DropDownEditorButton = DropDownEditorButton.FromControl(CType(sender, Control))
                If button IsNot Nothing Then
                    Dim calculator As UltraWinEditors.UltraWinCalc.UltraCalculator = CType(sender, UltraWinEditors.UltraWinCalc.UltraCalculator)

                    ' Set the editor button's value to the calculator's 
                    ' current DisplayValue property and then close the 
                    ' dropdown tool window of the editor button.
                    If calculator IsNot Nothing Then
                        CType(button, EditorButtonBase).Editor.Value = calculator.DisplayValue
                    End If

                    button.CloseUp()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtMembAnnualIncome_BeforeEditorButtonDropDown(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.BeforeEditorButtonDropDownEventArgs) Handles txtMembAnnualIncome.BeforeEditorButtonDropDown
        Dim button As DropDownEditorButton = CType(e.Button, DropDownEditorButton)
        Dim calculator As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator = Nothing
        If button IsNot Nothing Then
            calculator = CType(button.Control, Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator)
        End If

        If calculator IsNot Nothing Then
            Dim editorobj As Object = CType(button, EditorButtonBase).Editor.Value

            If editorobj Is Nothing OrElse editorobj Is DBNull.Value Then
                calculator.Text = "0"
            Else
                calculator.Text = editorobj.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' This clears the member income to 0, matching the HOH income field.
    ''' </summary>
    Private Sub txtMembAnnualIncome_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtMembAnnualIncome.EditorButtonClick
        e.Button.Editor.Value = 0

    End Sub
#End Region

#Region " Constructors/Destructors "


    ''' <summary>
    ''' Owned business objects are disposed and released. oUser is only dropped, not disposed. Any
    ''' exception ends the sequence and is ignored.
    ''' </summary>
    Private Sub Applicationfrm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            oUser = Nothing
            If _oApplication IsNot Nothing Then
                _oApplication.Dispose()
                _oApplication = Nothing
            End If

            If _oVendors IsNot Nothing Then
                _oVendors.Dispose()
                _oVendors = Nothing
            End If


            If oClientReports IsNot Nothing Then
                oClientReports.Dispose()
                oClientReports = Nothing
            End If
            If oCodes IsNot Nothing Then
                oCodes.Dispose()
                oCodes = Nothing
            End If

        Catch ex As Exception
            ' Nothing to do
        End Try

    End Sub
    Private Sub _oApplication_CentralAppStatusChanged() Handles _oApplication.CentralAppStatusChanged
        SetCentralPropertiesVisibility()
    End Sub
    Private Sub SetCentralPropertiesVisibility()
        Try
            ' Township fields are shown for every central status except Inactive.
            If _oApplication.CentralAppStatus <> _oApplication.Codes.KeyByInternalID(Application.CentralApplicationStatus.Inactive) Then
                chkIsHouseholdWithinCityLimits.Visible = True
                lblTownship.Visible = True
                txtTownship.Visible = True
            Else
                chkIsHouseholdWithinCityLimits.Visible = False
                lblTownship.Visible = False
                txtTownship.Visible = False
            End If
        Catch ex As NullReferenceException

        End Try
    End Sub
#End Region

#Region " Private Methods "
    Private Sub cboRelationshipToHOH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRelationshipToHOH.ValueChanged
        'Default the ApplicationSignedBy to the Applicant's FullName when the Relationship column = Self
        If _oApplication.IsEAPEnabled And cboRelationshipToHOH IsNot Nothing Then
            ' The signer is filled in only while the signature box is empty, so a name the
            ' caseworker typed is never overwritten.
            If cboRelationshipToHOH.Value = 98 And txtApplicationSignedBy.Text = "" Then
                _oApplication.SignedBy = DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).FullName
            End If
        End If

        ' This forces an immediate repaint so the defaulted signer appears without waiting for the
        ' next paint.
        Me.Update()
    End Sub
    ''' <summary>
    ''' Headers are hidden and only CodeDescription stays visible. The other columns remain in the
    ''' band, so the combo's value and data still come from them.
    ''' </summary>
    Private Sub cboRace_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboRace.InitializeLayout
        Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn

        e.Layout.Bands(0).GroupHeadersVisible = False
        e.Layout.Bands(0).ColHeadersVisible = False

        Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
        Do While oEnumerator.MoveNext
            oColumn = oEnumerator.Current()
            If oColumn.Key = "CodeDescription" Then
                oColumn.Hidden = False
            Else
                oColumn.Hidden = True
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This uses the same layout as the race combo: only CodeDescription is visible, and there are
    ''' no headers.
    ''' </summary>
    Private Sub cboConnectStatus_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboConnectStatus.InitializeLayout
        Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn

        e.Layout.Bands(0).GroupHeadersVisible = False
        e.Layout.Bands(0).ColHeadersVisible = False

        Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
        Do While oEnumerator.MoveNext
            oColumn = oEnumerator.Current()
            If oColumn.Key = "CodeDescription" Then
                oColumn.Hidden = False
            Else
                oColumn.Hidden = True
            End If
        Loop

    End Sub
    ''' <summary>
    ''' The sender is cast to a Claim with no Catch. If it is anything else, the cast exception
    ''' propagates and the totals below are not refreshed.
    ''' </summary>
    Private Sub _oApplication_TaxAmountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oApplication.TaxAmountChanged
        uceCurrentClaimTax.Update()
        Try
            Dim oClaim As App.Claim = CType(sender, App.Claim)
            uceCurrentClaimTax.Value = CDec(oClaim.TaxAmount)
        Finally

        End Try
        ' Totals are read after the claim's tax is shown, so both fields reflect the new tax
        ' amount.
        uceTotalClaims.Value = _oApplication.Claims.TotalClaimsIncludingTax
        uceRemaining.Value = _oApplication.BenefitRemaining

    End Sub
    Private Sub cmdReValidate_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReValidate.Click

        _oApplication.ReValidate()
    End Sub
    Private Sub cboCurrentProgramYear_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCurrentProgramYear.InitializeLayout
        ' Static locals in an instance method are kept per form instance, so the column layout is
        ' applied on the first InitializeLayout only and every later rebind of this combo keeps
        ' that first layout.
        Static bBusy As Boolean = False
        If bBusy Then Exit Sub

        Try
            Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn
            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False

            Dim oEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator
            Do While oEnumerator.MoveNext
                oColumn = oEnumerator.Current()
                ' Every column except ProgramYear is hidden, and that column is sized to the
                ' combo's width so the drop-down shows one full-width column.
                oColumn.Hidden = Not (oColumn.Key = "ProgramYear")
                If Not oColumn.Hidden Then
                    oColumn.Width = cboCurrentProgramYear.Width
                End If
            Loop
            bBusy = True
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The flag is set even when formatting throws, so a failed first layout is not retried on
        ' later rebinds.
        bBusy = True
    End Sub
    Private Sub cboCurrentProgramYear_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrentProgramYear.EnabledChanged
        If cboCurrentProgramYear.Enabled Then
            cboCurrentProgramYear.Appearance.BackColor = Color.White
        Else
            cboCurrentProgramYear.Appearance.BackColor = SystemColors.Control
        End If
    End Sub
    ''' <summary>
    ''' Switching the check box rebinds all three SSN controls between the raw and the masked
    ''' properties. Every call made while the box is checked writes one viewing record for the user
    ''' with the HOH SSN and all member SSNs, so calling this again logs another view.
    ''' </summary>
    Private Sub ViewMaskedSSNFields()
        If cbViewSSN.Checked Then
            BindField(lblHohSsn, "text", _oApplication.HOH, "ssnformatted")
            BindField(txtSSN, "value", _oApplication.HOH, "SSN")
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSN")
            ' CDate throws if ApplicationDate cannot be converted, and then no viewing record is
            ' saved even though the raw SSN bindings are already in place.
            _oApplication.SaveSSNViewingInfo(oUser.UserKey, _oApplication.ApplicationKey, CDate(_oApplication.ApplicationDate), DirectCast(_oApplication.HOH, DrateRex.BL.App.Member).SSNFormatted, _oApplication.Members.MemberSSNs(True))
        Else
            BindField(lblHohSsn, "text", _oApplication.HOH, "SSNMaskedFormatted")
            BindField(txtSSN, "value", _oApplication.HOH, "SSNMasked")
            BindField(txtMembSSN, "Value", _oApplication.Members, "SSNMasked")
        End If
    End Sub
    ''' <summary>
    ''' Only one member may carry the HoH flag. Checking the box while the current HOH is still
    ''' flagged reverts the check, so the caseworker must clear the old flag first.
    ''' </summary>
    Private Sub cbHoH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHoH.Click
        Try
            If cbHoH.Checked Then
                If CType(_oApplication.HOH, Member).IsHOH Then
                    cbHoH.Checked = False
                    MessageBox.Show("Must uncheck the current HoH flag first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    ' The HOH's income view is built from the table behind the active member's
                    ' first income type, filtered to that member. The member therefore needs an
                    ' active grid row and at least one income type entry. Otherwise the exception
                    ' is caught and its message shown.
                    Dim dv As DataView = New DataView(CType(_oApplication.Members.Item(ugdMembers.ActiveRow.Index).IncomeTypes.Item(0), DrateRex.BL.WelleFen.Base).ObjectData)
                    dv.RowFilter = "AppMemberKey = " & CStr(_oApplication.Members.Item(ugdMembers.ActiveRow.Index).AppMemberKey)
                    ' The member is flagged before the new HOH object is built from its row, and
                    ' the form is rebound to that object afterwards.
                    CType(_oApplication.Members.Item(ugdMembers.ActiveRow.Index), Member).IsHOH = True
                    _oApplication.HOH = New HOH(CType(_oApplication.Members.Item(ugdMembers.ActiveRow.Index), Member).MyRow, dv, _oApplication)
                    BindHOH()
                    BindTab(utcApp.Tabs(0).TabPage, True)
                End If
            Else
                ' Unchecking only clears the flag on the current HOH object; it is not replaced
                ' until another member is checked.
                If CType(_oApplication.HOH, Member).IsHOH Then
                    CType(_oApplication.HOH, Member).IsHOH = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Every row in the referral list is scanned, not just the selected one. If any row has "57" in
    ''' its third column, broken rules for the application are cleared and the matrix is not
    ''' recalculated. Otherwise the matrix is recalculated.
    ''' </summary>
    Private Sub cboReferralDropdown_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cboReferralDropdown.RowSelected

        Working()
        Dim boolAdded As Boolean = False
        Dim oRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        For Each oRow In cboReferralDropdown.Rows
            ' Cells(2) is compared as display text, so the value must match exactly as shown.
            If oRow.Cells(2).Text = "57" Then
                _oApplication.ClearBrokenRules(_oApplication.ApplicationKey)
                boolAdded = True
            End If
        Next

        If Not boolAdded Then
            _oApplication.Matrix.RecalcMatrix(True)
        End If
        cmdAddReferral.Focus()
        NotWorking()
    End Sub

#End Region

End Class
