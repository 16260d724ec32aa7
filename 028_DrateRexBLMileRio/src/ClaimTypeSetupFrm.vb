' A dialog for setting which claim types apply to a chosen fund program. The constructor loads the
' data into a ClaimTypeSupport object, and Load binds the grid, list box and buttons to it. Load
' also takes currency managers for the claim type and fund program lists. Whenever the current
' fund program changes, a handler reloads that program's funds, sets each grid row's edit rights
' and re-marks the selected claim types. OK saves only when there are changes, then reruns Load;
' Add appends a claim type and reruns the rights pass.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Public Class ClaimTypeSetupFrm
    Inherits RIAAFormBase

    Private WithEvents _oClaimTypes As ObtaTro.ClaimTypeSupport
    Private _bViewOnly As Boolean = False
    Private bIsLoading As Boolean
    ''' <summary>
    ''' The cast throws when the form is created if the current identity is not a RIAAIdentity.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' Tracks the grid's current claim type; Add moves it to the newly appended item.
    ''' </summary>
    Private WithEvents _oClaimTypesCM As CurrencyManager
    ''' <summary>
    ''' Tracks the current fund program; its CurrentChanged event drives the per-row permission pass
    ''' below.
    ''' </summary>
    Private WithEvents _oFundProgramsCM As CurrencyManager

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _oClaimTypes = New ObtaTro.ClaimTypeSupport
        ' Data is loaded here, before Load runs, so the bindings made in Load see filled lists.
        _oClaimTypes.LoadExisting(True)

    End Sub

    Private Sub ClaimTypeSetupFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            BindTheFields()

            ' Both managers come from the form's own BindingContext for the same list objects the
            ' controls bind to, so their Position matches what the grid and list box show.
            _oClaimTypesCM = CType(BindingContext(_oClaimTypes.AgencyClaimTypes), CurrencyManager)
            _oFundProgramsCM = CType(BindingContext(_oClaimTypes.FundPrograms), CurrencyManager)

            Me.BindField(Me.lbFundPrograms, "DataSource", _oClaimTypes, "FundPrograms")
            Me.lbFundPrograms.DisplayMember = "Name"
            Me.lbFundPrograms.ValueMember = "FundProgramKey"
            ' With no fund programs this assignment throws, and the Catch below reports it in a
            ' message box.
            Me.lbFundPrograms.SelectedIndex = 0
            ' The list box is enabled only while IsClean is true.
            Me.BindField(Me.lbFundPrograms, "Enabled", _oClaimTypes, "IsClean")

            Me.ugdClaimTypes.ActiveRow = Me.ugdClaimTypes.Rows(0)
            ' A direct call applies row permissions for the first fund program without waiting for
            ' a CurrentChanged event.
            _oFundProgramsCM_CurrentChanged(sender, e)

        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub


    Private Sub _oFundProgramsCM_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oFundProgramsCM.CurrentChanged
        Dim i As Integer
        Dim dseClaimTypes As DataSet
        Dim drActive As DataRow = Nothing
        Dim bClaimTypeEditable As Boolean
        Dim bEditable As Boolean
        Dim bActive As Boolean
        Dim iFundProgramKey As Integer
        Dim oSelectedClaimType As Object
        Dim oClaimType As ObtaTro.AgencyClaimType
        Try
            Working()
            ' Position is used as a zero-based index into FundPrograms, while AgencyClaimTypes is
            ' indexed from 1 in the loop below.
            bEditable = Me._oClaimTypes.FundPrograms.Item(Me._oFundProgramsCM.Position).UserCanEdit
            iFundProgramKey = Me._oClaimTypes.FundPrograms.Item(Me._oFundProgramsCM.Position).FundProgramKey


            ' SelectedValue is the current program's FundProgramKey, because ValueMember is set to
            ' that field in Load.
            Me._oClaimTypes.LoadFunds(Me.lbFundPrograms.SelectedValue)

            ' Claim type i maps to grid row i - 1; with three claim types, items 1 to 3 style rows
            ' 0 to 2.
            For i = 1 To Me._oClaimTypes.AgencyClaimTypes.Count
                ' Every selection flag is cleared first, so marks from the previous fund program
                ' don't carry over; the loop further down re-marks the current ones.
                If Me._oClaimTypes.AgencyClaimTypes.Item(i).IsSelected Then
                    Me._oClaimTypes.AgencyClaimTypes(i).IsSelected = False
                End If

                bActive = Me._oClaimTypes.IsFundClaimTypeActive(Me._oClaimTypes.AgencyClaimTypes.Item(i).ClaimTypeCK, iFundProgramKey)
                ' Moving ActiveRow to each row lets the styling below act on that row.
                Me.ugdClaimTypes.ActiveRow = ugdClaimTypes.Rows(i - 1)
                'we can change it only if the funding source is active 
                'and the user agency is the same as the selected agency
                bClaimTypeEditable = Me._oClaimTypes.AgencyClaimTypes.Item(i).UserCanEdit
                ' A claim type owned by another agency is editable only if the fund program, the
                ' claim type and its active state for this fund all allow it. The user's own
                ' agency's rows need only the fund program to be editable. Rows that can't be
                ' edited are grayed and disabled.
                If Me._oClaimTypes.AgencyClaimTypes.Item(i).AgencyKey <> oUser.ActAsAgencyKey Then
                    If bEditable And bClaimTypeEditable And bActive Then
                        Me.ugdClaimTypes.ActiveRow.Appearance.BackColor = Color.Empty
                        Me.ugdClaimTypes.ActiveRow.Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                    Else
                        Me.ugdClaimTypes.ActiveRow.Appearance.BackColor = Color.LightGray
                        Me.ugdClaimTypes.ActiveRow.Activation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                    End If
                Else
                    If bEditable Then
                        Me.ugdClaimTypes.ActiveRow.Appearance.BackColor = Color.Empty
                        Me.ugdClaimTypes.ActiveRow.Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
                    Else
                        Me.ugdClaimTypes.ActiveRow.Appearance.BackColor = Color.LightGray
                        Me.ugdClaimTypes.ActiveRow.Activation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                    End If
                End If
            Next

            ' Matching is by ClaimTypeCK; a claim type listed twice is just set True again.
            For Each oSelectedClaimType In Me._oClaimTypes.ClaimsSelected
                For Each oClaimType In Me._oClaimTypes.AgencyClaimTypes
                    If oClaimType.ClaimTypeCK = oSelectedClaimType.ClaimTypeCK Then
                        oClaimType.IsSelected = True
                    End If
                Next
            Next
            ' Rows(0) throws on an empty grid; the Catch reports it.
            Me.ugdClaimTypes.ActiveRow = ugdClaimTypes.Rows(0)
            ''actually make the updates
            Me._oClaimTypes.AcceptTableChanges()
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
            If Me._oClaimTypes.IsDirty Then
                ' Current is untyped, so FundProgramKey is resolved at run time; the save is tied
                ' to the fund program shown.
                Me._oClaimTypes.Save(_oFundProgramsCM.Current.FundProgramKey)
            End If
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' In Finally, so the form is rebound and its rows restyled whether or not the save
            ' succeeded.
            ClaimTypeSetupFrm_Load(sender, e)
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closes without saving pending changes.
        Me.Close()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Working()

            Me._oClaimTypes.AddNew()
            ' The new item is last; with four items, Position becomes 3.
            Me._oClaimTypesCM.Position = Me._oClaimTypesCM.Count - 1
            Me.BindTheFields()
            Me._oFundProgramsCM_CurrentChanged(sender, e)
            Me.ugdClaimTypes.ActiveRow = Me.ugdClaimTypes.Rows(Me.ugdClaimTypes.Rows.Count - 1)

        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub BindTheFields()
        Try
            Me.BindField(Me.chkIsDirty, "Checked", _oClaimTypes, "IsDirty")

            Me.BindField(Me.ugdClaimTypes, "DataSource", _oClaimTypes, "AgencyClaimTypes")
            ' Add, OK and the grid are all enabled only while CanEdit is true.
            Me.BindField(Me.cmdAdd, "enabled", _oClaimTypes, "CanEdit")
            Me.BindField(Me.cmdOK, "enabled", _oClaimTypes, "CanEdit")
            Me.BindField(Me.ugdClaimTypes, "enabled", _oClaimTypes, "CanEdit")
            ' Forces the grid to pick up items added since the last bind.
            Me.ugdClaimTypes.DataBind()
        Catch ex As Exception
            'do nothing
        End Try

    End Sub

    Private Sub ugdClaimTypes_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugdClaimTypes.InitializeLayout
        ' Hide the group headers and column headers
        e.Layout.Bands(0).GroupHeadersVisible = False
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    ''' <summary>
    ''' The caption reads Save while there are changes, matching OK saving only when IsDirty.
    ''' </summary>
    Private Sub _oClaimTypes_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oClaimTypes.IsDirtyChanged
        If Me._oClaimTypes.IsDirty Then
            Me.cmdOK.Text = "Save"
        Else
            Me.cmdOK.Text = "OK"
        End If
    End Sub

End Class
