' Implements an agency setup form that binds the loaded agency's fields, option flags and current
' program year to controls, then saves or reverts them. A change in the agency's dirty state
' switches the buttons between OK and Save/Cancel. Saving asks once whether to send unsubscribe
' notifications, but only when notifications go from off to on. Cancel on a dirty form reverts the
' edits; on a clean form it closes it. A separate section shows whether the current user's Claims
' Management token is set, and lets users in certain roles change it.
Imports DrateRex.BL.RIAAException
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms.CheckBox
Imports DrateRex.BL.CymeNia.RIAAWServiceProxy
Imports DrateRex.BL.WelleFen

Imports DrateRex.BL.Security


Partial Public Class EAPSetupFrm
    Inherits RIAAFormBase

    ''' <summary>
    ''' Declared WithEvents so that oAgency_IsDirtyChanged receives the agency's IsDirtyChanged
    ''' event.
    ''' </summary>
    Private WithEvents oAgency As New DrateRex.BL.AlleRix.Agency
    Private WithEvents oNotifications As New DrateRex.BL.MileRio.SuppData
    ''' <summary>
    ''' Supplies YearsList, which LoadPage binds as the program year combo's data source.
    ''' </summary>
    Private _oProgramYears As New DrateRex.BL.AlleRix.ProgramYears
    ''' <summary>
    ''' Stays -1 until LoadPage copies AgencyKey from the loaded agency; it is passed as the agency
    ''' key when notifications are inserted.
    ''' </summary>
    Private nAgencyKey As Integer = -1
    ''' <summary>
    ''' Captured once, when the form is created, from the thread's current principal; the cast fails
    ''' if that identity is not an RIAAIdentity.
    ''' </summary>
    Private oUser As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' The EnableNotifications value as of the last load or save, compared against the checkbox to
    ''' detect an off-to-on change.
    ''' </summary>
    Private _OrgNotification As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        oAgency.LoadExisting(True)

    End Sub

#Region " Form Event Handling "

    Private Sub EAPSetupFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Working and NotWorking are paired through Finally, so the busy cursor is cleared even
        ' when loading fails.
        Try
            ' gets the cursor turning and indicates that app is busy
            Working()

            Dim oTempForm As Form = Me.MdiParent.ActiveMdiChild

            LoadPage()
        Catch ex As Exception
            Dim oEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

        
#Region " Button Event Handling "


    Private Sub LoadPage()
        nAgencyKey = oAgency.AgencyKey

        ' Each control property is bound to the agency property of the same meaning.
        BindField(Me.txtAgencyName, "Text", oAgency, "AgencyName")
        BindField(Me.txtAddress1, "Text", oAgency, "Address1")
        BindField(Me.txtAddress2, "Text", oAgency, "Address2")
        BindField(Me.txtCity, "Text", oAgency, "City")
        BindField(Me.meZip, "Text", oAgency, "ZipCode")
        BindField(Me.mePhone, "Text", oAgency, "PhoneNmbr")
        BindField(Me.txtPhoneExt, "Text", oAgency, "PhoneExt")
        BindField(Me.txtMainLocation, "Text", oAgency, "LocationDesc")
        BindField(Me.txtContact, "Text", oAgency, "EAPContact")
        BindField(Me.cbTransmittalDetailedReport, "Checked", oAgency, "ShowDetailedTransmittals")
        BindField(Me.cbSSNOnTtransmittals, "Checked", oAgency, "PrintSSNOnTransmittals")
        BindField(Me.cbGroupTransmittals, "Checked", oAgency, "GroupTransmittals")
        BindField(Me.cboFiscalDt, "Value", oAgency, "FiscalStart")
        BindField(Me.txtAppealToPerson, "Text", oAgency, "AppealToPerson")

        BindField(Me.chkIsDirty, "Checked", oAgency, "IsDirty")
        ' Ties each listed control's enabled state to CanEdit, so these controls lock together
        ' when editing is not allowed.
        BindField(Me.txtAgencyName, "enabled", oAgency, "CanEdit")
        BindField(Me.txtAddress1, "enabled", oAgency, "CanEdit")
        BindField(Me.txtAddress2, "enabled", oAgency, "CanEdit")
        BindField(Me.txtCity, "enabled", oAgency, "CanEdit")
        BindField(Me.meZip, "enabled", oAgency, "CanEdit")
        BindField(Me.mePhone, "enabled", oAgency, "CanEdit")
        BindField(Me.txtPhoneExt, "enabled", oAgency, "CanEdit")
        BindField(Me.txtContact, "enabled", oAgency, "CanEdit")
        BindField(Me.cbTransmittalDetailedReport, "enabled", oAgency, "CanEdit")
        BindField(Me.cboCurrentProgramYear, "enabled", oAgency, "CanEdit")
        BindField(Me.cbGroupTransmittals, "enabled", oAgency, "CanEdit")
        BindField(Me.cboFiscalDt, "enabled", oAgency, "CanEdit")
        BindField(Me.txtAppealToPerson, "enabled", oAgency, "CanEdit")

        ' The list source is bound before Value, so the combo has rows to match the agency's
        ' CurrentProgramYear against.
        BindField(Me.cboCurrentProgramYear, "DataSource", _oProgramYears, "YearsList")
        ' Display and value members are both ProgramYear, so the text shown and the value stored
        ' are the same year.
        Me.cboCurrentProgramYear.DisplayMember = "ProgramYear"
        Me.cboCurrentProgramYear.ValueMember = "ProgramYear"
        BindField(Me.cboCurrentProgramYear, "Value", oAgency, "CurrentProgramYear")
        BindField(Me.txtMatrixValue, "text", oAgency, "MatrixPoints")

        BindField(Me.cbBudgetValidation, "Checked", oAgency, "EnforceBudget")

        ' Read before the checkbox is bound, recording the saved state so cmdOK_Click can tell
        ' whether the user turned notifications on.
        _OrgNotification = oAgency.EnableNotifications
        BindField(Me.cbEnableNotifications, "Checked", oAgency, "EnableNotifications")

        ClmsMgmtUsrInit()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            'The working method is being implemented to me the application do it's work
            Working()

            ' The button reads Save only while the agency is dirty, so a click on a clean form
            ' acts as OK and closes it.
            If oAgency.IsDirty Then

                Try
                    oAgency.Save()

                    ' The prompt appears only when notifications were off and the box is now
                    ' checked. For example, off at load then checked and saved gives a prompt,
                    ' while on at load and still on gives none.
                    If Not _OrgNotification Then
                        If cbEnableNotifications.Checked Then
                            ' Promt for sending notification 
                            Dim msgRes As Microsoft.VisualBasic.MsgBoxResult
                            msgRes = MsgBox("Do you want to send out unsubscribe notifications to all applications for Program Year " & cboCurrentProgramYear.Value & "?", MsgBoxStyle.YesNo, "Unsubscribe Notifications")
                            If msgRes = MsgBoxResult.Yes Then
                                InsertNotifications(0, Nothing, Nothing, 374, nAgencyKey, cboCurrentProgramYear.Value)
                            End If
                        End If
                    End If
                    ' Updated only after a successful save, so a second save without toggling does
                    ' not prompt again. If Save throws, execution skips to the catch blocks and
                    ' the old value is kept.
                    _OrgNotification = oAgency.EnableNotifications

                Catch ex2 As IsNotOnlineException

                    ' Offline and other save errors are shown here and leave the form open with
                    ' its edits intact.
                    MessageBox.Show(ex2.Message)
                Catch ex3 As Exception

                    MessageBox.Show(ex3.Message)
                End Try

            Else

                Me.Close()
            End If

        Catch ex As Exception

            Dim oEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            'The working method is being implemented to me the application do it's work
            Working()
            If oAgency.IsDirty Then
                ' LoadPage resets _OrgNotification from the still-edited agency, so the value from
                ' before the edits is kept here and restored after Undo_Changes.
                Dim bOrgNotification As Boolean = _OrgNotification
                LoadPage()
                oAgency.Undo_Changes()
                _OrgNotification = bOrgNotification
            Else

                Me.Close()
            End If
        Catch ex As Exception

            Dim oEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            NotWorking()
        End Try
    End Sub

    Private Sub oAgency_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles oAgency.IsDirtyChanged
        Try
            'The working method is being implemented to me the application do it's work
            Working()

            ' Dirty shows Save plus a visible Cancel. Clean shows OK and hides Cancel, so Cancel
            ' can only be clicked while edits exist.
            If oAgency.IsDirty Then

                Me.cmdOK.Text = "Save"
                Me.cmdCancel.Visible = True
                Me.cmdCancel.Text = "Cancel"
            Else

                Me.cmdOK.Text = "OK"
                Me.cmdCancel.Visible = False
            End If
        Catch ex As Exception

            Dim oEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            NotWorking()
        End Try
    End Sub

    Private Sub cboCurrentProgramYear_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCurrentProgramYear.InitializeLayout
        ' A Static local keeps its value for this form instance across calls, so the layout is set
        ' up only on the first InitializeLayout.
        Static bLoaded As Boolean = False

        If bLoaded Then Exit Sub

        ' Don't include header to make control look like a text box.

        Try

            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False

            'Loop through all the columns and hide all but the one you want to use to make it look like a single combo box.

            Dim col As UltraGridColumn
            Dim cols As ColumnEnumerator
            cols = e.Layout.Bands(0).Columns.GetEnumerator()

            Do While cols.MoveNext()
                col = cols.Current
                ' Hides every column whose key is not ProgramYear. The one visible column is
                ' stretched to the control's width so the dropdown looks like a single list.
                col.Hidden = Not (col.Key = "ProgramYear")

                If Not col.Hidden Then
                    col.Width = cboCurrentProgramYear.Width
                End If
            Loop

            bLoaded = True

        Catch ex As Exception
            Dim oEVDELINEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Set even after an exception, so a failed layout is not retried on later calls.
        bLoaded = True

    End Sub

    Private Sub txtMatrixValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMatrixValue.LostFocus
        ' Validate the New  Value:
        ' Value must be between 0 and 18
        If txtMatrixValue.Text <> "" Then
            ' The range 0 to 18 is inclusive. The value is rounded first, so "18.4" passes and "18.6" (19)
            ' fails. Empty text shows the message but does not return focus.
            If Not IsNumeric(txtMatrixValue.Text) OrElse Math.Round(CDbl(txtMatrixValue.Text)) < 0 OrElse Math.Round(CDbl(txtMatrixValue.Text)) > 18 Then
                MsgBox("Matrix Point Value must be between 0 and 18.")
                ' IsNumeric is checked first and OrElse short-circuits, so CDbl never runs on
                ' non-numeric text. Returning focus keeps the user in the box until the value
                ' passes.
                txtMatrixValue.Focus()
            End If
        Else
            MsgBox("Matrix Point Value must be between 0 and 18.")
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Runs from LoadPage and again after the Claims Management dialog closes. It rereads the token
    ''' of the identity captured at form creation.
    ''' </summary>
    Private Sub ClmsMgmtUsrInit()
        ' Prepare Claims Management User controls for display.
        If oUser.ADMS_UserToken.Equals(Guid.Empty) = False Then
            lblClmsMgmtUsr.Text = "The Claims Management user is set."
            lblClmsMgmtUsr.Font = New System.Drawing.Font(lblClmsMgmtUsr.Font, FontStyle.Regular)
            btnClmsMgmtUsr.Text = "Reset"

        Else
            lblClmsMgmtUsr.Text = "The Claims Management user is not set."
            lblClmsMgmtUsr.Font = New System.Drawing.Font(lblClmsMgmtUsr.Font, FontStyle.Bold)
            btnClmsMgmtUsr.Text = "Set"
        End If
        ' Users in the RSA or RESD role see the Set/Reset button. For all other users it is
        ' hidden, but the status label is still updated.
        If (oUser.IsInRole("RSA") OrElse oUser.IsInRole("RESD")) Then
            btnClmsMgmtUsr.Visible = True
        Else
            btnClmsMgmtUsr.Visible = False
        End If
    End Sub

    Private Sub btnClmsMgmtUsr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClmsMgmtUsr.Click
        Dim frmClmsMgmtUsr = New ClmsMgmtUsrFrm

        ' Shown modally, so the status refresh below runs only after the dialog is closed.
        frmClmsMgmtUsr.ShowDialog()

        ClmsMgmtUsrInit()
    End Sub


#End Region

End Class
