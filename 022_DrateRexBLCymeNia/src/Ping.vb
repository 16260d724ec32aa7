' Reports whether the remote ping service answers, calling it at a URL read from application
' settings and treating any exception as offline.
Imports System.Web.Services.Protocols
Imports System.Configuration
''' <summary>
''' Namespace solely for eventual Service Proxies
''' </summary>
Public Class Ping

    Public Shared Function IsOnline() As Boolean
        Dim _service As RIAAPing.Ping
        Dim _ping As Boolean = False
        Try
            _service = New RIAAPing.Ping
            _service.Url = System.Configuration.ConfigurationManager.AppSettings("RIAAPing.RIAAPing.Ping").ToString
            _ping = _service.getPing
        Catch ex As Exception
        Finally
            _service = Nothing
        End Try
        ' Stays False if the settings lookup or the call throws.
        Return _ping
    End Function
End Class
