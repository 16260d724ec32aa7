Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebServices

''' <summary>
''' DLL.asmx: the client's auto-update. The client sends its version list; the answer holds the
''' files it lacks and, last, the server's whole list (DLLs.GetDLLFiles).
''' </summary>
<WebService(Namespace:="http://tempuri.org/RIAAWService/DLL"), _
 WebServiceBinding(Name:="DLLSoap", Namespace:="http://tempuri.org/RIAAWService/DLL")> _
Public Class DLL
    Inherits RIAAWebService

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getDLLs(ByVal bClientVersions() As Byte) As <XmlArrayItem("RIAADLLFile", IsNullable:=False)> DLLFile()
        UseCredentials()
        Dim o As New DLLs
        Return o.GetDLLFiles(bClientVersions)
    End Function
End Class

End Namespace
