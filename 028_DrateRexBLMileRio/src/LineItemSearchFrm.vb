''' <summary>
''' Shows a grid of the line items for one program, highlights the row matching the item and group
''' descriptions passed in, and writes the chosen line item key back through the service proxy. The
''' constructor raises the loading flag, stores the keys, binds the grid and then lowers the flag.
''' After loading, a selection change that moves away from the starting item marks the form unsaved,
''' and closing then runs the Save button first. Save asks for confirmation, calls the update and
''' hides the form when it succeeds.
''' </summary>
Public Class LineItemSearchFrm

    ''' <summary>
    ''' Set only by the selection handler and read by btnClose to decide whether to save before
    ''' closing.
    ''' </summary>
    Dim bNeedsSaved As Boolean = False
    ''' <summary>
    ''' True only while the constructor runs, so selection changes raised during binding never mark
    ''' the form unsaved.
    ''' </summary>
    Dim bFormLoading As Boolean = False

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If bNeedsSaved = True Then
            ' This runs btnSave_Click, whose checks and confirmation still apply; if the user
            ' declines, the form closes without saving.
            btnSave.PerformClick()
        End If
        Me.Close()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' A Nothing key is passed to the same update as a normal save, so it needs the same
        ' confirmation.
        Dim sProgramLineItemKey As String = Nothing
        Save(sProgramLineItemKey)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' VB treats empty text as equal to Nothing, so a row with a blank description counts as no
        ' selection.
        If grdLineItems.ActiveRow Is Nothing OrElse grdLineItems.ActiveRow.Cells("LineItemTypeDesc").Text = Nothing Then
            MsgBox("You must select the Line Item to save")
        Else
            Save(grdLineItems.ActiveRow.Cells("ProgramLineItemKey").Text)
        End If
    End Sub

    Sub New(ByVal EAPFPKey As Integer, ByVal ProgramYear As String, ByVal SelectedItem As String, ByVal ADMSProgramKey As Integer, ByVal SelectedGroupDesc As String)
        bFormLoading = True
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me._EAPFPKey = EAPFPKey
        Me._ProgramYear = ProgramYear
        Me._SelectedItem = SelectedItem
        Me._SelectedGroupDesc = SelectedGroupDesc
        Me._ADMSProgramKey = ADMSProgramKey
        Bind(_ADMSProgramKey, _SelectedItem)
        bFormLoading = False
    End Sub

    Private Sub Bind(ByVal ADMSProgramKey As Integer, ByVal SelectedItem As String)

        ' Clearing first stops rows from an earlier bind staying alongside the merged result.
        Me.LineItemData.LineItemsByProgram.Clear()

        Me.LineItemData.LineItemsByProgram.Merge(DrateRex.BL.CymeNia.RIAAWServiceProxy.ADMS_GetLineItems(ADMSProgramKey))

        Me.grdLineItems.DataSource = Me.LineItemData
        Me.grdLineItems.DataMember = Me.LineItemData.LineItemsByProgram.TableName
    End Sub

    Private Sub grdLineItems_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdLineItems.InitializeRow
        ' Both descriptions must match; while this runs inside the constructor's Bind,
        ' bFormLoading is still True.
        If e.Row.Cells("LineItemTypeDesc").Value = _SelectedItem AndAlso _
        e.Row.Cells("LineItemGroupDescription").Value = _SelectedGroupDesc Then
            e.Row.Selected = True
        End If
    End Sub

    Private Function Save(ByVal ProgramLineItemKey As String)

        Dim iResult As String

        iResult = MsgBox("You are changing the DMS line item that this program is associated with.  This could have a significant effect on the way funds are integrated with DMS. Are you sure you want to change the line item?", MsgBoxStyle.YesNo, "Line Item Search")

        ' Answering No returns before the update, leaving the form open.
        If iResult = MsgBoxResult.No Then
            Return Nothing
        End If

        Try
            DrateRex.BL.CymeNia.RIAAWServiceProxy.UpdEAPAgencyFundPrograms(_ProgramYear, _EAPFPKey, ProgramLineItemKey)
        Catch ex As IsNotOnlineException
            ' The form is closed before the offline error is passed on to the caller.
            Me.Close()
            Throw
        Catch ex As Exception
            Throw
        End Try
        MsgBox("Saved")

        Hide()
    End Function

    Private _ProgramYear As String
    Private _EAPFPKey As Integer
    Private _SelectedItem As String
    Private _ADMSProgramKey As Integer
    Private _SelectedGroupDesc As String

#Region "Control State Changes"
    Private Sub grdLineItems_AfterSelectChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdLineItems.AfterSelectChange

        Try
            ' For example, starting item "A" in group "G1" and picking "A" in "G2" sets the flag;
            ' if no row is active, the lookup throws and the empty Catch leaves the flag
            ' unchanged.
            If (_SelectedItem <> grdLineItems.ActiveRow.Cells("LineItemTypeDesc").Text OrElse _SelectedGroupDesc <> grdLineItems.ActiveRow.Cells("LineItemGroupDescription").Text) And _SelectedItem <> "" And bFormLoading = False Then
                bNeedsSaved = True
            End If
        Catch
        End Try

    End Sub

    Private Sub grdLineItems_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles grdLineItems.AfterSelectChange

    End Sub

#End Region

End Class
