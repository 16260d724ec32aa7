Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Threading
Imports System.Web
Imports System.Web.Services
Imports DrateRex.BL.Security

Namespace WebServices

''' <summary>
''' What the RIAA web services share: the RIAACredentials header, accepted on every method and
''' never required, and the checksum protocol of the client's cached data.
''' </summary>
Public MustInherit Class RIAAWebService
    Inherits WebService

    Public RIAACredentialsValue As RIAACredentials

    ''' <summary>
    ''' Makes the identity the client sent in UserData the principal of this request, so the
    ''' server classes built after this call get it as oUser. Without UserData nothing changes.
    ''' </summary>
    Protected Sub UseCredentials()
        If RIAACredentialsValue Is Nothing OrElse RIAACredentialsValue.UserData Is Nothing _
            OrElse RIAACredentialsValue.UserData.Length = 0 Then Exit Sub

        Dim oIdentity As RIAAIdentity
        Using ms As New MemoryStream(RIAACredentialsValue.UserData)
            oIdentity = CType(New BinaryFormatter().Deserialize(ms), RIAAIdentity)
        End Using
        Dim oPrincipal As New GenericPrincipal(oIdentity, Nothing)
        Thread.CurrentPrincipal = oPrincipal
        If HttpContext.Current IsNot Nothing Then HttpContext.Current.User = oPrincipal
    End Sub

    ''' <summary>
    ''' The acting agency the header carries (-1 without a header).
    ''' </summary>
    Protected ReadOnly Property HeaderAgencyKey() As Integer
        Get
            If RIAACredentialsValue Is Nothing Then Return -1
            Return RIAACredentialsValue.AgencyKey
        End Get
    End Property

    ''' <summary>
    ''' The loaded data compressed, with its checksum in ExtendedProperties("CheckSum"); Nothing
    ''' when the checksum the client sent for its cached copy is the same.
    ''' </summary>
    Protected Function CheckedData(ByVal oData As Base) As Byte()
        Dim nCheckSum As Integer
        Using oMD5 As MD5 = MD5.Create()
            nCheckSum = BitConverter.ToInt32(oMD5.ComputeHash(Normetra.Utils.Compression.CompressDataTable(oData.ObjectData)), 0)
        End Using
        If RIAACredentialsValue IsNot Nothing AndAlso RIAACredentialsValue.CheckSum = nCheckSum Then Return Nothing
        oData.SetCheckSum(nCheckSum)
        Return oData.CompressedObjectData
    End Function
End Class

End Namespace
