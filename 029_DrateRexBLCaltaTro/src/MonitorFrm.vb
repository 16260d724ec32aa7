' Drives a screen for monitoring sessions: a grid of the agency's sessions, and for the selected
' session a set of detail grids (criteria and their values, applications and their comments,
' transmittals and their comments, required actions, findings, session comments, interview
' questions and their responses). Load builds a Monitor for the user's acting agency, binds the
' sessions grid and selects its first row. Every later position change in the sessions list runs
' MoveSession and then GotoSession, which rebinds all detail grids and selects their first rows.
' Parent and child grids are kept in step by CurrencyManager PositionChanged handlers, and each
' Layout method formats its grid once, using the grid's Visible flag as its done marker. The
' Monitor's NeedsSaved flag is checked before leaving a session, printing the letter or closing,
' and _ClosingFromCode stops the OK and Cancel buttons from also raising the prompt in the Closing
' handler.
Imports DrateRex.BL.QualeFen
Imports DrateRex.DA
Imports App = DrateRex.BL.App
Imports Util = DrateRex.BL.Util
Imports DrateRex.BL.Security


Public Class MonitorFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Class Level Fields & Events "
    ''' <summary>
    ''' Created once in Load from the user's ActAsAgencyKey. Every handler below reads its
    ''' AgencySessions lists or CurrentSession, so none of them can do useful work before Load has
    ''' run.
    ''' </summary>
    Private _Monitor As Monitor
    ''' <summary>
    ''' The current principal's identity must be a RIAAIdentity; any other type makes this cast
    ''' throw when the form is constructed.
    ''' </summary>
    Private _User As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    'Keep track of the currency managers of the grids.  When their position
    'changes the dependent grids are repopulated for the new row
    Private WithEvents _CriteriaCurrencyMgr As CurrencyManager
    ''' <summary>
    ''' These managers are reassigned in BindFields each time a session loads. Because the fields
    ''' are WithEvents, their PositionChanged handlers move to the new managers automatically.
    ''' </summary>
    Private WithEvents _ApplicationCommentsCurrencyMgr As CurrencyManager
    ''' <summary>
    ''' Set once in Load. A change in its position reloads the whole session through MoveSession.
    ''' </summary>
    Private WithEvents _SessionsCurrencyMgr As CurrencyManager
    Private WithEvents _TransmittalCommentsCurrencyMgr As CurrencyManager
    Private WithEvents _InterviewResponsesCurrencyMgr As CurrencyManager
    ''' <summary>
    ''' Holds the last row activated in the sessions grid. AfterRowActivate keeps it current so that
    ''' BeforeRowActivate can tell a move to another row from reactivating the same row.
    ''' </summary>
    Private _CurrentActiveRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    'True if we are closing the form from the code, 
    'False if the close button is clicked 
    Private _ClosingFromCode As Boolean = False
#End Region

    ''' <summary>
    ''' Chooses the report that DoPrint prints. List prints with no save prompt; Letter is printed
    ''' only after cmdPrintLetter_Click has handled any unsaved changes.
    ''' </summary>
    Private Enum Reports
        List
        Letter
    End Enum

#Region " Sub New() "
    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveForm designer.
        InitializeComponent()
    End Sub
#End Region

#Region "Form Events"
    ''' <summary>
    ''' The order matters here: fields are bound and the grid laid out before the sessions
    ''' CurrencyManager is fetched, and that manager must exist before MoveSession reads its Current
    ''' row.
    ''' </summary>
    Private Sub MonitorFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Get data
        _Monitor = New Monitor(_User.ActAsAgencyKey)

        BindSessionsFields()
        grdPreviousSessions.DataSource = _Monitor.AgencySessions.SessionsList
        grdPreviousSessions.DataBind()

        LayoutSessionsGrid()

        ' Taken from the same BindingContext and the same table as grdPreviousSessions, so the
        ' manager's Position follows the grid's active row and PositionChanged fires MoveSession
        ' when the user picks another session.
        _SessionsCurrencyMgr = CType(BindingContext(_Monitor.AgencySessions.SessionsList), CurrencyManager)

        ' With an empty sessions list nothing is selected and the detail grids stay unbound,
        ' because MoveSession reads Current and needs at least one row.
        If _SessionsCurrencyMgr.Count <> 0 Then
            'select the first session
            grdPreviousSessions.ActiveRow = grdPreviousSessions.Rows.Item(0)
            grdPreviousSessions.Rows.Item(0).Activate()
            grdPreviousSessions.Rows.Item(0).Selected = True

            ' Called directly because activating row 0 does not change a position that is already
            ' 0, so PositionChanged may not fire and the detail grids would stay empty.
            MoveSession()
            'bind the current session (using the rows on the grid, the active row, etc...)

        End If

    End Sub

    ''' <summary>
    ''' Makes SessionKey the current session and rebinds every detail grid to it. It then selects
    ''' row 0 in each non-empty grid and refreshes the child grids that hang off criteria,
    ''' applications, transmittals and questions.
    ''' </summary>
    Private Sub GotoSession(ByVal SessionKey As Integer)
        _Monitor.SessionKey = SessionKey

        ' BindFields must run first, because it replaces the currency managers whose Count is
        ' tested below.
        BindFields()

        ' Activating row 0 can move the criteria manager's position, and that move raises
        ' PositionChanged and runs MoveCriteria.
        If _CriteriaCurrencyMgr.Count > 0 Then
            grdCriteria.ActiveRow = grdCriteria.Rows.Item(0)
            grdCriteria.Rows.Item(0).Activate()
            grdCriteria.Rows.Item(0).Selected = True

        End If

        ' Always called, even for an empty or unchanged list. MoveCriteria clears the values grid
        ' when there are no criteria, and the event alone is not enough when the position stays at
        ' 0.
        MoveCriteria()

        If _ApplicationCommentsCurrencyMgr.Count > 0 Then
            grdApplications.ActiveRow = grdApplications.Rows.Item(0)
            grdApplications.Rows.Item(0).Selected = True
            grdApplications.Rows.Item(0).Activate()
        End If

        ' Runs even when the session has no applications, so the comments grid is rebound with key
        ' -1 rather than keeping the previous session's comments.
        MoveApplicationComments()

        If _TransmittalCommentsCurrencyMgr.Count > 0 Then
            grdTransmittals.ActiveRow = grdTransmittals.Rows.Item(0)
            grdTransmittals.Rows.Item(0).Activate()
            grdTransmittals.Rows.Item(0).Selected = True

        End If

        ' Runs for the same reason as above, so the transmittal comments grid never shows rows
        ' from the session that was loaded before.
        MoveTransmittal()

        If _InterviewResponsesCurrencyMgr.Count > 0 Then

            'Select the first Question as the active question
            grdQuestions.ActiveRow = grdQuestions.Rows.Item(0)
            grdQuestions.Rows.Item(0).Activate()
            grdQuestions.Rows.Item(0).Selected = True

        End If

        ' Rebinds the responses for the first question, or for key -1 when the question list is
        ' empty.
        MoveResponse()

        'Select the first Action as the active Action
        If grdRequiredActions.Rows.Count <> 0 Then
            ' The actions, findings and comments grids have no dependent grid. Their row count is
            ' read from the grid itself, and no Move method follows them.
            grdRequiredActions.ActiveRow = grdRequiredActions.Rows.Item(0)
            grdRequiredActions.Rows.Item(0).Activate()
            grdRequiredActions.Rows.Item(0).Selected = True
        End If


        'Select the first Finding as the active Finding
        If grdFinings.Rows.Count <> 0 Then
            grdFinings.ActiveRow = grdFinings.Rows.Item(0)
            grdFinings.Rows.Item(0).Activate()
            grdFinings.Rows.Item(0).Selected = True
        End If

        'Select the first Comment as the active Comment
        If grdSessionComments.Rows.Count <> 0 Then
            grdSessionComments.ActiveRow = grdSessionComments.Rows.Item(0)
            grdSessionComments.Rows.Item(0).Activate()
            grdSessionComments.Rows.Item(0).Selected = True
        End If

        ' Cleared last, after all binding and row selection, so a freshly loaded session counts as
        ' unchanged in the save prompts of the row-change, print, OK, Cancel and Closing handlers.
        _Monitor.NeedsSaved = False
    End Sub

