Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace WebServices

''' <summary>
''' SupportData.asmx: the data the client downloads and caches. Cached getters follow the
''' checksum protocol (CheckedData); every method takes the RIAACredentials header.
''' </summary>
<WebService(Namespace:="http://tempuri.org/RIAAWService/SupportData"), _
 WebServiceBinding(Name:="SupportDataSoap", Namespace:="http://tempuri.org/RIAAWService/SupportData")> _
Public Class SupportData
    Inherits RIAAWebService

    ''' <summary>
    ''' The license data is returned straight from CompressedObjectData after loading, without the
    ''' CheckedData step used by most getters in this class.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetRIAALicenseData() As Byte()
        UseCredentials()
        Dim o As New SupportingData.LicenseServer
        o.LoadExisting()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' The cached getters follow one pattern: load the supporting-data object, then pass the loaded
    ''' object, not its bytes, to CheckedData, which produces the reply.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgency(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Agencies
        o.LoadExisting(nAgencyKey)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyLocations(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.AgencyLocations
        o.LoadExisting(nAgencyKey, nAgencyLocationKey)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Unlike getVendor, vendor-sponsored programs skip CheckedData and return CompressedObjectData
    ''' directly.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Vendors
        o.LoadAgencyVendorSponsoredPrograms(nAgencyKey)
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Both keys go to Users.LoadExisting; the same Users class also serves SaveUser and the
    ''' system-version methods.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getUser(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Users
        o.LoadExisting(nAgencyKey, nUserKey)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getSecurityRoles() As Byte()
        UseCredentials()
        Dim o As New SupportingData.SecurityRoles
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getVendor(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Vendors
        o.LoadExisting(nAgencyKey, nEAPVendorKey, sVendorCode)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getCodes() As Byte()
        UseCredentials()
        Dim o As New SupportingData.Codes
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' getFundClaimTypes below takes the identical parameter list but loads FundClaimTypes. The two
    ''' differ only in the class doing the load.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As Byte()
        UseCredentials()
        Dim o As New SupportingData.AgencyClaimTypes
        o.LoadExisting(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFundClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As Byte()
        UseCredentials()
        Dim o As New SupportingData.FundClaimTypes
        o.LoadExisting(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getCounties(ByVal sCountyState As String) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Counties
        o.LoadExisting(sCountyState)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyCounties(ByVal sCountyState As String, ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.AgencyCounties
        o.LoadExisting(sCountyState, nAgencyKey)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' The agency comes from HeaderAgencyKey, not a parameter, so a caller sees only the actions
    ''' loaded for the agency in its own header.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyActions(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean) As Byte()
        UseCredentials()
        Dim o As New SupportingData.AgencyActions
        o.LoadExisting(HeaderAgencyKey, nActionKey, bJustAgency, bJustActive)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMatrix() As Byte()
        UseCredentials()
        Dim o As New SupportingData.Matrix
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Uses the same Matrix class as getMatrix but a different loader. Each call creates its own
    ''' Matrix, so the two result sets never share an instance.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function FamilyDevelopmentSupportingData() As Byte()
        UseCredentials()
        Dim o As New SupportingData.Matrix
        o.LoadFamilyDevelopmentMatrix()
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFuelMatrix() As Byte()
        UseCredentials()
        Dim o As New SupportingData.FuelMatrix
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Like getAgencyActions, the agency comes from HeaderAgencyKey.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFundPrograms(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        o.LoadExisting(HeaderAgencyKey, nEAPFPKey, bJustActive, bJustAgency)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Dates arrive as strings and are converted with CDate under the server's current culture; an
    ''' unreadable string throws InvalidCastException before LoadExisting runs.
    ''' getAgencyFundPrograms in the setup methods is the Date-typed twin.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyFundPrograms2(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AgencyFundPrograms
        o.LoadExisting(nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, CDate(dteStart), CDate(dteEnd))
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' String-date twin of getAFPFiscal, with the same culture-dependent CDate conversion ahead of
    ''' LoadExisting.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAFPFiscal2(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AFPFiscal
        o.LoadExisting(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, CDate(dteStart), CDate(dteEnd))
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getFiscalCountyBudget(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AFPFiscalCountyBudgets
        o.LoadExisting(nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getPoverty(ByVal nPovertyKey As Integer, ByVal dteEffective As Date) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Poverty
        o.LoadExisting(nPovertyKey, dteEffective)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' The restricted list is loaded for the header's agency, with no agency parameter exposed.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getRestrictedSSN() As Byte()
        UseCredentials()
        Dim o As New RestrictedSSN
        o.LoadExisting(HeaderAgencyKey)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Builds an empty application with LoadNew and returns CompressedApplicationData, a different
    ''' property from the CompressedObjectData used elsewhere, without CheckedData.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetBlankApplicationDataSet() As Byte()
        UseCredentials()
        Dim o As New Application
        o.LoadNew()
        Return o.CompressedApplicationData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getZipCodes() As Byte()
        UseCredentials()
        Dim o As New SupportingData.ZipCodes
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getTaxRates() As Byte()
        UseCredentials()
        Dim o As New SupportingData.TaxRates
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getProgramYears() As Byte()
        UseCredentials()
        Dim o As New SupportingData.ProgramYears
        o.LoadExisting()
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' Returned directly from CompressedObjectData, bypassing CheckedData like GetRIAALicenseData.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMasterFundingPrograms() As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.MasterFundingPrograms
        o.LoadExisting()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Messages are loaded for the agency given as a parameter; SendAMessage and SendAMessage2
    ''' write to the same MessagesServer class.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getMessages(ByVal nAgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.MessagesServer
        o.LoadExisting(nAgencyKey)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getCalculationMethods() As Byte()
        UseCredentials()
        Dim o As New SupportingData.CalculationMethods
        o.LoadExisting()
        Return CheckedData(o)
    End Function
End Class

End Namespace
