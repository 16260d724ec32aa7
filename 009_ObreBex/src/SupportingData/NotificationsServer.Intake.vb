Imports System.Data.SqlClient

Namespace SupportingData
    ''' <summary>
    ''' The notifications of one application: the incomplete-application message, and the
    ''' applicant's opt-out.
    ''' </summary>
    Partial Public Class NotificationsServer

        ''' <summary>
        ''' Shared by both notification calls below: it runs the named procedure with the
        ''' application key as its only parameter.
        ''' </summary>
        Private Sub RunForApplication(ByVal sProcName As String, ByVal ApplicationKey As Integer)
            Dim oCmd As SqlCommand = getRoeCommand()
            oCmd.CommandText = sProcName
            oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            runSP(oCmd)
        End Sub

        ''' <summary>
        ''' Records the incomplete-application notification for this application.
        ''' </summary>
        Public Sub IncompleteApplicationNotificationInsert(ByVal ApplicationKey As Integer)
            RunForApplication("IncompleteApplicationNotification_ins", ApplicationKey)
        End Sub

        ''' <summary>
        ''' Runs the update procedure that opts this application's applicant out of notifications.
        ''' </summary>
        Public Sub UnsubscribeFromNotifications(ByVal ApplicationKey As Integer)
            RunForApplication("UnsubscribeFromNotifications_upd", ApplicationKey)
        End Sub
    End Class
End Namespace