#End Region

#Region "Databind"

    ''' <summary>
    ''' Binds the parts of the form that come from the sessions list itself rather than from one
    ''' session: the source of the user drop-down and the five session fields, which follow the
    ''' current row of the sessions table.
    ''' </summary>
    Private Sub BindSessionsFields()
        Dim dt As DataTable 'Temporary ref for shorter line lengths

        '**** User Combo *****
        dt = _Monitor.AgencySessions.Users
        ' UserKey is the stored value and FullName is the text shown. This lets the sessions
        ' grid's UserKey column show a name once LayoutSessionsGrid makes this combo its editor.
        cboUser.DataSource = dt
        cboUser.DisplayMember = "FullName"
        cboUser.ValueMember = "UserKey"

        '******Session Fields***
        dt = _Monitor.AgencySessions.SessionsList
        ' BindField takes the control, the property of that control, the source and the column
        ' name. txtSuggestions binds its text and the other controls bind their value.
        BindField(txtAppCount, "value", dt, "AppCount")
        BindField(dteStart, "value", dt, "AppStartDate")
        BindField(dteEnd, "value", dt, "AppEndDate")
        BindField(txtSuggestions, "text", dt, "SuggestedImprovements")
        BindField(dteResponse, "value", dt, "ResponseRequiredBy")

    End Sub


    ''' <summary>
    ''' Rebinds everything that depends on the current session: the criteria text, the enabled and
    ''' read-only state of the pull controls, the two shared drop-downs, the detail grids and, last
    ''' of all, the four currency managers.
    ''' </summary>
    Private Sub BindFields()
        Dim s As Monitor.Session = _Monitor.CurrentSession
        Dim newRecord As Boolean = s.IsNew

        '****App Criteria Fields******
        BindField(txtSelectedValues, "text", s.Criteria, "SelectedValuesDisplay")

        '****CriteriaValues Grid******
        BindField(cmdPullSession, "enabled", s, "IsNew")
        ' With the line above, a new session has the pull button and the criteria values grid
        ' enabled and its count and dates editable. When the session is existing, these three
        ' fields are read-only.
        BindField(txtAppCount, "ReadOnly", s, "IsExisting")
        BindField(dteEnd, "ReadOnly", s, "IsExisting")
        BindField(dteStart, "ReadOnly", s, "IsExisting")
        BindField(grdCriteriaValues, "enabled", s, "IsNew")

        '****Severity Value List****
        cboSeverityTypes.DataSource = _Monitor.AgencySessions.SeverityValues
        ' cboSeverityTypes and cboCategories are single drop-downs that several grids share as
        ' cell editors, so their sources are set again here each time a session loads.
        cboSeverityTypes.DisplayMember = "SeverityText"
        cboSeverityTypes.ValueMember = "SeverityKey"

        '****Category Value List*****
        cboCategories.DataSource = _Monitor.AgencySessions.CategoryValues
        cboCategories.DisplayMember = "CategoryName"
        cboCategories.ValueMember = "CategoryKey"

        '**** Criteria Grid ****
        grdCriteria.DataSource = s.Criteria
        grdCriteria.DataBind()

        ' Layout runs after DataBind so that the band already has its columns. For later sessions
        ' the call returns at once because the grid is already visible.
        LayoutCriteriaGrid()


        '****Applications Grid (w/bound combobox) **
        grdApplications.DataSource = s.Applications
        grdApplications.DataBind()

        LayoutApplicationsGrid()

        '**** Trasmittals Grid ****
        grdTransmittals.DataSource = s.Transmittals
        grdTransmittals.DataBind()
        LayoutTransmittalsGrid()


        '**** Corrective Actions Grid *** 
        grdRequiredActions.DataSource = s.RequiredActions
        grdRequiredActions.DataBind()
        LayoutRequiredActionsGrid()


        '**** Findings Grid ****
        grdFinings.DataSource = s.Findings
        grdFinings.DataBind()
        LayoutFindingsGrid()

        '**** Comments Grid ****
        grdSessionComments.DataSource = s.Comments
        grdSessionComments.DataBind()
        LayoutSessionCommentsGrid()

        '***** Interview Questions Grid ****
        grdQuestions.DataSource = _Monitor.AgencySessions.InterviewQuestions
        ' Questions come from AgencySessions rather than from the session. Only the responses,
        ' read through CurrentSession in MoveResponse, are looked up for the session that is
        ' loaded.
        grdQuestions.DataBind()

        LayoutQuestionsGrid()

        '***** Currency Managers ****
        _CriteriaCurrencyMgr = CType(BindingContext(s.Criteria), CurrencyManager)
        ' Fetched after the grids are bound to the same objects, so each manager shares its
        ' position with the grid that shows it. Assigning these WithEvents fields takes the
        ' handlers off the previous session's managers.
        _ApplicationCommentsCurrencyMgr = CType(BindingContext(s.Applications), CurrencyManager)
        _TransmittalCommentsCurrencyMgr = CType(BindingContext(s.Transmittals), CurrencyManager)
        _InterviewResponsesCurrencyMgr = CType(BindingContext(_Monitor.AgencySessions.InterviewQuestions), CurrencyManager)
    End Sub
