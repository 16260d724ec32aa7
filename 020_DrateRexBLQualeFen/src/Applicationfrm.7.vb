Imports EVDELIN.Analysis
Imports EVDELIN.Analysis.ValidationReport
Imports System.Drawing.Printing
Imports System.IO
Imports EVDELIN.Windows.ReportViewer
Imports Infragistics.Documents.Excel
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports ReportLogic
Imports ReportFrms
Imports Microsoft.Reporting.WinForms
Imports ReportLogic.WSAPIService
Imports EVDELIN.Disbursement
Imports Infragistics.Win.Misc
Imports Utils
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.CymeNia

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

    Private Sub Applicationfrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            'set window focus
            Me.cmdCancel.Focus()


            'validate app
            If Not _oApplication Is Nothing Then
                ' Closing is refused while validation runs, so the object is not torn down
                ' mid-check.
                If _oApplication.Validating Then
                    System.Windows.Forms.MessageBox.Show("Unable to close the form.  The application is validating.  Please wait a few seconds and try again.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    e.Cancel = True
                    Exit Sub
                End If

                Dim msgResult As System.Windows.Forms.DialogResult
                If _oApplication.HasChanges Then
                    'there are unsaved changes 
                    msgResult = System.Windows.Forms.MessageBox.Show("Changes have been made to this application.  Do you want to save these changes?", "EVDELIN", _
                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    ' Working is called only after the prompt is answered, so the busy state does
                    ' not cover the dialog.
                    Working()
                    Select Case msgResult
                        Case System.Windows.Forms.DialogResult.Yes
                            If _oApplication.IsSharedEnabled Then
                                Call SaveApplication()
                            End If

                            'save audit
                            If _showAudit Then SaveAudit()
                        Case System.Windows.Forms.DialogResult.No
                            ' Declining to save still has to undo the findings counts, which were
                            ' adjusted as each answer changed.
                            If _showAudit Then BackOutFindingsCount()
                        Case System.Windows.Forms.DialogResult.Cancel
                            e.Cancel = True
                            Exit Sub
                    End Select
                End If
            End If

        Catch ex As RIAAInformationException
            ' A halting error keeps the form open. A non-halting one is only shown, and the close
            ' goes ahead.
            If ex.Halt Then
                System.Windows.Forms.MessageBox.Show("Unable to save the application. The close has been canceled. The following problems were found. " & vbCrLf & vbCrLf & ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)
                e.Cancel = True
            Else
                System.Windows.Forms.MessageBox.Show(ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)
            End If
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub

    Private Sub Applicationfrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Working()

            'bind the defaults
            With Me.uceClaimAmount
                ' The mask allows a negative sign and amounts up to 999,999.99, for example
                ' "$-1,250.00".
                .MaskInput = "$-nnn,nnn.nn"
                .FormatString = "$#,##0.00;$-#,##0.00"
            End With



            ' The single visible column is sized to the combo so the dropdown matches the
            ' control's width.
            Me.cboRace.DisplayLayout.Bands(0).Columns(0).Width = Me.cboRace.Width
            Me.cboGender.DisplayLayout.Bands(0).Columns(0).Width = Me.cboGender.Width

            ' The county combo shows its third column (index 2) at full width.
            Me.cboCounty.DisplayLayout.Bands(0).Columns(2).Width = Me.cboCounty.Width

            'dropdown
            If _oApplication.HOH.Race2 = 0 Then
                Me.cboRace.SelectedRow = Nothing
            End If

            If _oApplication.HOH.Gender = vbNullString Then
                Me.cboGender.SelectedRow = Nothing
            End If

            'set form size
            Me.Width = 995
            Me.Height = 697

            Call ShowAudit()

            ' The year is taken once at load, so a form left open past New Year keeps the old
            ' limit.
            YearBuiltNE.MaxValue = Today.Year
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim sTag As String = ""
        Try
            Working()

            oUser.ChangeAppStatus(Me, "Saving this Application")

            'save the application
            If _oApplication.IsSharedEnabled Then
                Call SaveApplication()
            End If

        Catch ex As RIAAInformationException
            If ex.Halt Then
                System.Windows.Forms.MessageBox.Show(ex.Message, ex.Header, MessageBoxButtons.OK, ex.Icon)

            Else
                ' A RIAAInformationException without Halt is how SaveApplication reports a
                ' successful save. The audit save, the notification prompt and the success dialog
                ' all hang off this branch.
                Dim sMsg As String = ex.Message

                'save the audit
                If _showAudit Then
                    Call SaveAudit()
                    sMsg &= vbCrLf & "The audit answers were successfully saved to the central server."
                End If

                ' The notification offer only appears for applications saved as Incomplete, and
                ' only if the agency has notifications enabled.
                If _oApplication.EAPStatus = _oApplication.Codes.KeyByInternalID(CodesDB.EAPStatus.Incomplete) Then
                    If _Agency.EnableNotifications Then
                        If System.Windows.Forms.MessageBox.Show("Would you like to send a notification?", _
                            "Notify", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                            oSupp.IncompleteApplicationNotificationInsert(_oApplication.ApplicationKey)

                        End If
                    End If
                End If

                Dim sf As New SuccessfulSaveFrm(ex.Header, sMsg)
                ' Answering No on the success dialog closes the screen. Any other result keeps it
                ' open for more work.
                If sf.ShowDialog = Windows.Forms.DialogResult.No Then
                    Me.Close()
                Else
                    ' CheckedItem or its Tag may be Nothing; in that case sTag stays empty and no
                    ' claim row is activated.
                    Try
                        sTag = uebNavigation.CheckedItem().Tag.tolower
                    Catch
                        sTag = ""
                    End Try
                    ' With And rather than AndAlso, Claims.Count is read even when another tab is
                    ' selected.
                    If sTag = "tpceapclaims" And _oApplication.Claims.Count > 0 Then
                        Me.grdClaims.ActiveRow = Me.grdClaims.Rows(0)
                    End If
                End If


                ' Need to clear bindings on screen so they don't override the current field information
                _bForceClearBindings = True

                'Throwing an Error needs to not bind tab information since this can also thrown on spatila data
                BindTab(Me.utcApp.SelectedTab.TabPage)
                BindField(Me.grdProblems, "DataSource", Me._oApplication, "BrokenRules")

            End If

        Catch ex As ConcurrencyException
            ' A concurrency failure is either a newer edit or a deleted record. Only the first can
            ' be reloaded.
            If Not ex.IsDeleted Then
                Dim msgResult As System.Windows.Forms.DialogResult

                msgResult = System.Windows.Forms.MessageBox.Show("The application has been changed since you made your changes. Your changes cannot be saved." & vbCrLf & _
                                                       "Would you like to reload this application? (Clicking 'No' will result in the application screen closing)", "Concurrency Error", _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                If msgResult = Windows.Forms.DialogResult.No Then 'Close App Screen
                    Me.Close()
                Else ' Reload Application then force BindClear
                    ' Reloading replaces the user's unsaved changes with the stored version.
                    Call LoadApp(_oApplication.ApplicationKey)

                    ' Need to clear bindings on screen so they don't override the current field information
                    _bForceClearBindings = True

                    'Throwing an Error needs to not bind tab information since this can also thrown on spatila data
                    BindTab(Me.utcApp.SelectedTab.TabPage)

                    BindField(Me.grdProblems, "DataSource", Me._oApplication, "BrokenRules")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("The application has been deleted. Your changes cannot be saved." & vbCrLf & _
                                                "The application screen will now close.", "Concurrency Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()

            oUser.ChangeAppStatus(Me, "")

            ' Need to focus off of the SaveButton so the Tabs are triggered properly, only when a button is not focused is the Tab events triggered
            Me.cmdEdit.Focus()
            ' Print is turned back on whatever the save result. Edit mode turns it off.
            Me.uebNavigation.Groups.Item("Print").Enabled = True

        End Try
    End Sub

    Private Sub _oApplication_InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object) Handles _oApplication.InvalidPropertyValue
        Try
            System.Windows.Forms.MessageBox.Show(sMessage, "Invalid Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub txtEducation_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEducation.Validating
        ' More than 18 school years is rejected, and e.Cancel keeps focus in the field.
        If Me.txtEducation.Value > 18 Then
            System.Windows.Forms.MessageBox.Show("School Years Completed cannot be greater than 18.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True

        End If
    End Sub

    Private Sub txtMembEducation_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMembEducation.Validating
        If Me.txtMembEducation.Value > 18 Then
            System.Windows.Forms.MessageBox.Show("School Years Completed cannot be greater than 18.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True

        End If
    End Sub


    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Working()
            ' Edit mode is turned on before the tab change and claim enabling, which depend on it.
            _oApplication.SetEditMode = True
            _oApplication.ApplicationMarkDirty()
            Call ChangeTab()
            Call BindClaimsEnabled()

            ' Printing is disabled while editing, so unsaved data is not printed.
            Me.uebNavigation.Groups.Item("Print").Enabled = False

        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            'I don't believe we need this but leaving it here for now for reversability
            ActiveMaskValidate = _oApplication.SetEditMode

            Call NotWorking()
        End Try
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Working()
            ' While the audit is shown, only unsaved audit changes prompt. Application changes are
            ' dropped without asking.
            If (_oApplication.HasChanges Or _oApplication.IsNew) AndAlso Not _showAudit Then
                If System.Windows.Forms.MessageBox.Show("Are you sure you want you cancel these changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' HasChanges is cleared so that the Closing handler does not ask to save
                    ' again.
                    _oApplication.HasChanges = False
                Else
                    Exit Sub
                End If
            ElseIf _showAudit AndAlso _AuditDirty Then
                If System.Windows.Forms.MessageBox.Show("Are you sure you want you cancel these changes?", "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    _AuditDirty = False
                    ' Counts were updated live, so cancelling must reverse them along with
                    ' clearing the dirty flag.
                    Call BackOutFindingsCount()
                Else
                    Exit Sub
                End If
            End If
            ' The business object is closed before the form. The HasChanges reset above keeps
            ' Closing from prompting.
            _oApplication.Close()

            Me.Close()


        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub


    Private Sub cmdDelete_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim msg As String = ""
        Try

            ' Deleting is refused during validation, the same rule the Closing handler applies.
            If _oApplication.Validating Then
                System.Windows.Forms.MessageBox.Show("Unabled to delete this application.  The application is validating.  Please wait a few seconds and try again.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Working()

            'delete checks
            _oApplication.DeleteChecks()

            ' The transmittal warning is put in front of the confirmation text, not shown as a
            ' separate dialog.
            If _oApplication.Claims.HasClaimsOnTransmittal Then msg = "WARNING: This application has claims on transmittals" & vbCrLf & vbCrLf
            msg &= "Are you sure you want to delete this application?"

            If System.Windows.Forms.MessageBox.Show(msg, "EVDELIN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                _oApplication.Delete()

                'send application deleted message
                oUser.SendMessage(Me, New MsgApplicationDeleted)

                Me.Close()
            End If

        Catch ex As RIAAInformationException
            ' Information errors here, including those from DeleteChecks, are shown as errors, and
            ' the delete does not happen.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Call NotWorking()
        End Try
    End Sub


    Private Sub txtEducation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEducation.GotFocus
        Me.txtEducation.SelectAll()
    End Sub

    Private Sub nedCongDist_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nedCongDist.GotFocus
        Me.nedCongDist.SelectAll()
    End Sub

    Private Sub txtMembEducation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMembEducation.GotFocus
        Me.txtMembEducation.SelectAll()
    End Sub


    Private Sub Applicationfrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' New applications start with the cursor on the house number.
        If _oApplication.IsNew Then
            Me.txtHouseNmbr.SelectAll()
            Me.txtHouseNmbr.Focus()
        End If

    End Sub

    Private Sub txtDteApplication_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDteApplication.GotFocus
        Me.txtDteApplication.SelectAll()
    End Sub


    Private Sub grdAuditQuestions_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdAuditQuestions.InitializeRow
        ' Rows are expanded so the answer rows under each question are visible without clicking.
        e.Row.ExpandAll()

        'Only set up the answer dropdowns while the audit tab is not yet bound, for each row within the answers band
        If _AuditBound = False AndAlso e.Row.Band.Index = 1 Then

            Dim dtb As New AuditDS.QuestionAnswersDataTable
            Dim drArray() As DataRow
            Dim dr As DataRow
            drArray = _dsAudit.QuestionAnswers.Select("QuestionKey = " & e.Row.Cells("QuestionKey").Value)
            If drArray.Length > 0 Then
                For Each dr In drArray
                    dtb.ImportRow(dr)
                Next
            End If
            'Add Blank Answer
            dtb.AddQuestionAnswersRow(Nothing, Nothing, Nothing, Nothing, Nothing)
            ' AcceptChanges marks the copied and blank rows as unchanged, so this lookup table
            ' never looks edited.
            dtb.AcceptChanges()


            Dim cbo As New Infragistics.Win.UltraWinGrid.UltraCombo
            ' Every answer row adds two UltraCombos to the form's Controls, so the control count
            ' grows with the number of questions.
            Me.Controls.Add(cbo)
            cbo.DataSource = dtb
            cbo.DisplayMember = "Answer"
            cbo.ValueMember = "QuestionAnswerKey"
            cbo.DisplayLayout.Bands(0).ColHeadersVisible = False
            For Each col As UltraGridColumn In cbo.DisplayLayout.Bands(0).Columns
                If col.Key <> "Answer" Then
                    col.Hidden = True
                Else
                    col.Width = 120
                End If
            Next

            With e.Row.Cells("StateQuestionAnswerKey")
                .EditorControl = cbo
                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End With


            Dim cboAAnswers As New Infragistics.Win.UltraWinGrid.UltraCombo
            Me.Controls.Add(cboAAnswers)
            If e.Row.Cells("StateOnly").Value = False Then
                ' The agency combo shares the same answer table as the state combo.
                cboAAnswers.DataSource = dtb
                cboAAnswers.DisplayMember = "Answer"
                cboAAnswers.ValueMember = "QuestionAnswerKey"
                cboAAnswers.DisplayLayout.Bands(0).ColHeadersVisible = False
            Else
                ' State-only questions get one blank option (key 0) for the agency answer, and the
                ' agency cell is locked.
                Dim dtbEmpty As New DataTable
                Dim dcKey As New DataColumn("QuestionAnswerKey", GetType(Integer))
                Dim dcAns As New DataColumn("Answer", GetType(String))
                dtbEmpty.Columns.Add(dcKey)
                dtbEmpty.Columns.Add(dcAns)
                dtbEmpty.Rows.Add(0, "")

                cboAAnswers.DataSource = dtbEmpty
                cboAAnswers.DisplayMember = "Answer"
                cboAAnswers.ValueMember = "QuestionAnswerKey"
                cboAAnswers.DisplayLayout.Bands(0).ColHeadersVisible = False

                e.Row.Cells("AgencyQuestionAnswerKey").Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            End If

            For Each col As UltraGridColumn In cboAAnswers.DisplayLayout.Bands(0).Columns
                If col.Key <> "Answer" Then
                    col.Hidden = True
                Else
                    col.Width = 120
                End If
            Next

            With e.Row.Cells("AgencyQuestionAnswerKey")
                .EditorControl = cboAAnswers
                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End With
        End If
    End Sub


    Private Sub chkAuditStateComplete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuditStateComplete.CheckedChanged
        If Not _AuditDirty Then
            ' The stored flag is compared first so that the echo event from the next two lines
            ' does nothing. WinForms only raises CheckedChanged when the value actually changes.
            If _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) <> chkAuditStateComplete.Checked Then
                _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) = chkAuditStateComplete.Checked
                chkAuditStateComplete.Checked = CBool(_AuditInfo.drInfo(_AuditInfo.iStateCompletedCol))
                SetAuditGridActivation()
                SetAuditQuestionCommentsActivation()

                _AuditInfo(_AuditInfo.iStateUserCol) = IIf(_AuditInfo(_AuditInfo.iStateCompletedCol), oUser.FullName, "")
                ' Unchecking clears the user and stores 1900-01-01 as the "no date" value rather
                ' than a null.
                _AuditInfo(_AuditInfo.iStateAuditDateCol) = IIf(_AuditInfo(_AuditInfo.iStateCompletedCol), Now, New Date(1900, 1, 1))

                SetAuditStatusTabInfo()
            End If
        Else
            ' Flipping the box back raises CheckedChanged again. The stored completion flag is
            ' left unchanged until the audit answers are saved.
            chkAuditStateComplete.Checked = Not chkAuditStateComplete.Checked
            MsgBox("There are unsaved changes, please save the changes first.", MsgBoxStyle.Exclamation, "EVDELIN")
        End If
    End Sub

    Private Sub chkAuditAgencyComplete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuditAgencyComplete.CheckedChanged
        If Not _AuditDirty Then
            If _AuditInfo(_AuditInfo.iAgencyCompletedCol) <> chkAuditAgencyComplete.Checked Then
                _AuditInfo(_AuditInfo.iAgencyCompletedCol) = chkAuditAgencyComplete.Checked
                chkAuditAgencyComplete.Checked = CBool(_AuditInfo(_AuditInfo.iAgencyCompletedCol))
                SetAuditGridActivation()
                SetAuditQuestionCommentsActivation()

                _AuditInfo(_AuditInfo.iAgencyUserCol) = IIf(_AuditInfo(_AuditInfo.iAgencyCompletedCol), oUser.FullName, "")
                ' Same as the state box: completing stamps the current user and time, and
                ' unchecking resets them to blank and 1900-01-01.
                _AuditInfo(_AuditInfo.iAgencyAuditDateCol) = IIf(_AuditInfo(_AuditInfo.iAgencyCompletedCol), Now, New Date(1900, 1, 1))

                SetAuditStatusTabInfo()
            End If
        Else
            chkAuditAgencyComplete.Checked = Not chkAuditAgencyComplete.Checked
            MsgBox("There are unsaved changes, please save the changes first.", MsgBoxStyle.Exclamation, "EVDELIN")
        End If
    End Sub

    Private Sub _dtAuditQuestions_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _dtAuditQuestions.ColumnChanging
        ' Until the audit is bound, value changes come from loading the data. These must not move
        ' the findings counts or mark the audit dirty.
        If _AuditBound Then
            Select Case e.Column.ColumnName
                Case "AgencyQuestionAnswerKey", "StateQuestionAnswerKey"
                    If e.Row(e.Column) <> e.ProposedValue Then
                        ' IIf evaluates both column indexes. Only the agency or state findings
                        ' column is chosen, based on which answer changed.
                        Dim iFindingsCol As Integer = IIf(e.Column.ColumnName = "AgencyQuestionAnswerKey", _AuditInfo.iAgencyFindingsCountCol, _AuditInfo.iStateFindingsCountCol)
                        ' Findings counts are kept as a running total: the delta for going from
                        ' the old answer to the proposed one is added at once. Discard paths
                        ' therefore have to call BackOutFindingsCount, because _AuditInfo already
                        ' holds the changed counts.
                        _AuditInfo.drInfo(iFindingsCol) += AuditAnswerFindingChange(e.Row.Item(e.Column), e.ProposedValue)

                        ' 31136 Updating Audit answers were getting out of ane when answers were deleted
                        _AuditDirty = True
                        ' This flag carries the answer change from ColumnChanging to
                        ' ColumnChanged. PopulateAnswers then runs after the new value is
                        ' committed to the row.
                        _AuditAnswersDirty = True
                    End If
                Case "AgencyComment", "StateComment"
                    _AuditDirty = True
                Case Else
                    'do nothing
            End Select
        End If

    End Sub

    Private Sub _dtAuditQuestions_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _dtAuditQuestions.ColumnChanged
        If _AuditAnswersDirty Then
            ' The flag is reset before PopulateAnswers so that row changes made inside it don't
            ' trigger it again.
            _AuditAnswersDirty = False
            PopulateAnswers(CType(e.Row, AuditDS.QuestionsRow))
        End If
    End Sub

    Private Sub grdAuditQuestions_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdAuditQuestions.AfterRowActivate
        SetAuditQuestionCommentsActivation()
    End Sub

    ''' <summary>
    ''' The dataview filter makes the grid raise data errors; cancelling them stops the grid from
    ''' showing an error dialog.
    ''' </summary>
    Private Sub grdAuditQuestions_Error(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ErrorEventArgs) Handles grdAuditQuestions.Error
        'Undo the Error, so the grid doesn't displlay a data error.
        'The data error is raised from the dataview filter.
        e.Cancel = True

    End Sub

End Class
