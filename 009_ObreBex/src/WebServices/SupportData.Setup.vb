Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Normetra.Utils

Namespace WebServices

''' <summary>
''' SupportData.asmx, the setup and administration methods: the saves of the supporting-data
''' screens (agency, locations, vendors, funding, poverty, codes, claim types, actions, users,
''' restricted and ineligible clients), messages, exceptions and document management. Save* of a
''' plain DataSet return 0 once every row is written.
''' </summary>
Partial Public Class SupportData

#Region " Agency and locations "
    ''' <summary>
    ''' Only the first DataTable of the DataSet reaches Agencies; any further tables are ignored.
    ''' The DataSet needs at least one table, or Tables(0) throws before anything is saved. The 0 is
    ''' returned only when Save completes, because an exception ends the call as a SOAP fault
    ''' instead.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveAgency(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.Agencies(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    ''' <summary>
    ''' The transmittal and application key lists arrive as strings and are passed unparsed to
    ''' NotificationsServer.Insert, together with the draw key, message type, agency and year.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub NotificationsInsert(ByVal ADMS_DrawKey As Integer, ByVal TransmittalKeylist As String, ByVal ApplicationKeyList As String, ByVal MessageTypeCK As Integer, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
        UseCredentials()
        Dim o As New SupportingData.NotificationsServer
        o.Insert(ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear)
    End Sub

    ''' <summary>
    ''' Same first-table save as SaveAgency: an empty DataSet throws at Tables(0), and 0 comes back
    ''' only after Save finishes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveAgencyLocations(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.AgencyLocations(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    ''' <summary>
    ''' Returns whatever string Settings.GetValue finds for the pair of setting key and app-setting
    ''' name.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetValueFromSettings(ByVal SettingKey As Integer, ByVal AppSetting As String) As String
        UseCredentials()
        Dim o As New SupportingData.Settings
        Return o.GetValue(SettingKey, AppSetting)
    End Function

    ''' <summary>
    ''' Load first, then read: CompressedObjectData is taken only after LoadSystemVersions has
    ''' filled the object for this user. The same order is kept in every getter here that returns
    ''' CompressedObjectData.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetUserSystemVersions(ByVal nUserKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Users
        o.LoadSystemVersions(nUserKey)
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
        UseCredentials()
        Dim o As New SupportingData.Users
        o.UpdateSystemVersions(nUserKey, WindowsVersion, FrameworkVersions)
    End Sub

    ''' <summary>
    ''' Although it sits among the agency methods, this call goes through MonitorServer and returns
    ''' its bytes unchanged.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetCountyLocationStatus(ByVal AgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.MonitorServer
        Return o.GetCountyLocationStatus(AgencyKey)
    End Function
#End Region

#Region " Vendors "
    ''' <summary>
    ''' Vendor save with the same first-table rule and the constant 0 on success.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveVendor(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.Vendors(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetMasterVendors() As Byte()
        UseCredentials()
        Dim o As New SupportingData.Vendors
        o.LoadMasterVendors()
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.Vendors
        o.LoadVendorSponsoredPrograms(EAPVendorKey, ProgramYear)
        Return o.CompressedObjectData
    End Function
#End Region

#Region " Funding "
    ''' <summary>
    ''' The agency comes from HeaderAgencyKey in the SOAP header, not from a parameter. The dates
    ''' are typed Date here, unlike getAgencyFundPrograms2, which takes the agency as a parameter
    ''' and dates as strings but reaches the same LoadExisting. The result goes through CheckedData.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAgencyFundPrograms(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AgencyFundPrograms
        o.LoadExisting(nEAPAFPKey, HeaderAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd)
        Return CheckedData(o)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function getAFPFiscal(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AFPFiscal
        o.LoadExisting(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd)
        Return CheckedData(o)
    End Function

    ''' <summary>
    ''' bData and bDeletedData are ByRef, so their final values are echoed back in the response.
    ''' LoadExisting must run before Save, so that the changed rows and the deleted rows are both in
    ''' the object when it writes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveFiscalData(ByRef bData() As Byte, ByRef bDeletedData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        o.LoadExisting(bData, bDeletedData)
        o.Save()
    End Sub

    ''' <summary>
    ''' A Sub, so unlike the other DataSet saves it returns no status value; success is only the
    ''' absence of a SOAP fault.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveFiscalCountyBudget(ByVal oDS As DataSet)
        UseCredentials()
        Dim o As New SupportingData.fiscal.AFPFiscalCountyBudgets(oDS.Tables(0))
        o.Save()
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetEAPFundPrograms() As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        o.LoadEAPFundPrograms()
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetEAPAgencyFundPrograms(ByVal EAPFPKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.AgencyFundPrograms
        o.LoadEAPAgencyFundPrograms(EAPFPKey)
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' ProgramYear is a String here, although most methods take it as Integer; it is passed on
    ''' unconverted.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub UpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.fiscal.AgencyFundPrograms
        o.UpdateProgramLineItem(ProgramYear, EAPFPKey, ProgramLineItemKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetCurrentBudgetAmounts(ByVal AgencyKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        o.LoadCurrentBudgetAmounts(AgencyKey)
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetObligatedFundsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        o.LoadObligatedFunds(AgencyKey, ProgramYear)
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Returns a DataSet rather than bytes, so ASP.NET web services serialize it as XML in the
    ''' response instead of a compressed array.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDMSSettingsLineItemData(ByVal ProgramYear As Integer) As DataSet
        UseCredentials()
        Dim o As New SupportingData.fiscal.FundPrograms
        Return o.GetDMSSettingsLineItemData(ProgramYear)
    End Function
#End Region

#Region " Poverty, codes, claim types, actions "
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SavePoverty(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.Poverty(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveCodes(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.Codes(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    ''' <summary>
    ''' Unlike the other DataSet saves, which return a constant 0, this returns the Integer array
    ''' produced by AgencyClaimTypes.Save itself.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveAgencyClaimTypes(ByVal oDS As DataSet) As Integer()
        UseCredentials()
        Dim o As New SupportingData.AgencyClaimTypes(oDS.Tables(0))
        Return o.Save()
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveFundClaimTypes(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.FundClaimTypes(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveAgencyActions(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.AgencyActions(oDS.Tables(0))
        o.Save()
        Return 0
    End Function
#End Region

#Region " Users, restricted and ineligible clients, exceptions, messages "
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveUser(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New SupportingData.Users(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SaveRestrictedSSN(ByVal oDS As DataSet) As Byte
        UseCredentials()
        Dim o As New RestrictedSSN(oDS.Tables(0))
        o.Save()
        Return 0
    End Function

    ''' <summary>
    ''' The Boolean from RestrictedSSN.Remove is returned as is, so the client learns the outcome
    ''' directly.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function RemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer) As Boolean
        UseCredentials()
        Dim o As New RestrictedSSN
        Return o.Remove(RestrictedSSNKey)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveIneligibleClients(ByVal IneligibleClients() As Byte)
        UseCredentials()
        ' The compressed bytes become a DataTable before the server object exists, so
        ' IneligibleClientsServer is built from a table, not from raw bytes.
        Dim o As New IneligibleClientsServer(Compression.DecompressDataTable(IneligibleClients, ""))
        o.Save()
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub DeleteIneligibleClient(ByVal IneligibleClientKey As Integer)
        UseCredentials()
        Dim o As New IneligibleClientsServer
        o.Delete(IneligibleClientKey)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetApplicationExceptions() As Byte()
        UseCredentials()
        Dim o As New ApplicationExceptionsServer
        o.LoadExisting()
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub AddApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
        UseCredentials()
        Dim o As New ApplicationExceptionsServer
        o.Add(ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason)
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String) As Boolean
        UseCredentials()
        Dim o As New SupportingData.MessagesServer
        Return o.Send(ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText)
    End Function

    ''' <summary>
    ''' String version of SendAMessage: CDate parses each date with the server's current culture,
    ''' and a string it cannot read throws InvalidCastException before Send is reached.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SendAMessage2(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String) As Boolean
        UseCredentials()
        Dim o As New SupportingData.MessagesServer
        Return o.Send(ToAgencyKey, FromUserKey, CDate(dteSent), CDate(dteExpire), Subject, MessageText)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SetADMSUserAuthToken(ByVal UserAuthToken As System.Guid)
        UseCredentials()
        Dim o As New SupportingData.ADMS.UserServer
        ' The user key is taken from the SOAP header credentials, not from a parameter, so the
        ' token is stored against the calling user.
        o.SetAuthToken(RIAACredentialsValue.UserKey, UserAuthToken)
    End Sub
#End Region

#Region " Documents "
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDocumentTypes() As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypes
        o.LoadExisting()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Same ByRef pair and load-then-save order as SaveFiscalData, applied to document types.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveDocumentTypes(ByRef bData() As Byte, ByRef bDeletedData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypes
        o.LoadExisting(bData, bDeletedData)
        o.Save()
    End Sub

    ''' <summary>
    ''' Returns the Integer that DocumentTypes.Copy produces for the source key and the new name.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function CopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String) As Integer
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypes
        Return o.Copy(DocumentTypeKey, DocumentTypeName)
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetEntityTypes() As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypes
        o.LoadEntityTypes()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Two ways to read entity types for one document type: this one goes through
    ''' DocumentTypes.LoadSupportedEntityTypes, while GetDocumentTypeEntityTypes uses
    ''' DocumentTypeEntityTypes.LoadExisting. The latter's rows are what SaveDocumentTypeEntityTypes
    ''' writes back.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetSupportedEntityTypes(ByVal DocumentTypeKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypes
        o.LoadSupportedEntityTypes(DocumentTypeKey)
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypeEntityTypes
        o.LoadExisting(DocumentTypeKey)
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveDocumentTypeEntityTypes(ByRef bData() As Byte, ByRef bDeletedData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentTypeEntityTypes
        o.LoadExisting(bData, bDeletedData)
        o.Save()
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDocumentEntities() As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentEntities
        o.LoadExisting()
        Return o.CompressedObjectData
    End Function

    ''' <summary>
    ''' Unlike the other byte-array saves, there is no deleted-data array here; LoadExisting gets
    ''' only bData before Save.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveDocumentEntities(ByRef bData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentEntities
        o.LoadExisting(bData)
        o.Save()
    End Sub

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDocumentList(ByVal EntityKey As Integer) As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentManagement
        o.LoadDocumentList(EntityKey)
        Return o.CompressedObjectData
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String) As Byte()
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentManagement
        ' The extension is derived from FileName with Path.GetExtension, which keeps only the part
        ' after the last dot, leading dot included. For example, "notice.pdf" gives ".pdf" and
        ' "a.tar.gz" gives ".gz".
        Return o.GetDocument(RelativeStoragePath, FileName, DocumentName, Path.GetExtension(FileName))
    End Function

    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveDocuments(ByRef bData() As Byte)
        UseCredentials()
        Dim o As New SupportingData.DocumentManagement.DocumentManagement
        o.LoadExisting(bData)
        o.Save()
    End Sub
#End Region

End Class

End Namespace
