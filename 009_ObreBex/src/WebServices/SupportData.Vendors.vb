Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace WebServices

''' <summary>
''' SupportData.asmx, the vendor-sponsored program pulls (CFL report): the dates an agency can
''' pull its enrolled applicants again from.
''' </summary>
Partial Public Class SupportData

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetMasterVendorDatePull(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Vendors
        o.LoadMasterVendorDatePull(nAgencyKey)
        Return o.CompressedObjectData
    End Function

End Class

End Namespace
