' Shows the monitor interview questions in a grid for editing and sends the changes back to the
' service. Load calls Initialize, which fetches and decompresses the questions, binds them, and
' resets change tracking. Each cell edit sets _NeedsSaved. DoSave sends the Modified and Added
' rows as two named tables. The OK, Cancel and window-close paths share _NeedsSaved and
' _ClosingFromCode, so that the user is asked about unsaved changes at most once per close.
#Region " Notes "
#End Region

#Region " Imports "
Imports DrateRex.BL.WelleFen
Imports Normetra.Utils
#End Region

Partial Public Class InterviewQuestionsFrm

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
#Region " Class Level Variables "

    Private WithEvents _Questions As DataTable
#End Region

#Region "Form Events "

    Private Sub InterviewQuestionsFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize()
    End Sub
#End Region

#Region " Private Methods "

    Private Sub Initialize()
        Dim ds As DataSet
        Dim bytes() As Byte

        bytes = DrateRex.BL.CymeNia.RIAAWServiceProxy.oSupp.getMonitorInterviewQuestions()

        ds = Compression.DecompressDataSet(bytes)

        _Questions = ds.Tables(0)
        ' New rows start active. Their keys count down from -1 (-1, -2, …), so a new row gets a
        ' key distinct from the existing positive keys.
        _Questions.Columns("IsActive").DefaultValue = True
        With _Questions.Columns("InterviewQuestionKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With


        grdQuestions.DataSource = _Questions
        grdQuestions.DataBind()
        LayoutQuestionsGrid()

        ' Sets the freshly loaded rows as the unchanged baseline, so GetChanges in DoSave sees
        ' only the user's later edits.
        _Questions.AcceptChanges()
        _NeedsSaved = False

    End Sub


    Private Sub LayoutQuestionsGrid()
        Dim ctr As Integer = 0
        ' Layout runs only while the grid is still hidden. The grid is made visible at the end, so
        ' later reloads after a save keep the existing layout.
        If grdQuestions.Visible Then
            Exit Sub
        End If
        With grdQuestions
            With .DisplayLayout.Bands(0)
                .Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
                .HeaderVisible = False

                ' QuestionText and IsActive are the only columns shown and editable; every other
                ' column, the key included, is hidden.
                For ctr = 0 To .Columns.Count - 1
                    With .Columns(ctr)
                        Select Case .Key
                            Case "QuestionText"
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Default
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                .CellMultiLine = Infragistics.Win.DefaultableBoolean.True
                                .Header.Caption = "Question"
                                .Width = 673
                            Case "IsActive"
                                .Hidden = False
                                .Header.Caption = "Active"
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
                                .Width = 58
                            Case Else
                                .Hidden = True
                        End Select
                    End With
                Next
            End With
            .DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
            .Visible = True

        End With

    End Sub

    ''' <summary>
    ''' Builds one "Key:Width" line for each visible column and shows them in a message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MStr As String = ""
        For Each oCol As Infragistics.Win.UltraWinGrid.UltraGridColumn In grdQuestions.DisplayLayout.Bands(0).Columns
            If oCol.Hidden = False Then
                If MStr.Length <> 0 Then MStr &= vbCrLf
                MStr &= oCol.Key & ":" & oCol.Width.ToString
            End If
        Next
        MessageBox.Show(MStr)
    End Sub

    Private _NeedsSaved As Boolean = False
    Private _ClosingFromCode As Boolean = False

    Private Sub _Questions_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Questions.ColumnChanged
        ' Ends the row edit so the change shows in the row's state for GetChanges, and flags the
        ' form as unsaved.
        e.Row.EndEdit()
        _NeedsSaved = True
    End Sub

    Private Function DoSave(Optional ByVal Reload As Boolean = True) As Boolean
        Dim AddedTable As DataTable
        Dim ModifiedTable As DataTable
        Dim ds As DataSet = New DataSet
        Dim ret As Boolean = True
        Try
            ModifiedTable = _Questions.GetChanges(DataRowState.Modified)
            ' An empty table stands in when nothing changed, so the payload always holds both
            ' "Modified" and "Added" tables.
            If ModifiedTable Is Nothing Then
                ModifiedTable = New DataTable
            End If
            ModifiedTable.TableName = "Modified"
            AddedTable = _Questions.GetChanges(DataRowState.Added)
            If AddedTable Is Nothing Then
                AddedTable = New DataTable
            End If
            AddedTable.TableName = "Added"
            ds.Tables.Add(ModifiedTable)
            ds.Tables.Add(AddedTable)

            ' Writes the schema along with the data, so the receiver gets the column types of both
            ' tables.
            DrateRex.BL.CymeNia.RIAAWServiceProxy.oSupp.SaveMonitorInterviewQuestions(Compression.CompressDataSet(ds, XmlWriteMode.WriteSchema))
            ' Reload re-fetches from the service, replacing the negative temporary keys with the
            ' stored data. The close paths pass False because the form is about to close.
            If Reload Then Initialize()
            _NeedsSaved = False
        Catch ex As Exception
            MessageBox.Show("The following error: '" & ex.Message & "' has occurred", "EVDELIN Monitoring", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ret = False
        End Try
        Return ret
    End Function



#End Region

#Region " Private Methods - UI"
#End Region

#Region " Form Event Handlers "

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim CloseIt As Boolean = True
        ' Marks this close as coming from code so the Closing handler skips its own prompt. If the
        ' user chooses to stay, the flag is reset so a later window close prompts again.
        _ClosingFromCode = True
        If _NeedsSaved Then
            If Not DoSave(False) Then
                CloseIt = MessageBox.Show("Changes were not successfully saved, do you still want to close and lose your changes?", "EVDELIN Monitoring", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes
            End If
        End If
        _ClosingFromCode = CloseIt
        If CloseIt Then Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        DoSave()
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        _ClosingFromCode = True
        If _NeedsSaved Then
            ' Yes saves and closes only if the save works. No closes and drops the edits. Cancel
            ' keeps the form open, with the flag reset.
            Select Case MessageBox.Show("Save Changes?", "EVDELIN Monitoring", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    If DoSave(False) Then
                        Me.Close()
                    Else
                        _ClosingFromCode = False
                    End If
                Case Windows.Forms.DialogResult.No
                    Me.Close()
                Case Else
                    _ClosingFromCode = False
            End Select
        Else
            Me.Close()
        End If
    End Sub

    Private Sub InterviewQuestionsFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Moves focus to the Cancel button before _NeedsSaved is checked.
        cmdCancel.Focus()
        ' Only closes that did not come from the buttons prompt here. A failed save followed by
        ' "No" to the discard question cancels the close.
        If Not _ClosingFromCode Then
            If _NeedsSaved Then
                Select Case MessageBox.Show("Save Changes?", "EVDELIN Monitoring", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Yes
                        If Not DoSave(False) Then
                            e.Cancel = MessageBox.Show("Changes were not successfully saved, do you want to close and lose your changes?", "EVDELIN Monitoring", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No
                        End If
                    Case Windows.Forms.DialogResult.No

                    Case Windows.Forms.DialogResult.Cancel
                        e.Cancel = True
                End Select
            End If
        End If
    End Sub


#End Region

End Class
