Imports System.Configuration
Imports System.Web

Namespace WebServices

''' <summary>
''' The web application behind Global.asax: sets the application state the server classes read
''' (SessionMgr.ProxyTimeOut, in milliseconds, from the proxytimeout setting).
''' </summary>
Public Class GlobalApplication
    Inherits HttpApplication

    Protected Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        Application.Item("proxytimeout") = CLng(ConfigurationManager.AppSettings("proxytimeout"))
    End Sub
End Class

End Namespace
