Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace WebServices

''' <summary>
''' Ping.asmx: answers True, so the client knows the server can be reached.
''' </summary>
<WebService(Namespace:="http://tempuri.org/RIAAWService/Ping"), _
 WebServiceBinding(Name:="PingSoap", Namespace:="http://tempuri.org/RIAAWService/Ping")> _
Public Class Ping
    Inherits RIAAWebService

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getPing() As Boolean
        Return True
    End Function
End Class

End Namespace
