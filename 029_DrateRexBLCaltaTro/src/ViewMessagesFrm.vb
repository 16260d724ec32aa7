' Shows messages in a read-only grid, with text boxes for the sender, subject and body of the
' active row. On load it fills a Messages object, selects the second option of optView and binds a
' DataView over the message data, filtered by the Messages filter string. Changing the option
' rebinds the grid with that filter or without it. Each rebind builds a new DataView and gets its
' CurrencyManager from the form's BindingContext, so the detail boxes follow the grid's current
' row. The _bInCode flag stops the option handler from rebinding while Load sets the option
' itself.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.RIAAUser

Public Class ViewMessagesFrm
    Inherits WelleFen.RIAAFormBase

    Private _oMessages As Messages
    Private _oMessageDV As DataView
    Private oCurManager As CurrencyManager
    ''' <summary>
    ''' True only while Load runs, so optView_ValueChanged ignores the change that Load makes when
    ''' it sets CheckedIndex.
    ''' </summary>
    Private _bInCode As Boolean = False

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub ViewMessagesFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            ' Set before CheckedIndex is assigned so the ValueChanged handler returns at once, and
            ' Load binds just once, at the BindData call below.
            _bInCode = True
            _oMessages = New Messages
            _oMessages.LoadExisting(True)

            optView.CheckedIndex = 1        ' choice of shows active messages automatically
            BindData(True)
            grdMessages.DisplayLayout.Bands(0).Columns("dteSent").SortIndicator = _
                Infragistics.Win.UltraWinGrid.SortIndicator.Descending ' shows last messages
            ' The guard is needed because Rows(0) fails on an empty grid; otherwise the first row
            ' in the descending date order becomes active.
            If grdMessages.Rows.Count > 0 Then grdMessages.ActiveRow = grdMessages.Rows(0)

        Catch ex As Exception
            Dim excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the form is hidden rather than closed; the Finally block still clears
            ' _bInCode and calls NotWorking.
            Me.Hide()
        Finally
            _bInCode = False
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Every call creates a new DataView over ObjectData, so the grid and the detail boxes are
    ''' always re-pointed together, through BindDetails, at the view just built.
    ''' </summary>
    Private Sub BindData(ByVal bFilterData As Boolean)
        Dim iSelectedIndex As Int32 = -1
        _oMessageDV = New System.Data.DataView(_oMessages.ObjectData)
        If bFilterData Then
            _oMessageDV.RowFilter = _oMessages.FilterString
        Else
            ' An empty RowFilter lets every row through, which is the "show all" case.
            _oMessageDV.RowFilter = ""
        End If
        'DataSource
        grdMessages.DataSource = _oMessageDV
        ' Taken from the same DataView that the grid uses, so its List is what the detail boxes
        ' bind to.
        oCurManager = CType(BindingContext(_oMessageDV), CurrencyManager)
        BindDetails()
    End Sub

    ''' <summary>
    ''' Binds the Text property of the sender, body and subject boxes to fields of the current list;
    ''' it must run after oCurManager is set in BindData.
    ''' </summary>
    Private Sub BindDetails()
        BindField(txtFrom, "Text", oCurManager.List, Messages.Fields.UserFullName)
        BindField(txtMessageText, "Text", oCurManager.List, Messages.Fields.MessageText)
        BindField(txtSubject, "Text", oCurManager.List, Messages.Fields.Subject)
    End Sub

    ''' <summary>
    ''' Makes the grid read-only with single-row selection; clicking a header sorts by that one
    ''' column, and only four columns stay visible.
    ''' </summary>
    Private Sub grdMessages_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdMessages.InitializeLayout
        Try
            grdMessages.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
            grdMessages.Cursor = Cursors.Hand
            With e.Layout
                .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
                .Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                .Override.RowSelectors = Infragistics.Win.DefaultableBoolean.True
                .Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
                .Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
                .Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
                .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
                .TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControlOnLastCell
                .Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
                ' The active row is drawn like a selected row, so the two look the same.
                .Override.ActiveRowAppearance = .Override.SelectedRowAppearance
                With .Bands(0)
                    .GroupHeadersVisible = False
                    Dim col As Infragistics.Win.UltraWinGrid.UltraGridColumn
                    Dim enumColumns As Infragistics.Win.UltraWinGrid.ColumnEnumerator
                    enumColumns = .Columns.GetEnumerator
                    Dim sColName As String
                    While enumColumns.MoveNext
                        col = enumColumns.Current
                        sColName = col.Key
                        Select Case sColName
                            Case "dteSent"
                                col.Header.Caption = "Date"
                            Case "UserFullName"
                                col.Header.Caption = "From"
                            Case "Subject"
                                col.Header.Caption = "Subject"
                            Case "MessageType"
                                col.Header.Caption = "Type"
                            ' Any column not named above is hidden, including any added to the
                            ' data later.
                            Case Else
                                col.Hidden = True
                        End Select
                        ' Cells cannot be edited, so a click only activates its row.
                        col.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                    End While
                End With
            End With
            grdMessages.ResumeLayout()
        Catch ex As System.Exception
            Dim excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub grdMessages_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMessages.AfterRowActivate
        ' Keeps selection in step with activation; since only one row can be selected, choosing a
        ' row moves the highlight.
        grdMessages.ActiveRow.Selected = True
    End Sub

    ''' <summary>
    ''' Index 0 shows all messages unfiltered, and any other index applies the filter; for example,
    ''' the index 1 set on load leads to BindData(True).
    ''' </summary>
    Private Sub optView_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optView.ValueChanged
        If _bInCode Then Exit Sub
        Dim bShowActiveOnly As Boolean
        If optView.CheckedIndex = 0 Then
            bShowActiveOnly = False
        Else
            bShowActiveOnly = True
        End If
        BindData(bShowActiveOnly)
    End Sub
End Class
