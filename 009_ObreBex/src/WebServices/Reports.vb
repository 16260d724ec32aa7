Imports System.Web.Services

Namespace WebServices

''' <summary>
''' Reports.asmx: the data of the client's reports, transmittals and payments. Its web methods
''' stand in partial files by area (Reports.ReportMethods.vb ...); every method takes the
''' RIAACredentials header and none requires it.
''' </summary>
<WebService(Namespace:="http://tempuri.org/RIAAWService/Reports"), _
 WebServiceBinding(Name:="ReportsSoap", Namespace:="http://tempuri.org/RIAAWService/Reports")> _
Partial Public Class Reports
    Inherits RIAAWebService
End Class

End Namespace
