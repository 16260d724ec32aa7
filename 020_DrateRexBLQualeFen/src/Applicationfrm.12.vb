Imports System.Data
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl

Imports DrateRex.BL.QualeFen.Util

Imports DrateRex.BL.App
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.Reports

Imports DrateRex.BL.CymeNia

Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.Security

Partial Public Class Applicationfrm
    Inherits WelleFen.RIAAFormBase


#Region "Actions Tab"

    Private Sub cmdRemoveNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveNote.Click
        Dim oNote As App.Note


        Try

            If grdNotes.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a note to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                ' ActiveRow.Index is used as the index into Notes, so grid rows must stay in the
                ' same order as the collection.
                oNote = _oApplication.Notes.Item(grdNotes.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this note: " + vbCrLf + "Date: " + oNote.dteNote.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.Notes.Remove(oNote)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Finally also runs after the early Return and after a declined prompt, so NotWorking
            ' is reached without a matching Working.
            oNote = Nothing
            NotWorking()
        End Try
    End Sub

    Private Sub cmdAddAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddAction.Click
        Try

            Working()

            _oApplication.Actions.ValidAddNew = True
            _oApplication.Actions.AddNew()

            ' The new action is expected to be the last grid row after AddNew.
            grdActions.ActiveRow = grdActions.Rows(grdActions.Rows.Count - 1)

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveAction.Click
        Dim oAction As App.Action

        Try
            If grdActions.ActiveRow Is Nothing Then
                MessageBox.Show("Please select an action to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                oAction = _oApplication.Actions.Item(grdActions.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this action: " + vbCrLf + "Date: " + oAction.dteAction.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.Actions.Remove(oAction)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oAction = Nothing
            NotWorking()
        End Try
    End Sub

    Private Sub grdNotes_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdNotes.ClickCellButton
        Dim oNoteForm As NoteForm = Nothing
        Dim oNote As App.Note
        Try
            ' The row index doubles as the index into Notes, so grid order must match collection
            ' order.
            oNote = _oApplication.Notes.Item(e.Cell.Row.Index)

            oNoteForm = New NoteForm(oNote)

            oNoteForm.ShowDialog()
        Catch oException As Exception
            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oNote = Nothing
            If oNoteForm IsNot Nothing Then
                ' A form shown with ShowDialog is not disposed when it closes, so the dialog is
                ' disposed here.
                oNoteForm.Dispose()
                oNoteForm = Nothing
            End If

        End Try
    End Sub

    Private Sub cmdAddTrashSticker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddTrashSticker.Click
        Try

            Working()

            _oApplication.TrashStickers.ValidAddNew = True
            _oApplication.TrashStickers.AddNew()

            ' The new sticker is expected to be the last grid row after AddNew.
            grdTrashStickers.ActiveRow = grdTrashStickers.Rows(grdTrashStickers.Rows.Count - 1)

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdRemoveTrashSticker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemoveTrashSticker.Click
        Dim oTrashSticker As App.TrashSticker
        Try
            If grdTrashStickers.ActiveRow Is Nothing Then
                MessageBox.Show("Please select a Trash Sticker to remove.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                oTrashSticker = _oApplication.TrashStickers.Item(grdTrashStickers.ActiveRow.Index)
            End If

            If MessageBox.Show("Do you really want to remove this action: " + vbCrLf + "Date: " + oTrashSticker.dteDisbursed.ToShortDateString, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Working()
                _oApplication.TrashStickers.Remove(oTrashSticker)
            End If

        Catch oException As Exception

            Dim oEVDELINException As RIAAException = New RIAAException(oException)
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oTrashSticker = Nothing
            NotWorking()
        End Try

    End Sub

#End Region

#Region "Bind"
    Private Sub BindTab(ByRef oTab As UltraTabPageControl, Optional ByVal bNewHoH As Boolean = False)
        'Note: This sub DISPLAYS MULTIPLE TABS INFO ON A SINGLE CALL
        Static bBound As Boolean = False
        Static colCurrentBindings As ArrayList
        Dim sTabName As String
        'Filter unneeded tabs to avoid unnecesary calls to the server proxy
        sTabName = oTab.Name.ToLower
        MyBase.Working()
        ' Setting _bForceClearBindings empties the cache, so every tab binds again on its next
        ' visit.
        If colCurrentBindings Is Nothing OrElse _bForceClearBindings Then
            colCurrentBindings = New ArrayList
            _bForceClearBindings = False
            bBound = False
        End If
        'Execute Bind Fields only once or again when a new HoH is entered
        bBound = CBool(IIf(bNewHoH, False, bBound))
        If Not bBound Then

            MyBase.BindField(lblHOHName, "text", _oApplication.HOH, "FullName")
            MyBase.BindField(lblAddress, "text", _oApplication, "Address")
            MyBase.BindField(lblHohSsn, "text", _oApplication.HOH, "SSNMaskedFormatted")
            MyBase.BindField(lblAppDate, "text", _oApplication, "ApplicationDateFormatted")
            MyBase.BindField(cmdEdit, "Enabled", _oApplication, "IsEnabledEditButton")
            MyBase.BindField(cmdDelete, "Enabled", _oApplication, "IsEnabledDeleteButton")
            MyBase.BindField(ExceptionCodeTxt, "value", _oApplication, "ExceptionCode")
            MyBase.BindField(AddAssessmentbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(AddActionPlanbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveActionPlanbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveAssessmentbtn, "Enabled", _oApplication, "SetEditMode")
            MyBase.BindField(cmdEdit, "Visible", _oApplication, "NotSetEditMode")
            MyBase.BindField(cmdDelete, "Visible", _oApplication, "NotSetEditMode")
            MyBase.BindField(cmdSave, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(cmdCancel, "Visible", _oApplication, "SetEditMode")
            Dim oAgency As New Agency(True)
            ' The opt-out item shows only when all of these hold: the application is online, the
            ' user is not forced offline, the agency has notifications enabled, and the household
            ' opted in to email or SMS.
            uebNavigation.Groups("EnergyAssistance").Items("tpcOptOutNotification").Visible = (_oApplication.IsOnline AndAlso Not (oUser.ForceOffLine OrElse Not oAgency.EnableNotifications OrElse (Not _oApplication.OptInEmail AndAlso Not _oApplication.OptInSMS)))
            MyBase.BindField(AddAssessmentbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(AddActionPlanbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(RemoveActionPlanbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(RemoveAssessmentbtn, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(uBtnPrintScoreSheet, "Enabled", _oApplication, "IsOnline")
            MyBase.BindField(AddAssessmentbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(AddActionPlanbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveActionPlanbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(RemoveAssessmentbtn, "Visible", _oApplication, "SetEditMode")
            MyBase.BindField(grdProblems, "DataSource", _oApplication, "BrokenRules")
            bBound = True
        End If

        'Add oTab object to Bind Object Collection
        If Not colCurrentBindings.Contains(oTab) OrElse sTabName = "tpcmatrix" Then
            Select Case sTabName
                Case "tpchoh"
                    BindHOH()
                Case "tpcmembers"
                    BindMembers()

                Case "tpcincomecalculator"
                    BindIncomeCalculator()

                Case "tpcdwelling"
                    BindDwelling()

                Case "tpcutilities"
                    BindUtilities()

                Case "tpcmatrix", "tpcfuelmatrix"
                    BindMatrix()

                Case "tpcappstatus"
                    BindAppStatus()

                Case "tpceapclaims"
                    BindClaims()

                Case "tpcappinfo"
                    BindAppInfo()

                Case "tpcadditionalinfo"
                    BindAdditionalInfo()

                Case "tpcenergyhousing"
                    BindEnergyHousing()

                Case "tpcincome"
                    BindIncome()

                Case "tpceducation"
                    BindEducation()

                Case "tpchealth"
                    BindHealth()

                Case "tpcsubstance"
                    BindSubstance()

                Case "tpctrash"
                    BindTrashStickers()

                Case "tpcwater"
                    BindWater()

                ' This tab has nothing to bind but is still recorded as bound.
                Case "tpcwheels"

                Case "tpcappdet", "tpcappdet2"
                    BindAppDetails()

            End Select
            colCurrentBindings.Add(oTab)
        End If

        ' This runs on every call, not just when bindings are built.
        lblSubsHeatInclud.Visible = _oApplication.SubsidizedHeatIncluded
        MyBase.NotWorking()
    End Sub

    ''' <summary>
    ''' Searches only the controls placed directly on the form. A match needs the same binding
    ''' member and a reference to the same data source object.
    ''' </summary>
    Private Function FindBoundControl(ByVal sPropertyName As String, ByRef oBoundObject As Object) As Control
        Dim ctl As Control = Nothing
        Dim bind As System.Windows.Forms.Binding
        Dim bFound As Boolean = False
        Dim iCount As Integer
        For Each ctl In Me.Controls
            For iCount = ctl.DataBindings.Count - 1 To 0 Step -1
                bind = ctl.DataBindings.Item(iCount)
                If bind.BindingMemberInfo.BindingMember = sPropertyName AndAlso bind.DataSource Is oBoundObject Then
                    bFound = True : Exit For
                End If
            Next
            If bFound Then Exit For
        Next
        Return ctl
    End Function


    ''' <summary>
    ''' Navigation groups are addressed by position, so this depends on the group order in the
    ''' explorer bar. With fewer than three groups nothing changes.
    ''' </summary>
    Private Sub SetNavigationSecurity()
        If Not uebNavigation Is Nothing Then
            With uebNavigation
                If .Groups.Count >= 3 Then
                    .Groups(0).Visible = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.RetailerFunctions)
                    .Groups(1).Visible = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.StateFunctions)
                    ' Group 2 shows for users who are not state users and for super users.
                    .Groups(2).Visible = Not oUser.IsState Or oUser.IsSuperUser
                End If
            End With
        End If
    End Sub

    Private Sub ShowAudit()
        If _showAudit Then
            Try

                BindAudit()
                Me.Text = "Application Audit"
                cmdEdit.Visible = False
                cmdDelete.Visible = False
                cmdSave.Visible = True
                cmdCancel.Visible = True
                uebNavigation.Groups("Audit").Visible = True
                uebNavigation.Groups("Audit").Selected = True
                uebNavigation.Groups("Audit").Items("tpcAudit").Checked = True
                utcApp.SelectedTab = tpcAudit.Tab

            Catch oException As Exception
                Dim oEVDELINException As RIAAException = New RIAAException(oException)
                MessageBox.Show("Can not open application for auditing.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Any failure while entering audit mode closes the form rather than leave it
                ' partly set up.
                Me.Close()
            End Try

        End If
    End Sub

    Private Sub SaveAudit()

        ' The audit tab is brought forward on every save, whatever tab was showing.
        uebNavigation.Groups("Audit").Selected = True
        uebNavigation.Groups("Audit").Items("tpcAudit").Checked = True
        utcApp.SelectedTab = tpcAudit.Tab

        ' GetChanges returns Nothing when nothing was edited, and the check below covers that
        ' case.
        Dim oUpdatedAudit As AuditDS = _dsAudit.GetChanges

        If Not oUpdatedAudit Is Nothing AndAlso oUpdatedAudit.Questions.Rows.Count > 0 Then

            Dim oDetRow As AuditDS.QuestionsRow, iAgencyAnswerKey As Integer, iStateAnswerKey As Integer, iAgencyNewAnswerKey As Integer, iStateNewAnswerKey As Integer

            For Each oDetRow In oUpdatedAudit.Questions.Rows
                iAgencyAnswerKey = iAgencyNewAnswerKey = iStateAnswerKey = iStateNewAnswerKey = -1
                ' The Original version holds the answer key as loaded or as last accepted.
                ' Comparing it with the current value decides whether the answer is sent.
                iAgencyAnswerKey = oDetRow(oUpdatedAudit.Questions.AgencyQuestionAnswerKeyColumn, DataRowVersion.Original)
                iStateAnswerKey = oDetRow(oUpdatedAudit.Questions.StateQuestionAnswerKeyColumn, DataRowVersion.Original)
                iAgencyNewAnswerKey = oDetRow.AgencyQuestionAnswerKey
                iStateNewAnswerKey = oDetRow.StateQuestionAnswerKey

                ' An unchanged answer key is sent as -1, but both comments are always sent as they
                ' stand.
                RIAAWServiceProxy.oSupp.UpdQuestionsAnswered(_oApplication.ApplicationKey, _
                                                             oDetRow.QuestionKey, _
                                                             CInt(IIf(iAgencyAnswerKey = iAgencyNewAnswerKey, _
                                                                      -1, _
                                                                      oDetRow.AgencyQuestionAnswerKey)), _
                                                             CInt(IIf(iStateAnswerKey = iStateNewAnswerKey, _
                                                                      -1, _
                                                                      oDetRow.StateQuestionAnswerKey)), _
                                                             oDetRow.AgencyComment, oDetRow.StateComment)
            Next
            ' Only the Questions table is accepted, so these rows are marked saved and the next
            ' save does not resend them. Changes in other tables of _dsAudit stay pending.
            _dsAudit.Questions.AcceptChanges()

        End If
        ' The dirty flag is cleared even when no question rows had changed.
        _AuditDirty = False
    End Sub
    Private Sub BackOutFindingsCount()

        _AuditInfo.drInfo(_AuditInfo.iAgencyFindingsCountCol) = _AuditInfo.iAgencyFindingsCountOrig
        _AuditInfo.drInfo(_AuditInfo.iStateFindingsCountCol) = _AuditInfo.iStateFindingsCountOrig

    End Sub

    ''' <summary>
    ''' Returns the change to apply to a findings count when an answer moves from one answer key to
    ''' another: +1, -1 or 0.
    ''' </summary>
    Private Function AuditAnswerFindingChange(ByVal iFromQuestionAnswerKey As Integer, ByVal iToQuestionAnswerKey As Integer) As Integer
        Dim iFromFinding, iToFinding As Integer, iFindingChange As Integer
        iFromFinding = IIf(IsAuditAnswerAFinding(iFromQuestionAnswerKey), 1, -1)
        iToFinding = IIf(IsAuditAnswerAFinding(iToQuestionAnswerKey), 1, -1)
        ' Both inputs are 1 or -1, so Xor is nonzero only when they differ. Moving from a
        ' non-finding (-1) to a finding (1) gives 1 Xor -1 = -2, so the result is 1. The reverse
        ' gives -1, and no change in finding status gives 0.
        iFindingChange = IIf(iFromFinding Xor iToFinding, _
                             iToFinding, _
                             0)

        Return iFindingChange
    End Function
    Private Function IsAuditAnswerAFinding(ByVal iQuestionAnswerKey As Integer) As Boolean
        ' An answer key with no matching QuestionAnswers row, such as -1, counts as not a finding.
        Dim oRows() As AuditDS.QuestionAnswersRow = _dsAudit.QuestionAnswers.Select("IsPositive = " & False & " AND QuestionAnswerKey = " & iQuestionAnswerKey)
        Return oRows.Length > 0
    End Function
    ''' <summary>
    ''' Band 1 holds the question rows, and the state columns are placed ahead of the agency
    ''' columns.
    ''' </summary>
    Private Sub SetAuditGridColPos()
        grdAuditQuestions.BeginUpdate()
        With grdAuditQuestions.DisplayLayout.Bands(1)
            .Columns("QuestionNumber").Header.VisiblePosition = 0
            .Columns("QuestionText").Header.VisiblePosition = 1
            .Columns("StateQuestionAnswerKey").Header.VisiblePosition = 2
            .Columns("StateAnswer").Header.VisiblePosition = 3
            .Columns("AgencyQuestionAnswerKey").Header.VisiblePosition = 4
            .Columns("AgencyAnswer").Header.VisiblePosition = 5
        End With
        grdAuditQuestions.EndUpdate()
    End Sub

    Private Sub SetAuditGridActivation()
        grdAuditQuestions.BeginUpdate()
        With grdAuditQuestions.DisplayLayout.Bands(1)
            ' Editable key columns show only while that side's audit is not completed. After that,
            ' the read-only answer column takes their place. A state super user sees both the
            ' state and the agency key columns.
            .Columns("StateQuestionAnswerKey").Hidden = Not (oUser.IsState AndAlso Not _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
            ' Users who are not state users never see the state answer.
            .Columns("StateAnswer").Hidden = Not (oUser.IsState AndAlso _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
            .Columns("AgencyQuestionAnswerKey").Hidden = Not ((Not oUser.IsState OrElse oUser.IsSuperUser) AndAlso Not _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
            ' State users who are not super users always see the agency answer. Agency-side users
            ' see it only once the agency audit is completed.
            .Columns("AgencyAnswer").Hidden = Not (Not (Not oUser.IsState OrElse oUser.IsSuperUser) OrElse _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))
        End With
        grdAuditQuestions.EndUpdate()
        ' The comment read-only flags follow the same rules as the key columns. They are applied
        ' when a question row becomes active.
        _AuditStateQuestionCommentReadOnly = Not (oUser.IsState AndAlso Not _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
        _AuditAgencyQuestionCommentReadOnly = Not ((Not oUser.IsState OrElse oUser.IsSuperUser) AndAlso Not _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol))

    End Sub

    Private Sub SetAuditQuestionCommentsActivation()

        ' Only band 1 rows wrap an AuditDS.QuestionsRow. On any other band both comment boxes are
        ' emptied and locked.
        If grdAuditQuestions.ActiveRow.Band.Index = 1 Then
            Dim sQuestionNumber As String
            sQuestionNumber = (DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow)).QuestionNumber
            lblAuditStateQuestionComment.Text = String.Format("State Question {0} Comment", sQuestionNumber)
            ' Old bindings are cleared first so the box is not left bound to the previously active
            ' question as well.
            txtAuditStateQuestionComment.DataBindings.Clear()
            txtAuditStateQuestionComment.ReadOnly = _AuditStateQuestionCommentReadOnly
            MyBase.BindField(txtAuditStateQuestionComment, "Text", DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow), "StateComment")
            lblAuditAgencyQuestionComment.Text = String.Format("Agency Question {0} Comment", sQuestionNumber)
            txtAuditAgencyQuestionComment.DataBindings.Clear()
            txtAuditAgencyQuestionComment.ReadOnly = _AuditAgencyQuestionCommentReadOnly
            MyBase.BindField(txtAuditAgencyQuestionComment, "Text", DirectCast(DirectCast(grdAuditQuestions.ActiveRow.ListObject, DataRowView).Row, AuditDS.QuestionsRow), "AgencyComment")
        Else
            lblAuditStateQuestionComment.Text = "State Question Comment"
            txtAuditStateQuestionComment.DataBindings.Clear()
            txtAuditStateQuestionComment.Text = ""
            txtAuditStateQuestionComment.ReadOnly = True
            lblAuditAgencyQuestionComment.Text = "Agency Question Comment"
            txtAuditAgencyQuestionComment.DataBindings.Clear()
            txtAuditAgencyQuestionComment.Text = ""
            txtAuditAgencyQuestionComment.ReadOnly = True

        End If

    End Sub

#End Region

End Class
