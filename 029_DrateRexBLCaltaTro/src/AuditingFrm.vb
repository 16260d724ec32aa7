' Windows form for auditing monitored applications. It loads the applications pulled for a program
' year from a web service proxy into the typed AuditingDS set and shows them in grdApps. From
' there the user can pull new applications, open one for review, mark it complete and view
' incomplete-audit reports. Picking a year or pressing Refresh runs PopulateMonitoredAppsGrid,
' which reloads the table, reapplies the view filter and activates the first row. Changes reach
' the server through table events: a change to either Completed column calls
' UpdApplicationCompleted, and deleting a row calls UnPullApplications. The _IsState flag, read
' from the current RIAAIdentity, decides whether state columns, the Pulled group, the view
' checkboxes and the second state report appear.
Imports DrateRex.BL.QualeFen
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.Security
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.App
Imports RIAAException
Imports DrateRex.BL.RIAAReportLogic
Imports ActiveReports.Document
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class AuditingFrm
    Inherits RIAAFormBase

    Private _oProgramYears As New ProgramYears
    Private _oAgency As New Agency(True)
    ''' <summary>
    ''' Field initializers run in declaration order, so _oAgency must stay declared above the two
    ''' fields that read from it.
    ''' </summary>
    Private _intAgency As Integer = _oAgency.AgencyKey
    ''' <summary>
    ''' Used by Initialize as the year first shown in cboYear.
    ''' </summary>
    Private _intDefaultProgYr As Integer = _oAgency.CurrentProgramYear
    ''' <summary>
    ''' The current principal's identity must be a RIAAIdentity, or this cast throws while the
    ''' form is being constructed.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' Depends on oUser being initialized on the line above. It drives the state or agency layout
    ''' of the grid, the view filter group and the extra state report.
    ''' </summary>
    Private _IsState As Boolean = oUser.IsState

    Private WithEvents debugTimer As New Timer
    Private _dsAuditing As AuditingDS
    ''' <summary>
    ''' Declared WithEvents so the ColumnChanging and RowDeleted handlers attach once Initialize
    ''' assigns the designer's table. Those handlers are what send completion changes and un-pulls
    ''' to the server.
    ''' </summary>
    Private WithEvents _dtApplicationsMonitored As AuditingDS.ApplicationsMonitoredDataTable
    Private _bCompletedColIsDirty As Boolean = False

    Private Sub AuditingFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Initialize()
    End Sub

    Private Sub grdApps_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles grdApps.InitializeLayout

        Dim b As UltraGridBand
        Dim grpApp As UltraGridGroup
        Dim grpComplete As UltraGridGroup
        Dim grpFindings As UltraGridGroup
        Dim grpPull As UltraGridGroup

        With grdApps
            'Configure band and band columns
            b = .DisplayLayout.Bands(0)
            ' Group headers only make sense for state users, who see separate agency (Ag) and
            ' state (St) columns under each group. Agency users get plain column captions instead.
            b.GroupHeadersVisible = _IsState
            grpApp = b.Groups.Add("AppGrp", "Application")
            grpPull = b.Groups.Add("PullGrp", "Pulled")
            grpComplete = b.Groups.Add("CompGrp", "Complete")
            grpFindings = b.Groups.Add("FindGrp", "Findings")
            grpPull.Hidden = Not _IsState

            Dim c As UltraGridColumn
            Dim e1 As ColumnEnumerator = .DisplayLayout.Bands(0).Columns.GetEnumerator()
            Do While e1.MoveNext
                c = e1.Current
                With c
                    ' Each known column is placed into a group at a fixed position by
                    ' Columns.Add(c, index). Columns not listed keep their defaults.
                    Select Case .Key
                        Case "HOHSSN"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = "SSN"
                            .Width = 62
                            grpApp.Columns.Add(c, 0)
                        Case "ApplicationKey"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = "App Key"
                            grpApp.Columns.Add(c, 1)
                        Case "HOHName"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = "Name"
                            ' Name is widened when the state columns are hidden. Because
                            ' AutoFitStyle is ResizeAllColumns, these widths act as proportions of
                            ' the grid width rather than exact pixels.
                            .Width = IIf(_IsState, 147, 277)
                            .SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
                            grpApp.Columns.Add(c, 2)
                        Case "HOHDOB"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = "DOB"
                            .Width = 76
                            grpApp.Columns.Add(c, 3)
                        Case "AgencyPulled"
                            ' Pulled and Completed flags are Disabled so they can't be edited from
                            ' this grid. Completion changes arrive through the underlying row,
                            ' which the ColumnChanging handler watches.
                            .CellActivation = Activation.Disabled
                            .Header.Caption = "Ag"
                            .Width = 40
                            grpPull.Columns.Add(c, 0)
                            .Hidden = Not _IsState
                        Case "StatePulled"
                            .CellActivation = Activation.Disabled
                            .Header.Caption = "St"
                            .Width = 40
                            ' Unlike AgencyPulled, this column is only added to the Pulled group
                            ' for state users.
                            If _IsState Then grpPull.Columns.Add(c, 1)
                            .Hidden = Not _IsState
                        Case "AgencyCompleted"
                            .CellActivation = Activation.Disabled
                            ' For agency users this is the only Complete column, so it takes the
                            ' group's caption and a wider width.
                            .Header.Caption = IIf(_IsState, "Ag", "Complete")
                            .Width = IIf(_IsState, 40, 55)
                            grpComplete.Columns.Add(c, 0)
                        Case "StateCompleted"
                            .CellActivation = Activation.Disabled
                            .Header.Caption = "St"
                            .Width = 40
                            grpComplete.Columns.Add(c, 1)
                            .Hidden = Not _IsState
                        Case "AgencyFindingsCount"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = IIf(_IsState, "Ag", "Findings")
                            .Width = IIf(_IsState, 40, 55)
                            grpFindings.Columns.Add(c, 0)
                            .CellAppearance.TextHAlign = HAlign.Center
                        Case "StateFindingsCount"
                            .CellActivation = Activation.ActivateOnly
                            .Header.Caption = "St"
                            .Width = 40
                            grpFindings.Columns.Add(c, 1)
                            .Hidden = Not _IsState
                            .CellAppearance.TextHAlign = HAlign.Center
                        Case "CountyName"
                            c.Header.Caption = "County"
                            c.CellActivation = Activation.ActivateOnly
                            .Hidden = False
                            grpApp.Columns.Add(c, 4)
                        Case Else
                    End Select
                End With
            Loop

            'Configure grid
            .DisplayLayout.Override.SelectTypeRow = SelectType.Single
            .DisplayLayout.Override.SelectTypeCell = SelectType.Single
            .DisplayLayout.Override.SelectTypeCol = SelectType.None
            .DisplayLayout.ScrollStyle = ScrollStyle.Immediate
            .DisplayLayout.ScrollBounds = ScrollBounds.ScrollToFill
            .DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        End With

    End Sub

    Private Sub grdApps_BeforeRowsDeleted(ByVal sender As Object, ByVal e As BeforeRowsDeletedEventArgs) Handles grdApps.BeforeRowsDeleted

        ' Suppresses the grid's own delete confirmation. Deleted rows then raise
        ' ApplicationsMonitoredRowDeleted, which un-pulls them on the server.
        e.DisplayPromptMsg = False

    End Sub

    Private Sub grdStatistics_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles grdStatistics.InitializeLayout

        Dim ugc As UltraGridColumn

        With Me.grdStatistics
            'Configure band and band columns
            Dim e1 As ColumnEnumerator = .DisplayLayout.Bands(0).Columns.GetEnumerator()
            Do While e1.MoveNext
                ugc = e1.Current
                With ugc
                    Select Case .Key
                        Case "ListOrder"
                            ' ListOrder stays hidden but is the sort key, so statistic rows appear
                            ' in the order the service supplies through that column.
                            .SortIndicator = SortIndicator.Ascending
                            .Hidden = True
                        Case "LongDescr"
                            .Header.Caption = ""
                            .CellActivation = Activation.ActivateOnly
                            .Width = 393
                        Case "AppCount"
                            .Header.Caption = "Count"
                            .CellActivation = Activation.ActivateOnly
                            .Width = 79
                            .CellAppearance.TextHAlign = HAlign.Center
                        Case "PercentEAP"
                            .Header.Caption = "Percent of EAP"
                            .CellActivation = Activation.ActivateOnly
                            .Width = 85
                            .CellAppearance.TextHAlign = HAlign.Right
                        ' Every other column from the stats table is hidden.
                        Case Else
                            .Hidden = True
                    End Select
                End With
            Loop

            'Configure grid
            .DisplayLayout.Override.SelectTypeRow = SelectType.Single
            .DisplayLayout.Override.SelectTypeCell = SelectType.Single
            .DisplayLayout.Override.SelectTypeCol = SelectType.None
            .DisplayLayout.ScrollStyle = ScrollStyle.Immediate
            .DisplayLayout.ScrollBounds = ScrollBounds.ScrollToFill
        End With
    End Sub

    Private Sub cboYear_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles cboYear.InitializeLayout

        ' Static in an instance method, so this flag is kept per form. It is set after the first
        ' pass even if that pass fails, so later InitializeLayout events (for example when
        ' YearsList is rebound) leave the layout alone.
        Static bInProgress As Boolean = False
        If bInProgress Then Exit Sub

        Dim ugc As UltraGridColumn

        Try
            'Turn off group headers
            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False
            e.Layout.ScrollStyle = ScrollStyle.Immediate
            e.Layout.ScrollBounds = ScrollBounds.ScrollToFill
            Dim e1 As ColumnEnumerator = e.Layout.Bands(0).Columns.GetEnumerator()
            Do While e1.MoveNext
                ugc = e1.Current
                ' Only ProgramYear stays visible. Its width is the combo width less 20, leaving
                ' room for the drop-down button.
                ugc.Hidden = Not (ugc.Key = "ProgramYear")
                If Not (ugc.Hidden) Then ugc.Width = cboYear.Width - 20
            Loop

            bInProgress = True
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        bInProgress = True
    End Sub

    Private Sub cboYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboYear.ValueChanged

        ' Initialize assigns the default year to cboYear.Value, which normally raises this event
        ' and causes the first load of the grid.
        PopulateMonitoredAppsGrid()

    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        PopulateMonitoredAppsGrid()
    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        OpenApp()
    End Sub

    Private Sub cmdPull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPull.Click
        Working()
        Try
        txtApplicationKey.Text = Trim(txtApplicationKey.Text)
        ' A blank box sends 0 as the key. Text that isn't numeric fails the implicit conversion to
        ' Integer and ends in the Catch below.
        Dim appKey As Integer = IIf(txtApplicationKey.Text = "", 0, txtApplicationKey.Text)
        Dim b() As Byte = RIAAWServiceProxy.oSupp.PullApplications(_intAgency, CInt(cboYear.Value), _IsState, 1, appKey)

        Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(b)
        Dim dt As DataTable = ds.Tables(0)

        ' Only the first returned row is added locally, even if the service returns more than one.
        If dt.Rows.Count > 0 Then
            dt.TableName = "ApplicationPulled"

            ' The new row is marked pulled and dated today only on the side of the current user:
            ' agency users set AgencyPulled, state users set StatePulled. Both completed flags
            ' start False, and HOHName is built as "Last, First" to match the grid's Name column.
            _dsAuditing.ApplicationsMonitored.AddApplicationsMonitoredRow(dt.Rows(0).Item("ApplicationKey"), _
                                         CStr(dt.Rows(0).Item("HOHFirstName")), _
                                         CStr(dt.Rows(0).Item("HOHLastName")), _
                                         CStr(dt.Rows(0).Item("HOHSSN")), _
                                         CDate(dt.Rows(0).Item("HOHDOB")), _
                                         Not _IsState, _
                                         _IsState, IIf(Not _IsState, Date.Today, Nothing), _
                                         IIf(_IsState, Date.Today, Nothing), _
                                         False, False, Nothing, Nothing, _
                                        dt.Rows(0).Item("HOHLastName") & ", " & dt.Rows(0).Item("HOHFirstName"), _
                                        "", "", Nothing, Nothing, 0, 0, _
                                         dt.Rows(0).Item("CountyName"), _
                                         dt.Rows(0).Item("dteApplication"))
            ' Marks the new row Unchanged. If it stayed Added, a later Delete would drop it
            ' outright instead of leaving it in the Deleted state that UnPullApplications looks
            ' for.
            _dsAuditing.AcceptChanges()


            ' Activates the pulled row so it is the one OpenApp would use.
            Me.SelectSpecificMonitoredApp(CInt(dt.Rows(0).Item("ApplicationKey")))
        Else
            MessageBox.Show("There are no applications to pull.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

    Private Sub cmdPullMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPullMulti.Click

        Dim frm As New AuditMultiPullFrm(Me.cboYear.Value)
        frm.ShowDialog()
        ' The grid is reloaded from the server after the dialog closes, whatever the dialog did.
        PopulateMonitoredAppsGrid()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReport.Click
        ReportAuditIncomplete()
    End Sub

    Private Sub _dtApplicationsMonitored_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _dtApplicationsMonitored.ColumnChanging

        With _dtApplicationsMonitored
            Select Case e.Column.ColumnName
                Case .StateCompletedColumn.ColumnName, .AgencyCompletedColumn.ColumnName
                    ' The server is only told when an existing non-null value is being replaced by
                    ' a different one. If UpdApplicationCompleted fails, it has already shown the
                    ' error and thrown, and the proposed value is reset to the current one so the
                    ' row keeps its old state.
                    If Not IsDBNull(e.Row.Item(e.Column)) AndAlso e.Row.Item(e.Column) <> e.ProposedValue Then
                        'Update the record with new value
                        Try
                            UpdApplicationCompleted(CType(e.Row, AuditingDS.ApplicationsMonitoredRow).ApplicationKey, e.ProposedValue, e.Column.ColumnName = .StateCompletedColumn.ColumnName)
                        Catch ex As Exception
                            e.ProposedValue = e.Row.Item(e.Column)
                        End Try
                    End If
                Case Else
            End Select
        End With
    End Sub

    Private Sub _dtApplicationsMonitored_ApplicationsMonitoredRowDeleted(ByVal sender As Object, ByVal e As AuditingDS.ApplicationsMonitoredRowChangeEvent) Handles _dtApplicationsMonitored.ApplicationsMonitoredRowDeleted

        ' Handles every row currently in the Deleted state, not just the row that raised the
        ' event.
        UnPullApplications()

    End Sub

    Private Sub chkView_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkViewAgency.CheckStateChanged, chkViewState.CheckStateChanged
        FilterMonitoredApps()
    End Sub

    Private Sub grdApps_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdApps.DoubleClick

        Dim g As UltraGrid = CType(sender, UltraGrid)
        ' The row is found from the last UI element the mouse entered, either the RowUIElement
        ' itself or one of its ancestors. Double-clicks outside any row do nothing.
        Dim uie As Infragistics.Win.UIElement = g.DisplayLayout.UIElement.LastElementEntered

        ' find the RowUIElement
        Dim re As RowUIElement
        If TypeOf uie Is RowUIElement Then
            re = uie
        Else
            re = uie.GetAncestor(GetType(RowUIElement))
        End If
        If re Is Nothing Then Return
        Dim row As UltraGridRow = re.GetContext(GetType(UltraGridRow))
        If row Is Nothing Then Return

        ' Don't open the application if the click was on an adjustable element.
        Dim p As Point = g.PointToClient(Control.MousePosition)
        ' A non-null adjustable element means the double-click landed on a sizing edge, such as a
        ' column or row border. In that case the app is not opened, so resizing doesn't launch the
        ' form.
        Dim elem As UIElement = uie.AdjustableElementFromPoint(p)
        If Not elem Is Nothing Then Return

        OpenApp()

    End Sub

    Private Sub utpcStatistics_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles utpcStatistics.VisibleChanged
        ' Statistics are fetched again each time the tab becomes visible, always for the year
        ' currently in cboYear.
        If utpcStatistics.Visible Then PopulateApplicationStats(Me.cboYear.Value)
    End Sub

    Private Sub Initialize()

        _dsAuditing = AuditingDS1
        _dtApplicationsMonitored = AuditingDS1.ApplicationsMonitored

        With Me.grdApps
            ' Clearing DataSource first makes SetDataBinding rebuild the bands from the
            ' DefaultView. FilterMonitoredApps later filters that same view through RowFilter.
            .DataSource = Nothing
            .SetDataBinding(AuditingDS1.ApplicationsMonitored.DefaultView, Nothing)
        End With

        ' Binds the year list through the base class. DisplayMember and ValueMember are both
        ' ProgramYear, so cboYear.Value is the year number passed to the service calls.
        MyBase.BindField(cboYear, "DataSource", _oProgramYears, "YearsList")
        cboYear.DisplayMember = "ProgramYear"
        cboYear.ValueMember = "ProgramYear"
        cboYear.Value = _intDefaultProgYr
        ' The Agency/State view checkboxes exist only for state users. For agency users the filter
        ' built from them stays whatever their check states give.
        grpViewApps.Visible = _IsState
    End Sub

    Private Sub PopulateMonitoredAppsGrid()

        ' Order matters: reload the table, then reapply the row filter to the fresh rows, then
        ' activate the first visible row.
        Working()
        PopulateMonitoredApps(Me.cboYear.Value)
        FilterMonitoredApps()
        SelectFirstMonitoredApp()
        NotWorking()
    End Sub

    Private Sub PopulateMonitoredApps(ByVal intYear As Integer)

        Dim b() As Byte
        b = RIAAWServiceProxy.oSupp.GetApplicationsMonitored(intYear, _intAgency, _IsState)

        Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(b)
        Dim dt As DataTable = ds.Tables(0)

        ' Merge matches tables by name, so renaming the returned table makes its rows land in the
        ' typed ApplicationsMonitored table.
        dt.TableName = "ApplicationsMonitored"

        'Merge with data in memory
        _dsAuditing.ApplicationsMonitored.Clear()
        _dsAuditing.Merge(dt)
        ' Leaves every loaded row Unchanged, so only later edits and deletions show up as pending
        ' changes.
        _dsAuditing.AcceptChanges()

    End Sub

    Private Sub FilterMonitoredApps()
        Dim aggFilter As String = ""
        Dim bChkStateViewStatus As Boolean
        Dim bChkAgenViewStatus As Boolean

        bChkStateViewStatus = chkViewState.Checked
        bChkAgenViewStatus = chkViewAgency.Checked

        ' Builds a DataView filter from the two checkboxes. Both checked gives "StatePulled = True
        ' OR AgencyPulled = True", one checked gives just its clause, and neither gives "", which
        ' shows all rows.
        aggFilter = IIf(bChkStateViewStatus, (String.Format("StatePulled = {0}", True)), "")
        aggFilter = aggFilter & IIf(bChkStateViewStatus And bChkAgenViewStatus, " OR ", "")
        aggFilter = aggFilter & IIf(bChkAgenViewStatus, (String.Format("AgencyPulled = {0}", True)), "")

        _dtApplicationsMonitored.DefaultView.RowFilter = aggFilter

    End Sub

    Private Sub PopulateApplicationStats(ByVal intYear As Integer)

        Dim b() As Byte
        Working()
        b = RIAAWServiceProxy.oSupp.GetApplicationStats(_intAgency, intYear)

        Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(b)
        Dim dt As DataTable = ds.Tables(0)

        ' Renamed so Merge fills the typed ApplicationStats table that grdStatistics is bound to.
        dt.TableName = "ApplicationStats"

        'Merge with data in memory
        _dsAuditing.ApplicationStats.Clear()
        _dsAuditing.Merge(dt)
        _dsAuditing.AcceptChanges()
        NotWorking()
    End Sub

    Private Sub SelectFirstMonitoredApp()

        If grdApps.Rows.Count > 0 Then grdApps.Rows(0).Activate()

    End Sub

    Private Sub SelectSpecificMonitoredApp(ByVal AppKey As Integer)
        ' Walks every row and activates each match, so if a key appeared twice the last matching
        ' row would end up active.
        If grdApps.Rows.Count > 0 Then
            Dim urow As Infragistics.Win.UltraWinGrid.UltraGridRow
            Dim reMon As Infragistics.Win.UltraWinGrid.RowEnumerator = grdApps.Rows.GetEnumerator
            Do While reMon.MoveNext
                urow = reMon.Current
                If urow.Cells("ApplicationKey").Value = AppKey Then
                    urow.Activate()
                End If
            Loop
        End If
    End Sub

    Private Sub OpenApp()
        Dim iAppKey As Integer
        Dim bAccessAllowed As Boolean
        Dim frm As Applicationfrm = Nothing

        bAccessAllowed = True
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Loading application ...")
            ' With no active row, a message is shown and iAppKey stays 0, which skips the form
            ' creation below.
            If grdApps.ActiveRow Is Nothing Then
                MsgBox("Please select an application.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "EVDELIN")
            Else
                ' If the active row has child bands, the key is taken from the first child row
                ' instead of from the row itself.
                If grdApps.ActiveRow.ChildBands Is Nothing Then
                    iAppKey = CInt(grdApps.ActiveRow.Cells("ApplicationKey").Value)
                Else
                    iAppKey = CInt(grdApps.ActiveRow.ChildBands.FirstRow.Cells("ApplicationKey").Value)
                End If
            End If
            If iAppKey Then
                ' The detail form receives the grid's own DataRow plus the ordinals of the audit
                ' columns, so it can address those columns of this row by position.
                Dim drvApp As DataRowView = grdApps.ActiveRow.ListObject
                Dim auditInfo As Applicationfrm.AuditInfo
                auditInfo.drInfo = drvApp.Row
                auditInfo.iStateCompletedCol = _dsAuditing.ApplicationsMonitored.StateCompletedColumn.Ordinal
                auditInfo.iAgencyCompletedCol = _dsAuditing.ApplicationsMonitored.AgencyCompletedColumn.Ordinal
                auditInfo.iAgencyUserCol = _dsAuditing.ApplicationsMonitored.AgencyUserColumn.Ordinal
                auditInfo.iStateUserCol = _dsAuditing.ApplicationsMonitored.StateUserColumn.Ordinal
                auditInfo.iAgencyAuditDateCol = _dsAuditing.ApplicationsMonitored.AgencyAuditDateColumn.Ordinal
                auditInfo.iStateAuditDateCol = _dsAuditing.ApplicationsMonitored.StateAuditDateColumn.Ordinal
                auditInfo.iAgencyFindingsCountCol = _dsAuditing.ApplicationsMonitored.AgencyFindingsCountColumn.Ordinal
                auditInfo.iStateFindingsCountCol = _dsAuditing.ApplicationsMonitored.StateFindingsCountColumn.Ordinal
                frm = New Applicationfrm(iAppKey, bAccessAllowed, auditInfo)
            End If
        Catch ex As ZalvaRioException
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As IsNotOnlineException
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim evdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
            oUser.ChangeAppStatus(Me, "")
        End Try

        ' The form is shown after the Finally block, so the busy state and status text are already
        ' cleared before the modal dialog opens. It is disposed even if ShowDialog throws.
        If Not frm Is Nothing Then
            Try
                If bAccessAllowed Then frm.ShowDialog()
            Finally
                frm.Dispose()
            End Try
        End If

    End Sub

    Private Sub RefreshGrid(ByRef g As UltraGrid)

        ' Records the position of the top visible row as one index per band before rebinding, then
        ' finds the row at the same position afterwards and scrolls back to it.
        Dim rowIdx() As Integer = GetRowIdx(GetTopRowInView(g))
        g.BeginUpdate()
        g.DataBind()
        SetTopRowInView(g, GetRow(g, rowIdx))
        ScrollIntoAddNewRow(g, rowIdx)
        g.EndUpdate()

    End Sub

    Private Sub ReportAuditIncomplete()
        Dim rptAuditIncomplete As rptAuditIncomplete = Nothing
        Dim rptAuditIncompleteState As rptAuditIncomplete = Nothing

        Try
            Working()
            oUser.ChangeAppStatus(Me, "Generating application audit report")

            Dim selectCriteria As String
            ' Produces a filter such as "AgencyPulled=True AND AgencyCompleted=False", which
            ' selects the applications the agency pulled but has not finished, ordered by HOHName.
            selectCriteria = String.Format("{0}={1} AND {2}={3}", _
                                           _dsAuditing.ApplicationsMonitored.AgencyPulledColumn.ColumnName, _
                                           True.ToString, _
                                           _dsAuditing.ApplicationsMonitored.AgencyCompletedColumn.ColumnName, _
                                           False.ToString)
            Dim sort As String = _dsAuditing.ApplicationsMonitored.HOHNameColumn.ColumnName
            Dim appMonRows As AuditingDS.ApplicationsMonitoredRow() = _
                _dsAuditing.ApplicationsMonitored.Select(selectCriteria, sort)

            Dim appMonData As New AuditingDS.ApplicationsMonitoredDataTable
            Dim appMonRow As AuditingDS.ApplicationsMonitoredRow
            For Each appMonRow In appMonRows
                ' ImportRow copies each selected row into a separate table, so the report works on
                ' its own data and the bound table is left as it is.
                appMonData.ImportRow(appMonRow)
            Next
            ' The second constructor argument is False for the agency report and True for the
            ' state report below.
            rptAuditIncomplete = New rptAuditIncomplete(appMonData, False)
            rptAuditIncomplete.Run()
            ReportViewer.ViewReport(Me.ParentForm, rptAuditIncomplete.Document)

            If _IsState Then
                selectCriteria = String.Format("{0}={1} AND {2}={3}", _
                                       _dsAuditing.ApplicationsMonitored.StatePulledColumn.ColumnName, _
                                       True.ToString, _
                                       _dsAuditing.ApplicationsMonitored.StateCompletedColumn.ColumnName, _
                                       False.ToString)
                appMonRows = _
                    _dsAuditing.ApplicationsMonitored.Select(selectCriteria, sort)
                ' The same table is cleared and refilled for the state report after the agency
                ' report has been run and its document handed to the viewer.
                appMonData.Clear()
                For Each appMonRow In appMonRows
                    appMonData.ImportRow(appMonRow)
                Next
                rptAuditIncompleteState = New rptAuditIncomplete(appMonData, True)
                rptAuditIncompleteState.Run()
                ReportViewer.ViewReport(Me.ParentForm, rptAuditIncompleteState.Document)
            End If

        Catch ex As Exception
            ' Every failure shows this same fixed message; the exception text is not shown.
            MessageBox.Show("An error occurred generating application audit report.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try

    End Sub

    Private Function GetTopRowInView(ByRef g As UltraGrid) As UltraGridRow
        Return g.DisplayLayout.RowScrollRegions(0).FirstRow
    End Function

    Private Sub SetTopRowInView(ByRef g As UltraGrid, ByRef r As UltraGridRow)
        If Not Object.ReferenceEquals(g.DisplayLayout.RowScrollRegions(0).FirstRow, r) Then g.DisplayLayout.RowScrollRegions(0).FirstRow = r
    End Sub

    Private Function GetRowIdx(ByRef r As UltraGridRow) As Integer()
        ' The four slots match band levels 0 to 3, and -2 marks a level the row does not reach.
        ' For example, a band 1 row at index 3 under band 0 row 5 yields {5, 3, -2, -2}.
        Dim rowIdx() As Integer = New Integer() {-2, -2, -2, -2}
        Return GetRowIdx(r, rowIdx)
    End Function

    Private Function GetRowIdx(ByRef r As UltraGridRow, ByRef rowIdx() As Integer) As Integer()
        ' Fills the slot for this row's band, then repeats with the parent row until the top band
        ' is reached.
        rowIdx(r.Band.Index) = r.Index
        If r.HasParent Then
            Return GetRowIdx(r.ParentRow, rowIdx)
        Else
            Return rowIdx
        End If
    End Function

    Private Function GetRow(ByRef grd As UltraGrid, ByRef rowIdx() As Integer) As UltraGridRow
        Return GetRow(grd.Rows(rowIdx(0)), rowIdx, 1)
    End Function

    Private Function GetRow(ByRef row As UltraGridRow, ByRef rowIdx() As Integer, ByVal nextBand As Integer) As UltraGridRow
        ' Walks down from the top-band row: -2 stops at the current row, -1 resolves to the last
        ' row under it, and any other value indexes into the first child band. With {5, 3, -2, -2}
        ' this returns Rows(5).ChildBands(0).Rows(3).
        If rowIdx(nextBand) = -2 Then
            'No subsequent bands. 
            Return row
        ElseIf rowIdx(nextBand) = -1 Then
            Return GetLastRow(row)
        Else
            Return GetRow(row.ChildBands(0).Rows(rowIdx(nextBand)), rowIdx, nextBand + 1)
        End If
    End Function

    Private Function GetLastRow(ByRef row As UltraGridRow) As UltraGridRow
        ' A band 0 row resolves to the last row of its first child band and then goes down one
        ' more level. A band 1 row returns the last row of its first child band, and deeper bands
        ' give Nothing.
        Select Case row.Band.Index
            Case 0
                Return GetLastRow(row.ChildBands(0).Rows(row.ChildBands(0).Rows.Count - 1))
            Case 1
                Return row.ChildBands(0).Rows(row.ChildBands(0).Rows.Count - 1)
            Case Else
                Return Nothing
        End Select
    End Function

    Private Sub ScrollIntoAddNewRow(ByRef grid As UltraGrid, ByRef rowIdx() As Integer)
        Dim i As Integer
        Dim RowsToScroll As Integer
        ' A -1 at band 1 scrolls two lines and a -1 at band 2 scrolls one. Otherwise RowsToScroll
        ' stays 0 and nothing scrolls.
        If rowIdx(1) = -1 Then
            RowsToScroll = 2
        ElseIf rowIdx(2) = -1 Then
            RowsToScroll = 1
        End If
        For i = 1 To RowsToScroll
            grid.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.LineDown)
        Next i

    End Sub

    Private Sub UpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean)
        Working()
        Try
            RIAAWServiceProxy.UpdApplicationCompleted(ApplicationKey, IsComplete, IsState, oUser.UserKey)
        Catch ex As Exception
            ' The error is shown here, and then a new SystemException is thrown so the
            ' ColumnChanging handler knows to restore the old value.
            MessageBox.Show(FormatError(ex.Message), "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Throw New SystemException
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub UnPullApplications()
        Working()
        ' Selects the rows in the Deleted state. Their values can only be read through
        ' DataRowVersion.Original, which is why the key is read that way below.
        Dim removedApps() As AuditingDS.ApplicationsMonitoredRow = _
            CType(_dtApplicationsMonitored.Select(Nothing, Nothing, DataViewRowState.Deleted),  _
                  AuditingDS.ApplicationsMonitoredRow())

        Dim removedApp As AuditingDS.ApplicationsMonitoredRow
        For Each removedApp In removedApps
            Try
                RIAAWServiceProxy.UnPullApplication(
                    CInt(removedApp.Item(_dtApplicationsMonitored.ApplicationKeyColumn, DataRowVersion.Original)), _
                    oUser.ActAsAgencyKey)
                ' On success the deletion is committed, which removes the row from the table for
                ' good.
                removedApp.AcceptChanges()
            Catch ex As Exception
                ' On failure the row is restored before HOHName is read. Reading a field of a row
                ' that is still deleted would throw.
                removedApp.RejectChanges()
                MessageBox.Show("Unable to remove application for """ & removedApp.HOHName & """." _
                    & ControlChars.NewLine & FormatError(ex.Message), "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Next

        NotWorking()

    End Sub

    Private Function FormatError(ByVal str As String) As String
        ' Drops everything before the first "&#198;" marker and then removes every marker. For
        ' example "abc&#198;Bad key&#198;" becomes "Bad key". If there is no marker, the whole
        ' message is kept.
        Dim x As Integer = InStr(str, "&#198;")
        Return Replace(Mid(str, IIf(x = 0, 1, x)), "&#198;", "")
    End Function

    Private Sub cmdDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DebugGridColWidths(Me.grdStatistics)
    End Sub

    Private Sub DebugGridColWidths(ByRef gd As UltraGrid)

        Dim ugc As UltraGridColumn
        Dim w As Integer
        Dim e1 As ColumnEnumerator = gd.DisplayLayout.Bands(0).Columns.GetEnumerator()
        Do While e1.MoveNext
            ugc = e1.Current
            With ugc
                w = .Hidden
            End With
        Loop

    End Sub

    Private Sub debugTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles debugTimer.Tick
        debugTimer.Enabled = False
        DebugOpenApp(143593)
    End Sub

    Private Sub DebugOpenApp(ByVal a As Integer)

    End Sub

    Public Shared Sub PrintException(ByRef ex As Exception)

    End Sub

End Class
