Imports Infragistics.Win.UltraWinGrid
Imports VB = Microsoft.VisualBasic
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.App
Imports Infragistics.Win.UltraWinTabControl
Imports Normetra.Utils
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports System.Windows.Forms

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " CI bind methods "
    Private Sub BindHealth()
        BindField(chkCurrentImmunizations, "checked", _oApplication, "ChildrenImmunizationsCurrent")
        BindField(chkChildPrimaryDoctor, "checked", _oApplication, "ChildrenHavePrimaryCareDoctor")
        BindField(chkUseFreeClinics, "checked", _oApplication, "UseFreeClinics")
        BindField(chkYouPrimaryDoctor, "checked", _oApplication, "HOHHasPrimaryCareDoctor")
        BindField(chkImmediateMedicalAttentionMet, "checked", _oApplication, "ImmediateMedicalAttentionMet")
        BindField(chkCoPaymentsPaid, "checked", _oApplication, "CoPaymentsPaid")
        BindField(chkCanObtainPrescriptions, "checked", _oApplication, "CanObtainPrescriptions")
        BindField(chkPublicTransportationAvailable, "checked", _oApplication, "PublicTransportationAvailable")
        BindField(chkDriversLicense, "checked", _oApplication, "HaveDriversLicence")
        BindField(chkCurrentLicense, "checked", _oApplication, "DriversLicenseCurrent")
        BindField(chkDoYouDrive, "checked", _oApplication, "DoesDrive")
        BindField(chkDoYouOwnCar, "checked", _oApplication, "OwnVehicle")
        BindField(chkVehiclesReliable, "checked", _oApplication, "VehiclesReliable")
        BindField(chkCarInsurance, "checked", _oApplication, "HaveVehicleInsurance")
        BindField(chkPlatesRegistered, "checked", _oApplication, "VehiclesCurrentlyRegistered")
        BindField(chkPlatesRegisteredInYourName, "checked", _oApplication, "VehicleRegisteredByHOH")
        BindField(chkMostTransportationNeedsMet, "checked", _oApplication, "MostTransportationNeedsMet")
        BindField(txtTransportationNeedsDescription, "text", _oApplication, "TransportationNeedsDescription")
        BindField(chkCanAccessServices, "checked", _oApplication, "CanAccessServices")
        BindField(chkRelyOnOthersToAccessServices, "checked", _oApplication, "RelyOnOthersToAccessServices")
        BindField(chkActiveInSocialGroups, "checked", _oApplication, "InvolvedInSocialGroups")
        BindField(txtSocialGroups, "text", _oApplication, "SocialGroups")

        ' The two text boxes follow IsCIReadOnly through ReadOnly rather than Enabled, so their
        ' text stays readable and selectable when locked. The checkboxes below use IsCIEnabled.
        BindField(txtTransportationNeedsDescription, "readonly", _oApplication, "IsCIReadOnly")
        BindField(txtSocialGroups, "readonly", _oApplication, "IsCIReadOnly")

        BindField(chkCurrentImmunizations, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkChildPrimaryDoctor, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkUseFreeClinics, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkYouPrimaryDoctor, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkImmediateMedicalAttentionMet, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCoPaymentsPaid, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCanObtainPrescriptions, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPublicTransportationAvailable, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDriversLicense, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCurrentLicense, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDoYouDrive, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkDoYouOwnCar, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkVehiclesReliable, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCarInsurance, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPlatesRegistered, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkPlatesRegisteredInYourName, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkMostTransportationNeedsMet, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkCanAccessServices, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkRelyOnOthersToAccessServices, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindSubstance()

        BindField(chkBeenInvolvedInSubstanceAbuse, "checked", _oApplication, "BeenInvolvedInSubstanceAbuse")
        BindField(chkHadRecourseFromSubstanceAbuse, "checked", _oApplication, "HadRecourseFromSubstanceAbuse")
        BindField(chkAnyoneUseIllegalDrugs, "checked", _oApplication, "AnyoneUseIllegalDrugs")
        BindField(chkBeenExposedToDomesticViolence, "checked", _oApplication, "BeenExposedToDomesticViolence")
        BindField(chkFamilyBeenExposedToDomesticViolence, "checked", _oApplication, "FamilyBeenExposedToDomesticViolence")
        BindField(chkHaveSoughtCounselingForAbuse, "checked", _oApplication, "HaveSoughtCounselingForAbuse")

        BindField(chkBeenInvolvedInSubstanceAbuse, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHadRecourseFromSubstanceAbuse, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAnyoneUseIllegalDrugs, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkBeenExposedToDomesticViolence, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkFamilyBeenExposedToDomesticViolence, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkHaveSoughtCounselingForAbuse, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindTrashStickers()
        BindField(grdTrashStickers, "DataSource", _oApplication, "TrashStickers")
        ' DataBind runs right after the DataSource binding, so the grid builds its rows from the
        ' current TrashStickers list before the button and enabled bindings are applied.
        grdTrashStickers.DataBind()
        BindField(cmdAddTrashSticker, "enabled", _oApplication, "CanClickCIButtons")
        BindField(cmdRemoveTrashSticker, "enabled", _oApplication, "CanClickCIButtons")

        ' The add and remove buttons follow CanClickCIButtons, while the grid follows IsCIEnabled.
        ' The two flags can differ.
        BindField(grdTrashStickers, "enabled", _oApplication, "IsCIEnabled")

    End Sub

    Private Sub BindWater()

        BindField(txtAccountNumber, "text", _oApplication, "WaterAccountNmbr")
        BindField(txtNameonAccount, "text", _oApplication, "WaterNameOnAccount")
        BindField(uceBenefitAmount, "value", _oApplication, "WaterBenefitAmount")
        BindField(uceBenefitAmount2, "value", _oApplication, "WaterBenefitAmount2")
        BindField(uccDateofService, "value", _oApplication, "dteWaterService")
        BindField(uccDateOfService2, "value", _oApplication, "dteWaterService2")
        BindField(chkOverdueBill, "checked", _oApplication, "ThreeMonthsOverdue")
        BindField(chkAlreadyBeenAssisted, "checked", _oApplication, "BeenAssistedThisYear")

        BindField(txtAccountNumber, "enabled", _oApplication, "IsCIEnabled")
        BindField(txtNameonAccount, "enabled", _oApplication, "IsCIEnabled")
        BindField(uceBenefitAmount, "enabled", _oApplication, "IsCIEnabled")
        BindField(uceBenefitAmount2, "enabled", _oApplication, "IsCIEnabled")
        BindField(uccDateofService, "enabled", _oApplication, "IsCIEnabled")
        BindField(uccDateOfService2, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkAlreadyBeenAssisted, "enabled", _oApplication, "IsCIEnabled")
        BindField(chkOverdueBill, "enabled", _oApplication, "IsCIEnabled")

    End Sub
#End Region

    ''' <summary>
    ''' Builds the audit grid from three server result sets merged into a fresh AuditDS. Band 0
    ''' holds the categories and band 1 holds the questions. _AuditBound is set only after every
    ''' step succeeds, so an exception anywhere leaves it unchanged.
    ''' </summary>
    Private Sub BindAudit()
        ' Grid Layout:
        '   Question:
        '       AuditKey, QuestionNumber, QuestionText
        '   Answers:
        '       StateQuestionAnswerKey, StateAnswer, AgencyQuestionAnswerKey, AgencyAnswer, ListOrder

        ' Bind Grid   ***************************************************************************************************
        ' ***************************************************************************************************************
        ' 1 - Get Structure of Audit dataset and set what table has the questions
        _dsAudit = New AuditDS
        _dtAuditQuestions = _dsAudit.Questions

        'Quesiton Category data on the server is generated by the audit questions that appear in the where clause of the view vwQuestionCategory.
        '2 - Fill the question category table. This should only have rows for the first-time audit questions (since no application exists yet).
        Dim btResult() As Byte = oSupp.GetAuditQuestionCategories
        Dim dt As DataTable = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        ' Merge fills the typed table whose name matches and adds a new table for any other name,
        ' so each TableName must equal the AuditDS table it is meant to fill.
        dt.TableName = "QuestionCategories"
        _dsAudit.Merge(dt)

        '3 - Fill the question table WITH ANSWERS ATTACHED.
        'The answers will be only agency or state corresponding to the current user.
        btResult = oSupp.GetAuditQuestionsAnswered(_oApplication.ApplicationKey, _Agency.AgencyKey, True, oUser.IsState)
        dt = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        dt.TableName = "Questions"
        _dsAudit.Merge(dt)

        '4 - Fill the answers for those questions that have a predefined answer (like yes/no)
        btResult = oSupp.GetAuditQuestionAnswers(_Agency.AgencyKey, oUser.IsState, False)
        dt = Normetra.Utils.Compression.DecompressDataSet(btResult).Tables(0)
        dt.TableName = "QuestionAnswers"
        _dsAudit.Merge(dt)

        ' Builds the question number from the AgencyKey and the ListOrder. AgencyKey 0 with
        ' ListOrder 3 gives "s3", and AgencyKey 12 with ListOrder 3 gives "a3".
        For Each dr As AuditDS.QuestionsRow In _dsAudit.Questions.Rows
            dr.QuestionNumber = CStr(IIf(dr.AgencyKey = 0, "s", "a") & dr.ListOrder)
        Next

        'Insert the AuditKey,StateAnswerKey,AgencyAnswerKey data from the info table into the dataset at this point
        PopulateAnswers(Nothing)

        ' Accept the changes to the dataset so rows are not flagged as Added.
        _dsAudit.AcceptChanges()

        With grdAuditQuestions
            .DataSource = _dsAudit
            .DisplayLayout.Override.AllowColSizing = AllowColSizing.Free
            .DisplayLayout.Override.AllowAddNew = AllowAddNew.No
            'Hiding the unneeded columns for layer 0.
            For Each col As UltraGridColumn In .DisplayLayout.Bands(0).Columns
                ' Band 0 shows only the category description, and every other category column is
                ' hidden.
                Select Case col.Key
                    Case "CategoryDescription"
                        col.Width = 641
                    Case Else
                        col.Hidden = True
                End Select
            Next

            ' Band 1 is the question band under the categories. Its layout depends on the
            ' QuestionCategories and Questions tables being merged before DataSource is set.
            .DisplayLayout.Bands(1).ColHeadersVisible = oUser.IsState   'show columns if state, hide if agency

            .DisplayLayout.Bands(1).Indentation = 0
            .DisplayLayout.Bands(1).Override.RowSizing = RowSizing.AutoFree
            ' Runs before the width and caption loop below, which sets the remaining properties of
            ' the same band 1 columns.
            SetAuditGridColPos()
            For Each col As UltraGridColumn In .DisplayLayout.Bands(1).Columns
                Select Case col.Key
                    Case "QuestionNumber"
                        col.Header.Caption = ""
                        col.Width = 40
                        col.CellAppearance.BackColor = System.Drawing.SystemColors.InactiveBorder
                        col.CellAppearance.TextHAlign = HAlign.Center
                        col.CellActivation = Activation.NoEdit
                    Case "QuestionText"
                        col.Header.Caption = ""
                        ' The agency width of 487 is the state width of 373 plus 114, the width of
                        ' one answer column. Agency users get that space for the question text.
                        col.Width = CInt(IIf(oUser.IsState, 373, 487))
                        col.CellMultiLine = DefaultableBoolean.True
                        col.CellActivation = Activation.NoEdit
                    Case "StateQuestionAnswerKey"
                        col.Header.Caption = "State"
                        col.Width = 114
                    Case "StateAnswer"
                        col.Header.Caption = "State"
                        col.Width = 114
                        col.CellActivation = Activation.NoEdit
                    Case "AgencyQuestionAnswerKey"
                        col.Header.Caption = "Agency"
                        col.Width = 114
                    Case "AgencyAnswer"
                        col.Header.Caption = "Agency"
                        col.Width = 114
                        col.CellActivation = Activation.NoEdit
                    Case Else
                        col.Hidden = True
                End Select
            Next
            .DisplayLayout.Bands(1).Columns("AgencyKey").SortIndicator = SortIndicator.None
            .DisplayLayout.Bands(1).Columns("ListOrder").SortIndicator = SortIndicator.None
        End With

        'Also need to bind the Audit completed flags, so the correct header data shows.
        chkAuditAgencyComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
        ' Both completed columns must hold a value here, because CBool throws on DBNull.
        chkAuditStateComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
        'Agency users will only see the agency confirmation, so if the current user is agency
        'then remove the state completed checkbox.
        If oUser.IsState = False Then
            chkAuditStateComplete.Visible = False
            lblAuditStateComplete.Visible = False
        End If
        'If the user is state, then the agency confirm should not be enabled.
        chkAuditAgencyComplete.Enabled = Not (oUser.IsState AndAlso Not oUser.IsSuperUser)

        'If the user is state, then make sure the state comment is visible.
        lblAuditStateQuestionComment.Visible = oUser.IsState
        txtAuditStateQuestionComment.Visible = oUser.IsState

        'by this point, the audit questions that have just now been filled in are 
        'still "new" and so will not be detected by the method.
        DisplayNewAuditQuestionsLabel(True)
        ' These run after the grid, the checkboxes and the comment controls are set, so they see
        ' the final visibility and bound data.
        SetAuditStatusTabInfo()
        SetAuditGridActivation()
        _AuditBound = True
    End Sub

#Region " FUNDING SOURCES BINDING "

    Private Sub BindFundingSources()

        ' DataSource is bound first, then DisplayMember and ValueMember, and the Value binding is
        ' added last, so the bound key is read against the new list.
        BindField(cboFundingSource, "DataSource", _oApplication.Claims, "PossibleFundingPrograms")
        cboFundingSource.DisplayMember = "FundName"
        cboFundingSource.ValueMember = "EAPFPKey"
        ' Any existing "value" binding is removed before rebinding, because Windows Forms throws
        ' when two bindings in a control's collection target the same property.
        If Not cboFundingSource.DataBindings.Item("value") Is Nothing Then
            cboFundingSource.DataBindings.Remove(cboFundingSource.DataBindings.Item("value"))
        End If
        BindField(cboFundingSource, "Value", _oApplication.Claims, "EAPFPKey")
    End Sub

#End Region

#Region " CLAIMS SECTION "

    Private Sub cmdAddClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddClaim.Click
        Try
            Working()

            ' Adding is allowed only when at least one EAP status is approved or the EAP status is
            ' On Hold. And evaluates both conditions.
            If _oApplication.AnyEapStatusApproved = False And _
                _oApplication.EAPStatus <> _oApplication.Codes.KeyByInternalID(BL.WelleFen.ECodeInternalIDs.OnHold) Then
                MessageBox.Show("You cannot add claims at this time. One of the application's statuses must be APPROVED or On Hold.  Please set the appropriate status to APPROVED or On Hold to add claims.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Claim bindings are cleared before the list changes and rebuilt afterwards. This
            ' keeps the bound controls from writing into, or reading from, the wrong claim while
            ' rows shift.
            ClearClaimsBinding()
            _oApplication.Claims.ValidAddNew = True
            _oApplication.Claims.AddNew()
            _oApplication.ApplicationMarkDirty()

            ' This assumes AddNew appends the new claim as the last row of the grid.
            grdClaims.ActiveRow = grdClaims.Rows(grdClaims.Rows.Count - 1)

            BindClaims()

            ' set focus to type of claim
            cboTypeOfClaim.Focus()

            'In the case of incident claims, now that the funding source can change, the funding source needs to be rebound
            BindFundingSources()

            BindClaimMembersOver18()

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on every exit, including the early Return when no status allows claims.
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveClaim.Click
        Dim oClaim As Claim
        Try
            If grdClaims.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a claim to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The claim is looked up by grid row index, so grid row order must match the Claims
            ' collection order.
            oClaim = _oApplication.Claims(grdClaims.ActiveRow.Index)

            If MessageBox.Show("Do you really want to remove the claim for " & vbCrLf & oClaim.VendorName & vbCrLf & "Acct: " & oClaim.AccountNmbr & vbCrLf & "Amount: $" & oClaim.ClaimAmount.ToString, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                ClearClaimsBinding()
                _oApplication.Claims.Remove(oClaim)

                BindClaims()
                _oApplication.ApplicationMarkDirty()
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' This runs even when Working was never called, either because nothing was selected or
            ' because the user answered No. NotWorking must tolerate that.
            NotWorking()
            oClaim = Nothing

        End Try

    End Sub

#End Region

#Region " MEMBER'S SECTION "

    Private Sub btnAddMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMember.Click

        Try
            Working()
            ' ValidAddNew is set immediately before AddNew, as in every add handler here.
            _oApplication.Members.ValidAddNew = True
            _oApplication.Members.AddNew()
            BindMembersEnabled()

            ' This assumes the new member is appended as the last grid row.
            ugdMembers.ActiveRow = ugdMembers.Rows(ugdMembers.Rows.Count - 1)
            txtMembLastName.SelectAll()
            txtMembLastName.Focus()

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub btnRemoveMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveMember.Click
        Dim oMembers As Member
        Try
            If ugdMembers.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a member to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            oMembers = _oApplication.Members(ugdMembers.ActiveRow.Index)

            ' The head of household cannot be removed. The check comes before the confirmation
            ' prompt.
            If oMembers.IsHOH Then
                MessageBox.Show("This person " & vbCrLf & "Name: " & oMembers.FullName & vbCrLf & "SSN: " & oMembers.SSNFormatted & vbCrLf & "is the current head of household member and cannot be removed.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If

            If MessageBox.Show("Do you really want to remove the member: " & vbCrLf & "Name: " & oMembers.FullName & vbCrLf & "SSN: " & oMembers.SSNFormatted, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                _oApplication.Members.Remove(oMembers)

                ' Runs after the member is gone, so claims stop referencing the removed member.
                ClearInvalidClaimMembers()

                ' If members remain, the first row is activated so the member detail controls
                ' point at an existing row.
                If ugdMembers.Rows.Count > 0 Then
                    ugdMembers.Rows(0).Activate()
                End If
                BindMembersEnabled()
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
            oMembers = Nothing

        End Try
    End Sub

#End Region

#Region " REFERRAL SECTION "

    Private Sub cmdAddReferral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddReferral.Click
        Try
            Working()
            _oApplication.Referrals.ValidAddNew = True
            _oApplication.Referrals.AddNew()

            ' This assumes the new referral is the last grid row.
            grdReferrals.ActiveRow = grdReferrals.Rows(grdReferrals.Rows.Count - 1)

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveReferral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveReferral.Click

        Try

            If grdReferrals.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a referral to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The referral is found by grid row index, so grid order must match the Referrals
            ' collection order.
            Dim oReferral As Referral = _oApplication.Referrals(grdReferrals.ActiveRow.Index)

            If MessageBox.Show("Do you really want to remove this referral: " & vbCrLf & _
                                "Date: " & oReferral.dteReferral.ToShortDateString, "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                _oApplication.Referrals.Remove(oReferral)
            End If

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Because this sits in Finally, the matrix is recalculated on every exit: after a
            ' removal, after No, when nothing was selected, and after an error.
            _oApplication.Matrix.RecalcMatrix(True)
            NotWorking()

        End Try

    End Sub

#End Region

#Region " NOTES SECTION "

    Private Sub cmdAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNote.Click

        Dim frmNote As NoteForm = Nothing
        Dim oNote As Note

        Try
            _oApplication.Notes.ValidAddNew = True
            ' The note is added to the collection before the dialog opens. It stays there whatever
            ' the dialog returns.
            oNote = _oApplication.Notes.AddNew()

            frmNote = New NoteForm(oNote)
            frmNote.ShowDialog()

            ' This assumes the new note is the last grid row.
            grdNotes.ActiveRow = grdNotes.Rows(grdNotes.Rows.Count - 1)

        Catch ex As Exception
            Dim myEx As New RIAAException(ex)

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oNote = Nothing
            If Not frmNote Is Nothing Then
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                frmNote.Dispose()
                frmNote = Nothing
            End If
        End Try
    End Sub

#End Region


End Class
