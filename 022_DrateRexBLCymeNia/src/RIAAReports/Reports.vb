' Acts as a client for a remote SOAP report service. Each operation boxes its arguments into an
' object array and passes it, with the operation name, to the SoapHttpClientProtocol base, then
' returns element 0 of the result array, usually bytes decoded from base64. Each operation comes
' four ways: a blocking call, a Begin/End pair, and two Async overloads that finish through a
' private callback raising a Completed event. All calls share one endpoint URL, read from settings
' in the constructor, and one credentials object sent as a SOAP header. The shadowed Url and
' UseDefaultCredentials properties keep default credentials only while the endpoint is a high-port
' localhost address.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAReports
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReportsSoap", [Namespace]:="http://tempuri.org/RIAAWService/Reports")>  _
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the credentials object sent as a SOAP header on the calls. The base
        ''' class reaches it through the member name given in each SoapHeaderAttribute,
        ''' RIAACredentialsValue, which is the property below and not this field. So renaming that
        ''' property without changing every attribute string breaks header lookup on every
        ''' operation. The field starts as Nothing, and only the property setter assigns it.
        ''' </summary>
        Private rIAACredentialsValueField As RIAACredentials
        
        ''' <summary>
        ''' Each of these SendOrPostCallback fields caches the callback that InvokeAsync runs when
        ''' one asynchronous operation ends. They all start as Nothing. The matching Async overload
        ''' fills one on its first use, so later calls of that operation reuse a single delegate
        ''' instance instead of building a new one each time. The fields are never cleared again.
        ''' </summary>
        Private getVendorListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMissingClaimByTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatewideHouseholdReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecondaryBenefitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBenefitsByPovertyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVendorSponsoredProgramReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantBalanceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantListByReferralOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantListByVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantProviderListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicationDateReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClaimsByDateReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPaymentProcessReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalsAgingReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClaimsAgingReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPClaimsAuditTrailReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPMatrixAuditTrailReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClaimBreakdownReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientUnpaidClaimsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantNotificationReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This callback and the other Update callback serve operations whose result is a Boolean
        ''' instead of report bytes. Their handlers still pass the whole Results array to the event
        ''' args, which unpack the value.
        ''' </summary>
        Private UpdateApplicantNotificationReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantNotificationByFSReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateApplicantNotificationByFSReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantNotificationReportByBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBulkFuelCustomersReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRemotePaymentSummaryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUnobligatedBalanceReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAppActionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAppActions2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPTrashBagsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPTrashStickersReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPWaterProgramReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPWaterProgramSummaryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPWaterProgramTotalsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantionExceptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicationValidationHistoryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEDRiskReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEDElectricCustomersReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEDHomeownersReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientsByCountyReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientsReceivingACReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPossibleDuplicateClientsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAllClientsLabelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatisticsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatisticsReport2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientProgramsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHomeownersByFSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFamilyDevelopmentReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFamilyMatrixScoreSheetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFDActionPlanReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRunMoratoriumOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMoratoriumSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMoratoriumVendorListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRunTransmittalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRunTransmittals2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalReportByTransNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFiscalSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalBreakdownSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalBreakdownDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUnpaidTransmittalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalsByCountyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransmittalEDIResponseLookupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSendToFiscalListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVendorMarkedPaidListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVendorMarkedPaidList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarkedPaidDateListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The callback fields for the set operations, this one and the three after it, belong to
        ''' operations that return nothing. Their handlers raise plain AsyncCompletedEventArgs with
        ''' only the error, cancel flag and user state, since there is no result to carry.
        ''' </summary>
        Private setTransSentToFiscalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetDateReturnedFromVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setTransDatePaidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setTransDatePaid2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransSentToFiscalReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransSentToFiscalReport2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransPaySummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransPaySummary2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPCountyClaimsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWeeklyCallInReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWeeklyPerformanceReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPTANFWinterReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPTANFSummerReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBudgetReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFundingBreakdownReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPCSBGAnnualReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEAPStatsByCountyReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tracks whether UseDefaultCredentials counts as a deliberate choice. It is True once any
        ''' caller sets the property, or when the constructor finds a non-local endpoint. The Url
        ''' setter turns default credentials off only while this is False. A caller's choice
        ''' therefore survives later URL changes. It defaults to False, and the constructor sets it
        ''' on both branches.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' VB requires the base constructor call to come first. It prepares the protocol state
            ' that the Url and credential assignments below then overwrite.
            MyBase.New
            ' Assigns through the shadowing Url property, not MyBase.Url, so the setter's
            ' credential check runs even here. The address is read from the project settings, so
            ' the endpoint can be changed in the application's configuration without touching this
            ' class.
            Me.Url = My.MySettings.Default.CymeNia_RIAAReports_Reports
            ' Local here means localhost on a port of 1024 or more, as IsLocalFileSystemWebService
            ' decides. A settings value of localhost:8080 takes this branch. The same host on the
            ' default port 80, or any other host name, goes to Else.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing UseDefaultCredentials setter, which also sets
                ' the explicit flag to True. The next line must come after this one to put the
                ' flag back to False. In the other order the flag would end up True.
                Me.UseDefaultCredentials = true
                ' A False flag marks the default credentials as automatic. If the endpoint later
                ' moves off localhost, the Url setter may switch them off again without the caller
                ' asking.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the base credential setting stays as the base class left
                ' it, but is treated as chosen. Later Url assignments will not change it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Every operation on this instance names this property in its header attribute. A value
        ''' assigned here therefore applies to all requests made afterwards until it is replaced.
        ''' </summary>
        Public Property RIAACredentialsValue() As RIAACredentials
            Get
                Return Me.rIAACredentialsValueField
            End Get
            Set
                Me.rIAACredentialsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this object through a variable typed as
        ''' the base protocol class calls the base Url directly, and skips the credential check in
        ''' this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three tests hold: the current URL
                ' is local, nobody has set UseDefaultCredentials explicitly, and the new URL is
                ' not local. Example: built against localhost:8080 and then set to a remote
                ' server, the flag is False, so credentials become False. Set instead to
                ' localhost:9000 and they stay True. AndAlso stops at the first failed test, so
                ' the new value is parsed only when the first two hold.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through the shadowing setter here would record an automatic change as if a
                    ' caller had chosen it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the test, because the test needs the old
                ' address still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment is recorded as deliberate, even one
        ''' that writes the value already in effect.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes to the base class first, then the flag is set. Both happen on
                ' every assignment, and there is no path that sets the value without also marking
                ' it explicit.
                MyBase.UseDefaultCredentials = value
                ' Once True, nothing but a new instance's constructor sets the flag back to False.
                ' After any caller assignment, URL changes on this instance leave the credential
                ' setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getVendorListCompleted As getVendorListCompletedEventHandler
        
        '''<remarks/>
        Public Event getMissingClaimByTypeCompleted As getMissingClaimByTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatewideHouseholdReportCompleted As getStatewideHouseholdReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecondaryBenefitCompleted As getSecondaryBenefitCompletedEventHandler
        
        '''<remarks/>
        Public Event getBenefitsByPovertyCompleted As getBenefitsByPovertyCompletedEventHandler
        
        '''<remarks/>
        Public Event getVendorSponsoredProgramReportCompleted As getVendorSponsoredProgramReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantBalanceListCompleted As getApplicantBalanceListCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantListByReferralCompleted As getApplicantListByReferralCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantListByVendorCompleted As getApplicantListByVendorCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantProviderListCompleted As getApplicantProviderListCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicationDateReportCompleted As getApplicationDateReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClaimsByDateReportCompleted As getClaimsByDateReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getPaymentProcessReportCompleted As getPaymentProcessReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransmittalsAgingReportCompleted As getTransmittalsAgingReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClaimsAgingReportCompleted As getClaimsAgingReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPClaimsAuditTrailReportCompleted As getEAPClaimsAuditTrailReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPMatrixAuditTrailReportCompleted As getEAPMatrixAuditTrailReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClaimBreakdownReportCompleted As getClaimBreakdownReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClientUnpaidClaimsReportCompleted As getClientUnpaidClaimsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantNotificationReportCompleted As getApplicantNotificationReportCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateApplicantNotificationReportCompleted As UpdateApplicantNotificationReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantNotificationByFSReportCompleted As getApplicantNotificationByFSReportCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateApplicantNotificationByFSReportCompleted As UpdateApplicantNotificationByFSReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantNotificationReportByBatchCompleted As getApplicantNotificationReportByBatchCompletedEventHandler
        
        '''<remarks/>
        Public Event getBulkFuelCustomersReportCompleted As getBulkFuelCustomersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getRemotePaymentSummaryReportCompleted As getRemotePaymentSummaryReportCompletedEventHandler
        
        ''' <summary>
        ''' Completion callback for the asynchronous getApplicantListByVendor call. It is declared
        ''' here, far from the rest of that operation near the end of the class. VB resolves members
        ''' anywhere in the class, so its position has no effect. InvokeAsync runs it once per call,
        ''' passing InvokeCompletedEventArgs typed as Object because SendOrPostCallback takes an
        ''' Object.
        ''' </summary>
        Private Sub OngetApplicantListByVendorOperationCompleted(ByVal arg As Object)
            ' getApplicantListByVendorCompletedEvent is the hidden delegate field VB creates for
            ' the Completed event. It is Nothing while no handler is attached. In that case the
            ' callback does nothing, and the call's result or error is dropped without event args
            ' being built.
            If (Not (Me.getApplicantListByVendorCompletedEvent) Is Nothing) Then
                ' Recovers the base class's completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded response values, Error any fault or transport
                ' exception, Cancelled whether CancelAsync stopped the call, and UserState the
                ' token given to the Async overload. All four pass into the event args unchanged,
                ' and Me is the sender.
                RaiseEvent getApplicantListByVendorCompleted(Me, New getApplicantListByVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Invoke, BeginInvoke and InvokeAsync find this method through the name string passed to
        ''' them, then read these attributes from it. The action URI here, the name strings below
        ''' and the method name must therefore agree. With literal use and wrapped style, the four
        ''' arguments travel inside one element named for the operation, in the service's namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantProviderList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks the calling thread until the whole response has been read. The object array
            ' is serialized against this method's parameter list, so it must keep the same count,
            ' order and types. A fault returned by the service comes back as a SoapException, and
            ' a network failure as a WebException, instead of a result.
            Dim results() As Object = Me.Invoke("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear})
            ' Element 0 holds the decoded return element. The base64 text has already been turned
            ' into bytes. If the response carries a nil element, the cast yields Nothing, not an
            ' empty array, so callers should test for both.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the same request and returns at once without waiting for the reply. The callback
        ''' runs when the response is in. asyncState is not sent to the service; it is stored in the
        ''' returned IAsyncResult. Each call started here must be finished with
        ''' EndgetApplicantProviderList.
        ''' </summary>
        Public Function BegingetApplicantProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the blocking method's parameter list exactly, because
            ' the base class serializes it against that method found by name.
            Return Me.BeginInvoke("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by the matching Begin call. EndInvoke waits if the
        ''' request is still running, then returns the decoded values. It rethrows any fault or
        ''' transport error on the thread that calls End, so error handling belongs around this
        ''' call.
        ''' </summary>
        Public Function EndgetApplicantProviderList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same unwrapping as the blocking call: the report bytes, or Nothing for a nil
            ' element.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The call still runs and raises
        ''' the event. Without a state object, though, a handler cannot tell overlapping calls of
        ''' this operation apart, and CancelAsync has nothing to target.
        ''' </summary>
        Public Overloads Sub getApplicantProviderListAsync(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer)
            ' Delegates to the full overload so the callback caching and InvokeAsync logic exist
            ' in one place only.
            Me.getApplicantProviderListAsync(AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getApplicantProviderListAsync(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The callback is created lazily, on the first asynchronous call of this operation,
            ' and then kept for the lifetime of the instance.
            If (Me.getApplicantProviderListOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's handler. Completion events are raised by the
                ' same client object that started the call.
                Me.getApplicantProviderListOperationCompleted = AddressOf Me.OngetApplicantProviderListOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. In a Windows Forms or WPF
            ' program, the callback and the Completed event therefore run on the thread that made
            ' this call. userState is the key for CancelAsync, and the base class rejects a state
            ' object already in use by a pending call.
            Me.InvokeAsync("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear}, Me.getApplicantProviderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous getApplicantProviderList call, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OngetApplicantProviderListOperationCompleted(ByVal arg As Object)
            ' With no handler attached to getApplicantProviderListCompleted, this check makes the
            ' whole completion a no-op. An Async call started before subscribing loses its result
            ' silently.
            If (Not (Me.getApplicantProviderListCompletedEvent) Is Nothing) Then
                ' The cast recovers the base class's completion data. It runs only when at least
                ' one handler is listening.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array. The report bytes are taken from it
                ' there, and any Error is stored alongside instead of being thrown here.
                RaiseEvent getApplicantProviderListCompleted(Me, New getApplicantProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven values go out in parameter order. nProgramYear is declared String in this
        ''' operation, so the year travels as whatever text the caller gives, unlike the Integer
        ''' year in getApplicantProviderList. bSpecialReview is written as an XML boolean, true or
        ''' false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicationDateReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicationDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: nAgencyKey 12 and bSpecialReview True give the array {12, dteStart, dteEnd,
            ' nProgramYear, sEAPStati, sAgencyLoci, True}. Swapping two of the String entries
            ' would still compile and serialize, but the service would read each value under the
            ' wrong element. The order here must follow the parameter list exactly.
            Dim results() As Object = Me.Invoke("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview})
            ' Returns whatever bytes the service sent. Nothing here checks their length or
            ' content, so an empty array reaches the caller unchanged.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Takes the same seven arguments as the blocking call, plus an AsyncCallback and a state
        ''' object, which stay on the client side.
        ''' </summary>
        Public Function BegingetApplicationDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is built the same way as in the blocking call. The serialized message is
            ' identical whichever entry point the caller uses.
            Return Me.BeginInvoke("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finish each call started with BegingetApplicationDateReport here, passing its
        ''' IAsyncResult. Any exception the request raised surfaces from this call.
        ''' </summary>
        Public Function EndgetApplicationDateReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call. A nil report element gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Short form with no user state. Fine when only one such call is pending at a time and it
        ''' need not be cancelled.
        ''' </summary>
        Public Overloads Sub getApplicationDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean)
            Me.getApplicationDateReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview, Nothing)
        End Sub
        
        Public Overloads Sub getApplicationDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean, ByVal userState As Object)
            ' The cached delegate is shared by every asynchronous call of this operation on this
            ' instance. Only the userState tells concurrent calls apart.
            If (Me.getApplicationDateReportOperationCompleted Is Nothing) Then
                Me.getApplicationDateReportOperationCompleted = AddressOf Me.OngetApplicationDateReportOperationCompleted
            End If
            ' The seven arguments are boxed in parameter order, just as for Invoke. Value types
            ' such as nAgencyKey and bSpecialReview are copied into the array at this point, so
            ' later changes to the caller's variables do not affect the request.
            Me.InvokeAsync("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview}, Me.getApplicationDateReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getApplicationDateReport. It raises
        ''' getApplicationDateReportCompleted only if someone is subscribed.
        ''' </summary>
        Private Sub OngetApplicationDateReportOperationCompleted(ByVal arg As Object)
            ' Reads the hidden event field directly, which VB allows inside the declaring class,
            ' to avoid building event args when no one listens.
            If (Not (Me.getApplicationDateReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The decoded report, or the error, reaches subscribers only through these event
                ' args. Nothing is returned to the code that started the call.
                RaiseEvent getApplicationDateReportCompleted(Me, New getApplicationDateReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four values in this order: the agency number, two date strings and a LocationKeys
        ''' string. LocationKeys is passed through as one string. This class neither splits nor
        ''' checks it, so its format is whatever the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimsByDateReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimsByDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The date strings are sent exactly as the caller formats them. No parsing or range
            ' check happens here, so an end date before the start date is not caught on the
            ' client.
            Dim results() As Object = Me.Invoke("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys})
            ' Returns element 0 as bytes. If the response has no value there, the cast gives
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same request. The caller keeps the IAsyncResult and passes it
        ''' to EndgetClaimsByDateReport later.
        ''' </summary>
        Public Function BegingetClaimsByDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if the call has not finished, and raises any error the
        ''' request produced.
        ''' </summary>
        Public Function EndgetClaimsByDateReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the report. The rest of the result array is not used, since this
            ' operation declares only a return value.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without user state, forwarding Nothing to the full version.
        ''' </summary>
        Public Overloads Sub getClaimsByDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String)
            Me.getClaimsByDateReportAsync(nAgencyKey, dteStart, dteEnd, LocationKeys, Nothing)
        End Sub
        
        Public Overloads Sub getClaimsByDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, done once per instance and then reused.
            If (Me.getClaimsByDateReportOperationCompleted Is Nothing) Then
                Me.getClaimsByDateReportOperationCompleted = AddressOf Me.OngetClaimsByDateReportOperationCompleted
            End If
            ' userState comes back unchanged in the Completed event args. A caller issuing several
            ' claims-by-date requests at once can use it to match each reply to its request.
            Me.InvokeAsync("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys}, Me.getClaimsByDateReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler run on completion of getClaimsByDateReport. It forwards the outcome to the
        ''' Completed event.
        ''' </summary>
        Private Sub OngetClaimsByDateReportOperationCompleted(ByVal arg As Object)
            ' Does nothing while no handler is attached.
            If (Not (Me.getClaimsByDateReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the event args
                ' unchanged, in that order.
                RaiseEvent getClaimsByDateReportCompleted(Me, New getClaimsByDateReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only two values are sent: the agency number and an Integer program year. Both are
        ''' written as XML integers inside the wrapped request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getPaymentProcessReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPaymentProcessReport(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 3, year 2020 sends the array {3, 2020}. Reversing the two arguments
            ' would still compile and serialize, but the service would read 2020 as the agency.
            Dim results() As Object = Me.Invoke("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear})
            ' The payment process report comes back as the bytes decoded from the response's
            ' base64 text.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of getPaymentProcessReport. callback and asyncState are kept locally and
        ''' never sent.
        ''' </summary>
        Public Function BegingetPaymentProcessReport(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same two-element array as the blocking call.
            Return Me.BeginInvoke("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and returns the report. Faults and transport errors are raised
        ''' here rather than in the callback.
        ''' </summary>
        Public Function EndgetPaymentProcessReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing comes back for a nil element, otherwise the decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getPaymentProcessReportAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer)
            Me.getPaymentProcessReportAsync(nAgencyKey, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getPaymentProcessReportAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Checked on every call, but only the first one creates the delegate.
            If (Me.getPaymentProcessReportOperationCompleted Is Nothing) Then
                Me.getPaymentProcessReportOperationCompleted = AddressOf Me.OngetPaymentProcessReportOperationCompleted
            End If
            ' Returns as soon as the request is queued. The report arrives later through
            ' getPaymentProcessReportCompleted, and on the caller's synchronization context when
            ' one exists.
            Me.InvokeAsync("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear}, Me.getPaymentProcessReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the payment process request.
        ''' </summary>
        Private Sub OngetPaymentProcessReportOperationCompleted(ByVal arg As Object)
            ' Skips all work if no handler is attached.
            If (Not (Me.getPaymentProcessReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data. The report bytes, or the error, are read from the
                ' event args by subscribers.
                RaiseEvent getPaymentProcessReportCompleted(Me, New getPaymentProcessReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the method attribute comes before the header attribute, the reverse of most
        ''' operations. Attribute order in the list has no effect; both are read from the method by
        ''' reflection.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalsAgingReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalsAgingReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key is the only input, in a one-element array. The response still follows
            ' the same wrapped form as every other operation.
            Dim results() As Object = Me.Invoke("getTransmittalsAgingReport", New Object() {nAgencyKey})
            ' Decoded report bytes, or Nothing if the service returns nil.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the transmittals aging request. The request is built and sent just as in
        ''' the blocking call.
        ''' </summary>
        Public Function BegingetTransmittalsAgingReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalsAgingReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call begun above, rethrowing any fault here.
        ''' </summary>
        Public Function EndgetTransmittalsAgingReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the decoded results is the report.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwarding overload that leaves userState as Nothing.
        ''' </summary>
        Public Overloads Sub getTransmittalsAgingReportAsync(ByVal nAgencyKey As Integer)
            Me.getTransmittalsAgingReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getTransmittalsAgingReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Creates the cached completion delegate on the first asynchronous call only.
            If (Me.getTransmittalsAgingReportOperationCompleted Is Nothing) Then
                Me.getTransmittalsAgingReportOperationCompleted = AddressOf Me.OngetTransmittalsAgingReportOperationCompleted
            End If
            ' Queues the request with the one-element argument array, and returns without waiting.
            Me.InvokeAsync("getTransmittalsAgingReport", New Object() {nAgencyKey}, Me.getTransmittalsAgingReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler run when the asynchronous transmittals aging request ends.
        ''' </summary>
        Private Sub OngetTransmittalsAgingReportOperationCompleted(ByVal arg As Object)
            ' Nothing happens unless a handler is subscribed to
            ' getTransmittalsAgingReportCompleted.
            If (Not (Me.getTransmittalsAgingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data into the operation's own event args type, raising the
                ' event from this instance.
                RaiseEvent getTransmittalsAgingReportCompleted(Me, New getTransmittalsAgingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the transmittals aging operation, this takes only the agency key. The action URI
        ''' and namespaces must still match the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimsAgingReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimsAgingReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends a one-element array. Example: agency 7 sends {7}, written as one integer
            ' element inside the wrapped request.
            Dim results() As Object = Me.Invoke("getClaimsAgingReport", New Object() {nAgencyKey})
            ' The claims aging report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form. The returned IAsyncResult must later be passed to EndgetClaimsAgingReport.
        ''' </summary>
        Public Function BegingetClaimsAgingReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimsAgingReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the Begin call. Errors from the request surface here.
        ''' </summary>
        Public Function EndgetClaimsAgingReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub getClaimsAgingReportAsync(ByVal nAgencyKey As Integer)
            Me.getClaimsAgingReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getClaimsAgingReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Lazily caches the callback so repeated calls reuse one delegate.
            If (Me.getClaimsAgingReportOperationCompleted Is Nothing) Then
                Me.getClaimsAgingReportOperationCompleted = AddressOf Me.OngetClaimsAgingReportOperationCompleted
            End If
            ' userState is the caller's handle for this request. It appears again in the event
            ' args and is the key CancelAsync uses.
            Me.InvokeAsync("getClaimsAgingReport", New Object() {nAgencyKey}, Me.getClaimsAgingReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the claims aging request.
        ''' </summary>
        Private Sub OngetClaimsAgingReportOperationCompleted(ByVal arg As Object)
            ' Returns at once when no handler is subscribed.
            If (Not (Me.getClaimsAgingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the Completed event with the raw results and status.
                RaiseEvent getClaimsAgingReportCompleted(Me, New getClaimsAgingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four values go out: agency number, start and end date strings, and an application key.
        ''' The method attribute is listed first here, which makes no difference to the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPClaimsAuditTrailReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPClaimsAuditTrailReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 4 and application 1001 send {4, dteStart, dteEnd, 1001}. The two
            ' date strings are not checked, so an empty string goes out as an empty element.
            Dim results() As Object = Me.Invoke("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey})
            ' The audit trail report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the same four arguments. callback and asyncState stay local.
        ''' </summary>
        Public Function BegingetEAPClaimsAuditTrailReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call. Faults are rethrown to whoever calls this.
        ''' </summary>
        Public Function EndgetEAPClaimsAuditTrailReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The report from element 0, or Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub getEAPClaimsAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer)
            Me.getEAPClaimsAuditTrailReportAsync(nAgencyKey, dteStart, dteEnd, nApplicationKey, Nothing)
        End Sub
        
        Public Overloads Sub getEAPClaimsAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer, ByVal userState As Object)
            ' Created on the first asynchronous use and reused afterwards.
            If (Me.getEAPClaimsAuditTrailReportOperationCompleted Is Nothing) Then
                Me.getEAPClaimsAuditTrailReportOperationCompleted = AddressOf Me.OngetEAPClaimsAuditTrailReportOperationCompleted
            End If
            ' Starts the request and returns. The outcome arrives through
            ' getEAPClaimsAuditTrailReportCompleted.
            Me.InvokeAsync("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey}, Me.getEAPClaimsAuditTrailReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the claims audit trail request.
        ''' </summary>
        Private Sub OngetEAPClaimsAuditTrailReportOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is dropped here.
            If (Not (Me.getEAPClaimsAuditTrailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raw completion data goes into the operation's event args.
                RaiseEvent getEAPClaimsAuditTrailReportCompleted(Me, New getEAPClaimsAuditTrailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two integers only, an agency key and an application key, in that order. The date range
        ''' taken by the claims audit trail operation is not part of this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPMatrixAuditTrailReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPMatrixAuditTrailReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 4 and application 1001 send {4, 1001}. Mixing up the two Integer
            ' keys would still compile, so the order matters.
            Dim results() As Object = Me.Invoke("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey})
            ' The matrix audit trail report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the matrix audit trail request.
        ''' </summary>
        Public Function BegingetEAPMatrixAuditTrailReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the Begin call, blocking if needed and rethrowing errors.
        ''' </summary>
        Public Function EndgetEAPMatrixAuditTrailReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPMatrixAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer)
            Me.getEAPMatrixAuditTrailReportAsync(nAgencyKey, nApplicationKey, Nothing)
        End Sub
        
        Public Overloads Sub getEAPMatrixAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal userState As Object)
            ' The completion delegate is built once per instance.
            If (Me.getEAPMatrixAuditTrailReportOperationCompleted Is Nothing) Then
                Me.getEAPMatrixAuditTrailReportOperationCompleted = AddressOf Me.OngetEAPMatrixAuditTrailReportOperationCompleted
            End If
            ' Queues the request. The report arrives later with the supplied userState.
            Me.InvokeAsync("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey}, Me.getEAPMatrixAuditTrailReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the matrix audit trail request.
        ''' </summary>
        Private Sub OngetEAPMatrixAuditTrailReportOperationCompleted(ByVal arg As Object)
            ' Stops here when no handler is attached.
            If (Not (Me.getEAPMatrixAuditTrailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this instance as sender.
                RaiseEvent getEAPMatrixAuditTrailReportCompleted(Me, New getEAPMatrixAuditTrailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three values in order: the agency key and the start and end date strings. The service
        ''' alone interprets the date text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimBreakdownReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimBreakdownReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array follows the parameter list. Example: agency 9 sends {9, dteStart, dteEnd}.
            Dim results() As Object = Me.Invoke("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The claim breakdown report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form. Pair every call with EndgetClaimBreakdownReport.
        ''' </summary>
        Public Function BegingetClaimBreakdownReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the result of the Begin call. Faults appear here.
        ''' </summary>
        Public Function EndgetClaimBreakdownReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0, or Nothing for a nil reply.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub getClaimBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getClaimBreakdownReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getClaimBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate.
            If (Me.getClaimBreakdownReportOperationCompleted Is Nothing) Then
                Me.getClaimBreakdownReportOperationCompleted = AddressOf Me.OngetClaimBreakdownReportOperationCompleted
            End If
            ' Starts the request on the base class's asynchronous path, and returns immediately.
            Me.InvokeAsync("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClaimBreakdownReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the claim breakdown request.
        ''' </summary>
        Private Sub OngetClaimBreakdownReportOperationCompleted(ByVal arg As Object)
            ' No subscribers means no further work.
            If (Not (Me.getClaimBreakdownReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getClaimBreakdownReportCompleted with the raw results.
                RaiseEvent getClaimBreakdownReportCompleted(Me, New getClaimBreakdownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three inputs as the claim breakdown operation, agency key and two date strings. It
        ''' is a different service operation, chosen by the action URI given here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientUnpaidClaimsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientUnpaidClaimsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 9 with two date strings sends {9, dteStart, dteEnd}. Which report
            ' comes back depends only on the operation name passed here.
            Dim results() As Object = Me.Invoke("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The unpaid claims report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientUnpaidClaimsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the unpaid claims request, using the same array layout.
            Return Me.BeginInvoke("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientUnpaidClaimsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Completes the Begin call, raising any error on this thread.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The report or Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientUnpaidClaimsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getClientUnpaidClaimsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientUnpaidClaimsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' The cached callback is created on the first asynchronous call.
            If (Me.getClientUnpaidClaimsReportOperationCompleted Is Nothing) Then
                ' Binds the handler below, which raises the Completed event.
                Me.getClientUnpaidClaimsReportOperationCompleted = AddressOf Me.OngetClientUnpaidClaimsReportOperationCompleted
            End If
            ' Sends the request without blocking. The caller learns the outcome only through the
            ' event.
            Me.InvokeAsync("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientUnpaidClaimsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unpaid claims request.
        ''' </summary>
        Private Sub OngetClientUnpaidClaimsReportOperationCompleted(ByVal arg As Object)
            ' Without a handler attached the outcome is discarded.
            If (Not (Me.getClientUnpaidClaimsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the Completed event with the results and status.
                RaiseEvent getClientUnpaidClaimsReportCompleted(Me, New getClientUnpaidClaimsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Three Integer inputs: agency key, application key and print number. Example: agency
            ' 2, application 500, print 1 sends {2, 500, 1}. All three are integers, so a wrong
            ' order still compiles and serializes.
            Dim results() As Object = Me.Invoke("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr})
            ' The notification report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form. The same three-element array goes out.
            Return Me.BeginInvoke("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer)
            ' Overload without user state.
            Me.getApplicantNotificationReportAsync(nAgencyKey, nApplicationKey, nPrintNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getApplicantNotificationReportOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationReportOperationCompleted = AddressOf Me.OngetApplicantNotificationReportOperationCompleted
            End If
            ' Queues the request. The report comes back through
            ' getApplicantNotificationReportCompleted.
            Me.InvokeAsync("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr}, Me.getApplicantNotificationReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the applicant notification report.
        ''' </summary>
        Private Sub OngetApplicantNotificationReportOperationCompleted(ByVal arg As Object)
            ' Skips when nobody is listening.
            If (Not (Me.getApplicantNotificationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the raw result array.
                RaiseEvent getApplicantNotificationReportCompleted(Me, New getApplicantNotificationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/UpdateApplicantNotificationReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function UpdateApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer) As Boolean
            ' Four Integer inputs, the three of the notification report plus a batch number.
            ' Unlike the report calls, the reply holds a Boolean, read below.
            Dim results() As Object = Me.Invoke("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr})
            ' Converts element 0 to Boolean. Option Strict is Off, so this cast is checked only at
            ' run time. A Nothing in element 0 converts to False, which cannot be told apart from
            ' a False sent by the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the update call, with the same four arguments.
            Return Me.BeginInvoke("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateApplicantNotificationReport(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Finishes the call. A fault is rethrown here rather than reported as False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Boolean conversion as the blocking call, with Nothing giving False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer)
            ' Forwarding overload without user state.
            Me.UpdateApplicantNotificationReportAsync(nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer, ByVal userState As Object)
            ' Lazily builds the completion delegate.
            If (Me.UpdateApplicantNotificationReportOperationCompleted Is Nothing) Then
                Me.UpdateApplicantNotificationReportOperationCompleted = AddressOf Me.OnUpdateApplicantNotificationReportOperationCompleted
            End If
            ' The update runs without blocking the caller. Its Boolean outcome reaches subscribers
            ' through UpdateApplicantNotificationReportCompleted.
            Me.InvokeAsync("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr}, Me.UpdateApplicantNotificationReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update call.
        ''' </summary>
        Private Sub OnUpdateApplicantNotificationReportOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber, so an unobserved update's result is not seen by
            ' the caller.
            If (Not (Me.UpdateApplicantNotificationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args get the raw Results array, from which the Boolean is read.
                RaiseEvent UpdateApplicantNotificationReportCompleted(Me, New UpdateApplicantNotificationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationByFSReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four inputs: agency key, a funding-sources string, a print number and a grouping
            ' flag. sFundingSources is sent as one string, exactly as the caller gives it.
            ' bGroupByLocation goes out as an XML boolean.
            Dim results() As Object = Me.Invoke("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation})
            ' The report as decoded bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the notification-by-funding-source report.
            Return Me.BeginInvoke("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationByFSReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the Begin call. Errors are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean)
            ' Forwards with Nothing as userState.
            Me.getApplicantNotificationByFSReportAsync(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal userState As Object)
            ' Creates the cached delegate on first use.
            If (Me.getApplicantNotificationByFSReportOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationByFSReportOperationCompleted = AddressOf Me.OngetApplicantNotificationByFSReportOperationCompleted
            End If
            ' Starts the request. The reply comes through
            ' getApplicantNotificationByFSReportCompleted.
            Me.InvokeAsync("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, Me.getApplicantNotificationByFSReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the notification-by-funding-source report.
        ''' </summary>
        Private Sub OngetApplicantNotificationByFSReportOperationCompleted(ByVal arg As Object)
            ' Stops when there is no subscriber.
            If (Not (Me.getApplicantNotificationByFSReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the completion data.
                RaiseEvent getApplicantNotificationByFSReportCompleted(Me, New getApplicantNotificationByFSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/UpdateApplicantNotificationByFSReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Boolean
            ' Takes the same four arguments as the report call above, but a Boolean comes back.
            ' With Option Strict Off, a missing value converts to False.
            Dim results() As Object = Me.Invoke("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation})
            ' Run-time Boolean conversion of element 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of this update.
            Return Me.BeginInvoke("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateApplicantNotificationByFSReport(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Finishes the update. A fault raises an exception instead of returning False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Boolean unpacking, as in the blocking call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean)
            ' Overload without user state.
            Me.UpdateApplicantNotificationByFSReportAsync(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal userState As Object)
            ' Builds the delegate once.
            If (Me.UpdateApplicantNotificationByFSReportOperationCompleted Is Nothing) Then
                Me.UpdateApplicantNotificationByFSReportOperationCompleted = AddressOf Me.OnUpdateApplicantNotificationByFSReportOperationCompleted
            End If
            ' Queues the update and returns.
            Me.InvokeAsync("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, Me.UpdateApplicantNotificationByFSReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update by funding source.
        ''' </summary>
        Private Sub OnUpdateApplicantNotificationByFSReportOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.UpdateApplicantNotificationByFSReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the raw Results array.
                RaiseEvent UpdateApplicantNotificationByFSReportCompleted(Me, New UpdateApplicantNotificationByFSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationReportByBatch", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantNotificationReportByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Three integers: agency key, batch number and print number. The batch number comes
            ' second here, while the Update call takes it last.
            Dim results() As Object = Me.Invoke("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr})
            ' The batch notification report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationReportByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same three-element array.
            Return Me.BeginInvoke("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationReportByBatch(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportByBatchAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer)
            ' Forwards with Nothing as userState.
            Me.getApplicantNotificationReportByBatchAsync(nAgencyKey, nBatchNmbr, nPrintNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportByBatchAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer, ByVal userState As Object)
            ' One-time creation of the delegate.
            If (Me.getApplicantNotificationReportByBatchOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationReportByBatchOperationCompleted = AddressOf Me.OngetApplicantNotificationReportByBatchOperationCompleted
            End If
            ' Starts the batch report request without blocking.
            Me.InvokeAsync("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr}, Me.getApplicantNotificationReportByBatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the batch notification report.
        ''' </summary>
        Private Sub OngetApplicantNotificationReportByBatchOperationCompleted(ByVal arg As Object)
            ' Skips when there is no subscriber.
            If (Not (Me.getApplicantNotificationReportByBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results.
                RaiseEvent getApplicantNotificationReportByBatchCompleted(Me, New getApplicantNotificationReportByBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBulkFuelCustomersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBulkFuelCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Two inputs: agency key and a location-keys string. The string is passed through
            ' untouched, so its format is the service's concern.
            Dim results() As Object = Me.Invoke("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys})
            ' The bulk fuel customer report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetBulkFuelCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the bulk fuel customers request.
            Return Me.BeginInvoke("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetBulkFuelCustomersReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the request and raises any error here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBulkFuelCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            ' Overload without user state.
            Me.getBulkFuelCustomersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBulkFuelCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            ' Builds the completion delegate on first use.
            If (Me.getBulkFuelCustomersReportOperationCompleted Is Nothing) Then
                Me.getBulkFuelCustomersReportOperationCompleted = AddressOf Me.OngetBulkFuelCustomersReportOperationCompleted
            End If
            ' Queues the request with the two-element array.
            Me.InvokeAsync("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getBulkFuelCustomersReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the bulk fuel customers request.
        ''' </summary>
        Private Sub OngetBulkFuelCustomersReportOperationCompleted(ByVal arg As Object)
            ' Returns when nothing is subscribed.
            If (Not (Me.getBulkFuelCustomersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this instance as sender.
                RaiseEvent getBulkFuelCustomersReportCompleted(Me, New getBulkFuelCustomersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRemotePaymentSummaryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getRemotePaymentSummaryReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key is the only argument, so the array has one element.
            Dim results() As Object = Me.Invoke("getRemotePaymentSummaryReport", New Object() {nAgencyKey})
            ' The remote payment summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRemotePaymentSummaryReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the remote payment summary request.
            Return Me.BeginInvoke("getRemotePaymentSummaryReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRemotePaymentSummaryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRemotePaymentSummaryReportAsync(ByVal nAgencyKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getRemotePaymentSummaryReportAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRemotePaymentSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Creates the delegate lazily.
            If (Me.getRemotePaymentSummaryReportOperationCompleted Is Nothing) Then
                Me.getRemotePaymentSummaryReportOperationCompleted = AddressOf Me.OngetRemotePaymentSummaryReportOperationCompleted
            End If
            ' Sends the request and returns at once.
            Me.InvokeAsync("getRemotePaymentSummaryReport", New Object() {nAgencyKey}, Me.getRemotePaymentSummaryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the remote payment summary.
        ''' </summary>
        Private Sub OngetRemotePaymentSummaryReportOperationCompleted(ByVal arg As Object)
            ' Nothing is done without a subscriber.
            If (Not (Me.getRemotePaymentSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getRemotePaymentSummaryReportCompleted.
                RaiseEvent getRemotePaymentSummaryReportCompleted(Me, New getRemotePaymentSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getUnobligatedBalanceReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getUnobligatedBalanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five inputs: agency, two date strings, an Integer year and a Boolean named nFilter.
            ' Despite the n prefix, nFilter is declared Boolean, so it goes out as true or false.
            ' Example: agency 1, year 2021, filter True sends {1, dteStart, dteEnd, 2021, True}.
            Dim results() As Object = Me.Invoke("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter})
            ' The unobligated balance report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUnobligatedBalanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same five arguments.
            Return Me.BeginInvoke("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUnobligatedBalanceReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUnobligatedBalanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean)
            ' Forwarding overload without user state.
            Me.getUnobligatedBalanceReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUnobligatedBalanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getUnobligatedBalanceReportOperationCompleted Is Nothing) Then
                Me.getUnobligatedBalanceReportOperationCompleted = AddressOf Me.OngetUnobligatedBalanceReportOperationCompleted
            End If
            ' Queues the request. The event for this operation is declared near the end of the
            ' class, and it is raised from the handler below.
            Me.InvokeAsync("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter}, Me.getUnobligatedBalanceReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unobligated balance report.
        ''' </summary>
        Private Sub OngetUnobligatedBalanceReportOperationCompleted(ByVal arg As Object)
            ' Skips when no handler is attached.
            If (Not (Me.getUnobligatedBalanceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the completion data.
                RaiseEvent getUnobligatedBalanceReportCompleted(Me, New getUnobligatedBalanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAppActions", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four inputs, with the action key first and then the year, start and end. This
            ' operation takes no agency key; the second version, getAppActions2, adds it.
            Dim results() As Object = Me.Invoke("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd})
            ' The actions report as bytes. The event declarations that follow sit in the middle of
            ' this operation's members, which has no effect on behaviour.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Event getAppActionsCompleted As getAppActionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAppActions2Completed As getAppActions2CompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPTrashBagsReportCompleted As getEAPTrashBagsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPTrashStickersReportCompleted As getEAPTrashStickersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramReportCompleted As getEAPWaterProgramReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramSummaryReportCompleted As getEAPWaterProgramSummaryReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramTotalsReportCompleted As getEAPWaterProgramTotalsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantionExceptionsCompleted As getApplicantionExceptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicationValidationHistoryReportCompleted As getApplicationValidationHistoryReportCompletedEventHandler
        
        '''<remarks/>
        Public Function BegingetAppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of getAppActions, with the same four-element array.
            Return Me.BeginInvoke("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAppActions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the Begin call and raises faults here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAppActionsAsync(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getAppActionsAsync(nActionKey, ProgramYear, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAppActionsAsync(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.getAppActionsOperationCompleted Is Nothing) Then
                Me.getAppActionsOperationCompleted = AddressOf Me.OngetAppActionsOperationCompleted
            End If
            ' Starts the request. The reply comes through getAppActionsCompleted.
            Me.InvokeAsync("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd}, Me.getAppActionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getAppActions.
        ''' </summary>
        Private Sub OngetAppActionsOperationCompleted(ByVal arg As Object)
            ' Stops when nothing is subscribed.
            If (Not (Me.getAppActionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the raw results.
                RaiseEvent getAppActionsCompleted(Me, New getAppActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAppActions2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAppActions2(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six inputs: action key, year, a location-keys string, agency key and two date
            ' strings. The agency key comes fourth, not first as in most operations. Example:
            ' action 8, year 2021, agency 3 sends {8, 2021, sLocationKeys, 3, dteStart, dteEnd}.
            Dim results() As Object = Me.Invoke("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAppActions2(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the six-element array.
            Return Me.BeginInvoke("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAppActions2(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAppActions2Async(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Overload without user state.
            Me.getAppActions2Async(nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAppActions2Async(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getAppActions2OperationCompleted Is Nothing) Then
                Me.getAppActions2OperationCompleted = AddressOf Me.OngetAppActions2OperationCompleted
            End If
            ' Sends the request without blocking.
            Me.InvokeAsync("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd}, Me.getAppActions2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getAppActions2.
        ''' </summary>
        Private Sub OngetAppActions2OperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.getAppActions2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getAppActions2Completed.
                RaiseEvent getAppActions2Completed(Me, New getAppActions2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTrashBagsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPTrashBagsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and two date strings, the same layout as the three other EAP program
            ' reports that follow. Each is a separate service operation, selected by its action
            ' URI.
            Dim results() As Object = Me.Invoke("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The trash bags report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPTrashBagsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the trash bags report.
            Return Me.BeginInvoke("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPTrashBagsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashBagsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getEAPTrashBagsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashBagsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getEAPTrashBagsReportOperationCompleted Is Nothing) Then
                Me.getEAPTrashBagsReportOperationCompleted = AddressOf Me.OngetEAPTrashBagsReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTrashBagsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the trash bags report.
        ''' </summary>
        Private Sub OngetEAPTrashBagsReportOperationCompleted(ByVal arg As Object)
            ' No subscriber, no work.
            If (Not (Me.getEAPTrashBagsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results.
                RaiseEvent getEAPTrashBagsReportCompleted(Me, New getEAPTrashBagsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTrashStickersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPTrashStickersReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The method attribute comes first here, with the same effect as the reverse order.
            ' The request carries agency key, start and end.
            Dim results() As Object = Me.Invoke("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The trash stickers report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPTrashStickersReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the trash stickers report.
            Return Me.BeginInvoke("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPTrashStickersReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call, rethrowing faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashStickersReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Overload without user state.
            Me.getEAPTrashStickersReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashStickersReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Creates the cached delegate.
            If (Me.getEAPTrashStickersReportOperationCompleted Is Nothing) Then
                Me.getEAPTrashStickersReportOperationCompleted = AddressOf Me.OngetEAPTrashStickersReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTrashStickersReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the trash stickers report.
        ''' </summary>
        Private Sub OngetEAPTrashStickersReportOperationCompleted(ByVal arg As Object)
            ' Returns when nothing is subscribed.
            If (Not (Me.getEAPTrashStickersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getEAPTrashStickersReportCompleted.
                RaiseEvent getEAPTrashStickersReportCompleted(Me, New getEAPTrashStickersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPWaterProgramReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and two date strings. This is the detail report; the summary and totals
            ' operations below take the same inputs.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The water program report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the water program report.
            Return Me.BeginInvoke("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; any error is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getEAPWaterProgramReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Lazily creates the delegate.
            If (Me.getEAPWaterProgramReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the water program report.
        ''' </summary>
        Private Sub OngetEAPWaterProgramReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getEAPWaterProgramReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPWaterProgramReportCompleted(Me, New getEAPWaterProgramReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramSummaryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same three inputs as the water program report, but a different operation name, and
            ' so a different report.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The water program summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the summary request.
            Return Me.BeginInvoke("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramSummaryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Overload without user state.
            Me.getEAPWaterProgramSummaryReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getEAPWaterProgramSummaryReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramSummaryReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramSummaryReportOperationCompleted
            End If
            ' Sends the summary request without blocking.
            Me.InvokeAsync("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramSummaryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the water program summary.
        ''' </summary>
        Private Sub OngetEAPWaterProgramSummaryReportOperationCompleted(ByVal arg As Object)
            ' Stops when there is no handler.
            If (Not (Me.getEAPWaterProgramSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the summary's Completed event.
                RaiseEvent getEAPWaterProgramSummaryReportCompleted(Me, New getEAPWaterProgramSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramTotalsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The third water program operation, with the same agency and date inputs.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The totals report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the totals request.
            Return Me.BeginInvoke("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramTotalsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramTotalsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getEAPWaterProgramTotalsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramTotalsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getEAPWaterProgramTotalsReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramTotalsReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramTotalsReportOperationCompleted
            End If
            ' Queues the totals request.
            Me.InvokeAsync("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramTotalsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the totals report.
        ''' </summary>
        Private Sub OngetEAPWaterProgramTotalsReportOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is dropped.
            If (Not (Me.getEAPWaterProgramTotalsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the totals event.
                RaiseEvent getEAPWaterProgramTotalsReportCompleted(Me, New getEAPWaterProgramTotalsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantionExceptions", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantionExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Here the dates come first and the agency key last: dteStart, dteEnd, nAgencyKey.
            ' Callers used to the agency-first layout of the other operations must not reorder
            ' them. Example: agency 6 sends {dteStart, dteEnd, 6}.
            Dim results() As Object = Me.Invoke("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey})
            ' The exceptions report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantionExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the dates-first array.
            Return Me.BeginInvoke("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantionExceptions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantionExceptionsAsync(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer)
            ' Overload without user state.
            Me.getApplicantionExceptionsAsync(dteStart, dteEnd, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantionExceptionsAsync(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Lazily builds the delegate.
            If (Me.getApplicantionExceptionsOperationCompleted Is Nothing) Then
                Me.getApplicantionExceptionsOperationCompleted = AddressOf Me.OngetApplicantionExceptionsOperationCompleted
            End If
            ' Starts the request. The name string must keep the operation's spelling exactly,
            ' because that is how the base class finds the method.
            Me.InvokeAsync("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey}, Me.getApplicantionExceptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getApplicantionExceptions.
        ''' </summary>
        Private Sub OngetApplicantionExceptionsOperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.getApplicantionExceptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results.
                RaiseEvent getApplicantionExceptionsCompleted(Me, New getApplicantionExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicationValidationHistoryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicationValidationHistoryReport(ByVal AppKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' A single application key. No agency key is sent, so which records are visible rests
            ' with the service and the credentials header.
            Dim results() As Object = Me.Invoke("getApplicationValidationHistoryReport", New Object() {AppKey})
            ' The validation history as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicationValidationHistoryReport(ByVal AppKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the validation history request.
            Return Me.BeginInvoke("getApplicationValidationHistoryReport", New Object() {AppKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicationValidationHistoryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and raises any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicationValidationHistoryReportAsync(ByVal AppKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getApplicationValidationHistoryReportAsync(AppKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicationValidationHistoryReportAsync(ByVal AppKey As Integer, ByVal userState As Object)
            ' One-time delegate creation.
            If (Me.getApplicationValidationHistoryReportOperationCompleted Is Nothing) Then
                Me.getApplicationValidationHistoryReportOperationCompleted = AddressOf Me.OngetApplicationValidationHistoryReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getApplicationValidationHistoryReport", New Object() {AppKey}, Me.getApplicationValidationHistoryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the validation history report.
        ''' </summary>
        Private Sub OngetApplicationValidationHistoryReportOperationCompleted(ByVal arg As Object)
            ' Skips when no handler is attached.
            If (Not (Me.getApplicationValidationHistoryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getApplicationValidationHistoryReportCompleted(Me, New getApplicationValidationHistoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDRiskReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEDRiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Nine inputs. The two dates are typed Date here, not String, so the XML serializer
            ' writes them as xs:dateTime values with a time part. Four Boolean filters follow,
            ' then a locations string. Example: agency 2, year 2021, only bElderly True sends {2,
            ' start, end, 2021, True, False, False, False, sLocations}.
            Dim results() As Object = Me.Invoke("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations})
            ' The risk report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDRiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same nine arguments.
            Return Me.BeginInvoke("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDRiskReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDRiskReportAsync(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String)
            ' Forwards with Nothing as userState to the full overload, which is declared after the
            ' events below.
            Me.getEDRiskReportAsync(nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations, Nothing)
        End Sub
        
        '''<remarks/>
        Public Event getEDRiskReportCompleted As getEDRiskReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEDElectricCustomersReportCompleted As getEDElectricCustomersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEDHomeownersReportCompleted As getEDHomeownersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClientsByCountyReportCompleted As getClientsByCountyReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClientsReceivingACReportCompleted As getClientsReceivingACReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getPossibleDuplicateClientsReportCompleted As getPossibleDuplicateClientsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getAllClientsLabelsCompleted As getAllClientsLabelsCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatisticsReportCompleted As getStatisticsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatisticsReport2Completed As getStatisticsReport2CompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub getEDRiskReportAsync(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getEDRiskReportOperationCompleted Is Nothing) Then
                Me.getEDRiskReportOperationCompleted = AddressOf Me.OngetEDRiskReportOperationCompleted
            End If
            ' Queues the nine-value request. The Date values are boxed into the array at this
            ' point.
            Me.InvokeAsync("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations}, Me.getEDRiskReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the risk report.
        ''' </summary>
        Private Sub OngetEDRiskReportOperationCompleted(ByVal arg As Object)
            ' Stops when nothing is subscribed.
            If (Not (Me.getEDRiskReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getEDRiskReportCompleted.
                RaiseEvent getEDRiskReportCompleted(Me, New getEDRiskReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDElectricCustomersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEDElectricCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and a location-keys string. The same inputs go to getEDHomeownersReport,
            ' a different operation.
            Dim results() As Object = Me.Invoke("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys})
            ' The electric customers report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDElectricCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the electric customers request.
            Return Me.BeginInvoke("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDElectricCustomersReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The return-value attribute on this End method does not change decoding.
            ' Serialization is taken from the blocking method, which the base class finds by name.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDElectricCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            ' Overload without user state.
            Me.getEDElectricCustomersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEDElectricCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            ' Lazily creates the delegate.
            If (Me.getEDElectricCustomersReportOperationCompleted Is Nothing) Then
                Me.getEDElectricCustomersReportOperationCompleted = AddressOf Me.OngetEDElectricCustomersReportOperationCompleted
            End If
            ' Sends the request without blocking.
            Me.InvokeAsync("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getEDElectricCustomersReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the electric customers report.
        ''' </summary>
        Private Sub OngetEDElectricCustomersReportOperationCompleted(ByVal arg As Object)
            ' No subscriber, no further work.
            If (Not (Me.getEDElectricCustomersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEDElectricCustomersReportCompleted(Me, New getEDElectricCustomersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDHomeownersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEDHomeownersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and location-keys string, the same layout as the electric customers
            ' operation.
            Dim results() As Object = Me.Invoke("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys})
            ' The homeowners report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDHomeownersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the homeowners request.
            Return Me.BeginInvoke("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDHomeownersReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call. Decoding follows the blocking method's declaration, whatever
            ' attribute this End method carries.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDHomeownersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            ' Forwards with Nothing as userState.
            Me.getEDHomeownersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEDHomeownersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getEDHomeownersReportOperationCompleted Is Nothing) Then
                Me.getEDHomeownersReportOperationCompleted = AddressOf Me.OngetEDHomeownersReportOperationCompleted
            End If
            ' Queues the homeowners request.
            Me.InvokeAsync("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getEDHomeownersReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the homeowners report.
        ''' </summary>
        Private Sub OngetEDHomeownersReportOperationCompleted(ByVal arg As Object)
            ' Skips when no one is subscribed.
            If (Not (Me.getEDHomeownersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEDHomeownersReportCompleted(Me, New getEDHomeownersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientsByCountyReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientsByCountyReport(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both the agencies and the counties are passed as strings, sAgencyKeys and
            ' sCountyKeys, so one request can carry whatever list format the service accepts. The
            ' year is an Integer. Example: year 2021 sends {sAgencyKeys, sCountyKeys, dteStart,
            ' dteEnd, 2021}.
            Dim results() As Object = Me.Invoke("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear})
            ' The clients-by-county report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientsByCountyReport(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the five-element array.
            Return Me.BeginInvoke("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientsByCountyReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientsByCountyReportAsync(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' Overload without user state.
            Me.getClientsByCountyReportAsync(sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientsByCountyReportAsync(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getClientsByCountyReportOperationCompleted Is Nothing) Then
                Me.getClientsByCountyReportOperationCompleted = AddressOf Me.OngetClientsByCountyReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear}, Me.getClientsByCountyReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the clients-by-county report.
        ''' </summary>
        Private Sub OngetClientsByCountyReportOperationCompleted(ByVal arg As Object)
            ' Does nothing without a handler.
            If (Not (Me.getClientsByCountyReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getClientsByCountyReportCompleted(Me, New getClientsByCountyReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientsReceivingACReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientsReceivingACReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and two date strings.
            Dim results() As Object = Me.Invoke("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientsReceivingACReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of getClientsReceivingACReport.
            Return Me.BeginInvoke("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientsReceivingACReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientsReceivingACReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Forwards with Nothing as userState.
            Me.getClientsReceivingACReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientsReceivingACReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Lazily creates the delegate.
            If (Me.getClientsReceivingACReportOperationCompleted Is Nothing) Then
                Me.getClientsReceivingACReportOperationCompleted = AddressOf Me.OngetClientsReceivingACReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientsReceivingACReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getClientsReceivingACReport.
        ''' </summary>
        Private Sub OngetClientsReceivingACReportOperationCompleted(ByVal arg As Object)
            ' Skips when nobody listens.
            If (Not (Me.getClientsReceivingACReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getClientsReceivingACReportCompleted(Me, New getClientsReceivingACReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getPossibleDuplicateClientsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getPossibleDuplicateClientsReport(ByVal nAgencyKey As Integer, ByVal sBasedOn As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and a sBasedOn string. The string is sent as given; which values the
            ' service accepts is not checked here.
            Dim results() As Object = Me.Invoke("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn})
            ' The possible-duplicates report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetPossibleDuplicateClientsReport(ByVal nAgencyKey As Integer, ByVal sBasedOn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the possible-duplicates request.
            Return Me.BeginInvoke("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPossibleDuplicateClientsReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPossibleDuplicateClientsReportAsync(ByVal nAgencyKey As Integer, ByVal sBasedOn As String)
            ' Overload without user state.
            Me.getPossibleDuplicateClientsReportAsync(nAgencyKey, sBasedOn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPossibleDuplicateClientsReportAsync(ByVal nAgencyKey As Integer, ByVal sBasedOn As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getPossibleDuplicateClientsReportOperationCompleted Is Nothing) Then
                Me.getPossibleDuplicateClientsReportOperationCompleted = AddressOf Me.OngetPossibleDuplicateClientsReportOperationCompleted
            End If
            ' Sends the request without blocking.
            Me.InvokeAsync("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn}, Me.getPossibleDuplicateClientsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the possible-duplicates report.
        ''' </summary>
        Private Sub OngetPossibleDuplicateClientsReportOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.getPossibleDuplicateClientsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getPossibleDuplicateClientsReportCompleted(Me, New getPossibleDuplicateClientsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAllClientsLabels", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAllClientsLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key, a report-type string and a location-keys string. Both strings are sent
            ' without checking.
            Dim results() As Object = Me.Invoke("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys})
            ' The labels output as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAllClientsLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the labels request.
            Return Me.BeginInvoke("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAllClientsLabels(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAllClientsLabelsAsync(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String)
            ' Forwards with Nothing as userState.
            Me.getAllClientsLabelsAsync(nAgencyKey, sReportType, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAllClientsLabelsAsync(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getAllClientsLabelsOperationCompleted Is Nothing) Then
                Me.getAllClientsLabelsOperationCompleted = AddressOf Me.OngetAllClientsLabelsOperationCompleted
            End If
            ' Queues the labels request.
            Me.InvokeAsync("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys}, Me.getAllClientsLabelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getAllClientsLabels.
        ''' </summary>
        Private Sub OngetAllClientsLabelsOperationCompleted(ByVal arg As Object)
            ' Stops when no handler is attached.
            If (Not (Me.getAllClientsLabelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getAllClientsLabelsCompleted(Me, New getAllClientsLabelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatisticsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatisticsReport(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Twelve inputs. nAgencyKey is declared String here, so it travels as text. The two
            ' dates are typed Date and go out as xs:dateTime. Eight Integer counts follow the
            ' year. All are positional, so with eight integers in a row a misplaced count still
            ' compiles and serializes.
            Dim results() As Object = Me.Invoke("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan})
            ' The statistics report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatisticsReport(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same twelve arguments.
            Return Me.BeginInvoke("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatisticsReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call. Decoding follows the blocking method, whatever attribute this End
            ' method carries.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReportAsync(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer)
            ' Forwards all twelve values with Nothing as userState.
            Me.getStatisticsReportAsync(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReportAsync(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal userState As Object)
            ' Lazily creates the delegate.
            If (Me.getStatisticsReportOperationCompleted Is Nothing) Then
                Me.getStatisticsReportOperationCompleted = AddressOf Me.OngetStatisticsReportOperationCompleted
            End If
            ' Queues the twelve-value request.
            Me.InvokeAsync("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan}, Me.getStatisticsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getStatisticsReport.
        ''' </summary>
        Private Sub OngetStatisticsReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getStatisticsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getStatisticsReportCompleted(Me, New getStatisticsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatisticsReport2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatisticsReport2(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Thirteen inputs. Compared with getStatisticsReport, the dates are Strings instead of
            ' Date, sent as the caller formats them, and nEAPFPKey is added at the end. nAgencyKey
            ' is again a String.
            Dim results() As Object = Me.Invoke("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatisticsReport2(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the thirteen arguments.
            Return Me.BeginInvoke("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatisticsReport2(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReport2Async(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getStatisticsReport2Async(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReport2Async(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer, ByVal userState As Object)
            ' Builds the delegate once.
            If (Me.getStatisticsReport2OperationCompleted Is Nothing) Then
                Me.getStatisticsReport2OperationCompleted = AddressOf Me.OngetStatisticsReport2OperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey}, Me.getStatisticsReport2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getStatisticsReport2.
        ''' </summary>
        Private Sub OngetStatisticsReport2OperationCompleted(ByVal arg As Object)
            ' Does nothing without a subscriber.
            If (Not (Me.getStatisticsReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getStatisticsReport2Completed(Me, New getStatisticsReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RequestNameSpace is spelled with a capital S here. VB matches named arguments without
        ''' regard to case, so this is the same RequestNamespace property used elsewhere. Inputs are
        ''' agency key and two date strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientProgramsReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientProgramsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 5 sends {5, dteStart, dteEnd}.
            Dim results() As Object = Me.Invoke("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The client programs report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the client programs request.
        ''' </summary>
        Public Function BegingetClientProgramsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking call.
            Return Me.BeginInvoke("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the Begin call and rethrows faults.
        ''' </summary>
        Public Function EndgetClientProgramsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getClientProgramsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Hands off to the full overload.
            Me.getClientProgramsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getClientProgramsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Lazily creates the delegate.
            If (Me.getClientProgramsReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getClientProgramsReportOperationCompleted = AddressOf Me.OngetClientProgramsReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientProgramsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the client programs report.
        ''' </summary>
        Private Sub OngetClientProgramsReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getClientProgramsReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getClientProgramsReportCompleted(Me, New getClientProgramsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared after the handler that raises it. VB resolves the event and its hidden field
        ''' regardless of order.
        ''' </summary>
        Public Event getClientProgramsReportCompleted As getClientProgramsReportCompletedEventHandler
        
        ''' <summary>
        ''' Agency key, a funding-sources string and an Integer year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetHomeownersByFS", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 4 and year 2022 send {4, FundingSources, 2022}.
            Dim results() As Object = Me.Invoke("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear})
            ' The homeowners-by-funding-source report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of GetHomeownersByFS.
        ''' </summary>
        Public Function BeginGetHomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndGetHomeownersByFS(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetHomeownersByFSAsync(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer)
            ' Calls the full overload.
            Me.GetHomeownersByFSAsync(AgencyKey, FundingSources, ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub GetHomeownersByFSAsync(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.GetHomeownersByFSOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.GetHomeownersByFSOperationCompleted = AddressOf Me.OnGetHomeownersByFSOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear}, Me.GetHomeownersByFSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetHomeownersByFS.
        ''' </summary>
        Private Sub OnGetHomeownersByFSOperationCompleted(ByVal arg As Object)
            ' Stops when nothing is subscribed.
            If (Not (Me.GetHomeownersByFSCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent GetHomeownersByFSCompleted(Me, New GetHomeownersByFSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event GetHomeownersByFSCompleted As GetHomeownersByFSCompletedEventHandler
        
        ''' <summary>
        ''' A single assessment key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFamilyDevelopmentReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends a one-element array, for example {77} for key 77.
            Dim results() As Object = Me.Invoke("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey})
            ' The family development report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the family development request.
        ''' </summary>
        Public Function BeginGetFamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same one-element array.
            Return Me.BeginInvoke("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndGetFamilyDevelopmentReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Report from element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetFamilyDevelopmentReportAsync(ByVal MatrixAssessmentKey As Integer)
            ' Calls the full overload.
            Me.GetFamilyDevelopmentReportAsync(MatrixAssessmentKey, Nothing)
        End Sub
        
        Public Overloads Sub GetFamilyDevelopmentReportAsync(ByVal MatrixAssessmentKey As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.GetFamilyDevelopmentReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.GetFamilyDevelopmentReportOperationCompleted = AddressOf Me.OnGetFamilyDevelopmentReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey}, Me.GetFamilyDevelopmentReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the family development report.
        ''' </summary>
        Private Sub OnGetFamilyDevelopmentReportOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.GetFamilyDevelopmentReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent GetFamilyDevelopmentReportCompleted(Me, New GetFamilyDevelopmentReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event GetFamilyDevelopmentReportCompleted As GetFamilyDevelopmentReportCompletedEventHandler
        
        ''' <summary>
        ''' Four assessment keys, sent in positional order as four integer elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFamilyMatrixScoreSheet", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFamilyMatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: keys 10, 11, 12 and 13 send {10, 11, 12, 13}. Which slot holds which key
            ' matters to the service, and the compiler cannot catch a swap.
            Dim results() As Object = Me.Invoke("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4})
            ' The score sheet as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the four keys.
        ''' </summary>
        Public Function BeginGetFamilyMatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndGetFamilyMatrixScoreSheet(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetFamilyMatrixScoreSheetAsync(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer)
            ' Calls the full overload.
            Me.GetFamilyMatrixScoreSheetAsync(MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4, Nothing)
        End Sub
        
        Public Overloads Sub GetFamilyMatrixScoreSheetAsync(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.GetFamilyMatrixScoreSheetOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.GetFamilyMatrixScoreSheetOperationCompleted = AddressOf Me.OnGetFamilyMatrixScoreSheetOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4}, Me.GetFamilyMatrixScoreSheetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the score sheet.
        ''' </summary>
        Private Sub OnGetFamilyMatrixScoreSheetOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.GetFamilyMatrixScoreSheetCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent GetFamilyMatrixScoreSheetCompleted(Me, New GetFamilyMatrixScoreSheetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event GetFamilyMatrixScoreSheetCompleted As GetFamilyMatrixScoreSheetCompletedEventHandler
        
        ''' <summary>
        ''' A single action plan key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFDActionPlanReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFDActionPlanReport(ByVal ActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends a one-element array.
            Dim results() As Object = Me.Invoke("GetFDActionPlanReport", New Object() {ActionPlanKey})
            ' The action plan report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the action plan request.
        ''' </summary>
        Public Function BeginGetFDActionPlanReport(ByVal ActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same one-element array.
            Return Me.BeginInvoke("GetFDActionPlanReport", New Object() {ActionPlanKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndGetFDActionPlanReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetFDActionPlanReportAsync(ByVal ActionPlanKey As Integer)
            ' Calls the full overload.
            Me.GetFDActionPlanReportAsync(ActionPlanKey, Nothing)
        End Sub
        
        Public Overloads Sub GetFDActionPlanReportAsync(ByVal ActionPlanKey As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.GetFDActionPlanReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.GetFDActionPlanReportOperationCompleted = AddressOf Me.OnGetFDActionPlanReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("GetFDActionPlanReport", New Object() {ActionPlanKey}, Me.GetFDActionPlanReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the action plan report.
        ''' </summary>
        Private Sub OnGetFDActionPlanReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.GetFDActionPlanReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent GetFDActionPlanReportCompleted(Me, New GetFDActionPlanReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event GetFDActionPlanReportCompleted As GetFDActionPlanReportCompletedEventHandler
        
        ''' <summary>
        ''' Eight inputs: agency key, a select-all flag, a selection string, sort order, a reprint
        ''' flag, batch number, vendor key and an end-claim date string. These are the seven inputs
        ''' of getRunTransmittals plus the date string at the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunMoratorium", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getRunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 2, select-all True, sort 1, not a reprint, batch 0, vendor 0 sends
            ' {2, True, sSelected, 1, False, 0, 0, sEndClaimDate}. The zeros go out as real
            ' values; this class does not treat zero specially.
            Dim results() As Object = Me.Invoke("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate})
            ' The moratorium output as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the eight arguments.
        ''' </summary>
        Public Function BegingetRunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout as the blocking call.
            Return Me.BeginInvoke("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndgetRunMoratorium(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getRunMoratoriumAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String)
            ' Calls the full overload.
            Me.getRunMoratoriumAsync(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, Nothing)
        End Sub
        
        Public Overloads Sub getRunMoratoriumAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getRunMoratoriumOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getRunMoratoriumOperationCompleted = AddressOf Me.OngetRunMoratoriumOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, Me.getRunMoratoriumOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getRunMoratorium.
        ''' </summary>
        Private Sub OngetRunMoratoriumOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getRunMoratoriumCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getRunMoratoriumCompleted(Me, New getRunMoratoriumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event getRunMoratoriumCompleted As getRunMoratoriumCompletedEventHandler
        
        ''' <summary>
        ''' Agency key and batch number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMoratoriumSummary", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 2, batch 15 sends {2, 15}.
            Dim results() As Object = Me.Invoke("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber})
            ' The moratorium summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the summary request.
        ''' </summary>
        Public Function BegingetMoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element array.
            Return Me.BeginInvoke("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetMoratoriumSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getMoratoriumSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            ' Calls the full overload.
            Me.getMoratoriumSummaryAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        Public Overloads Sub getMoratoriumSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getMoratoriumSummaryOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getMoratoriumSummaryOperationCompleted = AddressOf Me.OngetMoratoriumSummaryOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber}, Me.getMoratoriumSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the moratorium summary.
        ''' </summary>
        Private Sub OngetMoratoriumSummaryOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.getMoratoriumSummaryCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getMoratoriumSummaryCompleted(Me, New getMoratoriumSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event getMoratoriumSummaryCompleted As getMoratoriumSummaryCompletedEventHandler
        
        ''' <summary>
        ''' Four inputs, with the Boolean first: bGetList, agency key, a sort-order string and batch
        ''' number. Here the sort order is a String, while the run operations take an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMoratoriumVendorList", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: True, agency 2, sort text, batch 15 sends {True, 2, sSortOrder, 15}.
            Dim results() As Object = Me.Invoke("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber})
            ' The vendor list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the four arguments.
        ''' </summary>
        Public Function BegingetMoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndgetMoratoriumVendorList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getMoratoriumVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer)
            ' Calls the full overload.
            Me.getMoratoriumVendorListAsync(bGetList, nAgencyKey, sSortOrder, nBatchNumber, Nothing)
        End Sub
        
        Public Overloads Sub getMoratoriumVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getMoratoriumVendorListOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getMoratoriumVendorListOperationCompleted = AddressOf Me.OngetMoratoriumVendorListOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber}, Me.getMoratoriumVendorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the moratorium vendor list.
        ''' </summary>
        Private Sub OngetMoratoriumVendorListOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getMoratoriumVendorListCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getMoratoriumVendorListCompleted(Me, New getMoratoriumVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event getMoratoriumVendorListCompleted As getMoratoriumVendorListCompletedEventHandler
        
        ''' <summary>
        ''' Seven inputs, the moratorium run's layout without the end-claim date. Choosing this
        ''' operation or getRunTransmittals2 decides whether that date is sent at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunTransmittals", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 2, select-all False, a selection string, sort 0, reprint True, batch
            ' 15, vendor 40 sends {2, False, sSelected, 0, True, 15, 40}.
            Dim results() As Object = Me.Invoke("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey})
            ' The transmittal output as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the seven arguments.
        ''' </summary>
        Public Function BegingetRunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetRunTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getRunTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer)
            ' Calls the full overload.
            Me.getRunTransmittalsAsync(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, Nothing)
        End Sub
        
        Public Overloads Sub getRunTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getRunTransmittalsOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getRunTransmittalsOperationCompleted = AddressOf Me.OngetRunTransmittalsOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey}, Me.getRunTransmittalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getRunTransmittals.
        ''' </summary>
        Private Sub OngetRunTransmittalsOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getRunTransmittalsCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getRunTransmittalsCompleted(Me, New getRunTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event raised by the handler above.
        ''' </summary>
        Public Event getRunTransmittalsCompleted As getRunTransmittalsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunTransmittals2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRunTransmittals2(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight inputs in the same order as getRunMoratorium, sent to a different operation
            ' name. Which one is called depends only on the name string and action URI.
            Dim results() As Object = Me.Invoke("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate})
            ' The output as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRunTransmittals2(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the eight arguments.
            Return Me.BeginInvoke("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRunTransmittals2(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRunTransmittals2Async(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String)
            ' Forwards with Nothing as userState.
            Me.getRunTransmittals2Async(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRunTransmittals2Async(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getRunTransmittals2OperationCompleted Is Nothing) Then
                Me.getRunTransmittals2OperationCompleted = AddressOf Me.OngetRunTransmittals2OperationCompleted
            End If
            ' Queues the request. Its Completed event is declared near the end of the class.
            Me.InvokeAsync("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, Me.getRunTransmittals2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getRunTransmittals2.
        ''' </summary>
        Private Sub OngetRunTransmittals2OperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getRunTransmittals2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getRunTransmittals2Completed(Me, New getRunTransmittals2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalReportByTransNumber", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalReportByTransNumber(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key, an Integer sort order and a transmittal number passed as a String. Text
            ' keeps any leading zeros the caller includes, which an Integer would drop.
            Dim results() As Object = Me.Invoke("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber})
            ' The report for that transmittal as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalReportByTransNumber(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the lookup by transmittal number.
            Return Me.BeginInvoke("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalReportByTransNumber(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalReportByTransNumberAsync(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String)
            ' Forwards with Nothing as userState.
            Me.getTransmittalReportByTransNumberAsync(nAgencyKey, nSortOrder, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalReportByTransNumberAsync(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getTransmittalReportByTransNumberOperationCompleted Is Nothing) Then
                Me.getTransmittalReportByTransNumberOperationCompleted = AddressOf Me.OngetTransmittalReportByTransNumberOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber}, Me.getTransmittalReportByTransNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the report by transmittal number.
        ''' </summary>
        Private Sub OngetTransmittalReportByTransNumberOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.getTransmittalReportByTransNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalReportByTransNumberCompleted(Me, New getTransmittalReportByTransNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and batch number, the same layout as the moratorium summary but a
            ' different operation.
            Dim results() As Object = Me.Invoke("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber})
            ' The transmittal summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the summary request.
            Return Me.BeginInvoke("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            ' Forwards with Nothing as userState.
            Me.getTransmittalSummaryAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getTransmittalSummaryOperationCompleted Is Nothing) Then
                Me.getTransmittalSummaryOperationCompleted = AddressOf Me.OngetTransmittalSummaryOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber}, Me.getTransmittalSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the transmittal summary.
        ''' </summary>
        Private Sub OngetTransmittalSummaryOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getTransmittalSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalSummaryCompleted(Me, New getTransmittalSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getFiscalSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getFiscalSummary(ByVal nAgencyKey As Integer, ByVal dStartDt As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and one start date, passed as a String despite its d prefix. There is no
            ' end date in this request.
            Dim results() As Object = Me.Invoke("getFiscalSummary", New Object() {nAgencyKey, dStartDt})
            ' The fiscal summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFiscalSummary(ByVal nAgencyKey As Integer, ByVal dStartDt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the fiscal summary request.
            Return Me.BeginInvoke("getFiscalSummary", New Object() {nAgencyKey, dStartDt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFiscalSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFiscalSummaryAsync(ByVal nAgencyKey As Integer, ByVal dStartDt As String)
            ' Forwards with Nothing as userState.
            Me.getFiscalSummaryAsync(nAgencyKey, dStartDt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFiscalSummaryAsync(ByVal nAgencyKey As Integer, ByVal dStartDt As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getFiscalSummaryOperationCompleted Is Nothing) Then
                Me.getFiscalSummaryOperationCompleted = AddressOf Me.OngetFiscalSummaryOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getFiscalSummary", New Object() {nAgencyKey, dStartDt}, Me.getFiscalSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the fiscal summary.
        ''' </summary>
        Private Sub OngetFiscalSummaryOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getFiscalSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getFiscalSummaryCompleted(Me, New getFiscalSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalBreakdownSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key, batch number and a transmittal-number string. The detail operation below
            ' takes the same three values.
            Dim results() As Object = Me.Invoke("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber})
            ' The breakdown summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the breakdown summary.
            Return Me.BeginInvoke("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalBreakdownSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String)
            ' Forwards with Nothing as userState.
            Me.getTransmittalBreakdownSummaryAsync(nAgencyKey, nBatchNumber, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getTransmittalBreakdownSummaryOperationCompleted Is Nothing) Then
                Me.getTransmittalBreakdownSummaryOperationCompleted = AddressOf Me.OngetTransmittalBreakdownSummaryOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, Me.getTransmittalBreakdownSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the breakdown summary.
        ''' </summary>
        Private Sub OngetTransmittalBreakdownSummaryOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getTransmittalBreakdownSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalBreakdownSummaryCompleted(Me, New getTransmittalBreakdownSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalBreakdownDetail", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalBreakdownDetail(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same three inputs as the breakdown summary. The operation name picks the detail
            ' report instead.
            Dim results() As Object = Me.Invoke("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber})
            ' The breakdown detail as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalBreakdownDetail(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the breakdown detail.
            Return Me.BeginInvoke("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalBreakdownDetail(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownDetailAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String)
            ' Forwards with Nothing as userState.
            Me.getTransmittalBreakdownDetailAsync(nAgencyKey, nBatchNumber, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownDetailAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getTransmittalBreakdownDetailOperationCompleted Is Nothing) Then
                Me.getTransmittalBreakdownDetailOperationCompleted = AddressOf Me.OngetTransmittalBreakdownDetailOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, Me.getTransmittalBreakdownDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the breakdown detail.
        ''' </summary>
        Private Sub OngetTransmittalBreakdownDetailOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.getTransmittalBreakdownDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalBreakdownDetailCompleted(Me, New getTransmittalBreakdownDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getUnpaidTransmittals", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getUnpaidTransmittals(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key only.
            Dim results() As Object = Me.Invoke("getUnpaidTransmittals", New Object() {nAgencyKey})
            ' The unpaid transmittals report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUnpaidTransmittals(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the unpaid transmittals request.
            Return Me.BeginInvoke("getUnpaidTransmittals", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUnpaidTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUnpaidTransmittalsAsync(ByVal nAgencyKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getUnpaidTransmittalsAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUnpaidTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getUnpaidTransmittalsOperationCompleted Is Nothing) Then
                Me.getUnpaidTransmittalsOperationCompleted = AddressOf Me.OngetUnpaidTransmittalsOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getUnpaidTransmittals", New Object() {nAgencyKey}, Me.getUnpaidTransmittalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unpaid transmittals report.
        ''' </summary>
        Private Sub OngetUnpaidTransmittalsOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getUnpaidTransmittalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getUnpaidTransmittalsCompleted(Me, New getUnpaidTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalsByCounty", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalsByCounty(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key and batch number.
            Dim results() As Object = Me.Invoke("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber})
            ' The transmittals-by-county report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalsByCounty(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the by-county request.
            Return Me.BeginInvoke("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalsByCounty(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalsByCountyAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            ' Forwards with Nothing as userState.
            Me.getTransmittalsByCountyAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalsByCountyAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getTransmittalsByCountyOperationCompleted Is Nothing) Then
                Me.getTransmittalsByCountyOperationCompleted = AddressOf Me.OngetTransmittalsByCountyOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber}, Me.getTransmittalsByCountyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the by-county report.
        ''' </summary>
        Private Sub OngetTransmittalsByCountyOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getTransmittalsByCountyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalsByCountyCompleted(Me, New getTransmittalsByCountyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalEDIResponseLookup", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalEDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Agency key, batch number and an account-numbers string. The account numbers are sent
            ' as one string, in whatever form the caller joins them.
            Dim results() As Object = Me.Invoke("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs})
            ' The lookup result as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalEDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the response lookup.
            Return Me.BeginInvoke("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalEDIResponseLookup(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalEDIResponseLookupAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String)
            ' Forwards with Nothing as userState.
            Me.getTransmittalEDIResponseLookupAsync(nAgencyKey, nBatchNmbr, sAccountNmbrs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalEDIResponseLookupAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getTransmittalEDIResponseLookupOperationCompleted Is Nothing) Then
                Me.getTransmittalEDIResponseLookupOperationCompleted = AddressOf Me.OngetTransmittalEDIResponseLookupOperationCompleted
            End If
            ' Queues the lookup.
            Me.InvokeAsync("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs}, Me.getTransmittalEDIResponseLookupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the response lookup.
        ''' </summary>
        Private Sub OngetTransmittalEDIResponseLookupOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getTransmittalEDIResponseLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransmittalEDIResponseLookupCompleted(Me, New getTransmittalEDIResponseLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getSendToFiscalList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getSendToFiscalList(ByVal bSendToFiscal As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' A single Boolean, the only input. It goes out as true or false inside the wrapped
            ' request.
            Dim results() As Object = Me.Invoke("getSendToFiscalList", New Object() {bSendToFiscal})
            ' The list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSendToFiscalList(ByVal bSendToFiscal As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the send-to-fiscal list request.
            Return Me.BeginInvoke("getSendToFiscalList", New Object() {bSendToFiscal}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSendToFiscalList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSendToFiscalListAsync(ByVal bSendToFiscal As Boolean)
            ' Forwards with Nothing as userState.
            Me.getSendToFiscalListAsync(bSendToFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSendToFiscalListAsync(ByVal bSendToFiscal As Boolean, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getSendToFiscalListOperationCompleted Is Nothing) Then
                Me.getSendToFiscalListOperationCompleted = AddressOf Me.OngetSendToFiscalListOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getSendToFiscalList", New Object() {bSendToFiscal}, Me.getSendToFiscalListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the send-to-fiscal list.
        ''' </summary>
        Private Sub OngetSendToFiscalListOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.getSendToFiscalListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getSendToFiscalListCompleted(Me, New getSendToFiscalListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorMarkedPaidList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorMarkedPaidList(ByVal dDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' One Date input, written as an xs:dateTime value that includes the time of day.
            ' getVendorMarkedPaidList2 below takes the same date as a String.
            Dim results() As Object = Me.Invoke("getVendorMarkedPaidList", New Object() {dDate})
            ' The list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorMarkedPaidList(ByVal dDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the Date argument.
            Return Me.BeginInvoke("getVendorMarkedPaidList", New Object() {dDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorMarkedPaidList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidListAsync(ByVal dDate As Date)
            ' Forwards with Nothing as userState.
            Me.getVendorMarkedPaidListAsync(dDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidListAsync(ByVal dDate As Date, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getVendorMarkedPaidListOperationCompleted Is Nothing) Then
                Me.getVendorMarkedPaidListOperationCompleted = AddressOf Me.OngetVendorMarkedPaidListOperationCompleted
            End If
            ' Queues the request with the boxed Date.
            Me.InvokeAsync("getVendorMarkedPaidList", New Object() {dDate}, Me.getVendorMarkedPaidListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the marked-paid vendor list.
        ''' </summary>
        Private Sub OngetVendorMarkedPaidListOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getVendorMarkedPaidListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getVendorMarkedPaidListCompleted(Me, New getVendorMarkedPaidListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorMarkedPaidList2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorMarkedPaidList2(ByVal dDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same list as above, but the date is a String here, so the service receives the
            ' caller's exact text and no time part is added.
            Dim results() As Object = Me.Invoke("getVendorMarkedPaidList2", New Object() {dDate})
            ' The list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorMarkedPaidList2(ByVal dDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the date string.
            Return Me.BeginInvoke("getVendorMarkedPaidList2", New Object() {dDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorMarkedPaidList2(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidList2Async(ByVal dDate As String)
            ' Forwards with Nothing as userState.
            Me.getVendorMarkedPaidList2Async(dDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidList2Async(ByVal dDate As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getVendorMarkedPaidList2OperationCompleted Is Nothing) Then
                Me.getVendorMarkedPaidList2OperationCompleted = AddressOf Me.OngetVendorMarkedPaidList2OperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getVendorMarkedPaidList2", New Object() {dDate}, Me.getVendorMarkedPaidList2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the second marked-paid list.
        ''' </summary>
        Private Sub OngetVendorMarkedPaidList2OperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getVendorMarkedPaidList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getVendorMarkedPaidList2Completed(Me, New getVendorMarkedPaidList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMarkedPaidDateList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarkedPaidDateList() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, because a VB array bound of -1 means no
            ' elements. The request is the empty wrapper element, plus the credentials header.
            Dim results() As Object = Me.Invoke("getMarkedPaidDateList", New Object(-1) {})
            ' The date list as bytes, from element 0 of the response.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMarkedPaidDateList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same empty argument array.
            Return Me.BeginInvoke("getMarkedPaidDateList", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMarkedPaidDateList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMarkedPaidDateListAsync()
            ' The only argument here is the userState, which this overload leaves as Nothing.
            Me.getMarkedPaidDateListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMarkedPaidDateListAsync(ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getMarkedPaidDateListOperationCompleted Is Nothing) Then
                Me.getMarkedPaidDateListOperationCompleted = AddressOf Me.OngetMarkedPaidDateListOperationCompleted
            End If
            ' Queues the parameterless request.
            Me.InvokeAsync("getMarkedPaidDateList", New Object(-1) {}, Me.getMarkedPaidDateListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the marked-paid date list.
        ''' </summary>
        Private Sub OngetMarkedPaidDateListOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getMarkedPaidDateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getMarkedPaidDateListCompleted(Me, New getMarkedPaidDateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransSentToFiscal", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransSentToFiscal(ByVal sTransmittalKeys As String)
            ' A Sub: the service returns no value, and the array Invoke returns is ignored.
            ' Success is known only because no exception is thrown; a SOAP fault still surfaces as
            ' an exception.
            Me.Invoke("setTransSentToFiscal", New Object() {sTransmittalKeys})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransSentToFiscal(ByVal sTransmittalKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of this update.
            Return Me.BeginInvoke("setTransSentToFiscal", New Object() {sTransmittalKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransSentToFiscal(ByVal asyncResult As System.IAsyncResult)
            ' Finishes the call. There is nothing to return, but a fault from the service is
            ' rethrown here, so this call must still be made.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransSentToFiscalAsync(ByVal sTransmittalKeys As String)
            ' Forwards with Nothing as userState.
            Me.setTransSentToFiscalAsync(sTransmittalKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransSentToFiscalAsync(ByVal sTransmittalKeys As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.setTransSentToFiscalOperationCompleted Is Nothing) Then
                Me.setTransSentToFiscalOperationCompleted = AddressOf Me.OnsetTransSentToFiscalOperationCompleted
            End If
            ' Starts the update without blocking.
            Me.InvokeAsync("setTransSentToFiscal", New Object() {sTransmittalKeys}, Me.setTransSentToFiscalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for setTransSentToFiscal.
        ''' </summary>
        Private Sub OnsetTransSentToFiscalOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome, including any error, goes unseen.
            If (Not (Me.setTransSentToFiscalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result, so plain AsyncCompletedEventArgs carry only Error, Cancelled
                ' and UserState. Results from the invoke args is not used.
                RaiseEvent setTransSentToFiscalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/SetDateReturnedFromVendor", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
            ' A Sub taking a transmittal key and a returned-date string. The date string is sent
            ' as given and not parsed.
            Me.Invoke("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned})
        End Sub
        
        '''<remarks/>
        Public Function BeginSetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of this update.
            Return Me.BeginInvoke("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSetDateReturnedFromVendor(ByVal asyncResult As System.IAsyncResult)
            ' Finishes the call and rethrows any fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDateReturnedFromVendorAsync(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
            ' Forwards with Nothing as userState.
            Me.SetDateReturnedFromVendorAsync(nTransmittalKey, sDteReturned, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDateReturnedFromVendorAsync(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.SetDateReturnedFromVendorOperationCompleted Is Nothing) Then
                Me.SetDateReturnedFromVendorOperationCompleted = AddressOf Me.OnSetDateReturnedFromVendorOperationCompleted
            End If
            ' Queues the update.
            Me.InvokeAsync("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned}, Me.SetDateReturnedFromVendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SetDateReturnedFromVendor.
        ''' </summary>
        Private Sub OnSetDateReturnedFromVendorOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.SetDateReturnedFromVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with plain AsyncCompletedEventArgs, since there is no result.
                RaiseEvent SetDateReturnedFromVendorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransDatePaid", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
            ' A Sub taking a transmittal-keys string and a paid date typed Date. The date is
            ' serialized as xs:dateTime with the time of day, while setTransDatePaid2 sends it as
            ' text.
            Me.Invoke("setTransDatePaid", New Object() {sTransmittalKeys, dPaid})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of this update.
            Return Me.BeginInvoke("setTransDatePaid", New Object() {sTransmittalKeys, dPaid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransDatePaid(ByVal asyncResult As System.IAsyncResult)
            ' Finishes the call; faults surface here.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaidAsync(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
            ' Forwards with Nothing as userState.
            Me.setTransDatePaidAsync(sTransmittalKeys, dPaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaidAsync(ByVal sTransmittalKeys As String, ByVal dPaid As Date, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.setTransDatePaidOperationCompleted Is Nothing) Then
                Me.setTransDatePaidOperationCompleted = AddressOf Me.OnsetTransDatePaidOperationCompleted
            End If
            ' Starts the update without blocking.
            Me.InvokeAsync("setTransDatePaid", New Object() {sTransmittalKeys, dPaid}, Me.setTransDatePaidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for setTransDatePaid.
        ''' </summary>
        Private Sub OnsetTransDatePaidOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.setTransDatePaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with error and status only.
                RaiseEvent setTransDatePaidCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransDatePaid2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransDatePaid2(ByVal sTransmittalKeys As String, ByVal dPaid As String)
            ' Same keys string as setTransDatePaid, but the paid date is text, sent exactly as
            ' given.
            Me.Invoke("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransDatePaid2(ByVal sTransmittalKeys As String, ByVal dPaid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of this update.
            Return Me.BeginInvoke("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransDatePaid2(ByVal asyncResult As System.IAsyncResult)
            ' Finishes the call and rethrows faults.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaid2Async(ByVal sTransmittalKeys As String, ByVal dPaid As String)
            ' Forwards with Nothing as userState.
            Me.setTransDatePaid2Async(sTransmittalKeys, dPaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaid2Async(ByVal sTransmittalKeys As String, ByVal dPaid As String, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.setTransDatePaid2OperationCompleted Is Nothing) Then
                Me.setTransDatePaid2OperationCompleted = AddressOf Me.OnsetTransDatePaid2OperationCompleted
            End If
            ' Queues the update.
            Me.InvokeAsync("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid}, Me.setTransDatePaid2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for setTransDatePaid2.
        ''' </summary>
        Private Sub OnsetTransDatePaid2OperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.setTransDatePaid2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with plain AsyncCompletedEventArgs.
                RaiseEvent setTransDatePaid2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransSentToFiscalReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransSentToFiscalReport(ByVal dFiscal As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' One Date input, sent as xs:dateTime. The 2 variant below takes a String instead.
            Dim results() As Object = Me.Invoke("getTransSentToFiscalReport", New Object() {dFiscal})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransSentToFiscalReport(ByVal dFiscal As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the Date argument.
            Return Me.BeginInvoke("getTransSentToFiscalReport", New Object() {dFiscal}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransSentToFiscalReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReportAsync(ByVal dFiscal As Date)
            ' Forwards with Nothing as userState.
            Me.getTransSentToFiscalReportAsync(dFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReportAsync(ByVal dFiscal As Date, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getTransSentToFiscalReportOperationCompleted Is Nothing) Then
                Me.getTransSentToFiscalReportOperationCompleted = AddressOf Me.OngetTransSentToFiscalReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getTransSentToFiscalReport", New Object() {dFiscal}, Me.getTransSentToFiscalReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the sent-to-fiscal report.
        ''' </summary>
        Private Sub OngetTransSentToFiscalReportOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.getTransSentToFiscalReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransSentToFiscalReportCompleted(Me, New getTransSentToFiscalReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransSentToFiscalReport2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransSentToFiscalReport2(ByVal dFiscal As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The date is a String here, sent as the caller's text with no time part added.
            Dim results() As Object = Me.Invoke("getTransSentToFiscalReport2", New Object() {dFiscal})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransSentToFiscalReport2(ByVal dFiscal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the date string.
            Return Me.BeginInvoke("getTransSentToFiscalReport2", New Object() {dFiscal}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransSentToFiscalReport2(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReport2Async(ByVal dFiscal As String)
            ' Forwards with Nothing as userState.
            Me.getTransSentToFiscalReport2Async(dFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReport2Async(ByVal dFiscal As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getTransSentToFiscalReport2OperationCompleted Is Nothing) Then
                Me.getTransSentToFiscalReport2OperationCompleted = AddressOf Me.OngetTransSentToFiscalReport2OperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getTransSentToFiscalReport2", New Object() {dFiscal}, Me.getTransSentToFiscalReport2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the second sent-to-fiscal report.
        ''' </summary>
        Private Sub OngetTransSentToFiscalReport2OperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getTransSentToFiscalReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransSentToFiscalReport2Completed(Me, New getTransSentToFiscalReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransPaySummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransPaySummary(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Three inputs: a paid date typed Date, a vendor-keys string and a Boolean flag. The
            ' date is serialized as xs:dateTime. Example: date, keys and True send {dPaid,
            ' sVendorKeys, True}.
            Dim results() As Object = Me.Invoke("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach})
            ' The pay summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransPaySummary(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the three arguments.
            Return Me.BeginInvoke("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransPaySummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransPaySummaryAsync(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean)
            ' Forwards with Nothing as userState.
            Me.getTransPaySummaryAsync(dPaid, sVendorKeys, bGenerateAttach, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransPaySummaryAsync(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getTransPaySummaryOperationCompleted Is Nothing) Then
                Me.getTransPaySummaryOperationCompleted = AddressOf Me.OngetTransPaySummaryOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach}, Me.getTransPaySummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the pay summary.
        ''' </summary>
        Private Sub OngetTransPaySummaryOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getTransPaySummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransPaySummaryCompleted(Me, New getTransPaySummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransPaySummary2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransPaySummary2(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same three inputs as getTransPaySummary, but the paid date is a String, sent as
            ' given.
            Dim results() As Object = Me.Invoke("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach})
            ' The pay summary as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the date string.
        ''' </summary>
        Public Function BegingetTransPaySummary2(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout as the blocking call.
            Return Me.BeginInvoke("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetTransPaySummary2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getTransPaySummary2Async(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean)
            ' Calls the full overload.
            Me.getTransPaySummary2Async(dPaid, sVendorKeys, bGenerateAttach, Nothing)
        End Sub
        
        Public Overloads Sub getTransPaySummary2Async(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getTransPaySummary2OperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getTransPaySummary2OperationCompleted = AddressOf Me.OngetTransPaySummary2OperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach}, Me.getTransPaySummary2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the second pay summary.
        ''' </summary>
        Private Sub OngetTransPaySummary2OperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getTransPaySummary2CompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getTransPaySummary2Completed(Me, New getTransPaySummary2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The agencies are a String, sAgencyKeys, so one call can span several agencies in
        ''' whatever form the service accepts. Two date strings and an Integer year follow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPCountyClaimsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPCountyClaimsReport(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: year 2021 sends {sAgencyKeys, dteStart, dteEnd, 2021}.
            Dim results() As Object = Me.Invoke("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear})
            ' The county claims report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the four arguments.
        ''' </summary>
        Public Function BegingetEAPCountyClaimsReport(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndgetEAPCountyClaimsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPCountyClaimsReportAsync(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' Calls the full overload.
            Me.getEAPCountyClaimsReportAsync(sAgencyKeys, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getEAPCountyClaimsReportAsync(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getEAPCountyClaimsReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getEAPCountyClaimsReportOperationCompleted = AddressOf Me.OngetEAPCountyClaimsReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear}, Me.getEAPCountyClaimsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the county claims report.
        ''' </summary>
        Private Sub OngetEAPCountyClaimsReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getEAPCountyClaimsReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPCountyClaimsReportCompleted(Me, New getEAPCountyClaimsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Agency key, two date strings and an Integer year. The weekly performance operation below
        ''' takes the same four values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getWeeklyCallInReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getWeeklyCallInReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 3, year 2021 sends {3, dteStart, dteEnd, 2021}.
            Dim results() As Object = Me.Invoke("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear})
            ' The call-in report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the call-in request.
        ''' </summary>
        Public Function BegingetWeeklyCallInReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetWeeklyCallInReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getWeeklyCallInReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' Calls the full overload.
            Me.getWeeklyCallInReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getWeeklyCallInReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getWeeklyCallInReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getWeeklyCallInReportOperationCompleted = AddressOf Me.OngetWeeklyCallInReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, Me.getWeeklyCallInReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the call-in report.
        ''' </summary>
        Private Sub OngetWeeklyCallInReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getWeeklyCallInReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getWeeklyCallInReportCompleted(Me, New getWeeklyCallInReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four inputs as the call-in report, sent to a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getWeeklyPerformanceReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getWeeklyPerformanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends {nAgencyKey, dteStart, dteEnd, nProgramYear}.
            Dim results() As Object = Me.Invoke("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear})
            ' The performance report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the performance request.
        ''' </summary>
        Public Function BegingetWeeklyPerformanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; faults surface here.
        ''' </summary>
        Public Function EndgetWeeklyPerformanceReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getWeeklyPerformanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' Calls the full overload.
            Me.getWeeklyPerformanceReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getWeeklyPerformanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getWeeklyPerformanceReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getWeeklyPerformanceReportOperationCompleted = AddressOf Me.OngetWeeklyPerformanceReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, Me.getWeeklyPerformanceReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the performance report.
        ''' </summary>
        Private Sub OngetWeeklyPerformanceReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getWeeklyPerformanceReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getWeeklyPerformanceReportCompleted(Me, New getWeeklyPerformanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Agency key and two date strings. The summer operation below takes the same inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTANFWinterReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPTANFWinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends {nAgencyKey, dteStart, dteEnd}.
            Dim results() As Object = Me.Invoke("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The winter report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the winter report.
        ''' </summary>
        Public Function BegingetEAPTANFWinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetEAPTANFWinterReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPTANFWinterReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Calls the full overload.
            Me.getEAPTANFWinterReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getEAPTANFWinterReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getEAPTANFWinterReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getEAPTANFWinterReportOperationCompleted = AddressOf Me.OngetEAPTANFWinterReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTANFWinterReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the winter report.
        ''' </summary>
        Private Sub OngetEAPTANFWinterReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getEAPTANFWinterReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPTANFWinterReportCompleted(Me, New getEAPTANFWinterReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as the winter report. Only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTANFSummerReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPTANFSummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends {nAgencyKey, dteStart, dteEnd}.
            Dim results() As Object = Me.Invoke("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The summer report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the summer report.
        ''' </summary>
        Public Function BegingetEAPTANFSummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndgetEAPTANFSummerReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPTANFSummerReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Calls the full overload.
            Me.getEAPTANFSummerReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getEAPTANFSummerReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getEAPTANFSummerReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getEAPTANFSummerReportOperationCompleted = AddressOf Me.OngetEAPTANFSummerReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTANFSummerReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the summer report.
        ''' </summary>
        Private Sub OngetEAPTANFSummerReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getEAPTANFSummerReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPTANFSummerReportCompleted(Me, New getEAPTANFSummerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Agency key and a fiscal year passed as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBudgetReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getBudgetReport(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends {nAgencyKey, sFiscalYear}, with the year as the caller's text.
            Dim results() As Object = Me.Invoke("getBudgetReport", New Object() {nAgencyKey, sFiscalYear})
            ' The budget report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the budget request.
        ''' </summary>
        Public Function BegingetBudgetReport(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getBudgetReport", New Object() {nAgencyKey, sFiscalYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetBudgetReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getBudgetReportAsync(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String)
            ' Calls the full overload.
            Me.getBudgetReportAsync(nAgencyKey, sFiscalYear, Nothing)
        End Sub
        
        Public Overloads Sub getBudgetReportAsync(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getBudgetReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getBudgetReportOperationCompleted = AddressOf Me.OngetBudgetReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getBudgetReport", New Object() {nAgencyKey, sFiscalYear}, Me.getBudgetReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the budget report.
        ''' </summary>
        Private Sub OngetBudgetReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getBudgetReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getBudgetReportCompleted(Me, New getBudgetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The agency key only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getFundingBreakdownReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundingBreakdownReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends a one-element array.
            Dim results() As Object = Me.Invoke("getFundingBreakdownReport", New Object() {nAgencyKey})
            ' The funding breakdown as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the funding breakdown.
        ''' </summary>
        Public Function BegingetFundingBreakdownReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getFundingBreakdownReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; faults surface here.
        ''' </summary>
        Public Function EndgetFundingBreakdownReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getFundingBreakdownReportAsync(ByVal nAgencyKey As Integer)
            ' Calls the full overload.
            Me.getFundingBreakdownReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getFundingBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getFundingBreakdownReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getFundingBreakdownReportOperationCompleted = AddressOf Me.OngetFundingBreakdownReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getFundingBreakdownReport", New Object() {nAgencyKey}, Me.getFundingBreakdownReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the funding breakdown.
        ''' </summary>
        Private Sub OngetFundingBreakdownReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getFundingBreakdownReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getFundingBreakdownReportCompleted(Me, New getFundingBreakdownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five inputs: agency, two date strings, an Integer year and a Boolean bEAPOnly flag,
        ''' which goes out as true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPCSBGAnnualReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPCSBGAnnualReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: agency 1, year 2021, flag False sends {1, dteStart, dteEnd, 2021, False}.
            Dim results() As Object = Me.Invoke("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly})
            ' The annual report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form with the five arguments.
        ''' </summary>
        Public Function BegingetEAPCSBGAnnualReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows faults.
        ''' </summary>
        Public Function EndgetEAPCSBGAnnualReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPCSBGAnnualReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean)
            ' Calls the full overload.
            Me.getEAPCSBGAnnualReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly, Nothing)
        End Sub
        
        Public Overloads Sub getEAPCSBGAnnualReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getEAPCSBGAnnualReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getEAPCSBGAnnualReportOperationCompleted = AddressOf Me.OngetEAPCSBGAnnualReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly}, Me.getEAPCSBGAnnualReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the annual report.
        ''' </summary>
        Private Sub OngetEAPCSBGAnnualReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getEAPCSBGAnnualReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPCSBGAnnualReportCompleted(Me, New getEAPCSBGAnnualReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The agency key only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPStatsByCountyReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPStatsByCountyReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends a one-element array.
            Dim results() As Object = Me.Invoke("getEAPStatsByCountyReport", New Object() {nAgencyKey})
            ' The county statistics as bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Begin form of the county statistics request.
        ''' </summary>
        Public Function BegingetEAPStatsByCountyReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array layout.
            Return Me.BeginInvoke("getEAPStatsByCountyReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call; errors surface here.
        ''' </summary>
        Public Function EndgetEAPStatsByCountyReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getEAPStatsByCountyReportAsync(ByVal nAgencyKey As Integer)
            ' Calls the full overload.
            Me.getEAPStatsByCountyReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getEAPStatsByCountyReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getEAPStatsByCountyReportOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.getEAPStatsByCountyReportOperationCompleted = AddressOf Me.OngetEAPStatsByCountyReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getEAPStatsByCountyReport", New Object() {nAgencyKey}, Me.getEAPStatsByCountyReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the county statistics report.
        ''' </summary>
        Private Sub OngetEAPStatsByCountyReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getEAPStatsByCountyReportCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getEAPStatsByCountyReportCompleted(Me, New getEAPStatsByCountyReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

		''' <summary>
		''' These event declarations are grouped here, apart from their operations. VB creates a
		''' hidden field for each one, named after the event with Event appended, and the completion
		''' handlers test that field. Callers subscribe with AddHandler or Handles before starting
		''' an Async call.
		''' </summary>
		Public Event getUnobligatedBalanceReportCompleted As getUnobligatedBalanceReportCompletedEventHandler

		''' <summary>
		''' Raised by the completion handler of getRunTransmittals2Async.
		''' </summary>
		Public Event getRunTransmittals2Completed As getRunTransmittals2CompletedEventHandler

		''' <summary>
		''' Raised when a lookup by transmittal number finishes.
		''' </summary>
		Public Event getTransmittalReportByTransNumberCompleted As getTransmittalReportByTransNumberCompletedEventHandler

		''' <summary>
		''' Raised when a transmittal summary request finishes.
		''' </summary>
		Public Event getTransmittalSummaryCompleted As getTransmittalSummaryCompletedEventHandler

		''' <summary>
		''' Raised when a fiscal summary request finishes.
		''' </summary>
		Public Event getFiscalSummaryCompleted As getFiscalSummaryCompletedEventHandler

		''' <summary>
		''' Raised when a breakdown summary request finishes.
		''' </summary>
		Public Event getTransmittalBreakdownSummaryCompleted As getTransmittalBreakdownSummaryCompletedEventHandler

		''' <summary>
		''' Raised when a breakdown detail request finishes.
		''' </summary>
		Public Event getTransmittalBreakdownDetailCompleted As getTransmittalBreakdownDetailCompletedEventHandler

		''' <summary>
		''' Raised when an unpaid transmittals request finishes.
		''' </summary>
		Public Event getUnpaidTransmittalsCompleted As getUnpaidTransmittalsCompletedEventHandler

		''' <summary>
		''' Raised when a transmittals-by-county request finishes.
		''' </summary>
		Public Event getTransmittalsByCountyCompleted As getTransmittalsByCountyCompletedEventHandler

		''' <summary>
		''' Raised when a response lookup finishes.
		''' </summary>
		Public Event getTransmittalEDIResponseLookupCompleted As getTransmittalEDIResponseLookupCompletedEventHandler

		''' <summary>
		''' Raised when a send-to-fiscal list request finishes.
		''' </summary>
		Public Event getSendToFiscalListCompleted As getSendToFiscalListCompletedEventHandler

		''' <summary>
		''' Raised when the Date-typed marked-paid list request finishes.
		''' </summary>
		Public Event getVendorMarkedPaidListCompleted As getVendorMarkedPaidListCompletedEventHandler

		''' <summary>
		''' Raised when the String-typed marked-paid list request finishes.
		''' </summary>
		Public Event getVendorMarkedPaidList2Completed As getVendorMarkedPaidList2CompletedEventHandler

		''' <summary>
		''' Raised when the parameterless date list request finishes.
		''' </summary>
		Public Event getMarkedPaidDateListCompleted As getMarkedPaidDateListCompletedEventHandler

		''' <summary>
		''' The handler type is declared elsewhere. The handler raises this event with plain
		''' AsyncCompletedEventArgs, since the operation returns nothing.
		''' </summary>
		Public Event setTransSentToFiscalCompleted As setTransSentToFiscalCompletedEventHandler

		''' <summary>
		''' Raised with plain AsyncCompletedEventArgs when SetDateReturnedFromVendor finishes.
		''' </summary>
		Public Event SetDateReturnedFromVendorCompleted As SetDateReturnedFromVendorCompletedEventHandler

		''' <summary>
		''' Raised with plain AsyncCompletedEventArgs when setTransDatePaid finishes.
		''' </summary>
		Public Event setTransDatePaidCompleted As setTransDatePaidCompletedEventHandler

		''' <summary>
		''' Raised with plain AsyncCompletedEventArgs when setTransDatePaid2 finishes.
		''' </summary>
		Public Event setTransDatePaid2Completed As setTransDatePaid2CompletedEventHandler

		''' <summary>
		''' Raised when the Date-typed sent-to-fiscal report finishes.
		''' </summary>
		Public Event getTransSentToFiscalReportCompleted As getTransSentToFiscalReportCompletedEventHandler

		''' <summary>
		''' Raised when the String-typed sent-to-fiscal report finishes.
		''' </summary>
		Public Event getTransSentToFiscalReport2Completed As getTransSentToFiscalReport2CompletedEventHandler

		''' <summary>
		''' Raised when the Date-typed pay summary finishes.
		''' </summary>
		Public Event getTransPaySummaryCompleted As getTransPaySummaryCompletedEventHandler

		''' <summary>
		''' Raised when the String-typed pay summary finishes.
		''' </summary>
		Public Event getTransPaySummary2Completed As getTransPaySummary2CompletedEventHandler

		''' <summary>
		''' Raised when the county claims report finishes.
		''' </summary>
		Public Event getEAPCountyClaimsReportCompleted As getEAPCountyClaimsReportCompletedEventHandler

		''' <summary>
		''' Raised when the call-in report finishes.
		''' </summary>
		Public Event getWeeklyCallInReportCompleted As getWeeklyCallInReportCompletedEventHandler

		''' <summary>
		''' Raised when the performance report finishes.
		''' </summary>
		Public Event getWeeklyPerformanceReportCompleted As getWeeklyPerformanceReportCompletedEventHandler

		''' <summary>
		''' Raised when the winter report finishes.
		''' </summary>
		Public Event getEAPTANFWinterReportCompleted As getEAPTANFWinterReportCompletedEventHandler

		''' <summary>
		''' Raised when the summer report finishes.
		''' </summary>
		Public Event getEAPTANFSummerReportCompleted As getEAPTANFSummerReportCompletedEventHandler

		''' <summary>
		''' Raised when the budget report finishes.
		''' </summary>
		Public Event getBudgetReportCompleted As getBudgetReportCompletedEventHandler

		''' <summary>
		''' Raised when the funding breakdown finishes.
		''' </summary>
		Public Event getFundingBreakdownReportCompleted As getFundingBreakdownReportCompletedEventHandler

		''' <summary>
		''' Raised when the annual report finishes.
		''' </summary>
		Public Event getEAPCSBGAnnualReportCompleted As getEAPCSBGAnnualReportCompletedEventHandler

		''' <summary>
		''' Raised when the county statistics report finishes.
		''' </summary>
		Public Event getEAPStatsByCountyReportCompleted As getEAPStatsByCountyReportCompletedEventHandler

		''' <summary>
		''' The header value is read from the member named RIAACredentialsValue on this instance
		''' at call time, so it must be assigned before calling. The SOAPAction and both namespaces
		''' must match the service description exactly, or the service will not recognise the
		''' request. With the literal, wrapped style, each parameter name becomes a child element
		''' name inside a getVendorList element, so renaming a parameter changes the message on the
		''' wire even though callers still compile.
		''' </summary>
		<System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function getVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
			' Six values: a Boolean, agency key, two Integer selectors, a sort-order string and
			' batch number. Example: False, agency 2, vendor type 1, fuel type 3, sort text, batch
			' 0 gives {False, 2, 1, 3, sSortOrder, 0}. Zero values are sent as they are; this
			' class does not treat them as absent.
			Dim results() As Object = Me.Invoke("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber})
			' The vendor list as bytes, or Nothing for a nil response element.
			Return CType(results(0),Byte())
		End Function
        
        '''<remarks/>
        Public Function BegingetVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the six arguments.
            Return Me.BeginInvoke("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer)
            ' Forwards with Nothing as userState.
            Me.getVendorListAsync(bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' Creates the delegate on first use.
            If (Me.getVendorListOperationCompleted Is Nothing) Then
                Me.getVendorListOperationCompleted = AddressOf Me.OngetVendorListOperationCompleted
            End If
            ' Starts the vendor list request without blocking.
            Me.InvokeAsync("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber}, Me.getVendorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the vendor list.
        ''' </summary>
        Private Sub OngetVendorListOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getVendorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getVendorListCompleted.
                RaiseEvent getVendorListCompleted(Me, New getVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMissingClaimByType", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The SoapHeaderAttribute above sends the RIAACredentialsValue member as a header
            ' on this call. When that member is Nothing no header is written, so set it before
            ' calling.
            Dim results() As Object = Me.Invoke("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy})
            ' Seven integers went out, in positional order. The report comes back from element 0
            ' as bytes, or Nothing for a nil element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the seven integer arguments. Their order must match the blocking
            ' method exactly.
            Return Me.BeginInvoke("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMissingClaimByType(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMissingClaimByTypeAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer)
            ' Forwards with Nothing as userState.
            Me.getMissingClaimByTypeAsync(nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMissingClaimByTypeAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getMissingClaimByTypeOperationCompleted Is Nothing) Then
                Me.getMissingClaimByTypeOperationCompleted = AddressOf Me.OngetMissingClaimByTypeOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy}, Me.getMissingClaimByTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the missing-claim report.
        ''' </summary>
        Private Sub OngetMissingClaimByTypeOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getMissingClaimByTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getMissingClaimByTypeCompleted(Me, New getMissingClaimByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatewideHouseholdReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatewideHouseholdReport(ByVal AgencyKey As Integer, ByVal EAPFPKey As String, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values: agency key, EAPFPKey, year and two date strings, in that order.
            Dim results() As Object = Me.Invoke("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate})
            ' The household report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatewideHouseholdReport(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the household report.
            Return Me.BeginInvoke("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatewideHouseholdReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatewideHouseholdReportAsync(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String)
            ' Forwards with Nothing as userState.
            Me.getStatewideHouseholdReportAsync(AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatewideHouseholdReportAsync(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getStatewideHouseholdReportOperationCompleted Is Nothing) Then
                Me.getStatewideHouseholdReportOperationCompleted = AddressOf Me.OngetStatewideHouseholdReportOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate}, Me.getStatewideHouseholdReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the household report.
        ''' </summary>
        Private Sub OngetStatewideHouseholdReportOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getStatewideHouseholdReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getStatewideHouseholdReportCompleted(Me, New getStatewideHouseholdReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getSecondaryBenefit", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values: agency key, another key, an Integer DateDifference, then two dates
            ' typed Date, sent as xs:dateTime. Example: agency 2, key 5, difference 30 gives {2,
            ' 5, 30, StartDate, EndDate}.
            Dim results() As Object = Me.Invoke("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the five arguments.
            Return Me.BeginInvoke("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSecondaryBenefit(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSecondaryBenefitAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with Nothing as userState.
            Me.getSecondaryBenefitAsync(nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSecondaryBenefitAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getSecondaryBenefitOperationCompleted Is Nothing) Then
                Me.getSecondaryBenefitOperationCompleted = AddressOf Me.OngetSecondaryBenefitOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate}, Me.getSecondaryBenefitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getSecondaryBenefit.
        ''' </summary>
        Private Sub OngetSecondaryBenefitOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getSecondaryBenefitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getSecondaryBenefitCompleted(Me, New getSecondaryBenefitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBenefitsByPoverty", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same layout as getSecondaryBenefit, with an Integer PovertyPercentage in third
            ' place. Example: agency 2, key 5, percentage 150 gives {2, 5, 150, StartDate,
            ' EndDate}. The percentage is sent as a plain integer and not scaled here.
            Dim results() As Object = Me.Invoke("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetBenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the five arguments.
            Return Me.BeginInvoke("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetBenefitsByPoverty(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBenefitsByPovertyAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with Nothing as userState.
            Me.getBenefitsByPovertyAsync(nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBenefitsByPovertyAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getBenefitsByPovertyOperationCompleted Is Nothing) Then
                Me.getBenefitsByPovertyOperationCompleted = AddressOf Me.OngetBenefitsByPovertyOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate}, Me.getBenefitsByPovertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getBenefitsByPoverty.
        ''' </summary>
        Private Sub OngetBenefitsByPovertyOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getBenefitsByPovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getBenefitsByPovertyCompleted(Me, New getBenefitsByPovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorSponsoredProgramReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The vendor master key comes first and the agency key last, with two Date values
            ' between them, sent as xs:dateTime. Example: vendor 40, agency 2 gives {40, PullDate,
            ' EndDate, 2}.
            Dim results() As Object = Me.Invoke("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey})
            ' The report as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the four arguments.
            Return Me.BeginInvoke("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorSponsoredProgramReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorSponsoredProgramReportAsync(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getVendorSponsoredProgramReportAsync(EAPVendorMasterKey, PullDate, EndDate, AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorSponsoredProgramReportAsync(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer, ByVal userState As Object)
            ' Builds the delegate lazily.
            If (Me.getVendorSponsoredProgramReportOperationCompleted Is Nothing) Then
                Me.getVendorSponsoredProgramReportOperationCompleted = AddressOf Me.OngetVendorSponsoredProgramReportOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey}, Me.getVendorSponsoredProgramReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the vendor-sponsored program report.
        ''' </summary>
        Private Sub OngetVendorSponsoredProgramReportOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getVendorSponsoredProgramReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getVendorSponsoredProgramReportCompleted(Me, New getVendorSponsoredProgramReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantBalanceList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Vendor key first, then start and end date strings and an Integer year. No agency key
            ' is sent.
            Dim results() As Object = Me.Invoke("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear})
            ' The balance list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the four arguments.
            Return Me.BeginInvoke("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantBalanceList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantBalanceListAsync(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer)
            ' Forwards with Nothing as userState.
            Me.getApplicantBalanceListAsync(nEAPVendorKey, sStartDate, sEndDate, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantBalanceListAsync(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.getApplicantBalanceListOperationCompleted Is Nothing) Then
                Me.getApplicantBalanceListOperationCompleted = AddressOf Me.OngetApplicantBalanceListOperationCompleted
            End If
            ' Starts the request without blocking.
            Me.InvokeAsync("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear}, Me.getApplicantBalanceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the applicant balance list.
        ''' </summary>
        Private Sub OngetApplicantBalanceListOperationCompleted(ByVal arg As Object)
            ' Skips without a subscriber.
            If (Not (Me.getApplicantBalanceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getApplicantBalanceListCompleted(Me, New getApplicantBalanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantListByReferral", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantListByReferral(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values, with the referral key first and the agency key last. Example: referral
            ' 9, year 2021, agency 2 gives {9, dteStart, dteEnd, 2021, 2}. Both keys are Integers,
            ' so swapping them still compiles.
            Dim results() As Object = Me.Invoke("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey})
            ' The list as bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantListByReferral(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the five arguments.
            Return Me.BeginInvoke("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantListByReferral(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByReferralAsync(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer)
            ' Forwards with Nothing as userState.
            Me.getApplicantListByReferralAsync(nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByReferralAsync(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.getApplicantListByReferralOperationCompleted Is Nothing) Then
                Me.getApplicantListByReferralOperationCompleted = AddressOf Me.OngetApplicantListByReferralOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey}, Me.getApplicantListByReferralOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the list by referral.
        ''' </summary>
        Private Sub OngetApplicantListByReferralOperationCompleted(ByVal arg As Object)
            ' Stops without a subscriber.
            If (Not (Me.getApplicantListByReferralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event.
                RaiseEvent getApplicantListByReferralCompleted(Me, New getApplicantListByReferralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantListByVendor", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantListByVendor(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header comes from the RIAACredentialsValue member, as in the
            ' other operations. dteStart and dteEnd go out as text without conversion.
            Dim results() As Object = Me.Invoke("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear})
            ' Element 0 carries the list by vendor as bytes, or Nothing for a nil element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantListByVendor(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the vendor key, dates and year.
            Return Me.BeginInvoke("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantListByVendor(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Finishes the call and rethrows faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps element 0.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByVendorAsync(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' Forwards with Nothing as userState.
            Me.getApplicantListByVendorAsync(nEAPVendorKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByVendorAsync(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' Creates the delegate once. Its handler is the one declared near the top of the
            ' class.
            If (Me.getApplicantListByVendorOperationCompleted Is Nothing) Then
                ' Binds OngetApplicantListByVendorOperationCompleted, which raises
                ' getApplicantListByVendorCompleted.
                Me.getApplicantListByVendorOperationCompleted = AddressOf Me.OngetApplicantListByVendorOperationCompleted
            End If
            ' Starts the request without blocking. The outcome arrives through that event.
            Me.InvokeAsync("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear}, Me.getApplicantListByVendorOperationCompleted, userState)
        End Sub
        
        
        ''' <summary>
        ''' Decides whether a URL counts as local for the credential logic in the constructor and
        ''' the Url setter. Only an address whose host is localhost and whose port is 1024 or higher
        ''' qualifies.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Guards against Nothing or the empty string before parsing, and reports such input as
            ' not local. Is compares references, so this test matches the String.Empty instance
            ' itself.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' No URL is treated as not local, so default credentials are not switched on for
                ' it.
                Return false
            End If
            ' The Uri constructor throws for text that is not an absolute URI. An invalid,
            ' non-empty settings value therefore stops the constructor here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. Example: localhost:8080 has port 8080, which is at least
            ' 1024, and host localhost, so it is local. localhost without a port uses 80 for http,
            ' so it is not. A different host on port 8080 is not local either. The host test
            ' ignores case, so LOCALHOST also matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' A localhost address on a high port is treated as local.
                Return true
            End If
            ' Any other host, or a port below 1024, is not local.
            Return false
        End Function
    End Class
    
End Namespace
