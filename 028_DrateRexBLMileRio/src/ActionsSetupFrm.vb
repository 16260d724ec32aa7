Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.RIAAActionsSetup

''' <summary>
''' Agency actions setup: one grid row per action of the agencyactions table, edited through the
''' Action wrappers of ActionsSupport and saved with the service.
''' </summary>
Public Class ActionsSetupFrm
    Inherits RIAAFormBase

    Private WithEvents _oActions As ActionsSupport
    Private WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _oActions = New ActionsSupport
        _oActions.LoadExisting(True)

    End Sub

    Private Sub ActionsSetupFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            BindTheFields()
            SetRowActivation()
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()
            Me.ugdActions.UpdateData()
            If _oActions.IsDirty Then
                _oActions.Save()
                ' New actions get their keys from the server, so the list is read back.
                _oActions.LoadExisting(True)
                BindTheFields()
                SetRowActivation()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Working()
            Me.ugdActions.UpdateData()
            _oActions.AddNew()
            BindTheFields()
            SetRowActivation()
            Me.ugdActions.ActiveRow = Me.ugdActions.Rows(Me.ugdActions.Rows.Count - 1)
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub BindTheFields()
        Me.BindField(Me.chkIsDirty, "Checked", _oActions, "IsDirty")
        Me.ugdActions.DataSource = Nothing
        Me.ugdActions.DataSource = _oActions.Actions
        Me.cmdAdd.Enabled = _oActions.CanEdit
        Me.cmdOK.Enabled = _oActions.CanEdit
    End Sub

    ''' <summary>
    ''' Actions of other agencies, and all actions for users without edit rights, are shown grey
    ''' and cannot be changed.
    ''' </summary>
    Private Sub SetRowActivation()
        Dim oRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        For Each oRow In Me.ugdActions.Rows
            If CType(oRow.ListObject, RIAAActionsSetup.Action).UserCanEdit Then
                oRow.Appearance.BackColor = Color.Empty
                oRow.Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            Else
                oRow.Appearance.BackColor = Color.LightGray
                oRow.Activation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            End If
        Next
    End Sub

    Private Sub _oActions_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oActions.IsDirtyChanged
        If _oActions.IsDirty Then
            Me.cmdOK.Text = "Save"
        Else
            Me.cmdOK.Text = "OK"
        End If
    End Sub

End Class
