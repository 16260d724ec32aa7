Imports DrateRex.BL.CymeNia

''' <summary>
''' Shared helpers that open each system utilities window as an MDI child of the given parent. At
''' most one instance of each window is kept, because an already open one (matched by its Name) is
''' reused. Any failure is shown in a warning box and does not reach the caller.
''' </summary>
Public Class SysUtils
    ''' <summary>
    ''' Shows the monitoring sessions form
    ''' </summary>
    Public Shared Sub ShowMonitorFrm(ByRef oParent As Form)
        Try
            Dim oFrm As MonitorFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "MonitorFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), MonitorFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New MonitorFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the monitoring interview questions form
    ''' </summary>
    Public Shared Sub ShowMonitorQuestionsFrm(ByRef oParent As Form)
        Try
            Dim oFrm As InterviewQuestionsFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "InterviewQuestionsFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), InterviewQuestionsFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New InterviewQuestionsFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the audit question setup form
    ''' </summary>
    Public Shared Sub ShowAuditAdminFrm(ByRef oParent As Form)
        Try
            Dim oFrm As AuditAdminFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "AuditAdminFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), AuditAdminFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New AuditAdminFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the perform audit form
    ''' </summary>
    Public Shared Sub ShowAuditingFrm(ByRef oParent As Form)
        Try
            Dim oFrm As AuditingFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "AuditingFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), AuditingFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New AuditingFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the batch claims creation form
    ''' </summary>
    Public Shared Sub ShowBatchClaimsFrm(ByRef oParent As Form)
        Try
            Dim oFrm As BatchClaimsFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "BatchClaimsFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), BatchClaimsFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New BatchClaimsFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the messages form
    ''' </summary>
    Public Shared Sub ShowViewMessagesFrm(ByRef oParent As Form)
        Try
            Dim oFrm As ViewMessagesFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "ViewMessagesFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), ViewMessagesFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New ViewMessagesFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the send message form
    ''' </summary>
    Public Shared Sub ShowSendMessageFrm(ByRef oParent As Form)
        Try
            Dim oFrm As SendMessageFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "SendMessageFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), SendMessageFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New SendMessageFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the restricted applicants form
    ''' </summary>
    Public Shared Sub ShowRestrictedApplicantsFrm(ByRef oParent As Form)
        Try
            Dim oFrm As RestrictedApplicantsFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "RestrictedApplicantsFrm" Then
                    oFrm = DirectCast(oParent.MdiChildren(nCount), RestrictedApplicantsFrm)
                    Exit For
                End If
            Next
            If oFrm Is Nothing Then
                oFrm = New RestrictedApplicantsFrm()
            End If
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the batch claims report form on the given batch. CallingFormName is the Name of the
    ''' form that asks (BatchClaimsFrm closes the report form after printing); a new one opens on
    ''' each call.
    ''' </summary>
    Public Shared Sub ShowBatchClaimsReportFrm(ByRef oParent As Form, ByVal CallingFormName As String, ByVal BatchID As String)
        Try
            Dim oFrm As New BatchClaimsReportFrm(CallingFormName, BatchID)
            oFrm.MdiParent = oParent
            oFrm.Show()
            oFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Claims management: the batch claims form over every batch of claims (pick a batch, print
    ''' its claims and labels), not tied to a calling form or a batch.
    ''' </summary>
    Public Shared Sub ShowClaimsManagementFrm(ByRef oParent As Form)
        ShowBatchClaimsReportFrm(oParent, "", "")
    End Sub

    ''' <summary>
    ''' Runs the server's notify flag utility, which sets the notification letter flag on the
    ''' applications, and tells the user when it is done.
    ''' </summary>
    Public Shared Sub RunSetNotifyFlagUtil(ByRef oParent As Form)
        Dim oUser As Security.RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
        Try
            oUser.ChangeAppStatus(oParent, "Setting the notification letter flags")
            RIAAWServiceProxy.RunNotifyLtrUtil()
            MessageBox.Show("The notification letter flags have been set.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            oUser.ChangeAppStatus(oParent, "")
        End Try
    End Sub

End Class
