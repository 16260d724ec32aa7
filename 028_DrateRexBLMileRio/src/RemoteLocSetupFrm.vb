' Lets the user view and edit a list of remote locations held by a RemoteLocations business
' object, shown in an editable grid. On load, each of the object's data rows is wrapped in a
' RemoteLocSetupFrmLocation, whose properties read and write that DataRow directly, and the
' resulting collection becomes the grid's data source. Any cell edit turns the OK button into a
' Save button and shows Cancel. Saving copies the wrapper collection into a new DataTable, hands
' it to Update and then calls Save. Cancel discards changes and reloads, and closing with unsaved
' changes asks whether to save, discard or stay.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.RenvaTor

Public Class RemoteLocSetupFrm
    Inherits WelleFen.RIAAFormBase

    ''' <summary>
    ''' Business object that loads, tracks dirty state, adds, undoes and saves the location data;
    ''' every handler in the form works through it.
    ''' </summary>
    Private WithEvents oRemoteLoc As New RemoteLocations
    Private nAgencyKey As Integer = -1

    ''' <summary>
    ''' Wrappers around the rows of oRemoteLoc.ObjectData, rebuilt by LoadLocations and bound to the
    ''' grid; Save reads the edited values back from here.
    ''' </summary>
    Private RemoteLocations As Collection

    ''' <summary>
    ''' Re-runs itself on the UI thread when raised from another thread, then cancels the close
    ''' whenever OkToClose returns False, so the Close calls in cmdOK_Click and cmdCancel_Click also
    ''' pass through the save prompt.
    ''' </summary>
    Private Sub RemoteLocSetupFrm_FormClosing(ByVal sender As Object, _
                                              ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _
        MyBase.FormClosing
        If InvokeRequired Then
            Invoke(New FormClosingEventHandler(AddressOf RemoteLocSetupFrm_FormClosing), _
                   New Object() {sender, e})
        Else
            e.Cancel = (Not OkToClose())
        End If
    End Sub
    Private Function OkToClose() As Boolean
        If InvokeRequired Then
            Invoke(New System.Action(AddressOf OkToClose))
        Else
            ' With no pending changes the form may close at once; otherwise Yes returns the result
            ' of Save, so a failed save keeps the form open, No discards via Undo_Changes and
            ' allows closing, and Cancel keeps it open.
            If Not oRemoteLoc.IsDirty Then Return True
            Select Case MessageBox.Show("Save Changes?", "EVDELIN", _
                                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, _
                                        MessageBoxDefaultButton.Button1)
                Case Windows.Forms.DialogResult.Yes
                    Return Save()
                Case Windows.Forms.DialogResult.No
                    oRemoteLoc.Undo_Changes()
                    Return True
                Case Windows.Forms.DialogResult.Cancel
                    Return False
            End Select
        End If
    End Function
    ''' <summary>
    ''' Reused by cmdCancel_Click to reload after undoing; Working and NotWorking bracket the load,
    ''' and any error is wrapped in RIAAException and shown in a message box.
    ''' </summary>
    Private Sub RemoteLocSetupFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()

            oRemoteLoc.LoadExisting(False)
            LoadLocations()
            grdLocations.DataSource = RemoteLocations
            LoadPage()
        Catch ex As Exception
            Dim _excpt As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' DataBind must run before the band, group and column lookups below; cmdAddNew visibility
    ''' follows CanEdit and the check box follows IsDirty through the bindings.
    ''' </summary>
    Private Sub LoadPage()
        grdLocations.DataBind()
        BindField(Me.cmdAddNew, "visible", oRemoteLoc, "CanEdit")
        BindField(Me.chkIsDirty, "Checked", oRemoteLoc, "IsDirty")
        If oRemoteLoc.CanEdit Then
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(1).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(2).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit

            Dim rowCount As Integer = grdLocations.Rows.Count
            ' With zero rows this is skipped, since Rows(rowCount - 1) would be Rows(-1);
            ' otherwise the last row becomes active and its LocationDesc cell enters edit mode so
            ' the user can type straight away.
            If rowCount > 0 Then
                grdLocations.ActiveRow = grdLocations.Rows(rowCount - 1)
                Me.grdLocations.ActiveRow.Selected = True

                'THIS LOGIC IS TO BEGIN EDITING CELL WITH FOCUS
                Me.grdLocations.ActiveCell = Me.grdLocations.ActiveRow.Cells("LocationDesc")
                Me.grdLocations.ActiveCell.Selected = True

                Me.grdLocations.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
            End If
        Else
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(1).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            grdLocations.DisplayLayout.Bands(0).Groups(0).Columns(2).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        End If
    End Sub

    ''' <summary>
    ''' The previous collection is emptied, then replaced by a new one built in ObjectData row
    ''' order, for example three rows give three wrappers, each sharing its row, so grid edits land
    ''' in those rows themselves.
    ''' </summary>
    Private Sub LoadLocations()
        If Not RemoteLocations Is Nothing Then
            RemoteLocations.Clear()
        End If
        RemoteLocations = New Collection
        Dim ldrRow As DataRow
        For Each ldrRow In oRemoteLoc.ObjectData.Rows()
            RemoteLocations.Add(New RemoteLocSetupFrmLocation(ldrRow))
        Next
    End Sub

    ''' <summary>
    ''' With pending changes this discards them, reloads through the Load handler and returns the
    ''' buttons to their OK state; with none it just closes the form.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmdCancel.Click
        Try
            Working()
            If oRemoteLoc.IsDirty Then
                oRemoteLoc.Undo_Changes()
                RemoteLocSetupFrm_Load(sender, e)
                cmdOK.Text = "OK"
                cmdCancel.Visible = False
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim _excpt As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh four-column table with one row per wrapper in collection order, so two
    ''' locations give a two-row table; this is what Update receives.
    ''' </summary>
    Private Function ConvertRemoteLocationsCollectionToDatatable() As DataTable
        Dim ldtTable As New DataTable
        ldtTable.Columns.Add("AgencyLocationKey", Type.GetType("System.Int32"))
        ldtTable.Columns.Add("LocationDesc", Type.GetType("System.String"))
        ldtTable.Columns.Add("MainLocationKey", Type.GetType("System.Boolean"))
        ldtTable.Columns.Add("IsActive", Type.GetType("System.Boolean"))
        Dim ldrRow As DataRow
        Dim oLoc As RemoteLocSetupFrmLocation
        For Each oLoc In RemoteLocations
            ldrRow = ldtTable.NewRow
            ldrRow("AgencyLocationKey") = oLoc.AgencyLocationKey
            ldrRow("LocationDesc") = oLoc.LocationDesc
            ldrRow("MainLocationKey") = oLoc.MainLocationKey
            ldrRow("IsActive") = oLoc.IsActive
            ldtTable.Rows.Add(ldrRow)
        Next
        ConvertRemoteLocationsCollectionToDatatable = ldtTable
    End Function
    ''' <summary>
    ''' The caption doubles as state: "Save" after any cell edit, "OK" otherwise, where it closes
    ''' the form and FormClosing still checks IsDirty.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()
            If cmdOK.Text = "Save" Then
                Save()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim _excpt As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNew.Click
        Try
            Working()

            Me.grdLocations.Selected.Rows.IndexOf(Me.grdLocations.Rows.Count - 1)
            ' After AddNew the wrappers are rebuilt and rebound so the grid sees the business
            ' object's current rows, and LoadPage then activates the last row for editing.
            oRemoteLoc.AddNew()
            LoadLocations()
            grdLocations.DataSource = RemoteLocations
            LoadPage()
        Catch ex As Exception
            Dim _excpt As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Marks pending changes in the buttons on every committed cell edit, separately from IsDirty.
    ''' </summary>
    Private Sub grdLocations_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) _
        Handles grdLocations.AfterCellUpdate
        cmdOK.Text = "Save"
        cmdCancel.Visible = True
        cmdCancel.Text = "Cancel"
    End Sub

    ''' <summary>
    ''' The function value starts False and becomes True only after both Update and Save return.
    ''' Each exception is shown in a message box and swallowed, so callers see False instead of an
    ''' exception.
    ''' </summary>
    Private Function Save() As Boolean
        Try
            oRemoteLoc.Update(ConvertRemoteLocationsCollectionToDatatable)
            oRemoteLoc.Save()
            Save = True
        Catch ex As MainLocationNotSetException
            MessageBox.Show(ex.Message)
        Catch ex2 As IsNotOnlineException
            MessageBox.Show(ex2.Message)
        Catch ex3 As Exception
            MessageBox.Show(ex3.Message)
        End Try

        ' The buttons reset only after a successful save.
        If Save Then
            cmdOK.Text = "OK"
            cmdCancel.Visible = False
        End If
    End Function