#End Region

#Region "Prepare Grids For Display "

    ''' <summary>
    ''' Formats the sessions grid and its user drop-down. The Visible check makes this a one-time
    ''' step, which relies on the grid staying hidden until this method ends by showing it.
    ''' </summary>
    Private Sub LayoutSessionsGrid()
        Dim idx As Integer = 0

        If grdPreviousSessions.Visible Then
            Return 'Layout has already been done on this grid
        End If

        '****Set Up User Combo *********
        cboUser.DisplayLayout.Bands(0).GroupHeadersVisible = False
        ' The user combo shows only its FullName column with no headers, so the drop-down reads as
        ' a plain list of names.
        cboUser.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboUser.DisplayLayout.Bands(0).Columns


            If col.Key = "FullName" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        With grdPreviousSessions
            With .DisplayLayout.Bands(0)
                ' Every column not named in a Case is hidden, so any other column of the sessions
                ' table stays out of view.
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "UserKey"
                                .Hidden = False
                                .Header.Caption = "Monitor"
                                .Width = 291
                                ' The combo becomes the cell editor, so the stored UserKey shows
                                ' as the matching FullName and is picked from a list that does not
                                ' allow typing.
                                .EditorControl = cboUser
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                ' Sets the drop-down to the same width as this column, 291 as set
                                ' just above.
                                .EditorControl.Width = .Width
                                .AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.None

                            Case "DatePulled"
                                .Hidden = False
                                .Header.Caption = "Date Created"
                                .Width = 79
                                ' DatePulled and SessionKey are both marked descending, so rows
                                ' with the highest values in these columns come first.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
                                ' Date Created is read-only. DateOnSite and SessionTitle keep the
                                ' default activation, so they can be edited in the grid.
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "DateOnSite"
                                .Hidden = False
                                .Header.Caption = "Date On Site"
                                .Width = 79

                            Case "SessionTitle"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .Width = 281

                            Case "SessionKey"
                                .Hidden = True
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending

                            Case Else
                                .Hidden = True

                        End Select
                    End With

                Next
            End With
            ' After the fixed widths are set, ResizeAllColumns scales the visible columns to fill
            ' the grid width, so those widths act as proportions.
            .DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
            ' Showing the grid also marks it as laid out, which stops this method from running its
            ' layout again.
            .Visible = True
        End With

    End Sub

    ''' <summary>
    ''' Shows only the description and the selected-values text of each criterion. Its current row
    ''' drives MoveCriteria through the criteria currency manager.
    ''' </summary>
    Private Sub LayoutCriteriaGrid()
        Dim idx As Integer = 0

        If grdCriteria.Visible Then
            Return 'Grid is already laid out
        End If

        With grdCriteria

            With .DisplayLayout.Bands(0)
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key

                            Case "DisplayDescr"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .Width = 421

                            Case "SelectedValuesDisplay"
                                .Hidden = False
                                .Header.Caption = "Selected"
                                .Width = 134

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
    ''' Lays out the values of one criterion as a read-only description next to an editable check
    ''' box. MoveCriteria calls it after each rebind.
    ''' </summary>
    Private Sub LayoutCriteriaValuesGrid()
        Dim idx As Integer = 0

        If grdCriteriaValues.Visible Then
            Return 'Grid is already laid out
        End If

        With grdCriteriaValues

            With .DisplayLayout.Bands(0)
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key

                            Case "DisplayValue"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "IsSelected"
                                .Hidden = False
                                .Header.Caption = ""
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                ' The IsSelected check box is the only editable cell, and
                                ' BindFields ties the grid's enabled state to the session's IsNew,
                                ' so values can be ticked only while the session is new.
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox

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
    ''' Lays out the pulled applications. The identifying columns are read-only, Income and
    ''' MatrixPoints can be edited, and ViewButton shows a button that opens the application through
    ''' grdApplications_ClickCellButton.
    ''' </summary>
    Private Sub LayoutApplicationsGrid()
        Dim idx As Integer = 0

        If grdApplications.Visible Then
            Return 'Grid is already laid out
        End If

        With grdApplications

            With .DisplayLayout.Bands(0)
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key

                            Case "ApplicationKey"
                                .Hidden = False
                                .Header.Caption = "Application"
                                .Width = 70
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "FullNameReversed"
                                ' Rows are ordered by FullNameReversed, ascending.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                                .Hidden = False
                                .Header.Caption = "HOH Name"
                                .Width = 211
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "CountyName"
                                .Hidden = False
                                .Header.Caption = "County"
                                .Width = 125
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "AppDateString"
                                .Hidden = False
                                .Header.Caption = "Application Date"
                                .Width = 96
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "ViewButton"
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
                                ' With ButtonDisplayStyle.Always the button is drawn in every row,
                                ' not only in the active cell.
                                .ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
                                .Hidden = False
                                .Header.Caption = ""
                                .Width = 50

                            Case "Income"
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                ' Format controls how the value is shown and MaskInput controls
                                ' what can be typed. For example, 1234.5 shows as $1,234.50, and
                                ' typing is limited to seven integer digits and two decimals.
                                .Format = "$#,##0.00"
                                .MaskInput = "$-n,nnn,nnn.nn"

                            Case "MatrixPoints"
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                ' Entry is limited to two digits, so the editable range is 0 to
                                ' 99.
                                .Format = "##"
                                .MaskInput = "nn"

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
    ''' Lays out the comments of the current application and sets up the shared severity drop-down
    ''' as its SeverityKey editor. Each layout that uses cboSeverityTypes sets it up itself, so the
    ''' drop-down is ready whichever grid is laid out first.
    ''' </summary>
    Private Sub LayoutApplicationCommentsGrid()
        'This grid will have a databound child grid - Severity.
        'That binding, and the configuration of the child grid are done here
        Dim idx As Integer = 0

        If grdApplicationComments.Visible Then
            Return 'Grid is already laid out
        End If

        '************** Set up child grids ****************
        'Severity Types Drop Down
        cboSeverityTypes.DisplayLayout.Bands(0).GroupHeadersVisible = False
        ' Only SeverityText shows in the list, so users pick a severity by name while the cell
        ' stores SeverityKey.
        cboSeverityTypes.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboSeverityTypes.DisplayLayout.Bands(0).Columns


            If col.Key = "SeverityText" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        '********* Main Grid Layout *******************
        With grdApplicationComments
            With .DisplayLayout.Bands(0)
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "ApplicationCommentKey"
                                ' This column is hidden, but it still sets the row order:
                                ' ascending by ApplicationCommentKey.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                                .Hidden = True

                            Case "Comment"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .Width = 421

                            Case "SeverityKey"
                                .Hidden = False
                                .Header.Caption = "Severity"
                                .Width = 134
                                .EditorControl = cboSeverityTypes
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                ' cboSeverityTypes is shared, so its width ends up as the width of
                                ' the severity column in whichever of these layouts ran last.
                                cboSeverityTypes.Width = .Width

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
    ''' Lays out the session's transmittals. Every column is read-only except the VendorPaidOnTime
    ''' check box, and the current row drives MoveTransmittal.
    ''' </summary>
    Private Sub LayoutTransmittalsGrid()
        Dim idx As Integer = 0

        If grdTransmittals.Visible Then
            Return 'Grid is already laid out
        End If

        With grdTransmittals

            With .DisplayLayout.Bands(0)
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key

                            Case "TransmittalNmbr"
                                ' Sorted ascending by TransmittalNmbr.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                                .Hidden = False
                                .Header.Caption = "Transmittal #"
                                .Width = 101
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "VendorName"
                                .Hidden = False
                                .Header.Caption = "Vendor Name"
                                .Width = 290
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit

                            Case "dteTransmittal"
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                                .Hidden = False
                                .Header.Caption = "Trans. Date"
                                .Width = 79

                            Case "dteFiscal"
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                                .Header.Caption = "Fiscal Date"
                                .Width = 79

                            Case "dtePaid"
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                                .Header.Caption = "Paid Date"
                                .Width = 79

                            Case "VendorPaidOnTime"
                                .Hidden = False
                                .Header.Caption = "Paid On Time"
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
                                .Width = 85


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
    ''' Follows the same pattern as the application comments layout, applied to the comments of the
    ''' current transmittal.
    ''' </summary>
    Private Sub LayoutTransmittalCommentsGrid()
        'This grid will have a databound child grid - Severity.
        'That binding, and the configuration of the child grid are done here
        Dim idx As Integer = 0

        If grdTransmittalComments.Visible Then
            Return 'Grid is already laid out
        End If

        '************** Set up child grids ****************
        'Severity Types Drop Down
        cboSeverityTypes.DisplayLayout.Bands(0).GroupHeadersVisible = False
        cboSeverityTypes.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
        cboSeverityTypes.DisplayLayout.Bands(0).Columns

            If col.Key = "SeverityText" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        '********* Main Grid Layout *******************
        With grdTransmittalComments

            With .DisplayLayout.Bands(0)

                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key

                            Case "TransmittalCommentKey"
                                ' Ordered by the hidden TransmittalCommentKey.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                                .Hidden = True

                            Case "Comment"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .Width = 421


                            Case "SeverityKey"
                                .Hidden = False
                                .Header.Caption = "Selected"
                                .Width = 134
                                .EditorControl = cboSeverityTypes
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                ' Resizes the shared drop-down to the width of this grid's
                                ' severity column.
                                cboSeverityTypes.Width = .Width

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
    ''' Lays out the required actions with editable ActionText and a category drop-down.
    ''' cboCategories is set up here and again in LayoutFindingsGrid, so it is ready whichever of
    ''' the two runs first.
    ''' </summary>
    Private Sub LayoutRequiredActionsGrid()
        'This grid will have a databound child grid - Category.
        'That binding, and the configuration of the child grid are done here
        Dim idx As Integer = 0

        If grdRequiredActions.Visible Then
            Return 'Grid is already laid out
        End If

        '************** Set up child grids ****************
        'Categories Drop Down
        cboCategories.DisplayLayout.Bands(0).GroupHeadersVisible = False
        cboCategories.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboCategories.DisplayLayout.Bands(0).Columns


            ' Only CategoryName shows in the list, while the cell stores CategoryKey.
            If col.Key = "CategoryName" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        '********* Main Grid Layout *******************
        With grdRequiredActions


            With .DisplayLayout.Bands(0)

                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "ActionText"
                                .Header.Caption = "Action"
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                .Hidden = False
                                ' Action text is given 600 against 150 for the category, a ratio
                                ' of four to one, before autofit scales both.
                                .Width = 600

                            Case "CategoryKey"
                                .Hidden = False
                                .Header.Caption = "Category"
                                .Width = 150
                                .EditorControl = cboCategories
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                cboCategories.Width = .Width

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
    ''' Lays out the findings with both shared drop-downs. The category is shown by name but locked,
    ''' while the severity can still be changed.
    ''' </summary>
    Private Sub LayoutFindingsGrid()

        'This grid will have databound child grids - Category and Severity.
        'That binding, and the configuration of the child grids are done here
        Dim idx As Integer = 0

        If grdFinings.Visible Then
            Return 'Grid is already laid out
        End If

        '************** Set up child grids ****************
        'Categories Drop Down
        cboCategories.DisplayLayout.Bands(0).GroupHeadersVisible = False
        cboCategories.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboCategories.DisplayLayout.Bands(0).Columns


            If col.Key = "CategoryName" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        'Severity Types Drop Down
        cboSeverityTypes.DisplayLayout.Bands(0).GroupHeadersVisible = False
        cboSeverityTypes.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboSeverityTypes.DisplayLayout.Bands(0).Columns


            If col.Key = "SeverityText" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If
        Next

        '********* Main Grid Layout *******************
        With grdFinings

            With .DisplayLayout.Bands(0)

                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "CategoryKey"
                                .Hidden = False
                                .Header.Caption = "Category"
                                .Width = 133
                                .EditorControl = cboCategories
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                ' NoEdit keeps this drop-down for display only, so the category
                                ' name appears but cannot be changed here.
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                                cboCategories.Width = .Width

                            Case "SeverityKey"
                                .Hidden = False
                                .Header.Caption = "Severity"
                                .Width = 86
                                .EditorControl = cboSeverityTypes
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                cboSeverityTypes.Width = .Width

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
    ''' Lays out the session-wide comments, ordered by the hidden SessionCommentKey, with a Comment
    ''' column and the shared severity drop-down.
    ''' </summary>
    Private Sub LayoutSessionCommentsGrid()


        'This grid will have a databound child grid - Severity.
        'That binding, and the configuration of the child grid are done here
        Dim idx As Integer = 0

        If grdSessionComments.Visible Then
            Return 'Grid is already laid out
        End If

        '************** Set up child grids ****************
        'Severity Types Drop Down
        cboSeverityTypes.DisplayLayout.Bands(0).GroupHeadersVisible = False
        cboSeverityTypes.DisplayLayout.Bands(0).ColHeadersVisible = False

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In _
                cboSeverityTypes.DisplayLayout.Bands(0).Columns


            If col.Key = "SeverityText" Then
                col.Hidden = False
            Else
                col.Hidden = True
            End If

        Next

        '********* Main Grid Layout *******************
        With grdSessionComments


            With .DisplayLayout.Bands(0)

                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)

                        Select Case .Key


                            Case "SessionCommentKey"
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                                .Hidden = True

                            Case "Comment"
                                .Hidden = False
                                .Header.Caption = "Description"
                                .Width = 414

                            Case "SeverityKey"
                                .Hidden = False
                                .Header.Caption = "Severity"
                                .Width = 86
                                .EditorControl = cboSeverityTypes
                                .Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                                cboSeverityTypes.Width = .Width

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
    ''' Lays out the interview questions as one read-only, multi-line text column with no band
    ''' header. The current row drives MoveResponse.
    ''' </summary>
    Private Sub LayoutQuestionsGrid()
        Dim idx As Integer = 0

        If grdQuestions.Visible Then
            Return 'Grid is already laid out
        End If

        With grdQuestions

            With .DisplayLayout.Bands(0)
                ' AutoFree lets each row grow in height, so long multi-line question text is not
                ' cut off.
                .Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
                .HeaderVisible = False
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "QuestionText"
                                ' With no sort indicator, the questions keep the order of their
                                ' source.
                                .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
                                .Hidden = False
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                                .CellMultiLine = Infragistics.Win.DefaultableBoolean.True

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
    ''' Lays out the responses to the current question, with editable respondent names and a wide
    ''' multi-line response column.
    ''' </summary>
    Private Sub LayoutResponsesGrid()
        Dim idx As Integer = 0

        If grdInterviewResponses.Visible Then
            Return 'Grid is already laid out
        End If

        With grdInterviewResponses

            With .DisplayLayout.Bands(0)
                ' Free row sizing lets a long response expand its own row, which matches the
                ' multi-line ResponseText column below.
                .Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
                For idx = 0 To .Columns.Count - 1
                    With .Columns(idx)
                        Select Case .Key


                            Case "RespondentFirstName"
                                .Hidden = False
                                .Header.Caption = "First Name"
                                .Width = 82
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit

                            Case "RespondentLastName"
                                .Hidden = False
                                .Header.Caption = "Last Name"
                                .Width = 82
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit

                            Case "ResponseText"
                                .Hidden = False
                                .Header.Caption = "Response"
                                ' ResponseText gets 567 of the 731 total width (82 + 82 + 567),
                                ' about three quarters, before autofit scales the columns.
                                .Width = 567
                                .CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                                .CellMultiLine = Infragistics.Win.DefaultableBoolean.True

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
#End Region

#Region "Cell Button Event to View Application"
    ''' <summary>
    ''' Opens the application behind a row when its View button is clicked. Loading runs under the
    ''' busy state with a status message, and the dialog is shown only after both have been reset.
    ''' </summary>
    Private Sub grdApplications_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdApplications.ClickCellButton
        Dim key As Integer
        Dim f As Applicationfrm = Nothing

        Try
            Working()
            _User.ChangeAppStatus(Me, "Loading application ...")
            ' A key of 0 opens nothing. The second block then finds f is Nothing and skips the
            ' dialog.
            key = CType(e.Cell.Row.Cells("ApplicationKey").Value, Integer)
            If key <> 0 Then
                f = New Applicationfrm(key, True)
            End If
        Catch ex As App.ZalvaRioException
            ' Known error types show their message and any other error falls through to the last
            ' Catch. Because the form is created last in this Try, any failure leaves f as Nothing
            ' and no dialog opens.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As IsNotOnlineException
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim ex2 As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally clears the busy state and the status text whether the load succeeded or
            ' failed.
            NotWorking()
            _User.ChangeAppStatus(Me, "")
        End Try

        ' Kept outside the first Try so the modal form runs after the busy state is cleared. Its
        ' Finally disposes the form even if ShowDialog throws.
        Try
            If f IsNot Nothing Then
                f.ShowDialog()
            End If
        Finally
            If f IsNot Nothing Then
                f.Dispose()
            End If
        End Try

    End Sub
#End Region

#Region "Print Methods"
    ''' <summary>
    ''' Prints the chosen report for the current session's SessionKey, passing the MDI parent form
    ''' to the report call.
    ''' </summary>
    Private Sub DoPrint(ByVal ReportToPrint As Reports)


        ' Fully qualified so that it refers to the DrateRex.BL.CaltaTro class; inside this form
        ' the bare name Reports means the nested enum.
        Dim r As New DrateRex.BL.CaltaTro.Reports
        Dim key As Integer = _Monitor.CurrentSession.SessionKey
        Select Case ReportToPrint
            Case Reports.List
                r.PrintMonitorSessionApplicationListReport(Me.MdiParent, key)
            Case Reports.Letter
                r.PrintMonitorSessionSummaryLetterReport(Me.MdiParent, key)
        End Select
    End Sub

    ''' <summary>
    ''' The list report prints with no check of NeedsSaved.
    ''' </summary>
    Private Sub cmdPrintList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintList.Click
        DoPrint(Reports.List)
    End Sub

    ''' <summary>
    ''' Offers a save first only when there are unsaved changes. Cancel prints nothing, No prints
    ''' without the pending changes, and Yes saves and then prints.
    ''' </summary>
    Private Sub cmdPrintLetter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintLetter.Click
        Dim keepGoing As Boolean = True

        If _Monitor.NeedsSaved Then

            Select Case MessageBox.Show _
                ("Save Changes? (Any changes need to be saved before they will be reflected on the report)", _
                 "EVDELIN Monitoring", MessageBoxButtons.YesNoCancel)

                Case Windows.Forms.DialogResult.Cancel
                    keepGoing = False

                Case Windows.Forms.DialogResult.No
                    keepGoing = True

                Case Windows.Forms.DialogResult.Yes
                    ' Calls Save directly rather than DoSave, so a new session is not offered a
                    ' pull here.
                    _Monitor.CurrentSession.Save()
                    keepGoing = True

            End Select

        End If

        If keepGoing Then
            DoPrint(Reports.Letter)
        End If

    End Sub

    ''' <summary>
    ''' Builds one line for each visible column of the sessions grid as Key:Width, for example
    ''' UserKey:291 if autofit left that width unchanged, and shows them all in one message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim str As String = ""

        For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In grdPreviousSessions.DisplayLayout.Bands(0).Columns


            If Not col.Hidden Then
                ' A line break goes before every entry except the first, so the text has no
                ' leading blank line.
                If str.Length <> 0 Then
                    str &= vbCrLf
                End If
                str &= col.Key & ":" & col.Width.ToString
            End If
        Next


        MessageBox.Show(str)
    End Sub


#End Region

#Region "Pull Applications Button (Creates New Monitoring)"
    Private Sub cmdPullSession_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPullSession.Click
        ' The flag returned by PullSession is not used by this handler; only DoSave reads it.
        PullSession()
    End Sub

    ''' <summary>
    ''' Pulls applications for the current new session and returns True when a new SessionKey comes
    ''' back. It tells the user and returns False when input is missing or no application matched.
    ''' </summary>
    Private Function PullSession() As Boolean
        Dim r As DataRowView
        Dim newKey As Integer

        'Check for data required to pull applications
        'which could not be bound because it is only in the
        'object for new sessions.
        If Not IsDBNull(txtAppCount.Value) AndAlso _
           IsNumeric(txtAppCount.Value) AndAlso _
           Not IsDBNull(dteEnd.Value) AndAlso _
           Not IsDBNull(dteStart.Value) Then
            'Everything is there, keep going
        Else
            ' Any missing or non-numeric value stops the pull before AgencySessions is called.
            MessageBox.Show("The number of applications to pull, and the application start and end dates " & _
                            "must be provided to pull applications", _
                            "EVDELIN Monitoring", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' The current row of the sessions list is captured before the pull, so the new key can be
        ' written back into that row.
        r = CType(_SessionsCurrencyMgr.Current, DataRowView)
        ' A key above zero means the pull created the session; zero or less means no application
        ' matched.
        newKey = _Monitor.AgencySessions.PullCurrentSession()

        If newKey > 0 Then
            'Update the grid
            r("SessionKey") = newKey
            ' AcceptChanges marks every pending change in the sessions table as accepted,
            ' including the key just written.
            r.DataView.Table.AcceptChanges()
            ' MoveSession reloads the detail grids under the new key, and GotoSession clears
            ' NeedsSaved as its last step.
            MoveSession()
            Return True
        Else
            MessageBox.Show("There are no applications that meet that criteria.", _
                            "EVDELIN Monitoring", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

    End Function

#End Region

#Region "Start/End Date Code"
    Private Sub dteStart_MaskChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinMaskedEdit.MaskChangedEventArgs) Handles dteStart.MaskChanged
    End Sub

    ''' <summary>
    ''' For a new session only, sets the end date to one day short of a year after the start. For
    ''' example, a start on day 1 of a month gives an end on the last day of the month before, one
    ''' year later.
    ''' </summary>
    Private Sub dteStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteStart.ValueChanged
        'Set the end date to one year from start date if we are adding a new record

        'Only set the default end date if we are adding a new record and the 
        'control is still enabled (we don't want to change the end date after 
        'applications have been pulled from the current record.  Only set it when they
        'haven't been pulled yet)
        If _Monitor.CurrentSession.IsNew Then
            Try
                ' If the start value is empty or not a date, the cast throws and the empty Catch
                ' leaves the end date unchanged.
                dteEnd.Value = CType(dteStart.Value, Date).AddYears(1).AddDays(-1)
            Catch ex As Exception
            End Try

        End If
    End Sub


