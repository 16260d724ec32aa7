' Maintains a three-level grid of audit question categories, questions and answers for the current
' user's agency. Loading pulls three compressed tables from the service proxy, merges them into
' AuditDS1 and then locks grid cells according to whether the user is a state user and whether
' each question is state-owned. Grid events number new rows, block deleting locked rows and derive
' display columns. SaveRows sends the pending changes in a fixed order: answer deletions, question
' deletions, question inserts and updates, then answer inserts and updates. It then rebinds the
' grid and restores the scroll position.
Imports System.Security.Principal
Imports DrateRex.BL.RenvaTor
Imports DrateRex.BL.AlleRix

Public Class AuditAdminFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Identity of the current thread's principal, cast to RIAAIdentity. Its IsState, IsSuperUser
    ''' and AgencyKey values drive the queries, the layout, new-row defaults and cell locking.
    ''' </summary>
    Private oUser As DrateRex.BL.Security.RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity()
    ''' <summary>
    ''' Supplies the AgencyKey passed to the question and answer queries in Initialize.
    ''' </summary>
    Private _oAgency As New Agency(True)

    ''' <summary>
    ''' Set when SaveRows fails. Once true, closing the form skips the save prompt, so the error
    ''' close in SaveRows does not ask to save again.
    ''' </summary>
    Private _bError As Boolean = False
    ''' <summary>
    ''' Stays false until Initialize finishes, so BeforeCellUpdate ignores the values written while
    ''' the grid binds.
    ''' </summary>
    Private _bFormLoaded As Boolean = False

    ''' <summary>
    ''' Indexed by band - 1 in AfterRowInsert: questions (band 1) are numbered within their
    ''' QuestionCategoryKey, and answers (band 2) within their QuestionKey.
    ''' </summary>
    Private Key() As String = {"QuestionCategoryKey", "QuestionKey", "QuestionAnswerKey"}

#End Region

#Region "Form Internals"

    Private Sub AuditAdminFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize()
        _bFormLoaded = True
    End Sub

    ''' <summary>
    ''' Must run before any other grid work, because SetRowEditStatus and the band layout need the
    ''' merged data and the added DeactivateOnly column to exist.
    ''' </summary>
    Private Sub Initialize()
        Dim ret() As Byte

        ret = DrateRex.BL.CymeNia. _
                        RIAAWServiceProxy.oSupp.GetAuditQuestionCategories()
        ' Each service call returns a compressed DataSet as a byte array, and only its first table
        ' is used. That table is renamed so that Merge maps it onto the AuditDS1 table of the same
        ' name.
        Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(ret)
        Dim dtQuestionCategories As DataTable = ds.Tables(0)
        dtQuestionCategories.TableName = "QuestionCategories"

        ret = DrateRex.BL.CymeNia. _
                       RIAAWServiceProxy.oSupp.GetAuditQuestions(_oAgency.AgencyKey, oUser.IsState, False)
        ds = Normetra.Utils.Compression.DecompressDataSet(ret)
        Dim dtQuestions As DataTable = ds.Tables(0)
        dtQuestions.TableName = "Questions"

        ret = DrateRex.BL.CymeNia. _
                     RIAAWServiceProxy.oSupp.GetAuditQuestionAnswers(_oAgency.AgencyKey, oUser.IsState, False)
        Dim dtQuestionAnswers As DataTable = Normetra.Utils.Compression.DecompressDataSet(ret).Tables(0)
        dtQuestionAnswers.TableName = "QuestionAnswers"

        ' A question gets DeactivateOnly = True when any of its answers carries DeactivateOnly =
        ' True. Such questions are later locked against editing and deletion and can only be
        ' switched active or inactive. The string default "False" is converted to the Boolean
        ' column type.
        Dim colDeactivate As New DataColumn("DeactivateOnly", GetType(Boolean))
        colDeactivate.DefaultValue = "False"
        dtQuestions.Columns.Add(colDeactivate)
        Dim drDeactivateOnlyAnswers() As DataRow
        For Each dr As DataRow In dtQuestions.Rows
            ' Builds a filter such as "QuestionKey = 12 AND DeactivateOnly = True" for each
            ' question row.
            drDeactivateOnlyAnswers = dtQuestionAnswers.Select(AuditDS1.QuestionAnswers.QuestionKeyColumn.ColumnName & " = " & _
                                           dr(AuditDS1.QuestionAnswers.QuestionKeyColumn.ColumnName) & _
                                           " AND DeactivateOnly = " & True)
            If Not drDeactivateOnlyAnswers Is Nothing AndAlso drDeactivateOnlyAnswers.Length > 0 Then
                dr("DeactivateOnly") = True
            End If
        Next

        AuditDS1.Merge(dtQuestionCategories)
        AuditDS1.Merge(dtQuestions)
        AuditDS1.Merge(dtQuestionAnswers)
        ' Marks the loaded rows as unchanged, so HasChanges only reports edits the user makes
        ' afterwards.
        AuditDS1.AcceptChanges()

        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand = Me.grdQuestions.DisplayLayout.Bands(1)
        band.ColHeadersVisible = False
        band.Columns("ListOrder").RowLayoutColumnInfo.PreferredCellSize = New Size(31, 0)
        band.Columns("StateOrAgency").RowLayoutColumnInfo.PreferredCellSize = New Size(27, 0)
        band.Columns("SortOrder").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        band.Columns("SortOrder").Hidden = True
        band.Columns("DeactivateOnly").Hidden = True
        ' Agency users never see the state-only columns, so the question text takes the freed
        ' width (572 instead of 478).
        If Not oUser.IsState Then
            band.Columns("QuestionText").RowLayoutColumnInfo.PreferredCellSize = New Size(572, 0)
            band.Columns("StateOnlyLbl").Hidden = True
            band.Columns("StateOnly").Hidden = True
        Else
            band.Columns("QuestionText").RowLayoutColumnInfo.PreferredCellSize = New Size(478, 0)
            band.Columns("StateOnly").RowLayoutColumnInfo.PreferredCellSize = New Size(39, 0)
            band.Columns("IsActive").RowLayoutColumnInfo.PreferredCellSize = New Size(40, 0)
            band.Columns("ListOrder").RowLayoutColumnInfo.PreferredCellSize = New Size(31, 0)
            band.Columns("StateOnlyLbl").RowLayoutColumnInfo.PreferredCellSize = New Size(56, 0)
        End If
        band = Nothing

        ' Band 2 holds the answers, and their own DeactivateOnly flag is kept out of view here
        ' too.
        Me.grdQuestions.DisplayLayout.Bands(2).Columns("DeactivateOnly").Hidden = True

        SetRowEditStatus()
    End Sub

    Private Sub AuditAdminFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Prompts only when there are unsaved changes and no earlier save has failed. Choosing
        ' Cancel keeps the form open.
        If Not (AuditDS1.HasChanges() And Not _bError) Then
            Return
        End If

        Select Case MessageBox.Show("Do you want to save the changes to that you made?", _
                                        "RIAA", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes
                SaveRows()
            Case Windows.Forms.DialogResult.Cancel
                e.Cancel = True
        End Select

    End Sub

    Private Sub grdQuestions_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdQuestions.InitializeRow
        ' Expanding every row as it initializes keeps all categories, questions and answers
        ' visible at once.
        e.Row.ExpandAll()

        If e.Row.Band.Index = 1 Then
            ' An AgencyKey of 0 marks a state question. SortOrder puts state questions ahead of
            ' agency ones. For example, a state question with ListOrder 3 gets SortOrder 3, while
            ' an agency question with ListOrder 3 gets 1003.
            Dim bState As Boolean = IIf(e.Row.Cells("AgencyKey").Value = 0, True, False)
            e.Row.Cells("StateOrAgency").Value = IIf(bState, "St", "Ag")
            e.Row.Cells("SortOrder").Value = e.Row.Cells("ListOrder").Value + IIf(bState, 0, 1000)
        End If
    End Sub

    ''' <summary>
    ''' Cancelling applies to the whole batch, so one locked row in the selection stops every
    ''' deletion. A question is locked by its own DeactivateOnly flag, and an answer by its parent
    ''' question's flag.
    ''' </summary>
    Private Sub grdQuestions_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles grdQuestions.BeforeRowsDeleted
        For Each delRow As Infragistics.Win.UltraWinGrid.UltraGridRow In e.Rows
        ' A row not saved yet, such as an answer left without text, can always be removed.
        If CType(delRow.ListObject, DataRowView).Row.RowState = DataRowState.Added Then Continue For
        If delRow.Band.Index = 1 Then
            If delRow.Cells("DeactivateOnly").Value Then
                e.Cancel = True
            End If
        ElseIf delRow.Band.Index = 2 Then
            If delRow.ParentRow.Cells("DeactivateOnly").Value Then
                e.Cancel = True
            End If
        End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a new question or answer the next ListOrder among its siblings. For example, if a
    ''' category's agency questions have ListOrder 2 and 5, a new agency question gets 6, and a new
    ''' row with no siblings gets 1.
    ''' </summary>
    Private Sub grdQuestions_AfterRowInsert(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles grdQuestions.AfterRowInsert
        Dim band As Integer = e.Row.Band.Index
        If band = 1 Or band = 2 Then
            Dim field As String = Key(band - 1)
            ' State users number new questions only among state questions (AgencyKey = 0), and
            ' others only among agency questions. Answers need no agency filter.
            Dim agencyClause As String = CStr(IIf(band = 1 And oUser.IsState, " AND AgencyKey = 0", _
                                              IIf(band = 1, " AND AgencyKey > 0", "")))
            ' Reads the AuditDS1 table at the same index as the band and takes the highest
            ' ListOrder first.
            Dim lastBandSorted() As DataRow = AuditDS1.Tables(band). _
                Select(field & " = " & e.Row.Cells(field).Value & agencyClause, "ListOrder DESC")
            If lastBandSorted.Length > 0 Then
                e.Row.Cells("ListOrder").Value = lastBandSorted(0)("ListOrder") + 1
            Else
                e.Row.Cells("ListOrder").Value = 1
            End If
        End If

        If e.Row.Band.Index = 1 Then
            ' A question added by an agency user is stamped with that user's agency. A question
            ' added by a state user keeps the AgencyKey it was given by default.
            If Not oUser.IsState Then
                e.Row.Cells("StateOrAgency").Value = "Ag"
                e.Row.Cells("AgencyKey").Value = oUser.AgencyKey

            Else
                e.Row.Cells("StateOrAgency").Value = "St"
            End If
        End If
    End Sub

    Private Sub grdQuestions_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles grdQuestions.BeforeCellUpdate
        If Not _bFormLoaded Then Return
        ' Rejects non-numeric entries for a question's ListOrder, because InitializeRow adds that
        ' value to a number to build SortOrder.
        If e.Cell.Band.Index = 1 AndAlso e.Cell.Column.Key = "ListOrder" Then
            If Not IsNumeric(e.NewValue) Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If AuditDS1.HasChanges() Then
            SaveRows()
        End If
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If AuditDS1.HasChanges() Then
            SaveRows()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order matters. Answers are deleted before their questions, and questions are added
    ''' before answers so that new answers can refer to the keys the server issues. Any exception
    ''' sets _bError, shows a message and closes the form.
    ''' </summary>
    Private Sub SaveRows()
        Dim UpdDs As AuditDS
        Try
            Working()

            ' Deletes answers left without text before the changes are collected, so they are
            ' never sent.
            CheckAnswers()

            UpdDs = AuditDS1.GetChanges
            ' Nothing is left to send when the blank answers were the only changes.
            If UpdDs Is Nothing Then Return
            If UpdDs.QuestionAnswers.Rows.Count > 0 Then
                ' Delete the Question Answers First
                For Each dr As AuditDS.QuestionAnswersRow In UpdDs.QuestionAnswers.Rows
                    ' Deleted rows only hold their Original version, so the key is read from that
                    ' version.
                    If dr.RowState = DataRowState.Deleted Then
                        CymeNia.RIAAWServiceProxy. _
                            DelAuditQuestionAnswers(CInt(dr.Item(UpdDs.QuestionAnswers.QuestionAnswerKeyColumn, DataRowVersion.Original)))
                    End If
                Next
            End If

            If UpdDs.Questions.Rows.Count > 0 Then
                ' Delete Questions Second
                For Each dr As AuditDS.QuestionsRow In UpdDs.Questions
                    If dr.RowState = DataRowState.Deleted Then
                        CymeNia.RIAAWServiceProxy.DelAuditQuestions(CInt(dr.Item(UpdDs.Questions.QuestionKeyColumn, _
                                                                                                DataRowVersion.Original)))
                    End If
                Next
            End If

            Dim newId As Integer
            Dim oldId As Integer
            If UpdDs.Questions.Rows.Count > 0 Then
                ' Add or Update Questions
                For Each dr As AuditDS.QuestionsRow In UpdDs.Questions
                    Select Case dr.RowState
                        Case DataRowState.Added
                            ' A new row carries a temporary key until the server returns the real
                            ' one. That key is written to the change copy and also to the matching
                            ' row in AuditDS1, found by the temporary key.
                            oldId = dr.QuestionKey
                            newId = CymeNia.RIAAWServiceProxy.AddAuditQuestions(dr.QuestionCategoryKey, _
                                                                     dr.QuestionText, dr.AgencyKey, dr.StateOnly, dr.IsActive, dr.ListOrder)
                            dr.QuestionKey = newId
                            Dim rows() As AuditDS.QuestionsRow
                            rows = AuditDS1.Questions.Select("QuestionKey = " & oldId)
                            rows(0).QuestionKey = newId
                        Case DataRowState.Modified
                            CymeNia.RIAAWServiceProxy.UpdAuditQuestions(dr.QuestionKey, _
                                                dr.QuestionText, dr.StateOnly, dr.IsActive, dr.ListOrder)
                    End Select
                Next
            End If
            ' Takes a fresh change set, so the answer rows are read after the question keys in
            ' AuditDS1 have been replaced by server-issued keys.
            UpdDs = AuditDS1.GetChanges
            If UpdDs.QuestionAnswers.Rows.Count > 0 Then
                ' Add or update Question Answers
                For Each dr As AuditDS.QuestionAnswersRow In UpdDs.QuestionAnswers.Rows
                    Select Case dr.RowState
                        Case DataRowState.Added
                            newId = CymeNia.RIAAWServiceProxy.oSupp.AddAuditQuestionAnswers(dr.QuestionKey, _
                                                dr.Answer, dr.IsPositive, dr.ListOrder)
                            Dim rows() As AuditDS.QuestionAnswersRow
                            ' The live AuditDS1 row is found by its temporary key and given the
                            ' key the server returned.
                            rows = AuditDS1.QuestionAnswers.Select("QuestionAnswerKey = " & dr.QuestionAnswerKey)
                            rows(0).QuestionAnswerKey = newId
                        Case DataRowState.Modified
                            CymeNia.RIAAWServiceProxy.oSupp.UpdAuditQuestionAnswers(dr.QuestionAnswerKey, _
                                            dr.Answer, dr.IsPositive, dr.ListOrder)
                    End Select
                Next
            End If
            ' Clears the pending state only after every call has succeeded. If any call fails, the
            ' changes stay pending.
            AuditDS1.AcceptChanges()

            RefreshGrid()

        Catch ex As Exception
            _bError = True
        Finally
            NotWorking()
        End Try
        If _bError = False Then Return
        MessageBox.Show(String.Format("An error has occurred, {0} will now close.", Me.Text), "RIAA", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Walks every answer under every question and deletes those whose Answer is DBNull, without a
    ''' prompt. The loop runs backwards, because deleting a row shifts the indexes of the rows after
    ''' it.
    ''' </summary>
    Private Sub CheckAnswers()
        For Each rowCat As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.grdQuestions.Rows
            For Each rowQuestion As Infragistics.Win.UltraWinGrid.UltraGridRow In rowCat.ChildBands(0).Rows
                For i As Integer = rowQuestion.ChildBands(0).Rows.Count - 1 To 0 Step -1
                    Dim rowAnswers As Infragistics.Win.UltraWinGrid.UltraGridRow = rowQuestion.ChildBands(0).Rows(i)
                    If rowAnswers.Cells("answer").Value Is DBNull.Value Then
                        rowAnswers.Delete(False)
                    End If
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Replaces every occurrence of oldVal in the named column with newVal, for example turning
    ''' each "QuestionKey = -1" row into key 57.
    ''' </summary>
    Private Sub UpdateColumn(ByVal table As DataTable, ByVal col As String, ByVal oldVal As Integer, ByVal newVal As Integer)
        Dim colRows() As DataRow = table.Select(col & " = " & oldVal)
        For Each dr As DataRow In colRows
            dr(col) = newVal
        Next
    End Sub

    ''' <summary>
    ''' Records the top visible row as a per-band index path before rebinding, because DataBind
    ''' replaces the row objects. Cell locking is then reapplied and the same position is found
    ''' again.
    ''' </summary>
    Private Sub RefreshGrid()

        Dim rowIdx() As Integer = GetRowIdx(GetTopRowInView(Me.grdQuestions))

        Me.grdQuestions.BeginUpdate()
        Me.grdQuestions.DataBind()
        SetRowEditStatus()

        SetTopRowInView(Me.grdQuestions, GetRow(Me.grdQuestions, rowIdx))
        ScrollIntoAddNewRow(Me.grdQuestions, rowIdx)
        Me.grdQuestions.EndUpdate()
    End Sub

    Private Function GetTopRowInView(ByRef g As Infragistics.Win.UltraWinGrid.UltraGrid) As Infragistics.Win.UltraWinGrid.UltraGridRow
        Return g.DisplayLayout.RowScrollRegions(0).FirstRow
    End Function

    Private Sub SetTopRowInView(ByRef g As Infragistics.Win.UltraWinGrid.UltraGrid, _
                                ByRef r As Infragistics.Win.UltraWinGrid.UltraGridRow)
        If g.DisplayLayout.RowScrollRegions(0).FirstRow Is r Then
            Return
        End If

        g.DisplayLayout.RowScrollRegions(0).FirstRow = r
    End Sub

    ''' <summary>
    ''' Each of the four slots starts at -2, meaning no row at that band level.
    ''' </summary>
    Private Function GetRowIdx(ByRef r As Infragistics.Win.UltraWinGrid.UltraGridRow) As Integer()
        Dim rowIdx() As Integer = {-2, -2, -2, -2}
        Return GetRowIdx(r, rowIdx)

    End Function

    ''' <summary>
    ''' Fills the slots from the given row up through its parents. For example, answer 4 of question
    ''' 2 in category 0 gives {0, 2, 4, -2}.
    ''' </summary>
    Private Function GetRowIdx(ByRef r As Infragistics.Win.UltraWinGrid.UltraGridRow, _
                                ByRef rowIdx() As Integer) As Integer()
        rowIdx(r.Band.Index) = r.Index
        If Not r.HasParent Then
            Return rowIdx
        End If
        Return GetRowIdx(r.ParentRow, rowIdx)
    End Function

    Private Function GetRow(ByRef grd As Infragistics.Win.UltraWinGrid.UltraGrid, ByRef rowIdx() As Integer) As Infragistics.Win.UltraWinGrid.UltraGridRow
        Return GetRow(grd.Rows(rowIdx(0)), rowIdx, 1)
    End Function

    ''' <summary>
    ''' Follows the index path down one band per call and stops at the first -2 slot. A -1 slot is
    ''' read as a request for the last row beneath the current one.
    ''' </summary>
    Private Function GetRow(ByRef row As Infragistics.Win.UltraWinGrid.UltraGridRow, ByRef rowIdx() As Integer, _
                            ByVal nextBand As Integer) As Infragistics.Win.UltraWinGrid.UltraGridRow
        If rowIdx(nextBand) = -2 Then
            Return row
        End If
        If rowIdx(nextBand) = -1 Then
            Return GetLastRow(row)
        End If
        Return GetRow(row.ChildBands(0).Rows(rowIdx(nextBand)), rowIdx, nextBand + 1)
    End Function

    ''' <summary>
    ''' From a category, this descends to its last question and then to that question's last answer.
    ''' From a question, it takes the last answer. A category or question with no children returns
    ''' itself.
    ''' </summary>
    Private Function GetLastRow(ByRef row As Infragistics.Win.UltraWinGrid.UltraGridRow) As Infragistics.Win.UltraWinGrid.UltraGridRow
        If row.Band.Index < 2 AndAlso row.ChildBands(0).Rows.Count = 0 Then
            Return row
        End If

        Select Case row.Band.Index
            Case 0
                Return GetLastRow(row.ChildBands(0).Rows(row.ChildBands(0).Rows.Count - 1))
            Case 1
                Return row.ChildBands(0).Rows(row.ChildBands(0).Rows.Count - 1)
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' A -1 at the question level scrolls two lines and a -1 at the answer level scrolls one line.
    ''' Otherwise nScrollDown keeps its default of 0 and nothing scrolls.
    ''' </summary>
    Private Sub ScrollIntoAddNewRow(ByRef grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByRef rowIdx() As Integer)
        Dim nScrollDown As Integer

        If rowIdx(1) = -1 Then
            nScrollDown = 2
        ElseIf rowIdx(2) = -1 Then
            nScrollDown = 1
        End If

        For i As Integer = 1 To nScrollDown
            grid.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LineDown)
        Next

    End Sub

    ''' <summary>
    ''' bEditAllowed is true when a state user views a state question, or when an agency question is
    ''' viewed by an agency user or a state super user. Rows that are editable and not
    ''' DeactivateOnly jump straight to the answers with their cells left as they are. Answers
    ''' always copy the activation of their question's text cell.
    ''' </summary>
    Private Sub SetRowEditStatus()
        For Each rCat As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.grdQuestions.Rows
            For Each rQuestion As Infragistics.Win.UltraWinGrid.UltraGridRow In rCat.ChildBands(0).Rows
                Dim bStateQuestion As Boolean = rQuestion.Cells("AgencyKey").Value = 0
                Dim bEditAllowed As Boolean = If(bStateQuestion AndAlso oUser.IsState, True, _
                                   If(bStateQuestion OrElse (Not oUser.IsSuperUser AndAlso oUser.IsState), False, True))
                If bEditAllowed Then
                    If rQuestion.Cells("DeactivateOnly").Value = False Then
                        GoTo Process_Answers
                    End If
                End If

                ' This condition is the negation of bEditAllowed, so non-editable questions get
                ' their order and text made activate-only and IsActive made non-editable. Editable
                ' DeactivateOnly questions fall to the Else branch: the text is locked, but
                ' IsActive stays editable so the question can still be deactivated.
                If Not (bStateQuestion AndAlso oUser.IsState) AndAlso (bStateQuestion OrElse ( _
                    Not oUser.IsSuperUser AndAlso oUser.IsState)) Then
                    rQuestion.Cells("ListOrder").Activation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
                    rQuestion.Cells("QuestionText").Activation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
                    rQuestion.Cells("IsActive").Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                Else
                    rQuestion.Cells("QuestionText").Activation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
                    rQuestion.Cells("IsActive").Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                End If

