''' <summary>
''' Lets the current user send a subject-and-body message to one agency or to all agencies, with an
''' expiry date. On load, BindData fills the agency combo from a name-sorted DataView, and the
''' layout and drop-down handlers show only the agency name column. The all-agencies checkbox
''' disables the combo. Send validates the choice, calls the web-service proxy with the sender's
''' UserKey, and then either resets the fields or closes the form.
''' </summary>
Public Class SendMessageFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase


    Private _oAgencyData As DrateRex.BL.AlleRix.Agency
    Private _oAgencyDV As DataView

    ''' <summary>
    ''' CType throws while the form is being built if the thread's current identity is not an
    ''' RIAAIdentity, so that identity must be set before the form is created.
    ''' </summary>
    Private WithEvents oUser As DrateRex.BL.Security.RIAAIdentity = _
        CType(System.Threading.Thread.CurrentPrincipal.Identity, DrateRex.BL.Security.RIAAIdentity)

    Private Sub SendMessageFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Working and NotWorking are paired, and the Finally block makes sure NotWorking runs
            ' even when binding fails.
            MyBase.Working()

            '-- populate the form
            '********************************************************
            Call BindData()

            Me.chkAllAgencies.Checked = False
            Me.txtExpires.Value = Now.Date
            Me.txtMessage.Text = ""
            Me.txtSubject.Text = ""
            '********************************************************

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If loading fails, the form is hidden instead of staying open with an empty agency
            ' list.
            Me.Hide()
        Finally
            MyBase.NotWorking()
        End Try
    End Sub

    Private Sub BindData()

        _oAgencyData = New DrateRex.BL.AlleRix.Agency
        _oAgencyData.LoadExisting(False)
        _oAgencyDV = New System.Data.DataView(_oAgencyData.ObjectData)
        ' Sorting the view by AgencyName lists the agencies alphabetically, and the combo shows
        ' and returns values through this same view.
        _oAgencyDV.Sort = "AgencyName"

        Me.cboAgencyKey.DataSource = _oAgencyDV
        Me.cboAgencyKey.DisplayMember = "AgencyName"
        ' With this ValueMember, the combo's Value is the selected row's AgencyKey, which
        ' cmdSend_Click converts to an Integer.
        Me.cboAgencyKey.ValueMember = "AgencyKey"

    End Sub

    Private Sub chkAllAgencies_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllAgencies.CheckedChanged
        ' While All agencies is checked, the combo is disabled, and cmdSend_Click ignores its
        ' value.
        Me.cboAgencyKey.Enabled = Not Me.chkAllAgencies.Checked
    End Sub

    Private Sub cboAgencyKey_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboAgencyKey.InitializeLayout

        Try

            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False
            Dim oCol As Infragistics.Win.UltraWinGrid.UltraGridColumn
            For Each oCol In e.Layout.Bands(0).Columns

                ' Every column except AgencyName is hidden, and the headers are already off, so
                ' the drop-down shows a plain list of names.
                If oCol.Key = "AgencyName" Then
                    oCol.Hidden = False
                Else
                    oCol.Hidden = True
                End If

            Next

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try

    End Sub

    Private Sub cboAgencyKey_BeforeDropDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboAgencyKey.BeforeDropDown
        ' AgencyName is the only visible column, so before each drop-down it is widened to the
        ' combo's current width.
        Me.cboAgencyKey.DisplayLayout.Bands(0).Columns("AgencyName").Width = Me.cboAgencyKey.Width
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click

        Try

            'validate that an agency was selected or that all agencies was selected
            '**********************************************************************
            If Me.cboAgencyKey.Value Is Nothing And Me.chkAllAgencies.Checked = False Then
                ' Both conditions are checked, so a blank combo passes as long as All agencies is
                ' checked.
                MessageBox.Show("You muse either check All agencies or select an agency you wish to send a message.", "Send a Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            '**********************************************************************

            Dim nAgencyKey As Integer
            Dim bSent As Boolean

            If Me.chkAllAgencies.Checked = True Then
                ' When All agencies is checked, -1 is sent as the agency key instead of any row's
                ' AgencyKey.
                nAgencyKey = -1
            Else
                nAgencyKey = CInt(Me.cboAgencyKey.Value)
            End If

            ' The returned flag reports whether the send succeeded; when it is False, an error is
            ' shown and the form keeps its contents.
            bSent = DrateRex.BL.CymeNia.RIAAWServiceProxy.SendAMessage( _
                      nAgencyKey, oUser.UserKey, Now().Date, CDate(Me.txtExpires.Value), Me.txtSubject.Text, Me.txtMessage.Text)

            If bSent = True Then
                If MessageBox.Show("Message sent successfully would you like to sent another?", "Send a Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Only the input fields are reset to the same defaults the load handler sets,
                    ' and the agency list is kept without calling BindData again.
                    Me.cboAgencyKey.Value = Nothing
                    Me.chkAllAgencies.Checked = False
                    Me.txtExpires.Value = Now.Date
                    Me.txtMessage.Text = ""
                    Me.txtSubject.Text = ""
                Else
                    Me.Close()
                End If
            Else
                MessageBox.Show("The message was not sent. Please try again.", "Send a Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try

    End Sub

End Class
