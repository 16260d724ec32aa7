Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace WebServices

''' <summary>
''' The SOAP header the client sends with its calls: the caller's keys, its serialized identity
''' (UserData) and the checksum of its cached copy of the data asked for. It takes the namespace
''' of the service it comes with.
''' </summary>
Public Class RIAACredentials
    Inherits SoapHeader

    Public RIAAGUID As String
    Public UserKey As Integer
    Public AgencyKey As Integer
    Public LocationKey As Integer
    <XmlElement(DataType:="base64Binary")> Public UserData As Byte()
    Public CheckSum As Integer
    <XmlAnyAttribute()> Public AnyAttr As XmlAttribute()
End Class

End Namespace
