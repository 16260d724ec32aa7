Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.App
Imports DrateRex.BL.Agency
Imports DrateRex.BL.Fund
Imports DrateRex.BL.Vendor
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.Reg
Imports DrateRex.BL.Session
Imports DrateRex.BL.Codes
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security

Partial Public Class Applicationfrm : Inherits RIAAFormBase

#Region "Claim Functions"
    ''' <summary>
    ''' The selected member's name is used only when both the text box and the claim's stored
    ''' bill-to name are empty. In every other case the claim's stored name replaces what is in the
    ''' box.
    ''' </summary>
    Private Sub SetBillingName()
        Dim oHHM As Members.MemberOver18 = CType(ddClaimHHMember.SelectedItem.ListObject, Members.MemberOver18)

        If (Me.txtBillingFirstName.Text = "" And CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToFirstName = "") Then
            Me.txtBillingFirstName.Text = oHHM.FirstName
        Else
            Me.txtBillingFirstName.Text = CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToFirstName
        End If

        If (Me.txtBillingLastName.Text = "" And CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToLastName = "") Then
            Me.txtBillingLastName.Text = oHHM.LastName
        Else
            Me.txtBillingLastName.Text = CType(Me.grdClaims.ActiveRow.ListObject, Claim).BillToLastName
        End If
    End Sub

    Private Sub ddClaimHHMember_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddClaimHHMember.ValueChanged
        ' SetBillingName dereferences both the selected member and the active claim row, so it
        ' runs only when both exist.
        If Not ddClaimHHMember.SelectedItem Is Nothing AndAlso (Not Me.grdClaims.ActiveRow Is Nothing) Then
            SetBillingName()
            ' This must come after SetBillingName so that the freshly filled names, not the old
            ' text, are written to the claim row.
            UpdateBillingName()
        End If
        ' This runs even with no selection, so the landlord, power of attorney and third party
        ' boxes stay consistent with the member value.
        UpdateClaimType()

        'set up the claims so they are deleted if two heatng fuel claims to same member
        _oApplication.Claims.ValidateClaimMembers()

    End Sub

    Private Sub grdClaims_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdClaims.AfterRowActivate
        Try
            ' The funding source combo follows the claim just activated. A failure reading the
            ' cell leaves the combo as it was.
            Me.cboFundingSource.Value = Me.grdClaims.ActiveRow.Cells("EAPFPKey").Value
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Either box losing validation writes both names to the active claim row.
    ''' </summary>
    Private Sub txtBillingName_FocusChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillingLastName.Validated, txtBillingFirstName.Validated
        UpdateBillingName()
    End Sub

    Private Sub UpdateBillingName()

        If Not Me.grdClaims.ActiveRow Is Nothing Then
            Me.grdClaims.ActiveRow.Cells("BillToLastName").Value = Me.txtBillingLastName.Text
            Me.grdClaims.ActiveRow.Cells("BillToFirstName").Value = Me.txtBillingFirstName.Text
        End If


    End Sub

    Private Sub cboElectricUtility_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CFLChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CFLChk.CheckedChanged
        _oApplication.SetVendorSponsoredProgram(Me.CFLChk.Checked)
    End Sub

    Private Sub chkIsLandlord_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsLandlord.CheckedChanged
        If Me.chkIsLandlord.Checked Then
            ' The member is reset to 0 before UpdateClaimType runs. Otherwise its first block
            ' would see a member still selected and uncheck the box that was just checked.
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub

    ''' <summary>
    ''' This keeps a claim either tied to a household member, meaning the member value is not 0, or
    ''' marked as landlord, power of attorney or third party, never both. Clearing the boxes here
    ''' fires their CheckedChanged handlers, which call back into this method. On that second pass
    ''' nothing changes.
    ''' </summary>
    Private Sub UpdateClaimType()
        If (Me.ddClaimHHMember.Value <> 0) Then
            Me.chkIsLandlord.Checked = False
            Me.IsPOAChk.Checked = False
            Me.IsThirdPartyChk.Checked = False
        End If

        If Not Me.chkIsLandlord.Checked AndAlso Not Me.IsPOAChk.Checked AndAlso _
                Not Me.IsThirdPartyChk.Checked Then
            Me.ddClaimHHMember.Enabled = True
        Else
            ' If any of the three boxes is checked, the member list is locked on its first item.
            Me.ddClaimHHMember.Enabled = False
            Me.ddClaimHHMember.SelectedIndex = 0
        End If

    End Sub


    Private Sub IsThirdPartyChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsThirdPartyChk.CheckedChanged

        If Me.IsThirdPartyChk.Checked Then
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub

    Private Sub IsPOAChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsPOAChk.CheckedChanged
        If Me.IsPOAChk.Checked Then
            Me.ddClaimHHMember.Value = 0
        End If

        UpdateClaimType()

    End Sub