Process_Answers:
                For Each rAnswer As Infragistics.Win.UltraWinGrid.UltraGridRow In rQuestion.ChildBands(0).Rows
                    rAnswer.Cells("Answer").Activation = rQuestion.Cells("QuestionText").Activation
                    rAnswer.Cells("IsPositive").Activation = rQuestion.Cells("QuestionText").Activation
                Next
            Next
        Next
    End Sub

    Private Sub chkDebug_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDebug.CheckedChanged
        ToggleDebugView(chkDebug.Checked)
    End Sub

    Private Sub cmdDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDebug.Click
        DebugGridColWidths(Me.grdQuestions)
    End Sub


#Region "Debug Methods"

    Private Sub DebugGridColWidths(ByRef gd As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim c As Infragistics.Win.UltraWinGrid.UltraGridColumn

        For Each c In gd.DisplayLayout.Bands(1).Columns
            If c.Hidden Then

            End If

        Next
    End Sub
    Private Sub PrintRowIdx(ByVal rowIdx As Integer())
    End Sub

    Private Sub PrintDataTable(ByRef t As DataTable, Optional ByVal rowState As Boolean = False)
        Dim c_sDelim As String = vbTab

        For Each col As DataColumn In t.Columns
        Next

        For Each row As DataRow In t.Rows
            If row.RowState = DataRowState.Deleted Then
                For Each col As DataColumn In t.Columns
                Next
                Continue For
            End If

            Dim item As Object
            For Each item In row.ItemArray
            Next

        Next

    End Sub

    ''' <summary>
    ''' Showing the debug view reveals the key and agency columns and the band 1 headers, and makes
    ''' ListOrder editable in band 1 and visible in band 2. Hiding it reverses each of these.
    ''' </summary>
    Private Sub ToggleDebugView(ByVal show As Boolean)
        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand = Me.grdQuestions.DisplayLayout.Bands(1)

        band.ColHeadersVisible = show
        band.Columns("QuestionKey").Hidden = Not show
        band.Columns("QuestionCategoryKey").Hidden = Not show
        band.Columns("AgencyKey").Hidden = Not show
        band.Columns("ListOrder").CellActivation = CInt(IIf(show, Infragistics.Win.UltraWinGrid.Activation.AllowEdit, Infragistics.Win.UltraWinGrid.Activation.ActivateOnly))
        band = Nothing

        band = Me.grdQuestions.DisplayLayout.Bands(2)

        band.Columns("QuestionAnswerKey").Hidden = Not show
        band.Columns("QuestionKey").Hidden = Not show
        band.Columns("ListOrder").Hidden = Not show
        band = Nothing
    End Sub

#End Region

#End Region
End Class
