' Keeps a proxy timeout in application state, which is shared by every request and session of the
' web application.
Imports System.Web

Public Module SessionMgr
    Public Property ProxyTimeOut() As Long
        Get
            Return HttpContext.Current.Application.Item("proxytimeout")
        End Get
        Set(ByVal Value As Long)
            HttpContext.Current.Application.Item("proxytimeout") = CLng(Value)
        End Set

    End Property

End Module
