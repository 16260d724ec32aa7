' Form for viewing and maintaining a list of restricted SSNs held in one RestrictedSSN object. On
' load the object fetches its rows and LoadPage binds the list box and edit box to them; adding,
' saving, undoing and removing each change that object and then call LoadPage again to rebind. The
' object's IsDirtyChanged event switches the OK button between OK and Save and shows Cancel only
' while NeedsToSave is true. Each button action runs between Working and NotWorking, and errors
' are shown in a message box.
Imports DrateRex.BL.WelleFen
Imports ZalvaRio
Imports System.Windows.Forms

Public Class RestrictedApplicantsFrm

    Inherits RIAAFormBase

    Private WithEvents oRestrictedSSN As New RestrictedSSN(False)
    Private WithEvents _oRestrictedSSNCM As System.Windows.Forms.CurrencyManager

    Private Sub RestrictedApplicantsFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            ' Rows must be loaded before LoadPage, which reads the row count to decide whether to
            ' bind at all.
            oRestrictedSSN.LoadExisting(True)
            LoadPage()
        Catch ex As Exception
            Dim Excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub LoadPage()
        Dim idx As Integer

        ' Clearing the source first means that when there are no rows the list is left empty
        ' rather than still showing the old data.
        lbRestApps.DataSource = Nothing

        Dim rowCount As Integer = oRestrictedSSN.ObjectData.Rows.Count
        If rowCount > 0 Then
            Me.BindField(umeSSN, "text", oRestrictedSSN.a, "SSN")
            lbRestApps.DataSource = oRestrictedSSN.a
            lbRestApps.DisplayMember = "SSN"
            lbRestApps.ValueMember = "RestrictedSSNKey"
            ' Selects the last row; with 3 rows the index is 2.
            idx = rowCount - 1
            lbRestApps.SelectedIndex = idx
        End If

        ' These two bindings are made whether or not there are rows, so the Add button and the
        ' check box still follow the object's state on an empty list.
        BindField(cmdAddNew, "visible", oRestrictedSSN, "CanEdit")
        BindField(chkIsDirty, "Checked", oRestrictedSSN, "NeedsToSave")
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Working()
            ' With pending changes, Cancel undoes them and reruns the load handler to refetch and
            ' rebind, leaving the form open; with none it closes the form.
            If oRestrictedSSN.NeedsToSave Then
                oRestrictedSSN.Undo_Changes()
                RestrictedApplicantsFrm_Load(sender, e)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim Excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub oRestrictedSSN_IsDirtyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles oRestrictedSSN.IsDirtyChanged
        If oRestrictedSSN.NeedsToSave Then
            cmdOK.Text = "Save"
            cmdCancel.Visible = True
        Else
            cmdOK.Text = "OK"
            cmdCancel.Visible = False
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()
            ' Save errors are caught here so the message is shown and the form stays open with the
            ' unsaved changes; LoadPage rebinds only after a successful save.
            If oRestrictedSSN.NeedsToSave Then
                Try
                    oRestrictedSSN.Save()
                    LoadPage()
                Catch ex As IsNotOnlineException
                    MessageBox.Show(ex.Message)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim Excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

    Private Sub cmdAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddNew.Click
        Try
            Working()
            ' LoadPage afterwards rebinds the list and selects its last row.
            oRestrictedSSN.AddNew()
            umeSSN.Focus()

            LoadPage()
        Catch ex As Exception
            Dim Excep As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub utmPopUps_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles utmPopUps.ToolClick
        Dim errorCaught As Boolean = False
        Try
            Select Case e.Tool.Key
                Case "RemoveRestricted"
                    ' SelectedValue is the RestrictedSSNKey of the selected entry, as set by
                    ' ValueMember in LoadPage.
                    errorCaught = oRestrictedSSN.RemoveRestrictedSSNFromList(CInt(lbRestApps.SelectedValue))
                    LoadPage()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lbRestApps_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbRestApps.MouseUp
        If e.Button = MouseButtons.Right Then
            Try
                ' SelectedIndex is -1 when nothing is selected; Remove is then disabled, so the
                ' remove handler is not offered without a selected key.
                If sender.SelectedIndex = -1 Then
                    utmPopUps.Tools("RemoveRestricted").SharedProps.Enabled = False
                Else
                    utmPopUps.Tools("RemoveRestricted").SharedProps.Enabled = True
                End If

                utmPopUps.Tools("mnuPopUps").SharedProps.Enabled = True
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    Me.utmPopUps.ShowPopup("mnuPopUps")
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Application Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