End Class

''' <summary>
''' Thin wrapper over one DataRow that exposes four of its columns as properties for grid binding;
''' it keeps no copy of the values.
''' </summary>
Public Class RemoteLocSetupFrmLocation
    ''' <summary>
    ''' Private, so a wrapper cannot be created without a row.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Sub New(ByRef RemoteLocationRow As DataRow)
        _RemoteLocationRow = RemoteLocationRow
    End Sub


    Private _RemoteLocationRow As DataRow
    ''' <summary>
    ''' Getters depend on implicit conversion from the row's Object value, so a DBNull in a column
    ''' makes the conversion throw.
    ''' </summary>
    Public Property AgencyLocationKey() As Integer
        Get
            Return _RemoteLocationRow("AgencyLocationKey")
        End Get
        Set(ByVal Value As Integer)
            ' Setters write straight into the shared row, which is how grid edits reach the
            ' business object's data.
            _RemoteLocationRow("AgencyLocationKey") = Value
        End Set
    End Property
    Public Property LocationDesc() As String
        Get
            Return _RemoteLocationRow("LocationDesc")
        End Get
        Set(ByVal Value As String)
            _RemoteLocationRow("LocationDesc") = Value
        End Set
    End Property

    Public Property MainLocationKey() As Boolean
        Get
            Return _RemoteLocationRow("MainLocationKey")
        End Get
        Set(ByVal Value As Boolean)
            _RemoteLocationRow("MainLocationKey") = Value
        End Set
    End Property

    Public Property IsActive() As Boolean
        Get
            Return _RemoteLocationRow("IsActive")
        End Get
        Set(ByVal Value As Boolean)
            _RemoteLocationRow("IsActive") = Value
        End Set
    End Property
End Class