#End Region

#Region "Save Button (Whole Session)"
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The result of DoSave is not used here; any failure has already been shown to the user
        ' inside DoSave.
        DoSave()
    End Sub

    ''' <summary>
    ''' A new session must have its applications pulled before it can be saved, so the user is
    ''' offered a pull first. Returns True only if the pull, when needed, and the save both succeed.
    ''' A save exception is caught here, shown to the user, and returned as False.
    ''' </summary>
    Private Function DoSave() As Boolean
        Dim ok As Boolean = True
        Dim savedOK As Boolean = True

        If _Monitor.CurrentSession.IsNew Then
            'No applications have been pulled, so query to pull them first

            If MessageBox.Show("No applications have been pulled for this session, " & _
                               "this must be done before saving. Would you like to pull " & _
                               "the applications now?", _
                               "EVDELIN Monitoring", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' On success, PullSession has already run MoveSession with the new key before the
                ' save below.
                ok = PullSession()
            Else

                ' Declining the pull means nothing is saved and False is returned.
                ok = False
            End If

        End If

        If ok Then
            Try
                _Monitor.CurrentSession.Save()

            Catch ex As Exception
                ' The exception is shown here. The caller also learns that the save failed.
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                savedOK = False

            End Try
        End If

        Return ok AndAlso savedOK

    End Function

#End Region

#Region "Dealing with Unsaved Changes"

    'Moving to a new record in the sessions grid
    Private Sub grdPreviousSessions_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdPreviousSessions.InitializeLayout

    End Sub

    ''' <summary>
    ''' Remembers the row just activated, so the next BeforeRowActivate compares the new row against
    ''' it.
    ''' </summary>
    Private Sub grdPreviousSessions_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPreviousSessions.AfterRowActivate
        _CurrentActiveRow = grdPreviousSessions.ActiveRow
    End Sub

    ''' <summary>
    ''' Runs before the sessions grid changes rows. When there are unsaved changes and the target is
    ''' a different row, it offers to save the current session before the position change reloads
    ''' the form.
    ''' </summary>
    Private Sub grdPreviousSessions_BeforeRowActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles grdPreviousSessions.BeforeRowActivate
        If Not _Monitor.NeedsSaved Then
            Return
        End If

        If e.Row IsNot _CurrentActiveRow Then
            Select Case MessageBox.Show("Save Changes (any changes will be lost if No is chosen)?", "EVDELIN Monitoring", MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                Case Windows.Forms.DialogResult.Yes
                    _Monitor.CurrentSession.Save()

                ' No lets the move go on. NeedsSaved is then cleared when GotoSession loads the
                ' next session.
                Case Windows.Forms.DialogResult.No

                Case Else

            End Select

        End If

    End Sub

#End Region


#Region "Form Level Buttons (OK, Cancel)"
    ''' <summary>
    ''' _ClosingFromCode is set around Close so MonitorFrm_Closing skips its own prompt. If DoSave
    ''' fails the form stays open, and the flag is reset either way.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        _ClosingFromCode = True

        If _Monitor.NeedsSaved Then
            If DoSave() Then
                Me.Close()
            End If
        Else
            'no changes, just close
            Me.Close()
        End If
        _ClosingFromCode = False
    End Sub

    ''' <summary>
    ''' Handles the flag the same way as OK. No closes without saving, Yes closes only after DoSave
    ''' succeeds, and Cancel or dismissing the box leaves the form open.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        _ClosingFromCode = True
        If _Monitor.NeedsSaved Then
            Select Case MessageBox.Show("Save Changes?", _
                                        "EVDELIN Monitoring", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                Case Windows.Forms.DialogResult.Cancel

                Case Windows.Forms.DialogResult.No
                    Me.Close()

                Case Windows.Forms.DialogResult.Yes
                    If DoSave() Then
                        Me.Close()
                    End If

                Case Else
                    'Clicked the X at the top right of the message box, don't know what do do yet.

            End Select

        Else
            'no changes, just close
            Me.Close()
        End If
        _ClosingFromCode = False
    End Sub

    ''' <summary>
    ''' Handles closes that do not come from OK or Cancel, and asks about unsaved changes there.
    ''' </summary>
    Private Sub MonitorFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not _ClosingFromCode AndAlso _Monitor.NeedsSaved Then
            Select Case MessageBox.Show("Save Changes?", _
                                        "EVDELIN Monitoring", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Cancel
                    'Cancel the closing
                    e.Cancel = True

                Case Windows.Forms.DialogResult.No
                    'let it close with no changes

                Case Windows.Forms.DialogResult.Yes
                    ' A failed save gives the user a second choice. Answering No sets e.Cancel and
                    ' keeps the form open, while Yes lets it close and drops the changes.
                    If Not DoSave() Then
                        e.Cancel = MessageBox.Show("Changes were not successfully saved, do you want to close and lose your changes?", _
                                                    "EVDELIN Monitoring", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No
                    End If
                Case Else
                    'Clicked the X at the top right of the message box, don't know what do do yet.

            End Select

        End If



    End Sub
#End Region

    Private Sub PageGeneral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageGeneral.Click

    End Sub

#Region "Grid Info Changes (After Select)"
    ''' <summary>
    ''' Each handler below reruns the matching Move method when a grid's current row moves, whether
    ''' the user moved it or GotoSession did.
    ''' </summary>
    Private Sub _CriteriaCurrencyMgr_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _CriteriaCurrencyMgr.PositionChanged
        MoveCriteria()
    End Sub
    Private Sub _ApplicationCommentsCurrencyMgr_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _ApplicationCommentsCurrencyMgr.PositionChanged
        MoveApplicationComments()
    End Sub

    ''' <summary>
    ''' A change of position in the sessions list reloads the whole form for the newly selected
    ''' session.
    ''' </summary>
    Private Sub _SessionsCurrencyMgr_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _SessionsCurrencyMgr.PositionChanged
        MoveSession()
    End Sub

    Private Sub _TransmittalCommentsCurrencyMgr_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _TransmittalCommentsCurrencyMgr.PositionChanged
        MoveTransmittal()
    End Sub

    Private Sub _InterviewResponsesCurrencyMgr_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _InterviewResponsesCurrencyMgr.PositionChanged
        MoveResponse()
    End Sub


    ''' <summary>
    ''' This reads the current criteria row. When the criteria list has no rows, the values grid is
    ''' cleared instead.
    ''' </summary>
    Private Sub MoveCriteria()
        If _CriteriaCurrencyMgr.Count = 0 Then
            ' Clearing the source keeps values from the previous criterion or session from staying
            ' on screen.
            grdCriteriaValues.DataSource = Nothing
            Return
        End If
        ' The CriteriaCodeKey of the current criterion selects which DataView of values
        ' CurrentSession hands back for the values grid.
        Dim CriteriaID As Integer = CType(CType(_CriteriaCurrencyMgr.Current, DataRowView).Item("CriteriaCodeKey"), Integer)
        Dim c As DataView = _Monitor.CurrentSession.CriteriaValues(CriteriaID)

        grdCriteriaValues.DataSource = c
        grdCriteriaValues.DataBind()

        LayoutCriteriaValuesGrid()

    End Sub
    ''' <summary>
    ''' Shows the comments of the current application, or the comments for key -1 when the session
    ''' has no applications, and lays the grid out the first time.
    ''' </summary>
    Private Sub MoveApplicationComments()
        Dim key As Integer = -1
        If Not _ApplicationCommentsCurrencyMgr.Count = 0 Then
            key = CType(CType(_ApplicationCommentsCurrencyMgr.Current, DataRowView).Item("ApplicationKey"), Integer)
        End If
        grdApplicationComments.DataSource = _Monitor.CurrentSession.ApplicationComments(key)
        grdApplicationComments.DataBind()

        LayoutApplicationCommentsGrid()
    End Sub
    ''' <summary>
    ''' Needs at least one session row, because Current throws on an empty list. Load checks the
    ''' count before its first call, and PullSession calls it only after reading the current row.
    ''' </summary>
    Private Sub MoveSession()
        Dim key As Integer = CType(CType(_SessionsCurrencyMgr.Current, DataRowView)("SessionKey"), Integer)
        GotoSession(key)
    End Sub

    ''' <summary>
    ''' Works like MoveApplicationComments, keyed by the TransmittalKey of the current transmittal.
    ''' </summary>
    Private Sub MoveTransmittal()
        Dim key As Integer = -1
        If Not _TransmittalCommentsCurrencyMgr.Count = 0 Then
            key = CType(CType(_TransmittalCommentsCurrencyMgr.Current, DataRowView).Item("TransmittalKey"), Integer)
        End If
        grdTransmittalComments.DataSource = _Monitor.CurrentSession.TransmittalComments(key)
        grdTransmittalComments.DataBind()

        LayoutTransmittalCommentsGrid()
    End Sub

    ''' <summary>
    ''' Loads the responses to the current interview question from CurrentSession, keyed by
    ''' InterviewQuestionKey, or by -1 when there are no questions.
    ''' </summary>
    Private Sub MoveResponse()
        Dim key As Integer = -1
        If Not _InterviewResponsesCurrencyMgr.Count = 0 Then
            key = CType(CType(_InterviewResponsesCurrencyMgr.Current, DataRowView).Item("InterviewQuestionKey"), Integer)
        End If
        grdInterviewResponses.DataSource = _Monitor.CurrentSession.QuestionResponses(key)
        grdInterviewResponses.DataBind()

        LayoutResponsesGrid()
    End Sub

#End Region

    Private Sub grdCriteria_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdCriteria.InitializeLayout

    End Sub

#Region "Export"

    ''' <summary>
    ''' Exports the applications grid to a file chosen in a save dialog. The dialog suggests
    ''' SessionMonitorExport with an .xls extension on the desktop.
    ''' </summary>
    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Dim result As DialogResult
        Dim FilePath As String = "SessionMonitorExport"

        Cursor.Current = Cursors.WaitCursor
        Try
            With ExportSFD
                .FileName = FilePath
                .Title = "Save Report As XLS"
                .DefaultExt = ".xls"
                .Filter = "XLS Files (*.xls)|*.xls|All files (*.*)|*.*"
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                .AddExtension = True
                .FilterIndex = 1
            End With

            result = ExportSFD.ShowDialog()
            ' Leaving on Cancel still runs the Finally, which restores the cursor.
            If result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            FilePath = ExportSFD.FileName

            ' Only grdApplications is exported; the other grids on the form are not part of the
            ' file.
            ugeExport.Export(grdApplications, FilePath)

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' Any failure, including one inside the export, is reported with its message, and the
            ' Finally restores the cursor.
            MessageBox.Show("A problem occurred while trying to create the XLS." & vbCrLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try


    End Sub

#End Region

End Class