#End Region


    Private Sub mskMobileNumber_LostFocus()

        'ver 1.05 validate the carrier service is selected if a phone number is entered
        If cboMobileCarrier.SelectedValue < 0 AndAlso Not String.IsNullOrEmpty(mskMobileNumber.Text.ToString) Then
            MessageBox.Show("A Carrier service must be selected if there is a mobile phone number entered.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus returns to the number, so the number and carrier are sorted out together.
            mskMobileNumber.Focus()
        End If
    End Sub

    Private Sub VendorMaskCheck_ValueChange()
        ' The vendor list is loaded only on first use. The lookup is limited to vendors of the
        ' agency the user is acting as.
        If _oVendors.Vendors Is Nothing Then
            _oVendors.LoadExisting()
        End If
        Dim oVend As Vendor = _oVendors.AllVendors(oUser.ActAsAgencyKey).Find(AddressOf EditVendor.ChkEsco)

        If Not oVend Is Nothing AndAlso Not oVend.PremiseCodeMask Is Nothing AndAlso _
         Not oVend.PremiseCodeMask = "" Then
            ' A missing or blank mask clears the input mask, so the previous vendor's format is
            ' not kept.
            Me.txtPremiseCode.InputMask = oVend.PremiseCodeMask
        Else
            Me.txtPremiseCode.InputMask = ""
        End If

        If Not oVend Is Nothing AndAlso Not oVend.AccountNumberMask Is Nothing AndAlso _
                Not oVend.AccountNumberMask = "" Then
            Me.txtClaimAccountNumber.InputMask = oVend.AccountNumberMask
        Else
            Me.txtClaimAccountNumber.InputMask = ""
        End If

        BindField(Me.txtClaimAccountNumber, "text", _oApplication.Claims, "AccountNmbr") ' added at start of screen to bind to claims
        BindField(Me.txtPremiseCode, "text", _oApplication.Claims, "PremiseCode") ' added at start of screen to bind to claims

    End Sub

    Private Sub txtElectricAccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtElectricAccountNumber.LostFocus
        ' The sponsored program is recalculated only when an electric account number is present. A
        ' blank or whitespace entry skips it.
        If Not Me.txtElectricAccountNumber.Text.Trim = "" Then
            _oApplication.SetVendorSponsoredProgram(Me.CFLChk.Checked)

        End If

    End Sub

#Region "Family Development Matrix Assessment and Action Plans"
    Private Sub btnRemoveAssessment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveAssessmentbtn.Click
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.AppFamilyDevelopmentMatrix) Then
            MessageBox.Show("You cannot remove an assessment! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            If Me.FDAssessmentgrd.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an assessment to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If MessageBox.Show("Do you really want to remove this assessment?", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Working()

                ' The key comes from the last activated row. A key of 0, meaning no row was ever
                ' activated, or -1, meaning an unsaved placeholder row, skips the delete even
                ' after the user confirms.
                If _FDMatrixAssessmentKey > 0 Then
                    Dim row As DataRow = MatrixAssessmentDataTable.Rows.Find(_FDMatrixAssessmentKey)
                    ' The row is taken out of the local table first, because the reload below
                    ' reuses the cached table and would otherwise keep showing it. If the service
                    ' delete throws, the row is already gone locally, the reload is skipped and
                    ' the error is shown.
                    MatrixAssessmentDataTable.Rows.Remove(row)

                    RIAAWServiceProxy.DeleteFDMatrixAssessment(_FDMatrixAssessmentKey)
                    Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
                End If

            End If
        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally runs on every exit from the Try. This includes the no-selection return and a
            ' No answer, where Working was never called.
            Me.NotWorking()

        End Try
    End Sub

    Private Sub btnRemoveActionPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveActionPlanbtn.Click
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.AppFamilyDevelopmentMatrix) Then
            MessageBox.Show("You cannot remove an action plan! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            If Me.FDActionPlangrd.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an action plan to remove.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If MessageBox.Show("Do you really want to remove this action plan?", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Working()

                If _FDActionPlanKey > 0 Then
                    Dim row As DataRow = ActionPlanDataTable.Rows.Find(_FDActionPlanKey)
                    ActionPlanDataTable.Rows.Remove(row)

                    RIAAWServiceProxy.DeleteFDActionPlan(_FDActionPlanKey)
                    Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)


                End If
            End If
        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()

        End Try
    End Sub


    Private Sub grdFDAssessment_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles FDAssessmentgrd.AfterRowActivate
        ' Keeps the key of the last activated assessment row for the remove button. It is not
        ' cleared when the grid reloads.
        _FDMatrixAssessmentKey = Me.FDAssessmentgrd.ActiveRow.Cells("FDMatrixAssessmentKey").Value
    End Sub

    Private Sub grdFDActionPlans_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles FDActionPlangrd.AfterRowActivate
        _FDActionPlanKey = Me.FDActionPlangrd.ActiveRow.Cells("FDActionPlanKey").Value
    End Sub

    Private Sub grdFDAssessment_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles FDAssessmentgrd.ClickCellButton
        Dim FDMatrixAssessmentKey As Integer
        Dim frm As MatrixAssessmentFrm = Nothing

        ' Both editors require edit mode and an online connection, because the dialogs work
        ' through the web service.
        If _oApplication.SetEditMode = False Then
            MessageBox.Show("Application not in edit mode.  Please click 'Edit' button", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        If _oApplication.IsOnline = False Then
            MessageBox.Show("RIAA is offline.  Please connect to internet to view Matrix Assessment", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        FDMatrixAssessmentKey = CInt(Me.FDAssessmentgrd.ActiveRow.Cells("FDMatrixAssessmentKey").Value)

        Try
            frm = New MatrixAssessmentFrm(FDMatrixAssessmentKey, _oApplication, _Agency)

            frm.ShowDialog()
            If frm.DialogResult.Equals(Windows.Forms.DialogResult.OK) Then
                Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Forms shown with ShowDialog are not disposed when they close, so the dialog is
            ' disposed here on every path.
            If Not frm Is Nothing Then
                frm.Dispose()
                frm = Nothing
            End If
        End Try
    End Sub

    Private Sub grdFDActionPlans_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles FDActionPlangrd.ClickCellButton
        'Called when the User clicks the button on the Action Plan row in the Datagrid.
        Dim FDActionPlanKey As Integer
        Dim AssessmentGoalNumber As Integer
        Dim AssessmentRevisionNumber As Integer
        Dim FDLifeAreaKey As Integer
        Dim GoalThresholdNumber As Integer
        Dim InitialThresholdNumber As Integer
        Dim ActionPlanFrm As ActionPlanFrm = Nothing

        If _oApplication.SetEditMode = False Then
            MessageBox.Show("Application not in edit mode.  Please click 'Edit' button", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        If _oApplication.IsOnline = False Then
            MessageBox.Show("RIAA is offline.  Please connect to internet to view Matrix Assessment Action Plan", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        FDActionPlanKey = CInt(Me.FDActionPlangrd.ActiveRow.Cells("FDActionPlanKey").Value)
        AssessmentGoalNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("GoalNumber").Value)
        AssessmentRevisionNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("RevisionNumber").Value)
        FDLifeAreaKey = CInt(Me.FDActionPlangrd.ActiveRow.Cells("FDMatrixLifeAreaKey").Value)
        GoalThresholdNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("GoalThresholdNumber").Value)
        InitialThresholdNumber = CInt(Me.FDActionPlangrd.ActiveRow.Cells("InitialThresholdNumber").Value)

        Try
            ' The plan date is read from the grid cell and must convert to a date, or the error
            ' handler shows the message.
            ActionPlanFrm = New ActionPlanFrm(FDActionPlanKey, _oApplication.ApplicationKey, CDate(Me.FDActionPlangrd.ActiveRow.Cells("ActionPlanDate").Value), _oApplication, _Agency, AssessmentGoalNumber, AssessmentRevisionNumber)

            ActionPlanFrm.ShowDialog()
            If ActionPlanFrm.DialogResult.Equals(Windows.Forms.DialogResult.OK) Then
                ' The revision goes up by one only when the editor returns OK, so a plan at
                ' revision 2 shows 3 after a save. On any other result the grid's current value is
                ' passed back unchanged. A value of 0 skips the update in
                ' LoadFamilyDevelopmentData.
                AssessmentRevisionNumber += 1
            End If

            'Pass the updated revision number to the Datagrid.

            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey, FDActionPlanKey, AssessmentRevisionNumber)

        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not ActionPlanFrm Is Nothing Then
                ActionPlanFrm.Dispose()
                ActionPlanFrm = Nothing
            End If
        End Try

    End Sub


    Private Sub btnAddActionPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddActionPlanbtn.Click
        Dim drow As DataRow
        Dim DTable As DataTable
        Dim ActionPlanFrm As ActionPlanFrm = Nothing
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.AppFamilyDevelopmentMatrix) Then
            MessageBox.Show("You cannot add an action plan! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If _oApplication.ApplicationKey < 1 Then
            MessageBox.Show("An Action Plan cannot be created until the application and an assessment is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' An action plan needs a saved application and at least one assessment row in the grid.
        If Me.FDAssessmentgrd.Rows.Count = 0 Then
            MessageBox.Show("An Action Plan cannot be created until an assessment is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        DTable = Me.FDActionPlangrd.DataSource

        drow = DTable.NewRow

        Try
            ' A placeholder row with key -1 shows in the grid while the dialog is open. The same
            ' -1 tells the editor this is a new plan.
            drow("FDActionPlanKey") = -1
            drow("ActionPlanDate") = System.DateTime.Now.ToShortDateString

            DTable.Rows.Add(drow)
            Me.FDActionPlangrd.DataSource = DTable

            ' The date goes through ToShortDateString and back through CDate, so the time of day
            ' is dropped. A new plan always starts at goal 1 and revision 1.
            ActionPlanFrm = New ActionPlanFrm(-1, _oApplication.ApplicationKey, CDate(drow("ActionPlanDate")), _oApplication, _Agency, 1, 1)

            ActionPlanFrm.ShowDialog()
            ' to refresh the datagrids, and get keys if def new
            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            ' After the reload, the last row is taken to be the one just added and is made active.
            If Me.FDActionPlangrd.Rows.Count > 0 Then
                Me.FDActionPlangrd.ActiveRow = Me.FDActionPlangrd.Rows(Me.FDActionPlangrd.Rows.Count - 1)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not ActionPlanFrm Is Nothing Then
                ActionPlanFrm.Dispose()
                ActionPlanFrm = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Unlike an action plan, an assessment only needs the application to be saved. An
    ''' ApplicationKey below 1 means it has not been saved yet.
    ''' </summary>
    Private Sub btnAddAssessment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddAssessmentbtn.Click
        Dim drow As DataRow
        Dim DTable As DataTable
        Dim MatrixAssessmentFrm As MatrixAssessmentFrm = Nothing
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.AppFamilyDevelopmentMatrix) Then
            MessageBox.Show("You cannot add an assessment! No permission granted by system administrator", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If _oApplication.ApplicationKey < 1 Then
            MessageBox.Show("A Matrix Assessment cannot be created until the application is saved!", _
                 "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        DTable = Me.FDAssessmentgrd.DataSource

        drow = DTable.NewRow

        Try
            drow("FDMatrixAssessmentKey") = -1
            drow("ASsessmentDate") = System.DateTime.Now.ToShortDateString
            drow("Description") = "No Description"
            drow("AssessmentType") = "New Type"

            DTable.Rows.Add(drow)
            Me.FDAssessmentgrd.DataSource = DTable

            MatrixAssessmentFrm = New WelleFen.MatrixAssessmentFrm(-1, _oApplication, _Agency)

            MatrixAssessmentFrm.ShowDialog()
            ' to refresh the datagrids, and get keys if def new
            Me.LoadFamilyDevelopmentData(_oApplication.ApplicationKey)
            If Me.FDAssessmentgrd.Rows.Count > 0 Then
                Me.FDAssessmentgrd.ActiveRow = Me.FDAssessmentgrd.Rows(Me.FDAssessmentgrd.Rows.Count - 1)
            End If


        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not MatrixAssessmentFrm Is Nothing Then
                MatrixAssessmentFrm.Dispose()
                MatrixAssessmentFrm = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Loads the assessment and action plan tables for the grids. Only the first call after the
    ''' application's tables are cleared goes to the web service. Once the tables are stored on the
    ''' application at the end of this method, later calls reuse those same table instances. Rows
    ''' added or removed locally therefore stay visible without a refetch.
    ''' </summary>
    Private Sub LoadFamilyDevelopmentData(ByVal nApplicationKey As Integer, Optional ByVal ActionPlanKey As Integer = -1, Optional ByVal RevisionNumber As Integer = 0)
        Dim myDataSet As DataSet
        Dim compressedBytes As Byte()
        Dim AssessmentDataTable As DataTable = New DataTable
        Dim ActionPlanDataTable As DataTable = New DataTable

        'Added 10/15/2008  This section of edits is to allowing expanding the assessment rows to show the action plan rows
        'without having both rows in the design time datasource.
        Me.FDAssessmentgrd.Refresh()
        'As long as this sentence is True, the data is loaded from the backend rather than
        'from the applications.  i.e. data has not been saved to the backend and user has not exited application screen
        If IsNothing(_oApplication.FamilyDevelopmentMatrix) Then
            'Retrieves the information in Compressed Format.
            compressedBytes = RIAAWServiceProxy.oSupp.GetMatrixAssessmentList(nApplicationKey)

            'Once the information is loaded into the CompressedBytes variables,
            'it is decompressed and returns a completed dataset corresponding to the
            'RIAAWServiceProxy.GetMatrixAssessmentList.
            myDataSet = Normetra.Utils.Compression.DecompressDataSet(compressedBytes)
            ' The service returns the list as the first table of the decompressed data set.
            AssessmentDataTable = myDataSet.Tables(0)
        Else
            AssessmentDataTable = _oApplication.FamilyDevelopmentMatrix
        End If

        Me.FDAssessmentgrd.DataSource = AssessmentDataTable
        Me.FDActionPlangrd.Refresh()

        ' This tests the assessment table, not the action plan table. Both tables are therefore
        ' fetched from the service together, or both are taken from the application together.
        If IsNothing(_oApplication.FamilyDevelopmentMatrix) Then
            compressedBytes = RIAAWServiceProxy.oSupp.GetActionPlanList(nApplicationKey)

            myDataSet = Normetra.Utils.Compression.DecompressDataSet(compressedBytes)
            ActionPlanDataTable = myDataSet.Tables(0)
        Else
            ActionPlanDataTable = _oApplication.FamilyDevelopmentActionPlan
        End If

        ' The defaults of -1 and 0 skip this step. Only the action plan editor passes both values,
        ' to write a new revision number onto its row.
        If ActionPlanKey <> -1 And RevisionNumber <> 0 Then
            'Then we need to update the revision number
            Dim pk(0) As DataColumn
            pk(0) = ActionPlanDataTable.Columns("FDActionPlanKey")
            ' Rows.Find needs a primary key on the table, so the key is set on every call. The
            ' table may have come from the service without one. The action plan key must exist in
            ' the table, because the returned row is used directly.
            ActionPlanDataTable.PrimaryKey = pk
            Dim row As DataRow = ActionPlanDataTable.Rows.Find(ActionPlanKey)
            row("RevisionNumber") = RevisionNumber
        End If

        Me.FDActionPlangrd.DataSource = ActionPlanDataTable

        'set datasets to application
        _oApplication.FamilyDevelopmentMatrix = AssessmentDataTable
        ' From here on, the grids and the application hold the same table objects, so edits
        ' through either one are seen by both.
        _oApplication.FamilyDevelopmentActionPlan = ActionPlanDataTable

    End Sub

#End Region

    ''' <summary>
    ''' A change to either notification box is reported to the application.
    ''' </summary>
    Private Sub Notification_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMobileNotification.CheckedChanged, chkEmailNotify.CheckedChanged
        _oApplication.NotificationsOptInChange()
    End Sub
End Class
