Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System
Imports System.ComponentModel
Imports System.Data

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event NotificationsInsertCompleted As NotificationsInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event IncompleteApplicationNotificationInsertCompleted As IncompleteApplicationNotificationInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event UnsubscribeFromNotificationsCompleted As UnsubscribeFromNotificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event FamilyDevelopmentSupportingDataCompleted As FamilyDevelopmentSupportingDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteFDActionPlanCompleted As DeleteFDActionPlanCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteFDMatrixAssessmentCompleted As DeleteFDMatrixAssessmentCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateMatrixAssessmentCompleted As UpdateMatrixAssessmentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFDMatrixAssessmentCompleted As GetFDMatrixAssessmentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMatrixAssessmentListCompleted As GetMatrixAssessmentListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActionPlanListCompleted As GetActionPlanListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteActionPlanNotesCompleted As DeleteActionPlanNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteActionPlanGoalsCompleted As DeleteActionPlanGoalsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveActionPlanCompleted As SaveActionPlanCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveActionPlanGoalsCompleted As SaveActionPlanGoalsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveActionPlanNotesCompleted As SaveActionPlanNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActionPlanCompleted As GetActionPlanCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActionPlanNotesCompleted As GetActionPlanNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActionPlanGoalsCompleted As GetActionPlanGoalsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDocumentTypesCompleted As GetDocumentTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDocumentTypesCompleted As SaveDocumentTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event CopyDocumentTypeCompleted As CopyDocumentTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDocumentTypeEntityTypesCompleted As GetDocumentTypeEntityTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDocumentTypeEntityTypesCompleted As SaveDocumentTypeEntityTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEntityTypesCompleted As GetEntityTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSupportedEntityTypesCompleted As GetSupportedEntityTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDocumentListCompleted As GetDocumentListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDocumentCompleted As GetDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDocumentsCompleted As SaveDocumentsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDocumentEntitiesCompleted As GetDocumentEntitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDocumentEntitiesCompleted As SaveDocumentEntitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetValueFromSettingsCompleted As GetValueFromSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDMSSettingsLineItemDataCompleted As GetDMSSettingsLineItemDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUserSystemVersionsCompleted As GetUserSystemVersionsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateUserSystemVersionsCompleted As UpdateUserSystemVersionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getUserCompleted As getUserCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecurityRolesCompleted As getSecurityRolesCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveUserCompleted As SaveUserCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyCompleted As getAgencyCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyLocationsCompleted As getAgencyLocationsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyEAPVendorSponsoredProgramsCompleted As getAgencyEAPVendorSponsoredProgramsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveAgencyCompleted As SaveAgencyCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveAgencyLocationsCompleted As SaveAgencyLocationsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyCountiesCompleted As getAgencyCountiesCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyActionsCompleted As getAgencyActionsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveAgencyActionsCompleted As SaveAgencyActionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getFundProgramsCompleted As getFundProgramsCompletedEventHandler
        
        '''<remarks/>
        Public Event getMasterFundingProgramsCompleted As getMasterFundingProgramsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetObligatedFundsByFundingProgramCompleted As GetObligatedFundsByFundingProgramCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentBudgetAmountsCompleted As GetCurrentBudgetAmountsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyFundProgramsCompleted As getAgencyFundProgramsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAgencyFundPrograms2Completed As getAgencyFundPrograms2CompletedEventHandler
        
        '''<remarks/>
        Public Event getAFPFiscalCompleted As getAFPFiscalCompletedEventHandler
        
        '''<remarks/>
        Public Event getAFPFiscal2Completed As getAFPFiscal2CompletedEventHandler
        
        '''<remarks/>
        Public Event SaveFiscalDataCompleted As SaveFiscalDataCompletedEventHandler
        
        '''<remarks/>
        Public Event getFiscalCountyBudgetCompleted As getFiscalCountyBudgetCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveFiscalCountyBudgetCompleted As SaveFiscalCountyBudgetCompletedEventHandler
        
        '''<remarks/>
        Public Event getVendorCompleted As getVendorCompletedEventHandler
        
        '''<remarks/>
        Public Event getZipCodesCompleted As getZipCodesCompletedEventHandler
        
        '''<remarks/>
        Public Event getTaxRatesCompleted As getTaxRatesCompletedEventHandler
        
        '''<remarks/>
        Public Event getProgramYearsCompleted As getProgramYearsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCalculationMethodsCompleted As getCalculationMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveVendorCompleted As SaveVendorCompletedEventHandler
        
        ''' <summary>
        ''' Each event gets a hidden backing field named after it plus "Event", here
        ''' GetMasterVendorsCompletedEvent. A member declared with that name anywhere in this
        ''' partial class will not compile. Only code inside SupportData can raise these events.
        ''' </summary>
        Public Event GetMasterVendorsCompleted As GetMasterVendorsCompletedEventHandler
        
        Public Event GetMasterVendorDatePullCompleted As GetMasterVendorDatePullCompletedEventHandler
        
        ''' <summary>
        ''' Raising an event that has no attached handlers does nothing. A caller that never
        ''' subscribes gets no notice that its call finished.
        ''' </summary>
        Public Event GetApplicationDataCompleted As GetApplicationDataCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic ignores case in names, so no other member of this class may be named
        ''' GetClientSearchCompleted or differ from this event only by capital letters. The same
        ''' rule applies to the other lower-case events below.
        ''' </summary>
        Public Event getClientSearchCompleted As getClientSearchCompletedEventHandler
        
        Public Event GetBlankApplicationDataSetCompleted As GetBlankApplicationDataSetCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the order they were attached. If one handler throws, the handlers after
        ''' it are not called for that completion.
        ''' </summary>
        Public Event SaveApplicationCompleted As SaveApplicationCompletedEventHandler
        
        Public Event DeleteApplicationCompleted As DeleteApplicationCompletedEventHandler
        
        Public Event SaveSSNViewingInfoCompleted As SaveSSNViewingInfoCompletedEventHandler
        
        Public Event GetApplicationExceptionsCompleted As GetApplicationExceptionsCompletedEventHandler
        
        Public Event AddApplicationExceptionCompleted As AddApplicationExceptionCompletedEventHandler
        
        Public Event GetIneligibleClientsCompleted As GetIneligibleClientsCompletedEventHandler
        
        Public Event SaveIneligibleClientsCompleted As SaveIneligibleClientsCompletedEventHandler
        
        Public Event DeleteIneligibleClientCompleted As DeleteIneligibleClientCompletedEventHandler
        
        Public Event GetPreviousSummerFillCompleted As GetPreviousSummerFillCompletedEventHandler
        
        Public Event GetPreviousAirConditionerCompleted As GetPreviousAirConditionerCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from GetPreviousAirConditionerCompleted. A handler attached to
        ''' one is never invoked for the other, so code using both calls must subscribe to each.
        ''' </summary>
        Public Event GetPreviousAirConditioner2Completed As GetPreviousAirConditioner2CompletedEventHandler
        
        Public Event GetPreviousClaimAccountNmbrCompleted As GetPreviousClaimAccountNmbrCompletedEventHandler
        
        ''' <summary>
        ''' This is distinct from GetPreviousClaimAccountNmbrCompleted. Subscribing to only one of
        ''' the pair leaves the other's results unhandled.
        ''' </summary>
        Public Event GetPreviousClaimAccountNmbr2Completed As GetPreviousClaimAccountNmbr2CompletedEventHandler
        
        Public Event GetHOHByNameCompleted As GetHOHByNameCompletedEventHandler
        
        Public Event GetHOHBySSNCompleted As GetHOHBySSNCompletedEventHandler
        
        Public Event GetMembersBySSNCompleted As GetMembersBySSNCompletedEventHandler
        
        Public Event SSNOnRestrictedListCompleted As SSNOnRestrictedListCompletedEventHandler
        
        Public Event GetHOHByAddressCompleted As GetHOHByAddressCompletedEventHandler
        
        Public Event GetHOHByDemographicsCompleted As GetHOHByDemographicsCompletedEventHandler
        
        ''' <summary>
        ''' This is independent of GetHOHByDemographicsCompleted, so each needs its own handler.
        ''' </summary>
        Public Event GetHOHByDemographics2Completed As GetHOHByDemographics2CompletedEventHandler
        
        Public Event GetHOHByMembersSSNCompleted As GetHOHByMembersSSNCompletedEventHandler
        
        Public Event GetApplicationByHOHCompleted As GetApplicationByHOHCompletedEventHandler
        
        Public Event getCodesCompleted As getCodesCompletedEventHandler
        
        Public Event SaveCodesCompleted As SaveCodesCompletedEventHandler
        
        Public Event getCountiesCompleted As getCountiesCompletedEventHandler
        
        Public Event getMatrixCompleted As getMatrixCompletedEventHandler
        
        Public Event getFuelMatrixCompleted As getFuelMatrixCompletedEventHandler
        
        Public Event getPovertyCompleted As getPovertyCompletedEventHandler
        
        Public Event getRestrictedSSNCompleted As getRestrictedSSNCompletedEventHandler
        
        Public Event SaveRestrictedSSNCompleted As SaveRestrictedSSNCompletedEventHandler
        
        Public Event RemoveRestrictedSSNFromListCompleted As RemoveRestrictedSSNFromListCompletedEventHandler
        
        Public Event RunNotifyLtrUtilCompleted As RunNotifyLtrUtilCompletedEventHandler
        
        Public Event SavePovertyCompleted As SavePovertyCompletedEventHandler
        
        Public Event getFundClaimTypesCompleted As getFundClaimTypesCompletedEventHandler
        
        Public Event SaveFundClaimTypesCompleted As SaveFundClaimTypesCompletedEventHandler
        
        Public Event getAgencyClaimTypesCompleted As getAgencyClaimTypesCompletedEventHandler
        
        Public Event SaveAgencyClaimTypesCompleted As SaveAgencyClaimTypesCompletedEventHandler
        
        Public Event getMessagesCompleted As getMessagesCompletedEventHandler
        
        Public Event GetRIAALicenseDataCompleted As GetRIAALicenseDataCompletedEventHandler
        
        Public Event SaveTransmittalClaimUpdatesCompleted As SaveTransmittalClaimUpdatesCompletedEventHandler
        
        Public Event RetractTransmittalCompleted As RetractTransmittalCompletedEventHandler
        
        Public Event GetQualifiedClaimsListCompleted As GetQualifiedClaimsListCompletedEventHandler
        
        Public Event ChkBatchClaimIDCompleted As ChkBatchClaimIDCompletedEventHandler
        
        Public Event ChkPreviousParticipationVendorSponsoredProgramCompleted As ChkPreviousParticipationVendorSponsoredProgramCompletedEventHandler
        
        Public Event CreateBatchClaimsCompleted As CreateBatchClaimsCompletedEventHandler
        
        Public Event GetBatchClaimsByBatchIdCompleted As GetBatchClaimsByBatchIdCompletedEventHandler
        
        Public Event GetVendorSponsoredProgramsCompleted As GetVendorSponsoredProgramsCompletedEventHandler
        
        Public Event SendAMessageCompleted As SendAMessageCompletedEventHandler
        
        ''' <summary>
        ''' This is independent of SendAMessageCompleted, so each needs its own handler.
        ''' </summary>
        Public Event SendAMessage2Completed As SendAMessage2CompletedEventHandler
        
        Public Event getMonitorCriteriaCompleted As getMonitorCriteriaCompletedEventHandler
        
        Public Event getMonitorSessionCompleted As getMonitorSessionCompletedEventHandler
        
        Public Event getMonitorSessionListofApplicationsCompleted As getMonitorSessionListofApplicationsCompletedEventHandler
        
        Public Event getMonitorSessionListofTransmittalsCompleted As getMonitorSessionListofTransmittalsCompletedEventHandler
        
        Public Event getMonitorSessionSummaryLetterCompleted As getMonitorSessionSummaryLetterCompletedEventHandler
        
        Public Event PullSessionCompleted As PullSessionCompletedEventHandler
        
        Public Event SaveSessionCompleted As SaveSessionCompletedEventHandler
        
        Public Event getMonitorInterviewQuestionsCompleted As getMonitorInterviewQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveMonitorInterviewQuestionsCompleted As SaveMonitorInterviewQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuditQuestionCategoriesCompleted As GetAuditQuestionCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuditQuestionsCompleted As GetAuditQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event AddAuditQuestionsCompleted As AddAuditQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdAuditQuestionsCompleted As UpdAuditQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event DelAuditQuestionsCompleted As DelAuditQuestionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuditQuestionAnswersCompleted As GetAuditQuestionAnswersCompletedEventHandler
        
        '''<remarks/>
        Public Event AddAuditQuestionAnswersCompleted As AddAuditQuestionAnswersCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdAuditQuestionAnswersCompleted As UpdAuditQuestionAnswersCompletedEventHandler
        
        '''<remarks/>
        Public Event DelAuditQuestionAnswersCompleted As DelAuditQuestionAnswersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetApplicationsMonitoredCompleted As GetApplicationsMonitoredCompletedEventHandler
        
        '''<remarks/>
        Public Event GetApplicationStatsCompleted As GetApplicationStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event PullApplicationsCompleted As PullApplicationsCompletedEventHandler
        
        '''<remarks/>
        Public Event PullMultiApplicationsCompleted As PullMultiApplicationsCompletedEventHandler
        
        '''<remarks/>
        Public Event UnPullApplicationCompleted As UnPullApplicationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuditQuestionsAnsweredCompleted As GetAuditQuestionsAnsweredCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdQuestionsAnsweredCompleted As UpdQuestionsAnsweredCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdApplicationCompletedCompleted As UpdApplicationCompletedCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCountyLocationStatusCompleted As GetCountyLocationStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEAPFundProgramsCompleted As GetEAPFundProgramsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SampleDataCall", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SampleDataCall() As String
            ' Invoke finds this proxy method by the name passed here and reads its attributes for
            ' the SOAP action, namespaces and the RIAACredentialsValue header, so the string must
            ' stay equal to the method name. New Object(-1) {} is an array with no elements,
            ' because the operation takes no parameters.
            Dim results() As Object = Me.Invoke("SampleDataCall", New Object(-1) {})
            ' Invoke returns the response values in an array, and the return value is element 0.
            ' If that element is Nothing, CType yields Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSampleDataCall(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The method name is passed here too, so the Begin/End pair sends the same action and
            ' credentials header as the synchronous call.
            Return Me.BeginInvoke("SampleDataCall", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSampleDataCall(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows any SOAP or transport failure from the call, so errors from
            ' BeginSampleDataCall only surface here. Each IAsyncResult should be ended once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SampleDataCallAsync()
            ' Passing Nothing as userState means completion handlers cannot tell concurrent calls
            ' apart by their state.
            Me.SampleDataCallAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SampleDataCallAsync(ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later async
            ' call on this instance.
            If (Me.SampleDataCallOperationCompleted Is Nothing) Then
                Me.SampleDataCallOperationCompleted = AddressOf Me.OnSampleDataCallOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. The completion callback
            ' then runs there, for example on the UI thread, instead of on a worker thread. A
            ' non-Nothing userState must be unique among calls still pending on this instance.
            Me.InvokeAsync("SampleDataCall", New Object(-1) {}, Me.SampleDataCallOperationCompleted, userState)
        End Sub
        
        Private Sub OnSampleDataCallOperationCompleted(ByVal arg As Object)
            ' This checks the backing field of SampleDataCallCompleted. With no handler attached,
            ' the result is dropped, and so is any error or cancellation, with no exception
            ' thrown.
            If (Not (Me.SampleDataCallCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' matches what the callback receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so handlers should check Error before
                ' reading the result.
                RaiseEvent SampleDataCallCompleted(Me, New SampleDataCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SetADMSUserAuthToken", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SetADMSUserAuthToken(ByVal UserAuthToken As System.Guid)
            ' This is a one-way style call with no return value. Failures still arrive as
            ' exceptions from Invoke.
            Me.Invoke("SetADMSUserAuthToken", New Object() {UserAuthToken})
        End Sub
        
        '''<remarks/>
        Public Function BeginSetADMSUserAuthToken(ByVal UserAuthToken As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback for the Begin form runs on a thread-pool thread, not the caller's
            ' context.
            Return Me.BeginInvoke("SetADMSUserAuthToken", New Object() {UserAuthToken}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSetADMSUserAuthToken(ByVal asyncResult As System.IAsyncResult)
            ' This returns nothing but must still be called to observe a failure from the server.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetADMSUserAuthTokenAsync(ByVal UserAuthToken As System.Guid)
            Me.SetADMSUserAuthTokenAsync(UserAuthToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetADMSUserAuthTokenAsync(ByVal UserAuthToken As System.Guid, ByVal userState As Object)
            If (Me.SetADMSUserAuthTokenOperationCompleted Is Nothing) Then
                Me.SetADMSUserAuthTokenOperationCompleted = AddressOf Me.OnSetADMSUserAuthTokenOperationCompleted
            End If
            Me.InvokeAsync("SetADMSUserAuthToken", New Object() {UserAuthToken}, Me.SetADMSUserAuthTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetADMSUserAuthTokenOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed SetADMSUserAuthToken goes unnoticed.
            If (Not (Me.SetADMSUserAuthTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so the plain AsyncCompletedEventArgs is enough
                ' and carries no result.
                RaiseEvent SetADMSUserAuthTokenCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetClaimsDataFromTransmittals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClaimsDataFromTransmittals(ByVal TransmittalKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The response is declared as base64Binary. The serializer decodes it into the Byte()
            ' returned here.
            Dim results() As Object = Me.Invoke("GetClaimsDataFromTransmittals", New Object() {TransmittalKeys})
            ' An absent response value gives Nothing here, so callers should check for it before
            ' using the bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetClaimsDataFromTransmittals(ByVal TransmittalKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetClaimsDataFromTransmittals", New Object() {TransmittalKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetClaimsDataFromTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClaimsDataFromTransmittalsAsync(ByVal TransmittalKeys As String)
            Me.GetClaimsDataFromTransmittalsAsync(TransmittalKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClaimsDataFromTransmittalsAsync(ByVal TransmittalKeys As String, ByVal userState As Object)
            If (Me.GetClaimsDataFromTransmittalsOperationCompleted Is Nothing) Then
                Me.GetClaimsDataFromTransmittalsOperationCompleted = AddressOf Me.OnGetClaimsDataFromTransmittalsOperationCompleted
            End If
            ' TransmittalKeys travels as one string argument, and the proxy applies no format or
            ' check to it.
            Me.InvokeAsync("GetClaimsDataFromTransmittals", New Object() {TransmittalKeys}, Me.GetClaimsDataFromTransmittalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClaimsDataFromTransmittalsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the claims data and any error from this call are discarded.
            If (Not (Me.GetClaimsDataFromTransmittalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClaimsDataFromTransmittalsCompleted(Me, New GetClaimsDataFromTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SetDrawKeyForTransmittal", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetDrawKeyForTransmittal(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
            ' Arguments are matched to the operation by position. Both are Integer, so swapping
            ' TransmittalKey and ADMS_DrawKey would still compile and send the wrong values.
            Me.Invoke("SetDrawKeyForTransmittal", New Object() {TransmittalKey, ADMS_DrawKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginSetDrawKeyForTransmittal(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This argument order must match the synchronous call above.
            Return Me.BeginInvoke("SetDrawKeyForTransmittal", New Object() {TransmittalKey, ADMS_DrawKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSetDrawKeyForTransmittal(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDrawKeyForTransmittalAsync(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
            Me.SetDrawKeyForTransmittalAsync(TransmittalKey, ADMS_DrawKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDrawKeyForTransmittalAsync(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer, ByVal userState As Object)
            If (Me.SetDrawKeyForTransmittalOperationCompleted Is Nothing) Then
                Me.SetDrawKeyForTransmittalOperationCompleted = AddressOf Me.OnSetDrawKeyForTransmittalOperationCompleted
            End If
            ' This argument order must match SetDrawKeyForTransmittal, because the array is
            ' serialized against that method's parameter list.
            Me.InvokeAsync("SetDrawKeyForTransmittal", New Object() {TransmittalKey, ADMS_DrawKey}, Me.SetDrawKeyForTransmittalOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetDrawKeyForTransmittalOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failure to set the draw key is silent.
            If (Not (Me.SetDrawKeyForTransmittalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetDrawKeyForTransmittalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/NotificationsInsert", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NotificationsInsert(ByVal ADMS_DrawKey As Integer, ByVal TransmittalKeylist As String, ByVal ApplicationKeyList As String, ByVal MessageTypeCK As Integer, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            ' The six values are positional. Several adjacent ones are Integer, and two are
            ' String, so a reordering compiles but sends values under the wrong parameter names.
            ' The order must match the method signature above.
            Me.Invoke("NotificationsInsert", New Object() {ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear})
        End Sub
        
        '''<remarks/>
        Public Function BeginNotificationsInsert(ByVal ADMS_DrawKey As Integer, ByVal TransmittalKeylist As String, ByVal ApplicationKeyList As String, ByVal MessageTypeCK As Integer, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must list the same values in the same order as NotificationsInsert.
            Return Me.BeginInvoke("NotificationsInsert", New Object() {ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndNotificationsInsert(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NotificationsInsertAsync(ByVal ADMS_DrawKey As Integer, ByVal TransmittalKeylist As String, ByVal ApplicationKeyList As String, ByVal MessageTypeCK As Integer, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            Me.NotificationsInsertAsync(ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NotificationsInsertAsync(ByVal ADMS_DrawKey As Integer, ByVal TransmittalKeylist As String, ByVal ApplicationKeyList As String, ByVal MessageTypeCK As Integer, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.NotificationsInsertOperationCompleted Is Nothing) Then
                Me.NotificationsInsertOperationCompleted = AddressOf Me.OnNotificationsInsertOperationCompleted
            End If
            ' This array must list the same values in the same order as NotificationsInsert, or
            ' the async path sends different data than the synchronous one.
            Me.InvokeAsync("NotificationsInsert", New Object() {ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear}, Me.NotificationsInsertOperationCompleted, userState)
        End Sub
        
        Private Sub OnNotificationsInsertOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed notification insert is not reported anywhere.
            If (Not (Me.NotificationsInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NotificationsInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/IncompleteApplicationNotificationInsert", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub IncompleteApplicationNotificationInsert(ByVal ApplicationKey As Integer)
            ' Only the application key is sent, along with the credentials header from the
            ' attribute.
            Me.Invoke("IncompleteApplicationNotificationInsert", New Object() {ApplicationKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginIncompleteApplicationNotificationInsert(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IncompleteApplicationNotificationInsert", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndIncompleteApplicationNotificationInsert(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncompleteApplicationNotificationInsertAsync(ByVal ApplicationKey As Integer)
            Me.IncompleteApplicationNotificationInsertAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncompleteApplicationNotificationInsertAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.IncompleteApplicationNotificationInsertOperationCompleted Is Nothing) Then
                Me.IncompleteApplicationNotificationInsertOperationCompleted = AddressOf Me.OnIncompleteApplicationNotificationInsertOperationCompleted
            End If
            ' The operation name must match IncompleteApplicationNotificationInsert so that the
            ' same attributes apply.
            Me.InvokeAsync("IncompleteApplicationNotificationInsert", New Object() {ApplicationKey}, Me.IncompleteApplicationNotificationInsertOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncompleteApplicationNotificationInsertOperationCompleted(ByVal arg As Object)
            ' With no subscriber, errors from this async call are discarded.
            If (Not (Me.IncompleteApplicationNotificationInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncompleteApplicationNotificationInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UnsubscribeFromNotifications", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UnsubscribeFromNotifications(ByVal ApplicationKey As Integer)
            ' Only the application key is sent. The result is void, so success is known only by
            ' the absence of an exception.
            Me.Invoke("UnsubscribeFromNotifications", New Object() {ApplicationKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginUnsubscribeFromNotifications(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' EndUnsubscribeFromNotifications must be called to learn whether this call failed.
            Return Me.BeginInvoke("UnsubscribeFromNotifications", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUnsubscribeFromNotifications(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnsubscribeFromNotificationsAsync(ByVal ApplicationKey As Integer)
            ' This passes Nothing as userState, with the same limits as the other single-argument
            ' async overloads.
            Me.UnsubscribeFromNotificationsAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnsubscribeFromNotificationsAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            ' The check is not locked, so two threads making the first call together may each
            ' create a delegate. Both target the same method, so either one serves.
            If (Me.UnsubscribeFromNotificationsOperationCompleted Is Nothing) Then
                Me.UnsubscribeFromNotificationsOperationCompleted = AddressOf Me.OnUnsubscribeFromNotificationsOperationCompleted
            End If
            ' Completion is posted through the synchronization context that was current when
            ' InvokeAsync ran, so a call started on a UI thread raises its event on that thread. A
            ' non-Nothing userState identifies the call and must not be reused while an earlier
            ' call with it is still pending.
            Me.InvokeAsync("UnsubscribeFromNotifications", New Object() {ApplicationKey}, Me.UnsubscribeFromNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnsubscribeFromNotificationsOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. In that case no
            ' event args are built, and the outcome of the call, including any error, is dropped.
            ' A handler attached after the call completes never sees it.
            If (Not (Me.UnsubscribeFromNotificationsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for calls started there. Any other argument would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns no value, so only the error, the cancel flag and the user
                ' state are passed on. Results is not forwarded.
                RaiseEvent UnsubscribeFromNotificationsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/FamilyDevelopmentSupportingData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FamilyDevelopmentSupportingData() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array: an upper bound of -1 gives no elements,
            ' which matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("FamilyDevelopmentSupportingData", New Object(-1) {})
            ' The single return value is results(0). The XmlElement attribute declares it
            ' base64Binary, so the serializer decodes it to bytes before this cast, and callers
            ' receive raw bytes rather than base64 text.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginFamilyDevelopmentSupportingData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. The result is read by passing the returned IAsyncResult to
            ' EndFamilyDevelopmentSupportingData, either in the callback or after waiting on it.
            Return Me.BeginInvoke("FamilyDevelopmentSupportingData", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFamilyDevelopmentSupportingData(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Blocks until the call finishes if it has not yet. A SOAP fault or transport error is
            ' thrown here rather than from Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FamilyDevelopmentSupportingDataAsync()
            ' Passes Nothing as userState, so calls started through this overload cannot be told
            ' apart by UserState in the completed event.
            Me.FamilyDevelopmentSupportingDataAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FamilyDevelopmentSupportingDataAsync(ByVal userState As Object)
            If (Me.FamilyDevelopmentSupportingDataOperationCompleted Is Nothing) Then
                Me.FamilyDevelopmentSupportingDataOperationCompleted = AddressOf Me.OnFamilyDevelopmentSupportingDataOperationCompleted
            End If
            Me.InvokeAsync("FamilyDevelopmentSupportingData", New Object(-1) {}, Me.FamilyDevelopmentSupportingDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnFamilyDevelopmentSupportingDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.FamilyDevelopmentSupportingDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed args, which pick out the return
                ' value. Handlers should check Error and Cancelled before reading the result.
                RaiseEvent FamilyDevelopmentSupportingDataCompleted(Me, New FamilyDevelopmentSupportingDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteFDActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteFDActionPlan(ByVal FDAssessmentPlanKey As Integer)
            ' The string passed to Invoke must equal the name of this method. The proxy finds the
            ' SOAP action, the request and response namespaces and the header binding on the
            ' method with that name, so renaming the method without changing the string breaks the
            ' call.
            Me.Invoke("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteFDActionPlan(ByVal FDAssessmentPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin, End and the Async overloads pass the name of the synchronous method. Its
            ' SoapDocumentMethod and SoapHeader attributes therefore also govern these variants,
            ' which carry no attributes of their own.
            Return Me.BeginInvoke("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteFDActionPlan(ByVal asyncResult As System.IAsyncResult)
            ' Must receive the IAsyncResult returned by BeginDeleteFDActionPlan. Errors from the
            ' delete surface here, since the operation has no result to carry them.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDActionPlanAsync(ByVal FDAssessmentPlanKey As Integer)
            Me.DeleteFDActionPlanAsync(FDAssessmentPlanKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDActionPlanAsync(ByVal FDAssessmentPlanKey As Integer, ByVal userState As Object)
            If (Me.DeleteFDActionPlanOperationCompleted Is Nothing) Then
                Me.DeleteFDActionPlanOperationCompleted = AddressOf Me.OnDeleteFDActionPlanOperationCompleted
            End If
            Me.InvokeAsync("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey}, Me.DeleteFDActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFDActionPlanOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFDActionPlanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFDActionPlanCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteFDMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer)
            ' The SoapHeader attribute binds by member name: the header is read from the member of
            ' this class called RIAACredentialsValue. Renaming that member means changing every
            ' attribute that names it. The order of the two attributes in the list has no effect.
            Me.Invoke("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteFDMatrixAssessment(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer)
            Me.DeleteFDMatrixAssessmentAsync(FDMatrixAssessmentKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal userState As Object)
            If (Me.DeleteFDMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.DeleteFDMatrixAssessmentOperationCompleted = AddressOf Me.OnDeleteFDMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, Me.DeleteFDMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFDMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFDMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFDMatrixAssessmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdateMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function UpdateMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer) As Integer
            ' Values are serialized in array order against the parameters of this method, so the
            ' array must follow the signature exactly. Seven of the ten values are Integer, so
            ' swapping two keys here still compiles but sends each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey})
            ' results(0) holds the single Integer returned by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same ten values in the same order as UpdateMatrixAssessment. A change to the
            ' parameter list must be made in all three arrays built for this operation and in the
            ' forwarding overload.
            Return Me.BeginInvoke("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateMatrixAssessment(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer)
            ' Forwards with userState Nothing. Argument order must match the full overload,
            ' because the compiler cannot catch a swap between parameters of the same type.
            Me.UpdateMatrixAssessmentAsync(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer, ByVal userState As Object)
            If (Me.UpdateMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.UpdateMatrixAssessmentOperationCompleted = AddressOf Me.OnUpdateMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey}, Me.UpdateMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the delete operations, this one has a result, so the typed
                ' UpdateMatrixAssessmentCompletedEventArgs receives the Results array.
                RaiseEvent UpdateMatrixAssessmentCompleted(Me, New UpdateMatrixAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetFDMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The key is sent as the only parameter. The reply arrives as base64Binary and is
            ' returned as a byte array whose layout the service defines.
            Dim results() As Object = Me.Invoke("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFDMatrixAssessment(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer)
            Me.GetFDMatrixAssessmentAsync(FDMatrixAssessmentKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal userState As Object)
            If (Me.GetFDMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.GetFDMatrixAssessmentOperationCompleted = AddressOf Me.OnGetFDMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, Me.GetFDMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFDMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFDMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the full Results array. The byte array sits at index 0,
                ' as in the synchronous form.
                RaiseEvent GetFDMatrixAssessmentCompleted(Me, New GetFDMatrixAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMatrixAssessmentList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMatrixAssessmentList(ByVal ApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes ApplicationKey, not an assessment key, so it returns data for one application
            ' rather than one assessment.
            Dim results() As Object = Me.Invoke("GetMatrixAssessmentList", New Object() {ApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMatrixAssessmentList(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMatrixAssessmentList", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMatrixAssessmentList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMatrixAssessmentListAsync(ByVal ApplicationKey As Integer)
            Me.GetMatrixAssessmentListAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMatrixAssessmentListAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.GetMatrixAssessmentListOperationCompleted Is Nothing) Then
                Me.GetMatrixAssessmentListOperationCompleted = AddressOf Me.OnGetMatrixAssessmentListOperationCompleted
            End If
            Me.InvokeAsync("GetMatrixAssessmentList", New Object() {ApplicationKey}, Me.GetMatrixAssessmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMatrixAssessmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMatrixAssessmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMatrixAssessmentListCompleted(Me, New GetMatrixAssessmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetActionPlanList(ByVal ApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Also keyed by ApplicationKey. The reply is the same base64Binary byte array form as
            ' the other list call.
            Dim results() As Object = Me.Invoke("GetActionPlanList", New Object() {ApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetActionPlanList(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanList", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetActionPlanList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetActionPlanListAsync(ByVal ApplicationKey As Integer)
            Me.GetActionPlanListAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetActionPlanListAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanListOperationCompleted Is Nothing) Then
                Me.GetActionPlanListOperationCompleted = AddressOf Me.OnGetActionPlanListOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanList", New Object() {ApplicationKey}, Me.GetActionPlanListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanListCompleted(Me, New GetActionPlanListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteActionPlanNotes(ByVal FDActionPlanNoteKey As Integer)
            ' The key names a single note. The call returns nothing, so success is shown only by
            ' the absence of an exception.
            Me.Invoke("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteActionPlanNotes(ByVal FDActionPlanNoteKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteActionPlanNotes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanNotesAsync(ByVal FDActionPlanNoteKey As Integer)
            Me.DeleteActionPlanNotesAsync(FDActionPlanNoteKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanNotesAsync(ByVal FDActionPlanNoteKey As Integer, ByVal userState As Object)
            If (Me.DeleteActionPlanNotesOperationCompleted Is Nothing) Then
                Me.DeleteActionPlanNotesOperationCompleted = AddressOf Me.OnDeleteActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey}, Me.DeleteActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteActionPlanNotesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteActionPlanGoals(ByVal FDActionPlanGoalKey As Integer)
            ' The key names a single goal. As with the note delete, a failure is reported only as
            ' an exception, from Invoke here or from EndDeleteActionPlanGoals.
            Me.Invoke("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteActionPlanGoals(ByVal FDActionPlanGoalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteActionPlanGoals(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanGoalsAsync(ByVal FDActionPlanGoalKey As Integer)
            Me.DeleteActionPlanGoalsAsync(FDActionPlanGoalKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanGoalsAsync(ByVal FDActionPlanGoalKey As Integer, ByVal userState As Object)
            If (Me.DeleteActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.DeleteActionPlanGoalsOperationCompleted = AddressOf Me.OnDeleteActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey}, Me.DeleteActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteActionPlanGoalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveActionPlan(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer) As Integer
            ' The eight values must stay in signature order. Most are Integer, so a swap between
            ' the three numbering values or the two threshold values would still compile and would
            ' be sent under the wrong element names. This call blocks the calling thread until the
            ' service replies or the proxy's Timeout expires.
            Dim results() As Object = Me.Invoke("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber})
            ' The service's Integer result is the single element of results.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The callback runs when the call finishes. asyncState is handed back as
        ''' IAsyncResult.AsyncState. End the call with EndSaveActionPlan to get the Integer result
        ''' or the call's exception.
        ''' </summary>
        Public Function BeginSaveActionPlan(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match a method of this class that carries the SOAP method
            ' attribute. That method's parameters and attributes decide how this array is
            ' serialized. Keep the array in the same order as those parameters.
            Return Me.BeginInvoke("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber}, callback, asyncState)
        End Function
        
        Public Function EndSaveActionPlan(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke throws the exception raised by the call, so a failed save surfaces here
            ' rather than in BeginSaveActionPlan.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Calls started through it cannot be told apart
        ''' in the completed event.
        ''' </summary>
        Public Overloads Sub SaveActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer)
            Me.SaveActionPlanAsync(FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later
            ' SaveActionPlanAsync call on this instance. Concurrent calls are told apart only by
            ' userState.
            If (Me.SaveActionPlanOperationCompleted Is Nothing) Then
                Me.SaveActionPlanOperationCompleted = AddressOf Me.OnSaveActionPlanOperationCompleted
            End If
            ' The completed event is raised through the synchronization context captured here.
            ' Started on a UI thread, the handler runs on that thread.
            Me.InvokeAsync("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber}, Me.SaveActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanOperationCompleted(ByVal arg As Object)
            ' SaveActionPlanCompletedEvent is the backing field Visual Basic creates for the
            ' SaveActionPlanCompleted event. It is Nothing when no handler is attached. In that
            ' case the result and any error of the call are dropped, and nothing reports a
            ' failure.
            If (Not (Me.SaveActionPlanCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for every completion routed here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveActionPlanCompleted(Me, New SaveActionPlanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Wrapped literal style, each parameter travels as a child element named after the
        ''' parameter. Renaming a parameter changes the element name on the wire, and the service
        ''' will then no longer match it. The action URI and namespaces must stay equal to the ones
        ''' the service declares.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
            ' The array is serialized against this method's parameter list. Its order must stay
            ' identical to the parameter order above, or values land in the wrong elements without
            ' any error.
            Me.Invoke("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey})
        End Sub
        
        Public Function BeginSaveActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, but EndSaveActionPlanGoals must still be called. It
        ''' is the only place a failure of the asynchronous call is thrown.
        ''' </summary>
        Public Sub EndSaveActionPlanGoals(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
            Me.SaveActionPlanGoalsAsync(FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer, ByVal userState As Object)
            If (Me.SaveActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.SaveActionPlanGoalsOperationCompleted = AddressOf Me.OnSaveActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey}, Me.SaveActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveActionPlanGoals returns no value, so plain AsyncCompletedEventArgs is
                ' enough. Handlers can only see Error, Cancelled and UserState.
                RaiseEvent SaveActionPlanGoalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer)
            ' NoteDate is a Date value type, so a value is always sent. Nothing becomes
            ' Date.MinValue.
            Me.Invoke("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey})
        End Sub
        
        Public Function BeginSaveActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, but this call is still needed. It is the only way to
        ''' observe an error from BeginSaveActionPlanNotes.
        ''' </summary>
        Public Sub EndSaveActionPlanNotes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer)
            Me.SaveActionPlanNotesAsync(FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer, ByVal userState As Object)
            If (Me.SaveActionPlanNotesOperationCompleted Is Nothing) Then
                Me.SaveActionPlanNotesOperationCompleted = AddressOf Me.OnSaveActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey}, Me.SaveActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveActionPlanNotes returns no value, so handlers get only Error, Cancelled and
                ' UserState.
                RaiseEvent SaveActionPlanNotesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlan(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlan", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlan(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlan", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginGetActionPlan on this same instance. A
        ''' result from another operation would be read with the wrong return layout.
        ''' </summary>
        Public Function EndGetActionPlan(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as UserState in GetActionPlanCompletedEventArgs. Give
        ''' each outstanding call its own object when several run at once.
        ''' </summary>
        Public Overloads Sub GetActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanOperationCompleted Is Nothing) Then
                Me.GetActionPlanOperationCompleted = AddressOf Me.OnGetActionPlanOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlan", New Object() {FDActionPlanKey}, Me.GetActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanCompleted(Me, New GetActionPlanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlanNotes(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlanNotes", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanNotes", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        Public Function EndGetActionPlanNotes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanNotesAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanNotesAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate check below makes the first call create the completion handler. Later calls
        ''' reuse it, so attaching GetActionPlanNotesCompleted at any time before completion is
        ''' enough.
        ''' </summary>
        Public Overloads Sub GetActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanNotesOperationCompleted Is Nothing) Then
                Me.GetActionPlanNotesOperationCompleted = AddressOf Me.OnGetActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanNotes", New Object() {FDActionPlanKey}, Me.GetActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanNotesCompleted(Me, New GetActionPlanNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlanGoals(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlanGoals", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanGoals", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        Public Function EndGetActionPlanGoals(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanGoalsAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Goals are returned as bytes like the plan and notes. Each of the three needs its own
        ''' call with the same FDActionPlanKey.
        ''' </summary>
        Public Overloads Sub GetActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.GetActionPlanGoalsOperationCompleted = AddressOf Me.OnGetActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanGoals", New Object() {FDActionPlanKey}, Me.GetActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanGoalsCompleted(Me, New GetActionPlanGoalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute order differs from the other methods, but it has no effect. Both
        ''' attributes apply the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetDocumentTypes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array. The upper bound of -1 means no elements,
            ' which matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("GetDocumentTypes", New Object(-1) {})
            ' results(0) holds the single return value. An operation with output parameters adds
            ' further entries after it, in parameter order.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentTypes", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentTypesAsync()
            Me.GetDocumentTypesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentTypesAsync(ByVal userState As Object)
            If (Me.GetDocumentTypesOperationCompleted Is Nothing) Then
                Me.GetDocumentTypesOperationCompleted = AddressOf Me.OnGetDocumentTypesOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentTypes", New Object(-1) {}, Me.GetDocumentTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentTypesCompleted(Me, New GetDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveDocumentTypes(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' The service sends both arrays back. The caller's variables are overwritten with the
            ' returned values, results(0) for bData and results(1) for bDeletedData. This follows
            ' the order in which the two arrays were placed in the request. A caller that still
            ' needs the arrays it sent must keep its own references before calling.
            Dim results() As Object = Me.Invoke("SaveDocumentTypes", New Object() {bData, bDeletedData})
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        Public Function BeginSaveDocumentTypes(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentTypes", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned arrays come back only through these ByRef parameters. The arrays passed to
        ''' BeginSaveDocumentTypes are ByVal and are not replaced. Pass the IAsyncResult from the
        ''' matching BeginSaveDocumentTypes on this same instance.
        ''' </summary>
        Public Sub EndSaveDocumentTypes(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            Me.SaveDocumentTypesAsync(bData, bDeletedData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other Async methods, the completion delegate is created once and reused, so
        ''' concurrent calls share it and are told apart only by userState.
        ''' </summary>
        Public Overloads Sub SaveDocumentTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentTypesOperationCompleted Is Nothing) Then
                Me.SaveDocumentTypesOperationCompleted = AddressOf Me.OnSaveDocumentTypesOperationCompleted
            End If
            ' The arrays passed here are not replaced. The values the service returns reach the
            ' caller only through SaveDocumentTypesCompletedEventArgs, and only when a handler is
            ' attached.
            Me.InvokeAsync("SaveDocumentTypes", New Object() {bData, bDeletedData}, Me.SaveDocumentTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentTypesCompleted(Me, New SaveDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/CopyDocumentType", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function CopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String) As Integer
            Dim results() As Object = Me.Invoke("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName})
            ' The Integer returned here comes from the service. This class does not check its
            ' value before returning it.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' DocumentTypeName travels as a String element. Its length and uniqueness rules are
        ''' enforced by the service, not here.
        ''' </summary>
        Public Function BeginCopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName}, callback, asyncState)
        End Function
        
        Public Function EndCopyDocumentType(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CopyDocumentTypeAsync(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String)
            Me.CopyDocumentTypeAsync(DocumentTypeKey, DocumentTypeName, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back as UserState in CopyDocumentTypeCompletedEventArgs. It is the only
        ''' way to match a completion to the copy that started it.
        ''' </summary>
        Public Overloads Sub CopyDocumentTypeAsync(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String, ByVal userState As Object)
            If (Me.CopyDocumentTypeOperationCompleted Is Nothing) Then
                Me.CopyDocumentTypeOperationCompleted = AddressOf Me.OnCopyDocumentTypeOperationCompleted
            End If
            Me.InvokeAsync("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName}, Me.CopyDocumentTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no handler attached to CopyDocumentTypeCompleted, the key returned by the copy and
        ''' any error are dropped.
        ''' </summary>
        Private Sub OnCopyDocumentTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CopyDocumentTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CopyDocumentTypeCompleted(Me, New CopyDocumentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentTypeEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentTypeEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentTypeEntityTypesAsync(ByVal DocumentTypeKey As Integer)
            Me.GetDocumentTypeEntityTypesAsync(DocumentTypeKey, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentTypeEntityTypesAsync(ByVal DocumentTypeKey As Integer, ByVal userState As Object)
            If (Me.GetDocumentTypeEntityTypesOperationCompleted Is Nothing) Then
                Me.GetDocumentTypeEntityTypesOperationCompleted = AddressOf Me.OnGetDocumentTypeEntityTypesOperationCompleted
            End If
            ' DocumentTypeKey is sent as is. No check is made here that it refers to an existing
            ' document type.
            Me.InvokeAsync("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey}, Me.GetDocumentTypeEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentTypeEntityTypesOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the entity types and any error returned by the service
            ' are dropped.
            If (Not (Me.GetDocumentTypeEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentTypeEntityTypesCompleted(Me, New GetDocumentTypeEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction URI and both namespaces must match what the service publishes, character
        ''' for character. With Literal use and Wrapped style, each call goes out as one element
        ''' named after the operation, and each parameter name becomes a child element name.
        ''' Renaming bData or bDeletedData therefore changes the message the service reads. The
        ''' SoapHeader attribute makes the framework read the member named RIAACredentialsValue
        ''' on this class and send it as a header with the request. That member and this string must
        ''' be renamed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentTypeEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveDocumentTypeEntityTypes(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' Invoke finds this method's SOAP attributes through the name string, so the string
            ' must stay equal to the method's own name. The argument array must list values in the
            ' same order as the method's parameters.
            Dim results() As Object = Me.Invoke("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData})
            ' For a Sub, the results array holds only the ByRef values in parameter order, so
            ' index 0 is bData and index 1 is bDeletedData. After the call, the caller's variables
            ' hold the arrays from the reply, not the ones that were sent.
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        ''' <summary>
        ''' Only the outgoing arrays are sent here. The updated arrays come back through
        ''' EndSaveDocumentTypeEntityTypes, called with the IAsyncResult returned here.
        ''' </summary>
        Public Function BeginSaveDocumentTypeEntityTypes(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveDocumentTypeEntityTypes(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            ' EndInvoke waits for the reply if it has not yet arrived. Any SOAP fault or transport
            ' failure is thrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
            ' As in the synchronous call, index 1 of the results is the returned bDeletedData.
            ' Swapping these indexes would exchange the saved data and the deleted data.
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so only one such call may be in flight at a
        ''' time if callers rely on telling completions apart.
        ''' </summary>
        Public Overloads Sub SaveDocumentTypeEntityTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            Me.SaveDocumentTypeEntityTypesAsync(bData, bDeletedData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentTypeEntityTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            ' The delegate is created on first use and kept. Every later asynchronous call of this
            ' operation on the same proxy shares this one completion handler.
            If (Me.SaveDocumentTypeEntityTypesOperationCompleted Is Nothing) Then
                Me.SaveDocumentTypeEntityTypesOperationCompleted = AddressOf Me.OnSaveDocumentTypeEntityTypesOperationCompleted
            End If
            ' InvokeAsync posts the completion through the synchronization context that is current
            ' when this line runs. A call started on a forms UI thread therefore raises its event
            ' on that thread. When two calls are outstanding at the same time, they need different
            ' userState values; reusing a state object still in flight is rejected with an
            ' ArgumentException.
            Me.InvokeAsync("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData}, Me.SaveDocumentTypeEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentTypeEntityTypesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply is dropped without notice, and so is any Error
            ' it carries.
            If (Not (Me.SaveDocumentTypeEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentTypeEntityTypesCompleted(Me, New SaveDocumentTypeEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The order of the two attributes has no effect. Only their arguments shape the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEntityTypes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array, because this operation takes no arguments. The
            ' credentials header is still sent with it.
            Dim results() As Object = Me.Invoke("GetEntityTypes", New Object(-1) {})
            ' An absent return element gives Nothing here, not an empty array, so callers have to
            ' test for Nothing before reading a length.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetEntityTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEntityTypes", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetEntityTypesAsync()
            Me.GetEntityTypesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetEntityTypesAsync(ByVal userState As Object)
            If (Me.GetEntityTypesOperationCompleted Is Nothing) Then
                Me.GetEntityTypesOperationCompleted = AddressOf Me.OnGetEntityTypesOperationCompleted
            End If
            Me.InvokeAsync("GetEntityTypes", New Object(-1) {}, Me.GetEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEntityTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEntityTypesCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands this handler an
                ' InvokeCompletedEventArgs. Results, Error, Cancelled and UserState are passed on
                ' unchanged to the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEntityTypesCompleted(Me, New GetEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetSupportedEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupportedEntityTypes(ByVal DocumentTypeKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetSupportedEntityTypes", New Object() {DocumentTypeKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetSupportedEntityTypes(ByVal DocumentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSupportedEntityTypes", New Object() {DocumentTypeKey}, callback, asyncState)
        End Function
        
        Public Function EndGetSupportedEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This must be called once for each BeginGetSupportedEntityTypes, with the same
            ' IAsyncResult, on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetSupportedEntityTypesAsync(ByVal DocumentTypeKey As Integer)
            Me.GetSupportedEntityTypesAsync(DocumentTypeKey, Nothing)
        End Sub
        
        Public Overloads Sub GetSupportedEntityTypesAsync(ByVal DocumentTypeKey As Integer, ByVal userState As Object)
            If (Me.GetSupportedEntityTypesOperationCompleted Is Nothing) Then
                Me.GetSupportedEntityTypesOperationCompleted = AddressOf Me.OnGetSupportedEntityTypesOperationCompleted
            End If
            Me.InvokeAsync("GetSupportedEntityTypes", New Object() {DocumentTypeKey}, Me.GetSupportedEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSupportedEntityTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSupportedEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSupportedEntityTypesCompleted(Me, New GetSupportedEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetDocumentList(ByVal EntityKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentList", New Object() {EntityKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentList(ByVal EntityKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentList", New Object() {EntityKey}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentListAsync(ByVal EntityKey As Integer)
            Me.GetDocumentListAsync(EntityKey, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentListAsync(ByVal EntityKey As Integer, ByVal userState As Object)
            If (Me.GetDocumentListOperationCompleted Is Nothing) Then
                Me.GetDocumentListOperationCompleted = AddressOf Me.OnGetDocumentListOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentList", New Object() {EntityKey}, Me.GetDocumentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentListCompleted(Me, New GetDocumentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocument", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName}, callback, asyncState)
        End Function
        
        Public Function EndGetDocument(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentAsync(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String)
            Me.GetDocumentAsync(RelativeStoragePath, FileName, DocumentName, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentAsync(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String, ByVal userState As Object)
            If (Me.GetDocumentOperationCompleted Is Nothing) Then
                Me.GetDocumentOperationCompleted = AddressOf Me.OnGetDocumentOperationCompleted
            End If
            Me.InvokeAsync("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName}, Me.GetDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentCompleted(Me, New GetDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocuments", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveDocuments(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte)
            Dim results() As Object = Me.Invoke("SaveDocuments", New Object() {bData})
            ' The caller's array is replaced by the server's reply. If the reply has no bData
            ' element, the variable is set to Nothing.
            bData = CType(results(0),Byte())
        End Sub
        
        ''' <summary>
        ''' BeginSaveDocuments returns as soon as the request is queued. The reply bytes are only
        ''' available through EndSaveDocuments.
        ''' </summary>
        Public Function BeginSaveDocuments(ByVal bData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocuments", New Object() {bData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndSaveDocuments assigns the reply to bData, the same way the synchronous call does.
        ''' </summary>
        Public Sub EndSaveDocuments(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentsAsync(ByVal bData() As Byte)
            Me.SaveDocumentsAsync(bData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentsAsync(ByVal bData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentsOperationCompleted Is Nothing) Then
                Me.SaveDocumentsOperationCompleted = AddressOf Me.OnSaveDocumentsOperationCompleted
            End If
            ' Here bData is passed ByVal. The server's reply reaches the caller only through
            ' SaveDocumentsCompletedEventArgs, and the array the caller holds is left unchanged.
            Me.InvokeAsync("SaveDocuments", New Object() {bData}, Me.SaveDocumentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentsCompleted(Me, New SaveDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentEntities", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocumentEntities() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentEntities", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentEntities(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentEntities", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentEntities(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentEntitiesAsync()
            Me.GetDocumentEntitiesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentEntitiesAsync(ByVal userState As Object)
            If (Me.GetDocumentEntitiesOperationCompleted Is Nothing) Then
                Me.GetDocumentEntitiesOperationCompleted = AddressOf Me.OnGetDocumentEntitiesOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentEntities", New Object(-1) {}, Me.GetDocumentEntitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentEntitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentEntitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentEntitiesCompleted(Me, New GetDocumentEntitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentEntities", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveDocumentEntities(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte)
            Dim results() As Object = Me.Invoke("SaveDocumentEntities", New Object() {bData})
            ' As with SaveDocuments, the reply replaces the caller's array instead of being merged
            ' into it.
            bData = CType(results(0),Byte())
        End Sub
        
        Public Function BeginSaveDocumentEntities(ByVal bData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentEntities", New Object() {bData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveDocumentEntities(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentEntitiesAsync(ByVal bData() As Byte)
            Me.SaveDocumentEntitiesAsync(bData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentEntitiesAsync(ByVal bData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentEntitiesOperationCompleted Is Nothing) Then
                Me.SaveDocumentEntitiesOperationCompleted = AddressOf Me.OnSaveDocumentEntitiesOperationCompleted
            End If
            Me.InvokeAsync("SaveDocumentEntities", New Object() {bData}, Me.SaveDocumentEntitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentEntitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentEntitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentEntitiesCompleted(Me, New SaveDocumentEntitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetValueFromSettings", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetValueFromSettings(ByVal SettingKey As Integer, ByVal AppSetting As String) As String
            Dim results() As Object = Me.Invoke("GetValueFromSettings", New Object() {SettingKey, AppSetting})
            ' The setting value is returned as the service sent it, with no conversion. A missing
            ' value arrives as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetValueFromSettings(ByVal SettingKey As Integer, ByVal AppSetting As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetValueFromSettings", New Object() {SettingKey, AppSetting}, callback, asyncState)
        End Function
        
        Public Function EndGetValueFromSettings(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetValueFromSettingsAsync(ByVal SettingKey As Integer, ByVal AppSetting As String)
            Me.GetValueFromSettingsAsync(SettingKey, AppSetting, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both arguments are sent in this order, and the service reads them by the element names
        ''' SettingKey and AppSetting.
        ''' </summary>
        Public Overloads Sub GetValueFromSettingsAsync(ByVal SettingKey As Integer, ByVal AppSetting As String, ByVal userState As Object)
            If (Me.GetValueFromSettingsOperationCompleted Is Nothing) Then
                Me.GetValueFromSettingsOperationCompleted = AddressOf Me.OnGetValueFromSettingsOperationCompleted
            End If
            Me.InvokeAsync("GetValueFromSettings", New Object() {SettingKey, AppSetting}, Me.GetValueFromSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetValueFromSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetValueFromSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetValueFromSettingsCompleted(Me, New GetValueFromSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDMSSettingsLineItemData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDMSSettingsLineItemData(ByVal ProgramYear As Integer) As LineItemMappingData2
            Dim results() As Object = Me.Invoke("GetDMSSettingsLineItemData", New Object() {ProgramYear})
            ' The cast expects exactly a LineItemMappingData2 instance. A reply without that
            ' element leaves Nothing here.
            Return CType(results(0),LineItemMappingData2)
        End Function
        
        Public Function BeginGetDMSSettingsLineItemData(ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDMSSettingsLineItemData", New Object() {ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndGetDMSSettingsLineItemData(ByVal asyncResult As System.IAsyncResult) As LineItemMappingData2
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),LineItemMappingData2)
        End Function
        
        Public Overloads Sub GetDMSSettingsLineItemDataAsync(ByVal ProgramYear As Integer)
            Me.GetDMSSettingsLineItemDataAsync(ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub GetDMSSettingsLineItemDataAsync(ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetDMSSettingsLineItemDataOperationCompleted Is Nothing) Then
                Me.GetDMSSettingsLineItemDataOperationCompleted = AddressOf Me.OnGetDMSSettingsLineItemDataOperationCompleted
            End If
            Me.InvokeAsync("GetDMSSettingsLineItemData", New Object() {ProgramYear}, Me.GetDMSSettingsLineItemDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDMSSettingsLineItemDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDMSSettingsLineItemDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDMSSettingsLineItemDataCompleted(Me, New GetDMSSettingsLineItemDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetUserSystemVersions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSystemVersions(ByVal nUserKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetUserSystemVersions", New Object() {nUserKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetUserSystemVersions(ByVal nUserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUserSystemVersions", New Object() {nUserKey}, callback, asyncState)
        End Function
        
        Public Function EndGetUserSystemVersions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetUserSystemVersionsAsync(ByVal nUserKey As Integer)
            Me.GetUserSystemVersionsAsync(nUserKey, Nothing)
        End Sub
        
        Public Overloads Sub GetUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal userState As Object)
            If (Me.GetUserSystemVersionsOperationCompleted Is Nothing) Then
                Me.GetUserSystemVersionsOperationCompleted = AddressOf Me.OnGetUserSystemVersionsOperationCompleted
            End If
            Me.InvokeAsync("GetUserSystemVersions", New Object() {nUserKey}, Me.GetUserSystemVersionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserSystemVersionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserSystemVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSystemVersionsCompleted(Me, New GetUserSystemVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdateUserSystemVersions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
            ' Invoke finds the web method by this name, so the string must match the method that
            ' carries the SoapDocumentMethod attribute. The array must list the arguments in the
            ' same order as the signature. Because of the SoapHeader attribute, each call sends
            ' whatever the RIAACredentialsValue member holds at the moment of the call. The
            ' operation has no return value, so the result array is ignored.
            Me.Invoke("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions})
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must later be passed to EndUpdateUserSystemVersions, which
            ' completes the call and surfaces any error.
            Return Me.BeginInvoke("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdateUserSystemVersions(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke blocks until the call finishes. It rethrows any fault or transport error
            ' from the request, so an error is only seen if this is called.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
            ' A Nothing userState is not tracked, so several of these calls may be pending at
            ' once.
            Me.UpdateUserSystemVersionsAsync(nUserKey, WindowsVersion, FrameworkVersions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String, ByVal userState As Object)
            ' The delegate is built once and kept, so repeated calls do not allocate a new one
            ' each time.
            If (Me.UpdateUserSystemVersionsOperationCompleted Is Nothing) Then
                Me.UpdateUserSystemVersionsOperationCompleted = AddressOf Me.OnUpdateUserSystemVersionsOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is posted back through the synchronization
            ' context of the calling thread, such as a UI thread. A non-Nothing userState must
            ' differ from that of every call still pending on this instance, and CancelAsync uses
            ' it to find the call.
            Me.InvokeAsync("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions}, Me.UpdateUserSystemVersionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the context captured when the call started, so handlers may update UI
        ''' objects from that thread.
        ''' </summary>
        Private Sub OnUpdateUserSystemVersionsOperationCompleted(ByVal arg As Object)
            ' UpdateUserSystemVersionsCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event. When it is Nothing, the outcome of the call, including any
            ' error, is discarded without notice.
            If (Not (Me.UpdateUserSystemVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs is enough. A
                ' failure arrives in Error and is not thrown here.
                RaiseEvent UpdateUserSystemVersionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getUser", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getUser(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' With the wrapped literal style, the single return value is element 0 of the results.
            ' The base64Binary element is decoded into the byte array the caller receives.
            Dim results() As Object = Me.Invoke("getUser", New Object() {nAgencyKey, nUserKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUser(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult must be handed to EndgetUser to obtain the bytes or the error.
            Return Me.BeginInvoke("getUser", New Object() {nAgencyKey, nUserKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUser(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks until the response arrives and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer)
            ' Passing Nothing as userState lets several getUser calls be pending at once.
            Me.getUserAsync(nAgencyKey, nUserKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer, ByVal userState As Object)
            ' The callback is created on first use and reused afterwards.
            If (Me.getUserOperationCompleted Is Nothing) Then
                Me.getUserOperationCompleted = AddressOf Me.OngetUserOperationCompleted
            End If
            ' The completion event fires on the caller's synchronization context. A non-Nothing
            ' userState must be unique among pending calls on this instance.
            Me.InvokeAsync("getUser", New Object() {nAgencyKey, nUserKey}, Me.getUserOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserOperationCompleted(ByVal arg As Object)
            ' With no subscriber to getUserCompleted, the returned bytes and any error are
            ' dropped.
            If (Not (Me.getUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole results array is passed on, and the event args read the payload from
                ' it.
                RaiseEvent getUserCompleted(Me, New getUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getSecurityRoles", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSecurityRoles() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, because getSecurityRoles takes no
            ' parameters. Nothing cannot be used in its place.
            Dim results() As Object = Me.Invoke("getSecurityRoles", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSecurityRoles(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The matching EndgetSecurityRoles call is required to obtain the result or the error.
            Return Me.BeginInvoke("getSecurityRoles", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSecurityRoles(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Element 0 holds the decoded base64 payload. This call blocks until the request
            ' completes and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSecurityRolesAsync()
            ' Nothing as userState allows overlapping calls.
            Me.getSecurityRolesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSecurityRolesAsync(ByVal userState As Object)
            ' The delegate is created lazily and reused.
            If (Me.getSecurityRolesOperationCompleted Is Nothing) Then
                Me.getSecurityRolesOperationCompleted = AddressOf Me.OngetSecurityRolesOperationCompleted
            End If
            ' The zero-length array means no parameters. A non-Nothing userState must not match
            ' that of another pending call.
            Me.InvokeAsync("getSecurityRoles", New Object(-1) {}, Me.getSecurityRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSecurityRolesOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to getSecurityRolesCompleted, the result and any error are
            ' lost.
            If (Not (Me.getSecurityRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSecurityRolesCompleted(Me, New getSecurityRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveUser", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveUser(ByVal oDS As System.Data.DataSet) As Byte
            ' The result is a single Byte, not a byte array like the get operations. Its values
            ' have meaning only to the service. The DataSet is sent as XML in the request body.
            Dim results() As Object = Me.Invoke("SaveUser", New Object() {oDS})
            ' Element 0 is the only return value. CType unboxes it to Byte.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveUser(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveUser, or a failed save is never reported.
            Return Me.BeginInvoke("SaveUser", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveUser(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks until the save finishes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveUserAsync(ByVal oDS As System.Data.DataSet)
            ' The overload with no userState passes Nothing, which is not tracked for uniqueness.
            Me.SaveUserAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveUserAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created on first use.
            If (Me.SaveUserOperationCompleted Is Nothing) Then
                Me.SaveUserOperationCompleted = AddressOf Me.OnSaveUserOperationCompleted
            End If
            ' A non-Nothing userState must differ from that of every SaveUser or other call still
            ' pending on this instance.
            Me.InvokeAsync("SaveUser", New Object() {oDS}, Me.SaveUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveUserOperationCompleted(ByVal arg As Object)
            ' Without a SaveUserCompleted subscriber, a failed save goes unnoticed.
            If (Not (Me.SaveUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveUserCompleted(Me, New SaveUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgency", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgency(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The single key is wrapped in an array, because Invoke always takes an Object array.
            Dim results() As Object = Me.Invoke("getAgency", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgency(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgency.
            Return Me.BeginInvoke("getAgency", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgency(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyAsync(ByVal nAgencyKey As Integer)
            Me.getAgencyAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyOperationCompleted Is Nothing) Then
                Me.getAgencyOperationCompleted = AddressOf Me.OngetAgencyOperationCompleted
            End If
            ' Completion is posted to the caller's synchronization context.
            Me.InvokeAsync("getAgency", New Object() {nAgencyKey}, Me.getAgencyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the agency bytes and any error are discarded.
            If (Not (Me.getAgencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyCompleted(Me, New getAgencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyLocations", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyLocations(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key comes first and the location key second. This order must match the
            ' signature.
            Dim results() As Object = Me.Invoke("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyLocations(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyLocations.
            Return Me.BeginInvoke("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyLocations(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyLocationsAsync(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer)
            Me.getAgencyLocationsAsync(nAgencyKey, nAgencyLocationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyLocationsAsync(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyLocationsOperationCompleted Is Nothing) Then
                Me.getAgencyLocationsOperationCompleted = AddressOf Me.OngetAgencyLocationsOperationCompleted
            End If
            ' A non-Nothing userState must be unique among pending calls.
            Me.InvokeAsync("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey}, Me.getAgencyLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyLocationsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are lost.
            If (Not (Me.getAgencyLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyLocationsCompleted(Me, New getAgencyLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyEAPVendorSponsoredPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order of the two attributes above has no effect. The header is sent here exactly
            ' as for the other operations.
            Dim results() As Object = Me.Invoke("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyEAPVendorSponsoredPrograms.
            Return Me.BeginInvoke("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyEAPVendorSponsoredPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyEAPVendorSponsoredProgramsAsync(ByVal nAgencyKey As Integer)
            Me.getAgencyEAPVendorSponsoredProgramsAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyEAPVendorSponsoredProgramsAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted Is Nothing) Then
                Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted = AddressOf Me.OngetAgencyEAPVendorSponsoredProgramsOperationCompleted
            End If
            ' Completion is posted back on the caller's synchronization context.
            Me.InvokeAsync("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey}, Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyEAPVendorSponsoredProgramsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are dropped.
            If (Not (Me.getAgencyEAPVendorSponsoredProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyEAPVendorSponsoredProgramsCompleted(Me, New getAgencyEAPVendorSponsoredProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgency", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgency(ByVal oDS As System.Data.DataSet) As Byte
            ' Like SaveUser, this returns one Byte, and the DataSet travels as XML.
            Dim results() As Object = Me.Invoke("SaveAgency", New Object() {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgency(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveAgency, or failures stay hidden.
            Return Me.BeginInvoke("SaveAgency", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgency(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks and rethrows any failure from the save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.SaveAgencyOperationCompleted Is Nothing) Then
                Me.SaveAgencyOperationCompleted = AddressOf Me.OnSaveAgencyOperationCompleted
            End If
            ' A non-Nothing userState must not match that of another pending call.
            Me.InvokeAsync("SaveAgency", New Object() {oDS}, Me.SaveAgencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyOperationCompleted(ByVal arg As Object)
            ' Without a SaveAgencyCompleted subscriber, a failed save is silent.
            If (Not (Me.SaveAgencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyCompleted(Me, New SaveAgencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyLocations", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgencyLocations(ByVal oDS As System.Data.DataSet) As Byte
            ' This returns one Byte, and the whole DataSet is sent in a single request.
            Dim results() As Object = Me.Invoke("SaveAgencyLocations", New Object() {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyLocations(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveAgencyLocations.
            Return Me.BeginInvoke("SaveAgencyLocations", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyLocations(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks and rethrows any failure from the save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyLocationsAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyLocationsAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyLocationsAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.SaveAgencyLocationsOperationCompleted Is Nothing) Then
                Me.SaveAgencyLocationsOperationCompleted = AddressOf Me.OnSaveAgencyLocationsOperationCompleted
            End If
            ' A non-Nothing userState must be unique among pending calls.
            Me.InvokeAsync("SaveAgencyLocations", New Object() {oDS}, Me.SaveAgencyLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyLocationsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed save is not reported.
            If (Not (Me.SaveAgencyLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyLocationsCompleted(Me, New SaveAgencyLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyCounties", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyCounties(ByVal sCountyState As String, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string comes before the key here, unlike the other operations. Swapping them
            ' would send the values under the wrong parameter names.
            Dim results() As Object = Me.Invoke("getAgencyCounties", New Object() {sCountyState, nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyCounties(ByVal sCountyState As String, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyCounties.
            Return Me.BeginInvoke("getAgencyCounties", New Object() {sCountyState, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyCounties(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyCountiesAsync(ByVal sCountyState As String, ByVal nAgencyKey As Integer)
            Me.getAgencyCountiesAsync(sCountyState, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyCountiesAsync(ByVal sCountyState As String, ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyCountiesOperationCompleted Is Nothing) Then
                Me.getAgencyCountiesOperationCompleted = AddressOf Me.OngetAgencyCountiesOperationCompleted
            End If
            ' Completion is posted to the caller's synchronization context.
            Me.InvokeAsync("getAgencyCounties", New Object() {sCountyState, nAgencyKey}, Me.getAgencyCountiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyCountiesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the counties payload and any error are lost.
            If (Not (Me.getAgencyCountiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyCountiesCompleted(Me, New getAgencyCountiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyActions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyActions(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both flags are sent in signature order after the key. Swapping bJustAgency and
            ' bJustActive would not be caught at compile time, since both are Boolean.
            Dim results() As Object = Me.Invoke("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyActions(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyActions.
            Return Me.BeginInvoke("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyActions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyActionsAsync(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean)
            Me.getAgencyActionsAsync(nActionKey, bJustAgency, bJustActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyActionsAsync(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyActionsOperationCompleted Is Nothing) Then
                Me.getAgencyActionsOperationCompleted = AddressOf Me.OngetAgencyActionsOperationCompleted
            End If
            ' A non-Nothing userState must differ from that of every pending call on this
            ' instance.
            Me.InvokeAsync("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive}, Me.getAgencyActionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyActionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyActionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for every completion that reaches here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Same pass-through as the other completions: handlers must check Error and
                ' Cancelled before reading the result, and no handler means the outcome is
                ' discarded.
                RaiseEvent getAgencyActionsCompleted(Me, New getAgencyActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyActions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgencyActions(ByVal oDS As System.Data.DataSet) As Byte
            ' Invoke looks up this method's SOAP settings by the name string, so the string must
            ' stay equal to the Visual Basic method name. The array must list the arguments in
            ' parameter order, because values are matched to parameters by position. The DataSet
            ' is sent as XML together with its schema.
            Dim results() As Object = Me.Invoke("SaveAgencyActions", New Object() {oDS})
            ' Slot 0 of the results array holds the return value. If that slot were Nothing, CType
            ' to Byte would give 0, which cannot be told apart from a real 0. The result always
            ' lies in 0 to 255.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyActions(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once. The result or the failure is only available through
            ' EndSaveAgencyActions, so every Begin needs a matching End.
            Return Me.BeginInvoke("SaveAgencyActions", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyActions(ByVal asyncResult As System.IAsyncResult) As Byte
            ' EndInvoke blocks until the call finishes, then rethrows any SOAP fault or transport
            ' error. The IAsyncResult must be the one returned by BeginSaveAgencyActions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyActionsAsync(ByVal oDS As System.Data.DataSet)
            ' A Nothing userState gives no way to pick out this call in the completed event or for
            ' CancelAsync.
            Me.SaveAgencyActionsAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyActionsAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveAgencyActionsOperationCompleted Is Nothing) Then
                ' The delegate is created on first use only, so repeated async calls do not build
                ' a new one each time.
                Me.SaveAgencyActionsOperationCompleted = AddressOf Me.OnSaveAgencyActionsOperationCompleted
            End If
            ' The same completion delegate is reused for every call. The userState comes back as
            ' UserState in the completed event. A non-null state lets CancelAsync target this
            ' call, and the base class rejects a state that is already in use by a pending call.
            Me.InvokeAsync("SaveAgencyActions", New Object() {oDS}, Me.SaveAgencyActionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyActionsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped. Both the result and any error
            ' are lost without notice, so attach the handler before starting the call.
            If (Not (Me.SaveAgencyActionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received, so a
                ' handler must check Error and Cancelled before using the result. The event is
                ' raised on the synchronization context captured when the async call began, which
                ' for a UI caller is its UI thread.
                RaiseEvent SaveAgencyActionsCompleted(Me, New SaveAgencyActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundPrograms(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Arguments go in the order nEAPFPKey, bJustActive, bJustAgency. Reordering them here,
            ' without the same change to the signature, sends the wrong values.
            Dim results() As Object = Me.Invoke("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency})
            ' The reply arrives as base64 text and is decoded into raw bytes. This line does not
            ' interpret the content. If the reply element is missing or nil, the array is Nothing,
            ' so callers must allow for it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFundPrograms(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Errors raised during the call come out here, not at BegingetFundPrograms.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFundProgramsAsync(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getFundProgramsAsync(nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFundProgramsAsync(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getFundProgramsOperationCompleted Is Nothing) Then
                Me.getFundProgramsOperationCompleted = AddressOf Me.OngetFundProgramsOperationCompleted
            End If
            ' The argument order must match getFundPrograms exactly, or the async path sends
            ' different values from the synchronous one.
            Me.InvokeAsync("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency}, Me.getFundProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundProgramsOperationCompleted(ByVal arg As Object)
            ' As with the other completions, no attached handler means the result and any error
            ' are discarded.
            If (Not (Me.getFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFundProgramsCompleted(Me, New getFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMasterFundingPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMasterFundingPrograms() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array. Invoke still needs an array when the
            ' method takes no arguments.
            Dim results() As Object = Me.Invoke("getMasterFundingPrograms", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMasterFundingPrograms(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The empty argument array must stay empty, since the remote method takes no
            ' parameters.
            Return Me.BeginInvoke("getMasterFundingPrograms", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMasterFundingPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMasterFundingProgramsAsync()
            ' With a Nothing userState, this call cannot be picked out in the event or cancelled
            ' by state.
            Me.getMasterFundingProgramsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMasterFundingProgramsAsync(ByVal userState As Object)
            If (Me.getMasterFundingProgramsOperationCompleted Is Nothing) Then
                Me.getMasterFundingProgramsOperationCompleted = AddressOf Me.OngetMasterFundingProgramsOperationCompleted
            End If
            ' The zero-length array matches the parameterless remote method. The delegate is
            ' reused across calls.
            Me.InvokeAsync("getMasterFundingPrograms", New Object(-1) {}, Me.getMasterFundingProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMasterFundingProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMasterFundingProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMasterFundingProgramsCompleted(Me, New getMasterFundingProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetObligatedFundsByFundingProgram", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObligatedFundsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AgencyKey goes before ProgramYear. Both are Integer, so swapping them still compiles
            ' and fails only in the data returned.
            Dim results() As Object = Me.Invoke("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetObligatedFundsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetObligatedFundsByFundingProgram(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure. The IAsyncResult must come from
            ' BeginGetObligatedFundsByFundingProgram.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetObligatedFundsByFundingProgramAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            Me.GetObligatedFundsByFundingProgramAsync(AgencyKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetObligatedFundsByFundingProgramAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetObligatedFundsByFundingProgramOperationCompleted Is Nothing) Then
                Me.GetObligatedFundsByFundingProgramOperationCompleted = AddressOf Me.OnGetObligatedFundsByFundingProgramOperationCompleted
            End If
            ' Same order as the synchronous call: AgencyKey, then ProgramYear.
            Me.InvokeAsync("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear}, Me.GetObligatedFundsByFundingProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetObligatedFundsByFundingProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetObligatedFundsByFundingProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetObligatedFundsByFundingProgramCompleted(Me, New GetObligatedFundsByFundingProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetCurrentBudgetAmounts", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetCurrentBudgetAmounts(ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The only argument is AgencyKey. The reply is a byte array in the same form as the
            ' other fetch calls.
            Dim results() As Object = Me.Invoke("GetCurrentBudgetAmounts", New Object() {AgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetCurrentBudgetAmounts(ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCurrentBudgetAmounts", New Object() {AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCurrentBudgetAmounts(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure. Slot 0 holds the returned bytes, which may be
            ' Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentBudgetAmountsAsync(ByVal AgencyKey As Integer)
            Me.GetCurrentBudgetAmountsAsync(AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentBudgetAmountsAsync(ByVal AgencyKey As Integer, ByVal userState As Object)
            ' The delegate is created once and shared by all GetCurrentBudgetAmounts async calls
            ' on this instance.
            If (Me.GetCurrentBudgetAmountsOperationCompleted Is Nothing) Then
                Me.GetCurrentBudgetAmountsOperationCompleted = AddressOf Me.OnGetCurrentBudgetAmountsOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentBudgetAmounts", New Object() {AgencyKey}, Me.GetCurrentBudgetAmountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentBudgetAmountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentBudgetAmountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentBudgetAmountsCompleted(Me, New GetCurrentBudgetAmountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyFundPrograms(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dteStart and dteEnd are Date values and are sent as xs:dateTime. Their Kind affects
            ' the time-zone part written to the message.
            Dim results() As Object = Me.Invoke("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyFundPrograms(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundProgramsAsync(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
            Me.getAgencyFundProgramsAsync(nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundProgramsAsync(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal userState As Object)
            ' The delegate is created once and shared by all getAgencyFundPrograms async calls on
            ' this instance.
            If (Me.getAgencyFundProgramsOperationCompleted Is Nothing) Then
                Me.getAgencyFundProgramsOperationCompleted = AddressOf Me.OngetAgencyFundProgramsOperationCompleted
            End If
            Me.InvokeAsync("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, Me.getAgencyFundProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            ' The check is made when the call completes, not when it starts. A handler removed in
            ' between means the outcome is dropped.
            If (Not (Me.getAgencyFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyFundProgramsCompleted(Me, New getAgencyFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyFundPrograms2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyFundPrograms2(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike getAgencyFundPrograms, this call puts nAgencyKey second and takes the dates
            ' as String. The strings are sent as given, with no conversion or check, so their
            ' format is up to the caller.
            Dim results() As Object = Me.Invoke("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyFundPrograms2(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match getAgencyFundPrograms2, with nAgencyKey second, not
            ' getAgencyFundPrograms.
            Return Me.BeginInvoke("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyFundPrograms2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundPrograms2Async(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getAgencyFundPrograms2Async(nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundPrograms2Async(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getAgencyFundPrograms2OperationCompleted Is Nothing) Then
                Me.getAgencyFundPrograms2OperationCompleted = AddressOf Me.OngetAgencyFundPrograms2OperationCompleted
            End If
            ' The argument order must match the synchronous getAgencyFundPrograms2, with
            ' nAgencyKey between nEAPAFPKey and nEAPFPKey.
            Me.InvokeAsync("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, Me.getAgencyFundPrograms2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyFundPrograms2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyFundPrograms2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyFundPrograms2Completed(Me, New getAgencyFundPrograms2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAFPFiscal", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAFPFiscal(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The first three keys are all Integer, so swapping any two still compiles. Keep the
            ' order nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey.
            Dim results() As Object = Me.Invoke("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAFPFiscal(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAFPFiscal(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscalAsync(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
            Me.getAFPFiscalAsync(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscalAsync(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal userState As Object)
            If (Me.getAFPFiscalOperationCompleted Is Nothing) Then
                Me.getAFPFiscalOperationCompleted = AddressOf Me.OngetAFPFiscalOperationCompleted
            End If
            ' The argument order must match getAFPFiscal. The dates are Date values and are
            ' serialized as xs:dateTime.
            Me.InvokeAsync("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, Me.getAFPFiscalOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAFPFiscalOperationCompleted(ByVal arg As Object)
            ' The check is made when the call completes. A handler removed in between means the
            ' outcome is dropped.
            If (Not (Me.getAFPFiscalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAFPFiscalCompleted(Me, New getAFPFiscalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAFPFiscal2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAFPFiscal2(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This takes the same arguments as getAFPFiscal, except the dates are String. They are
            ' sent unchanged, with no conversion.
            Dim results() As Object = Me.Invoke("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAFPFiscal2(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAFPFiscal2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscal2Async(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getAFPFiscal2Async(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscal2Async(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getAFPFiscal2OperationCompleted Is Nothing) Then
                Me.getAFPFiscal2OperationCompleted = AddressOf Me.OngetAFPFiscal2OperationCompleted
            End If
            ' The argument order must match getAFPFiscal2. The dates here are strings, not Date.
            Me.InvokeAsync("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, Me.getAFPFiscal2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAFPFiscal2OperationCompleted(ByVal arg As Object)
            ' Error and Cancelled are passed as received, so handlers must check them before
            ' reading the result.
            If (Not (Me.getAFPFiscal2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAFPFiscal2Completed(Me, New getAFPFiscal2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFiscalData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveFiscalData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' The string must equal this method's name, because Invoke finds the SOAP action, the
            ' namespaces and the credentials header through the attributes on the method of that
            ' name. Renaming one without the other compiles but fails at run time. The array order
            ' must follow the parameter order, since the wrapped request writes its elements by
            ' position.
            Dim results() As Object = Me.Invoke("SaveFiscalData", New Object() {bData, bDeletedData})
            ' Both arrays are ByRef and are replaced with what the service sends back, in response
            ' order: results(0) becomes bData and results(1) becomes bDeletedData. Any other
            ' variable still holding the old array keeps the old bytes.
            bData = CType(results(0),Byte())
            ' If the response sends this element as nil or leaves it out, bDeletedData becomes
            ' Nothing, so check for Nothing before reading its Length.
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveFiscalData(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef parameters of the synchronous form are ByVal here. The updated arrays are
            ' only available from EndSaveFiscalData.
            Return Me.BeginInvoke("SaveFiscalData", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveFiscalData(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            ' The asyncResult must come from BeginSaveFiscalData on this same proxy. If the
            ' response has not arrived yet, EndInvoke blocks until it does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke throws here any fault or transport error from the call, so the ByRef
            ' values are only assigned when the call succeeds.
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalDataAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            ' A Nothing userState means this call cannot be told apart in the completed event from
            ' other calls started the same way.
            Me.SaveFiscalDataAsync(bData, bDeletedData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalDataAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so every later
            ' call reuses the same delegate.
            If (Me.SaveFiscalDataOperationCompleted Is Nothing) Then
                Me.SaveFiscalDataOperationCompleted = AddressOf Me.OnSaveFiscalDataOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback runs later on the
            ' synchronization context that was current when this was called, for example the UI
            ' thread in a forms client. userState comes back in the event args and is the key that
            ' CancelAsync uses for this call.
            Me.InvokeAsync("SaveFiscalData", New Object() {bData, bDeletedData}, Me.SaveFiscalDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFiscalDataOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to the event, the finished call is dropped here, error
            ' included, so a failed save goes unnoticed. Subscribe before calling
            ' SaveFiscalDataAsync.
            If (Not (Me.SaveFiscalDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The updated arrays arrive only inside invokeArgs.Results, in the same order as
                ' in the synchronous call. The arrays the caller passed to SaveFiscalDataAsync are
                ' ByVal and are not updated.
                RaiseEvent SaveFiscalDataCompleted(Me, New SaveFiscalDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFiscalCountyBudget", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getFiscalCountyBudget(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The five keys are matched to the request elements by position. Swapping two Integer
            ' arguments still compiles and is sent without any error.
            Dim results() As Object = Me.Invoke("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive})
            ' The bytes travel base64-encoded, about four characters for every three bytes, so
            ' 3000 bytes travel as 4000 characters. They are decoded back to bytes before this
            ' cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFiscalCountyBudget(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFiscalCountyBudget(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFiscalCountyBudgetAsync(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean)
            Me.getFiscalCountyBudgetAsync(nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFiscalCountyBudgetAsync(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal userState As Object)
            If (Me.getFiscalCountyBudgetOperationCompleted Is Nothing) Then
                Me.getFiscalCountyBudgetOperationCompleted = AddressOf Me.OngetFiscalCountyBudgetOperationCompleted
            End If
            Me.InvokeAsync("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive}, Me.getFiscalCountyBudgetOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFiscalCountyBudgetOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFiscalCountyBudgetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run for every getFiscalCountyBudgetAsync call on this proxy. When
                ' several calls are in flight, handlers tell them apart by UserState.
                RaiseEvent getFiscalCountyBudgetCompleted(Me, New getFiscalCountyBudgetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFiscalCountyBudget", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveFiscalCountyBudget(ByVal oDS As System.Data.DataSet)
            ' Nothing is returned, so a failure on the service side shows up only as an exception
            ' thrown from Invoke.
            Me.Invoke("SaveFiscalCountyBudget", New Object() {oDS})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveFiscalCountyBudget(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveFiscalCountyBudget", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveFiscalCountyBudget(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still needed even though nothing is returned, because it is where a
            ' fault from the save is thrown. Skipping it hides failures.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalCountyBudgetAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveFiscalCountyBudgetAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalCountyBudgetAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveFiscalCountyBudgetOperationCompleted Is Nothing) Then
                Me.SaveFiscalCountyBudgetOperationCompleted = AddressOf Me.OnSaveFiscalCountyBudgetOperationCompleted
            End If
            Me.InvokeAsync("SaveFiscalCountyBudget", New Object() {oDS}, Me.SaveFiscalCountyBudgetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFiscalCountyBudgetOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveFiscalCountyBudgetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This save has no return value, so plain AsyncCompletedEventArgs is raised and
                ' there are no Results to read. Success means Error is Nothing and Cancelled is
                ' False.
                RaiseEvent SaveFiscalCountyBudgetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getVendor", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getVendor(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendor(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendor(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorAsync(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String)
            Me.getVendorAsync(nAgencyKey, nEAPVendorKey, sVendorCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorAsync(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String, ByVal userState As Object)
            If (Me.getVendorOperationCompleted Is Nothing) Then
                Me.getVendorOperationCompleted = AddressOf Me.OngetVendorOperationCompleted
            End If
            Me.InvokeAsync("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode}, Me.getVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OngetVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.getVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorCompleted(Me, New getVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getZipCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getZipCodes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array because its upper bound is -1, so the request
            ' carries no parameters, only the credentials header.
            Dim results() As Object = Me.Invoke("getZipCodes", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetZipCodes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getZipCodes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetZipCodes(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getZipCodesAsync()
            Me.getZipCodesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getZipCodesAsync(ByVal userState As Object)
            If (Me.getZipCodesOperationCompleted Is Nothing) Then
                Me.getZipCodesOperationCompleted = AddressOf Me.OngetZipCodesOperationCompleted
            End If
            Me.InvokeAsync("getZipCodes", New Object(-1) {}, Me.getZipCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetZipCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getZipCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getZipCodesCompleted(Me, New getZipCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getTaxRates", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getTaxRates() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getTaxRates", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTaxRates(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTaxRates", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTaxRates(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTaxRatesAsync()
            Me.getTaxRatesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTaxRatesAsync(ByVal userState As Object)
            If (Me.getTaxRatesOperationCompleted Is Nothing) Then
                Me.getTaxRatesOperationCompleted = AddressOf Me.OngetTaxRatesOperationCompleted
            End If
            Me.InvokeAsync("getTaxRates", New Object(-1) {}, Me.getTaxRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTaxRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTaxRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTaxRatesCompleted(Me, New getTaxRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getProgramYears", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getProgramYears() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getProgramYears", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetProgramYears(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getProgramYears", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetProgramYears(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProgramYearsAsync()
            Me.getProgramYearsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProgramYearsAsync(ByVal userState As Object)
            If (Me.getProgramYearsOperationCompleted Is Nothing) Then
                Me.getProgramYearsOperationCompleted = AddressOf Me.OngetProgramYearsOperationCompleted
            End If
            Me.InvokeAsync("getProgramYears", New Object(-1) {}, Me.getProgramYearsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProgramYearsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProgramYearsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProgramYearsCompleted(Me, New getProgramYearsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCalculationMethods", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getCalculationMethods() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getCalculationMethods", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCalculationMethods(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCalculationMethods", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCalculationMethods(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCalculationMethodsAsync()
            Me.getCalculationMethodsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCalculationMethodsAsync(ByVal userState As Object)
            If (Me.getCalculationMethodsOperationCompleted Is Nothing) Then
                Me.getCalculationMethodsOperationCompleted = AddressOf Me.OngetCalculationMethodsOperationCompleted
            End If
            Me.InvokeAsync("getCalculationMethods", New Object(-1) {}, Me.getCalculationMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCalculationMethodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCalculationMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCalculationMethodsCompleted(Me, New getCalculationMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveVendor", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveVendor(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SaveVendor", New Object() {oDS})
            ' The service returns a single Byte, not a byte array. If results(0) is Nothing, CType
            ' yields 0 under Option Strict Off, so a missing value reads as 0.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveVendor(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveVendor", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveVendor(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveVendorAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveVendorAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveVendorAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveVendorOperationCompleted Is Nothing) Then
                Me.SaveVendorOperationCompleted = AddressOf Me.OnSaveVendorOperationCompleted
            End If
            Me.InvokeAsync("SaveVendor", New Object() {oDS}, Me.SaveVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveVendorCompleted(Me, New SaveVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMasterVendors", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function GetMasterVendors() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetMasterVendors", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMasterVendors(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMasterVendors", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMasterVendors(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorsAsync()
            Me.GetMasterVendorsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorsAsync(ByVal userState As Object)
            If (Me.GetMasterVendorsOperationCompleted Is Nothing) Then
                Me.GetMasterVendorsOperationCompleted = AddressOf Me.OnGetMasterVendorsOperationCompleted
            End If
            Me.InvokeAsync("GetMasterVendors", New Object(-1) {}, Me.GetMasterVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMasterVendorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMasterVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMasterVendorsCompleted(Me, New GetMasterVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMasterVendorDatePull", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function GetMasterVendorDatePull(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetMasterVendorDatePull", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMasterVendorDatePull(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMasterVendorDatePull", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMasterVendorDatePull(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorDatePullAsync(ByVal nAgencyKey As Integer)
            Me.GetMasterVendorDatePullAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorDatePullAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.GetMasterVendorDatePullOperationCompleted Is Nothing) Then
                Me.GetMasterVendorDatePullOperationCompleted = AddressOf Me.OnGetMasterVendorDatePullOperationCompleted
            End If
            Me.InvokeAsync("GetMasterVendorDatePull", New Object() {nAgencyKey}, Me.GetMasterVendorDatePullOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMasterVendorDatePullOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMasterVendorDatePullCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMasterVendorDatePullCompleted(Me, New GetMasterVendorDatePullCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationData(ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetApplicationData", New Object() {nApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationData(ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationData", New Object() {nApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetApplicationData(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke must receive the IAsyncResult from the matching BeginGetApplicationData
            ' call. An exception raised by the call surfaces here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's single value is at index 0. The array can be Nothing when the reply
            ' holds no element, so check before reading it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationDataAsync(ByVal nApplicationKey As Integer)
            ' Passing Nothing leaves no userState, so the completed event cannot tell this call
            ' apart from others started the same way.
            Me.GetApplicationDataAsync(nApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationDataAsync(ByVal nApplicationKey As Integer, ByVal userState As Object)
            ' The callback delegate is made on first use and kept. Later calls reuse it instead of
            ' building a new delegate each time.
            If (Me.GetApplicationDataOperationCompleted Is Nothing) Then
                Me.GetApplicationDataOperationCompleted = AddressOf Me.OnGetApplicationDataOperationCompleted
            End If
            ' The userState given here comes back unchanged in the completed event. CancelAsync
            ' also takes it to pick out this call when several are running.
            Me.InvokeAsync("GetApplicationData", New Object() {nApplicationKey}, Me.GetApplicationDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion is posted to the synchronization context captured when InvokeAsync started.
        ''' In a Windows Forms app, handlers therefore run on the thread that began the call.
        ''' </summary>
        Private Sub OnGetApplicationDataOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to GetApplicationDataCompleted, the reply and any error
            ' are dropped here. A failed asynchronous call goes unnoticed unless a handler is
            ' attached before the call starts.
            If (Not (Me.GetApplicationDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call failed, Error is set; when CancelAsync stopped it, Cancelled is
                ' set. Reading the result from the event args in either case throws instead of
                ' returning bytes.
                RaiseEvent GetApplicationDataCompleted(Me, New GetApplicationDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getClientSearch", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header is taken from RIAACredentialsValue as it stands when this
            ' line runs, so set it before calling. The seven values must follow the parameter
            ' order, with the two flags last.
            Dim results() As Object = Me.Invoke("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End calls borrow the SOAP action, namespaces and header settings from
            ' getClientSearch by name. Renaming or removing the synchronous method breaks every
            ' variant that passes this string.
            Return Me.BeginInvoke("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientSearch(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' An exception from the search is raised here, so wrap this call rather than
            ' BegingetClientSearch when handling failures.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result can be Nothing when the reply holds no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientSearchAsync(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean)
            ' Without a userState, overlapping searches cannot be told apart in
            ' getClientSearchCompleted.
            Me.getClientSearchAsync(sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientSearchAsync(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean, ByVal userState As Object)
            If (Me.getClientSearchOperationCompleted Is Nothing) Then
                Me.getClientSearchOperationCompleted = AddressOf Me.OngetClientSearchOperationCompleted
            End If
            ' This is the same argument array as the synchronous and Begin calls. If a parameter
            ' is added or moved, all three copies must change together, or the values land in the
            ' wrong message parts.
            Me.InvokeAsync("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH}, Me.getClientSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientSearchOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, search results and errors from asynchronous searches are
            ' dropped.
            If (Not (Me.getClientSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientSearchCompleted(Me, New getClientSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetBlankApplicationDataSet", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetBlankApplicationDataSet() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array. In VB the bound is the upper index, so -1 gives
            ' zero elements, which matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("GetBlankApplicationDataSet", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetBlankApplicationDataSet(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Even with no arguments, the empty array is still required, because BeginInvoke reads
            ' parameters positionally from it.
            Return Me.BeginInvoke("GetBlankApplicationDataSet", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBlankApplicationDataSet(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As with the synchronous call, the returned array can be Nothing when the reply
            ' carries no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBlankApplicationDataSetAsync()
            Me.GetBlankApplicationDataSetAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBlankApplicationDataSetAsync(ByVal userState As Object)
            If (Me.GetBlankApplicationDataSetOperationCompleted Is Nothing) Then
                Me.GetBlankApplicationDataSetOperationCompleted = AddressOf Me.OnGetBlankApplicationDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetBlankApplicationDataSet", New Object(-1) {}, Me.GetBlankApplicationDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBlankApplicationDataSetOperationCompleted(ByVal arg As Object)
            ' Without a handler on GetBlankApplicationDataSetCompleted, the reply and any error
            ' are dropped.
            If (Not (Me.GetBlankApplicationDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBlankApplicationDataSetCompleted(Me, New GetBlankApplicationDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveApplication", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveApplication(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bData() As Byte, ByVal SkipWarnings As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' bData travels as base64 text, about four characters for every three bytes. For
            ' example, a 3,000-byte payload becomes 4,000 characters in the request, and the
            ' returned bytes grow the same way on the way back.
            Dim results() As Object = Me.Invoke("SaveApplication", New Object() {bData, SkipWarnings})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginSaveApplication(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The results of this call are read only through EndSaveApplication, with the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("SaveApplication", New Object() {bData, SkipWarnings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveApplication(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveApplicationAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            Me.SaveApplicationAsync(bData, SkipWarnings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveApplicationAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal userState As Object)
            If (Me.SaveApplicationOperationCompleted Is Nothing) Then
                Me.SaveApplicationOperationCompleted = AddressOf Me.OnSaveApplicationOperationCompleted
            End If
            ' bData is sent as it is when the request is built. Changing the array after this line
            ' and before the call completes can change what is sent.
            Me.InvokeAsync("SaveApplication", New Object() {bData, SkipWarnings}, Me.SaveApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveApplicationOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveApplicationCompleted, the returned bytes and any error from
            ' the save are dropped.
            If (Not (Me.SaveApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveApplicationCompleted(Me, New SaveApplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteApplication", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteApplication(ByVal nApplicationKey As Integer)
            ' This operation returns no value, so the array from Invoke is ignored. A SOAP fault
            ' from the service is thrown here as a SoapException.
            Me.Invoke("DeleteApplication", New Object() {nApplicationKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteApplication(ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteApplication", New Object() {nApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteApplication(ByVal asyncResult As System.IAsyncResult)
            ' Calling EndDeleteApplication still matters even though it returns nothing. A fault
            ' from the delete is thrown here, and skipping this call hides it.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteApplicationAsync(ByVal nApplicationKey As Integer)
            Me.DeleteApplicationAsync(nApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteApplicationAsync(ByVal nApplicationKey As Integer, ByVal userState As Object)
            If (Me.DeleteApplicationOperationCompleted Is Nothing) Then
                Me.DeleteApplicationOperationCompleted = AddressOf Me.OnDeleteApplicationOperationCompleted
            End If
            Me.InvokeAsync("DeleteApplication", New Object() {nApplicationKey}, Me.DeleteApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteApplicationOperationCompleted(ByVal arg As Object)
            ' Without a handler on DeleteApplicationCompleted, a failed asynchronous delete goes
            ' unreported.
            If (Not (Me.DeleteApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations with no return value raise plain AsyncCompletedEventArgs, which carry
                ' only Error, Cancelled and UserState.
                RaiseEvent DeleteApplicationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveSSNViewingInfo", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveSSNViewingInfo(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            ' bData and SkipWarnings are sent exactly as given. Nothing here checks or reads them.
            Me.Invoke("SaveSSNViewingInfo", New Object() {bData, SkipWarnings})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveSSNViewingInfo(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveSSNViewingInfo", New Object() {bData, SkipWarnings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveSSNViewingInfo(ByVal asyncResult As System.IAsyncResult)
            ' A fault from recording the SSN view is raised here, so callers that need the record
            ' to exist must call this and handle its exception.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSSNViewingInfoAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            Me.SaveSSNViewingInfoAsync(bData, SkipWarnings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSSNViewingInfoAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal userState As Object)
            If (Me.SaveSSNViewingInfoOperationCompleted Is Nothing) Then
                Me.SaveSSNViewingInfoOperationCompleted = AddressOf Me.OnSaveSSNViewingInfoOperationCompleted
            End If
            Me.InvokeAsync("SaveSSNViewingInfo", New Object() {bData, SkipWarnings}, Me.SaveSSNViewingInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveSSNViewingInfoOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveSSNViewingInfoCompleted, a failure to record the view goes
            ' unreported.
            If (Not (Me.SaveSSNViewingInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveSSNViewingInfoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationExceptions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetApplicationExceptions() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same credentials header applies even though this operation takes no arguments.
            Dim results() As Object = Me.Invoke("GetApplicationExceptions", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationExceptions(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationExceptions", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetApplicationExceptions(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result can be Nothing when the reply holds no element, as with the other
            ' byte-array operations.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationExceptionsAsync()
            Me.GetApplicationExceptionsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationExceptionsAsync(ByVal userState As Object)
            If (Me.GetApplicationExceptionsOperationCompleted Is Nothing) Then
                Me.GetApplicationExceptionsOperationCompleted = AddressOf Me.OnGetApplicationExceptionsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationExceptions", New Object(-1) {}, Me.GetApplicationExceptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationExceptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicationExceptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationExceptionsCompleted(Me, New GetApplicationExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddApplicationException", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub AddApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
            ' The three integer keys and two strings must stay in this order, because they are
            ' matched to the parameters of AddApplicationException by position.
            Me.Invoke("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason})
        End Sub
        
        '''<remarks/>
        Public Function BeginAddApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAddApplicationException(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddApplicationExceptionAsync(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
            Me.AddApplicationExceptionAsync(ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddApplicationExceptionAsync(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String, ByVal userState As Object)
            If (Me.AddApplicationExceptionOperationCompleted Is Nothing) Then
                Me.AddApplicationExceptionOperationCompleted = AddressOf Me.OnAddApplicationExceptionOperationCompleted
            End If
            ' The argument array here must match the synchronous and Begin calls parameter for
            ' parameter.
            Me.InvokeAsync("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason}, Me.AddApplicationExceptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddApplicationExceptionOperationCompleted(ByVal arg As Object)
            ' Without a handler on AddApplicationExceptionCompleted, a failure to add the
            ' exception goes unreported.
            If (Not (Me.AddApplicationExceptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddApplicationExceptionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetIneligibleClients", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetIneligibleClients() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetIneligibleClients", New Object(-1) {})
            ' The result can be Nothing when the reply holds no element, so callers check before
            ' reading it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetIneligibleClients(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIneligibleClients", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIneligibleClients(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIneligibleClientsAsync()
            Me.GetIneligibleClientsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIneligibleClientsAsync(ByVal userState As Object)
            If (Me.GetIneligibleClientsOperationCompleted Is Nothing) Then
                Me.GetIneligibleClientsOperationCompleted = AddressOf Me.OnGetIneligibleClientsOperationCompleted
            End If
            Me.InvokeAsync("GetIneligibleClients", New Object(-1) {}, Me.GetIneligibleClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIneligibleClientsOperationCompleted(ByVal arg As Object)
            ' Without a handler on GetIneligibleClientsCompleted, the reply and any error are
            ' dropped.
            If (Not (Me.GetIneligibleClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIneligibleClientsCompleted(Me, New GetIneligibleClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveIneligibleClients", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveIneligibleClients(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal IneligibleClients() As Byte)
            ' The whole IneligibleClients array goes in one request as base64 text, so request
            ' size grows with it at about four characters per three bytes.
            Me.Invoke("SaveIneligibleClients", New Object() {IneligibleClients})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveIneligibleClients(ByVal IneligibleClients() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveIneligibleClients", New Object() {IneligibleClients}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveIneligibleClients(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveIneligibleClientsAsync(ByVal IneligibleClients() As Byte)
            Me.SaveIneligibleClientsAsync(IneligibleClients, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveIneligibleClientsAsync(ByVal IneligibleClients() As Byte, ByVal userState As Object)
            If (Me.SaveIneligibleClientsOperationCompleted Is Nothing) Then
                Me.SaveIneligibleClientsOperationCompleted = AddressOf Me.OnSaveIneligibleClientsOperationCompleted
            End If
            Me.InvokeAsync("SaveIneligibleClients", New Object() {IneligibleClients}, Me.SaveIneligibleClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveIneligibleClientsOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveIneligibleClientsCompleted, a failed save goes unreported.
            If (Not (Me.SaveIneligibleClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveIneligibleClientsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteIneligibleClient", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteIneligibleClient(ByVal IneligibleClientKey As Integer)
            ' IneligibleClientKey is an Integer, so it is always sent and can never be Nothing. A
            ' key the service does not accept surfaces as a SoapException here.
            Me.Invoke("DeleteIneligibleClient", New Object() {IneligibleClientKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteIneligibleClient(ByVal IneligibleClientKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteIneligibleClient", New Object() {IneligibleClientKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteIneligibleClient(ByVal asyncResult As System.IAsyncResult)
            ' A fault from the delete is raised here, not in the Begin call.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIneligibleClientAsync(ByVal IneligibleClientKey As Integer)
            Me.DeleteIneligibleClientAsync(IneligibleClientKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIneligibleClientAsync(ByVal IneligibleClientKey As Integer, ByVal userState As Object)
            If (Me.DeleteIneligibleClientOperationCompleted Is Nothing) Then
                Me.DeleteIneligibleClientOperationCompleted = AddressOf Me.OnDeleteIneligibleClientOperationCompleted
            End If
            Me.InvokeAsync("DeleteIneligibleClient", New Object() {IneligibleClientKey}, Me.DeleteIneligibleClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteIneligibleClientOperationCompleted(ByVal arg As Object)
            ' Without a handler on DeleteIneligibleClientCompleted, a failed delete goes
            ' unreported.
            If (Not (Me.DeleteIneligibleClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteIneligibleClientCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousSummerFill", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer) As Double
            ' The first string must match this method's name. Invoke looks up the SOAP action,
            ' namespaces and credentials header from the method of that name. The three values
            ' must stay in the same order as the parameters above, because they are matched by
            ' position.
            Dim results() As Object = Me.Invoke("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear})
            ' A missing result element comes back as Nothing, and CType turns Nothing into 0 for a
            ' Double. A reply with no value therefore reads the same as a real previous summer
            ' fill of 0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string must name a method of this class whose SoapDocumentMethodAttribute
            ' supplies the SOAP action and namespaces. The array must follow that method's
            ' parameters in order and type. Both are matched at run time, not at compile time.
            Return Me.BeginInvoke("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousSummerFill(ByVal asyncResult As System.IAsyncResult) As Double
            ' EndInvoke waits if the call has not finished yet. It rethrows any transport error or
            ' SoapException from the call. It must be given the IAsyncResult returned by the
            ' matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the web method's return value, and CType unboxes it to Double.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousSummerFillAsync(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer)
            ' With Nothing as userState, a handler cannot tell this call's completion apart from
            ' another call started the same way.
            Me.GetPreviousSummerFillAsync(HOHSSN, MemberSSNs, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousSummerFillAsync(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The delegate is created only once, so every later call of this operation on the same
            ' instance reports through the same handler below.
            If (Me.GetPreviousSummerFillOperationCompleted Is Nothing) Then
                Me.GetPreviousSummerFillOperationCompleted = AddressOf Me.OnGetPreviousSummerFillOperationCompleted
            End If
            ' InvokeAsync returns at once. It posts the completion through the synchronization
            ' context that is current at this call, so a call started on a UI thread completes on
            ' that thread. A non-Nothing userState must be distinct among pending calls, because
            ' the base class rejects a userState that is already in use. That same object is what
            ' CancelAsync takes to stop this call.
            Me.InvokeAsync("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear}, Me.GetPreviousSummerFillOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousSummerFillOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached, and the result is
            ' then dropped. A failed call started through GetPreviousSummerFillAsync goes
            ' unreported unless a handler is subscribed before the call finishes.
            If (Not (Me.GetPreviousSummerFillCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when CancelAsync stopped
                ' it. In either case there is no usable result, so handlers check both before
                ' reading one.
                RaiseEvent GetPreviousSummerFillCompleted(Me, New GetPreviousSummerFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousAirConditioner", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String) As Date
            ' Invoke blocks until the response arrives or fails. The SOAP header is read from the
            ' RIAACredentialsValue member on every call, so that member has to be set first.
            Dim results() As Object = Me.Invoke("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN})
            ' The response value is deserialized from xsd:dateTime and unboxed to Date.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousAirConditioner(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditionerAsync(ByVal ApplicationKey As Integer, ByVal SSN As String)
            ' This overload passes Nothing as userState.
            Me.GetPreviousAirConditionerAsync(ApplicationKey, SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditionerAsync(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal userState As Object)
            ' The delegate is built on first use only and is reused by every later call on this
            ' instance.
            If (Me.GetPreviousAirConditionerOperationCompleted Is Nothing) Then
                Me.GetPreviousAirConditionerOperationCompleted = AddressOf Me.OnGetPreviousAirConditionerOperationCompleted
            End If
            ' Arguments go in the declared order, ApplicationKey then SSN, as the service method
            ' expects.
            Me.InvokeAsync("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN}, Me.GetPreviousAirConditionerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousAirConditionerOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, the outcome of the call, including any error, is
            ' discarded.
            If (Not (Me.GetPreviousAirConditionerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousAirConditionerCompleted(Me, New GetPreviousAirConditionerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousAirConditioner2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String) As String
            ' Unlike GetPreviousAirConditioner, this operation returns its result as a String.
            ' Nothing here parses or checks it.
            Dim results() As Object = Me.Invoke("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousAirConditioner2(ByVal asyncResult As System.IAsyncResult) As String
            ' A SOAP fault or transport error from the call surfaces here as an exception, not as
            ' Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditioner2Async(ByVal ApplicationKey As Integer, ByVal SSN As String)
            Me.GetPreviousAirConditioner2Async(ApplicationKey, SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditioner2Async(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousAirConditioner2OperationCompleted Is Nothing) Then
                Me.GetPreviousAirConditioner2OperationCompleted = AddressOf Me.OnGetPreviousAirConditioner2OperationCompleted
            End If
            Me.InvokeAsync("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN}, Me.GetPreviousAirConditioner2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousAirConditioner2OperationCompleted(ByVal arg As Object)
            ' Completions that arrive with no handler attached are dropped silently.
            If (Not (Me.GetPreviousAirConditioner2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousAirConditioner2Completed(Me, New GetPreviousAirConditioner2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousClaimAccountNmbr", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
            ' dteApplication is a Date here and goes out as an xsd:dateTime value through
            ' XmlSerializer, with its time part included.
            Dim results() As Object = Me.Invoke("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match the synchronous method: ApplicationKey,
            ' dteApplication, AccountNmbr, AppProgramYear.
            Return Me.BeginInvoke("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousClaimAccountNmbr(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the web method's return value, unboxed to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbrAsync(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer)
            Me.GetPreviousClaimAccountNmbrAsync(ApplicationKey, dteApplication, AccountNmbr, AppProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbrAsync(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousClaimAccountNmbrOperationCompleted Is Nothing) Then
                Me.GetPreviousClaimAccountNmbrOperationCompleted = AddressOf Me.OnGetPreviousClaimAccountNmbrOperationCompleted
            End If
            Me.InvokeAsync("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, Me.GetPreviousClaimAccountNmbrOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousClaimAccountNmbrOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetPreviousClaimAccountNmbrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousClaimAccountNmbrCompleted(Me, New GetPreviousClaimAccountNmbrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousClaimAccountNmbr2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousClaimAccountNmbr2(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
            ' In this variant dteApplication is a String and is sent exactly as given. No date
            ' format is checked or applied on this side.
            Dim results() As Object = Me.Invoke("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousClaimAccountNmbr2(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order and types must match GetPreviousClaimAccountNmbr2, with
            ' dteApplication as a String.
            Return Me.BeginInvoke("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousClaimAccountNmbr2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbr2Async(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer)
            Me.GetPreviousClaimAccountNmbr2Async(ApplicationKey, dteApplication, AccountNmbr, AppProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbr2Async(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousClaimAccountNmbr2OperationCompleted Is Nothing) Then
                Me.GetPreviousClaimAccountNmbr2OperationCompleted = AddressOf Me.OnGetPreviousClaimAccountNmbr2OperationCompleted
            End If
            Me.InvokeAsync("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, Me.GetPreviousClaimAccountNmbr2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousClaimAccountNmbr2OperationCompleted(ByVal arg As Object)
            ' Completions that arrive with no handler attached are dropped silently.
            If (Not (Me.GetPreviousClaimAccountNmbr2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousClaimAccountNmbr2Completed(Me, New GetPreviousClaimAccountNmbr2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByName", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The response travels as base64 and arrives here decoded to raw bytes. This class
            ' does not interpret their contents. JustThisAgency and ApplicationKeyToSkip are
            ' passed through unchanged.
            Dim results() As Object = Me.Invoke("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByName(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call. Otherwise results(0) holds the decoded
            ' byte array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByNameAsync(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByNameAsync(FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByNameAsync(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetHOHByNameOperationCompleted Is Nothing) Then
                Me.GetHOHByNameOperationCompleted = AddressOf Me.OnGetHOHByNameOperationCompleted
            End If
            ' Five arguments go in the declared order. A non-Nothing userState must differ from
            ' that of any pending call.
            Me.InvokeAsync("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByNameOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetHOHByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByNameCompleted(Me, New GetHOHByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHBySSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' As with GetHOHByName, the response is base64 decoded to bytes, and the search flags
            ' are passed through unchanged.
            Dim results() As Object = Me.Invoke("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHBySSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHBySSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetHOHBySSNOperationCompleted Is Nothing) Then
                Me.GetHOHBySSNOperationCompleted = AddressOf Me.OnGetHOHBySSNOperationCompleted
            End If
            ' The argument order is SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear,
            ' matching the synchronous method.
            Me.InvokeAsync("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHBySSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHBySSNOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetHOHBySSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHBySSNCompleted(Me, New GetHOHBySSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMembersBySSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order of the two attributes on this method has no effect. The header is still
            ' taken from RIAACredentialsValue, and the result arrives as decoded base64 bytes.
            Dim results() As Object = Me.Invoke("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMembersBySSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMembersBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetMembersBySSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMembersBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetMembersBySSNOperationCompleted Is Nothing) Then
                Me.GetMembersBySSNOperationCompleted = AddressOf Me.OnGetMembersBySSNOperationCompleted
            End If
            Me.InvokeAsync("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetMembersBySSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMembersBySSNOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetMembersBySSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMembersBySSNCompleted(Me, New GetMembersBySSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SSNOnRestrictedList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SSNOnRestrictedList(ByVal SSN As String) As Boolean
            ' The service's answer is unboxed to Boolean. A failed call throws instead of
            ' returning False, so a failure cannot be mistaken for "not restricted".
            Dim results() As Object = Me.Invoke("SSNOnRestrictedList", New Object() {SSN})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSSNOnRestrictedList(ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SSNOnRestrictedList", New Object() {SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSSNOnRestrictedList(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any error from the call, so False here is always an answer from
            ' the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SSNOnRestrictedListAsync(ByVal SSN As String)
            Me.SSNOnRestrictedListAsync(SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SSNOnRestrictedListAsync(ByVal SSN As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.SSNOnRestrictedListOperationCompleted Is Nothing) Then
                Me.SSNOnRestrictedListOperationCompleted = AddressOf Me.OnSSNOnRestrictedListOperationCompleted
            End If
            ' Only the SSN is sent, together with the credentials header.
            Me.InvokeAsync("SSNOnRestrictedList", New Object() {SSN}, Me.SSNOnRestrictedListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSSNOnRestrictedListOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the answer and any error are discarded.
            If (Not (Me.SSNOnRestrictedListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SSNOnRestrictedListCompleted(Me, New SSNOnRestrictedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByAddress", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six arguments go in the declared order: HouseNmbr, Address, City, JustThisAgency,
            ' ApplicationKeyToSkip, ProgramYear.
            Dim results() As Object = Me.Invoke("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match GetHOHByAddress in order and type, since it is matched
            ' by name and position at run time.
            Return Me.BeginInvoke("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByAddress(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' asyncResult must come from a BeginInvoke of "GetHOHByAddress". Errors from the call
            ' surface here as exceptions, not in the return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByAddressAsync(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            ' The short overload passes Nothing as userState, so the completed event carries no
            ' caller state for telling calls apart.
            Me.GetHOHByAddressAsync(HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByAddressAsync(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByAddressOperationCompleted Is Nothing) Then
                ' The completion delegate is created on the first asynchronous call and cached in
                ' the field, so later calls reuse the same callback instead of allocating a new
                ' one.
                Me.GetHOHByAddressOperationCompleted = AddressOf Me.OnGetHOHByAddressOperationCompleted
            End If
            ' InvokeAsync raises the completed event through the cached callback on the
            ' synchronization context captured at this call, so a handler wired from a UI thread
            ' runs back on that thread. userState comes back unchanged as UserState in the event
            ' arguments, which lets a handler tell overlapping calls apart.
            Me.InvokeAsync("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByAddressOperationCompleted(ByVal arg As Object)
            ' The event's backing field is checked so that a completion with no handler subscribed
            ' ends here. In that case the result, any error and the cancelled flag are discarded,
            ' and nothing else reports them.
            If (Not (Me.GetHOHByAddressCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the base class built for this call.
                ' Handlers should check Error and Cancelled before using the result it carries.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByAddressCompleted(Me, New GetHOHByAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByDemographics", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The name passed to Invoke must equal this method's own name, because the base class
            ' looks up the SOAP attributes by that name. The array must list the arguments in
            ' declared parameter order, since they are written positionally into the wrapped
            ' request element.
            Dim results() As Object = Me.Invoke("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            ' The single return value is always at index 0. The response element is declared
            ' base64Binary, so the bytes arrive already decoded from base64, and their content
            ' format is set by the service.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request runs without blocking the caller. callback is invoked on a worker
            ' thread, not on the caller's context, unlike the Async overloads whose events are
            ' marshaled back.
            Return Me.BeginInvoke("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByDemographics(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows here any exception from the call, including a SOAP fault.
            ' asyncResult must be the one returned by the matching BeginGetHOHByDemographics.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographicsAsync(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByDemographicsAsync(FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographicsAsync(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByDemographicsOperationCompleted Is Nothing) Then
                Me.GetHOHByDemographicsOperationCompleted = AddressOf Me.OnGetHOHByDemographicsOperationCompleted
            End If
            Me.InvokeAsync("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByDemographicsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByDemographicsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByDemographicsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByDemographicsCompleted(Me, New GetHOHByDemographicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByDemographics2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByDemographics2(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' DOB is sent as a string exactly as given, so matching the date format the service
            ' expects is up to the caller. GetHOHByDemographics takes a Date instead, which the
            ' serializer writes as an XML dateTime.
            Dim results() As Object = Me.Invoke("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByDemographics2(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByDemographics2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographics2Async(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByDemographics2Async(FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographics2Async(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByDemographics2OperationCompleted Is Nothing) Then
                Me.GetHOHByDemographics2OperationCompleted = AddressOf Me.OnGetHOHByDemographics2OperationCompleted
            End If
            Me.InvokeAsync("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByDemographics2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByDemographics2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByDemographics2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByDemographics2Completed(Me, New GetHOHByDemographics2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByMembersSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header is taken from RIAACredentialsValue when the request is
            ' serialized. Set that property before the call; changing it afterwards affects only
            ' later requests.
            Dim results() As Object = Me.Invoke("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByMembersSSN(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByMembersSSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByMembersSSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByMembersSSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByMembersSSNOperationCompleted Is Nothing) Then
                Me.GetHOHByMembersSSNOperationCompleted = AddressOf Me.OnGetHOHByMembersSSNOperationCompleted
            End If
            Me.InvokeAsync("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByMembersSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByMembersSSNOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByMembersSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByMembersSSNCompleted(Me, New GetHOHByMembersSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationByHOH", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' SSN is sent as given, so any formatting the service requires must already be
            ' applied.
            Dim results() As Object = Me.Invoke("GetApplicationByHOH", New Object() {SSN, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationByHOH", New Object() {SSN, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetApplicationByHOH(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationByHOHAsync(ByVal SSN As String, ByVal ProgramYear As Integer)
            Me.GetApplicationByHOHAsync(SSN, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationByHOHAsync(ByVal SSN As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetApplicationByHOHOperationCompleted Is Nothing) Then
                Me.GetApplicationByHOHOperationCompleted = AddressOf Me.OnGetApplicationByHOHOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationByHOH", New Object() {SSN, ProgramYear}, Me.GetApplicationByHOHOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationByHOHOperationCompleted(ByVal arg As Object)
            ' Same rule as the other completion handlers: with no GetApplicationByHOHCompleted
            ' subscriber, the fetched application and any error are dropped.
            If (Not (Me.GetApplicationByHOHCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationByHOHCompleted(Me, New GetApplicationByHOHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCodes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, the form Invoke takes for an operation
            ' without parameters.
            Dim results() As Object = Me.Invoke("getCodes", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCodes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCodes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCodes(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodesAsync()
            Me.getCodesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodesAsync(ByVal userState As Object)
            If (Me.getCodesOperationCompleted Is Nothing) Then
                Me.getCodesOperationCompleted = AddressOf Me.OngetCodesOperationCompleted
            End If
            Me.InvokeAsync("getCodes", New Object(-1) {}, Me.getCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodesCompleted(Me, New getCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveCodes(ByVal oDS As System.Data.DataSet) As Byte
            ' The DataSet is serialized into the request as XML when the call is made, so changes
            ' to oDS after the call returns are not sent.
            Dim results() As Object = Me.Invoke("SaveCodes", New Object() {oDS})
            ' CType turns a Nothing result into 0 for a Byte, while the Byte() methods return
            ' Nothing in that case. Callers of SaveCodes cannot tell an absent value from zero.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveCodes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveCodes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveCodes(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveCodesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveCodesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveCodesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveCodesOperationCompleted Is Nothing) Then
                Me.SaveCodesOperationCompleted = AddressOf Me.OnSaveCodesOperationCompleted
            End If
            ' The DataSet reference is held until the request is serialized on the background
            ' path. Changing oDS before the call completes may affect what is sent.
            Me.InvokeAsync("SaveCodes", New Object() {oDS}, Me.SaveCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCodesOperationCompleted(ByVal arg As Object)
            ' A SaveCodes completion with no SaveCodesCompleted subscriber is dropped here, so
            ' neither the returned byte nor a failed save reaches the caller.
            If (Not (Me.SaveCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCodesCompleted(Me, New SaveCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCounties", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getCounties(ByVal sCountyState As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getCounties", New Object() {sCountyState})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCounties(ByVal sCountyState As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCounties", New Object() {sCountyState}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCounties(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCountiesAsync(ByVal sCountyState As String)
            Me.getCountiesAsync(sCountyState, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCountiesAsync(ByVal sCountyState As String, ByVal userState As Object)
            If (Me.getCountiesOperationCompleted Is Nothing) Then
                Me.getCountiesOperationCompleted = AddressOf Me.OngetCountiesOperationCompleted
            End If
            Me.InvokeAsync("getCounties", New Object() {sCountyState}, Me.getCountiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCountiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCountiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCountiesCompleted(Me, New getCountiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMatrix", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getMatrix() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getMatrix", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMatrix(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMatrix", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMatrix(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMatrixAsync()
            Me.getMatrixAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMatrixAsync(ByVal userState As Object)
            If (Me.getMatrixOperationCompleted Is Nothing) Then
                Me.getMatrixOperationCompleted = AddressOf Me.OngetMatrixOperationCompleted
            End If
            Me.InvokeAsync("getMatrix", New Object(-1) {}, Me.getMatrixOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMatrixOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMatrixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMatrixCompleted(Me, New getMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFuelMatrix", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFuelMatrix() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getFuelMatrix", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFuelMatrix(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFuelMatrix", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFuelMatrix(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFuelMatrixAsync()
            Me.getFuelMatrixAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFuelMatrixAsync(ByVal userState As Object)
            If (Me.getFuelMatrixOperationCompleted Is Nothing) Then
                Me.getFuelMatrixOperationCompleted = AddressOf Me.OngetFuelMatrixOperationCompleted
            End If
            Me.InvokeAsync("getFuelMatrix", New Object(-1) {}, Me.getFuelMatrixOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFuelMatrixOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFuelMatrixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFuelMatrixCompleted(Me, New getFuelMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getPoverty", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getPoverty(ByVal nPovertyKey As Integer, ByVal dteEffective As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dteEffective is written as an XML dateTime. Its Kind decides whether a time-zone
            ' offset is sent: a UTC value gets "Z", a Local one an offset, and an Unspecified one
            ' none.
            Dim results() As Object = Me.Invoke("getPoverty", New Object() {nPovertyKey, dteEffective})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetPoverty(ByVal nPovertyKey As Integer, ByVal dteEffective As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPoverty", New Object() {nPovertyKey, dteEffective}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPoverty(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPovertyAsync(ByVal nPovertyKey As Integer, ByVal dteEffective As Date)
            Me.getPovertyAsync(nPovertyKey, dteEffective, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPovertyAsync(ByVal nPovertyKey As Integer, ByVal dteEffective As Date, ByVal userState As Object)
            If (Me.getPovertyOperationCompleted Is Nothing) Then
                Me.getPovertyOperationCompleted = AddressOf Me.OngetPovertyOperationCompleted
            End If
            ' The key and date are boxed into the parameter array here. Their order must match
            ' getPoverty's parameter list, as in the synchronous call.
            Me.InvokeAsync("getPoverty", New Object() {nPovertyKey, dteEffective}, Me.getPovertyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPovertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPovertyCompleted(Me, New getPovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getRestrictedSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRestrictedSSN() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string passed to Invoke must be the name of a method on this class that carries
            ' the SoapDocumentMethodAttribute. The base class uses that method's attributes for
            ' the SOAP action, namespaces and the RIAACredentialsValue header, so renaming this
            ' method without changing the string breaks every variant of the call. New Object(-1)
            ' {} is an empty array, so the request has no parameters.
            Dim results() As Object = Me.Invoke("getRestrictedSSN", New Object(-1) {})
            ' With the wrapped style the return value is the first element of results. The
            ' base64Binary element is decoded to a byte array before it gets here, and an empty or
            ' absent element stays Nothing after the cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRestrictedSSN(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This reuses the same operation name, so the Begin/End pair sends the same action and
            ' header as the blocking call. The callback and asyncState are passed through
            ' unchanged.
            Return Me.BeginInvoke("getRestrictedSSN", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRestrictedSSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke needs the IAsyncResult returned by the matching Begin call. A fault or
            ' transport failure from the request is thrown here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRestrictedSSNAsync()
            ' Passing Nothing as userState means the caller cannot tell this call apart from
            ' others in the completion event.
            Me.getRestrictedSSNAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRestrictedSSNAsync(ByVal userState As Object)
            ' The delegate is bound only once, so any later edit to the completion handler applies
            ' to every call made through this instance.
            If (Me.getRestrictedSSNOperationCompleted Is Nothing) Then
                Me.getRestrictedSSNOperationCompleted = AddressOf Me.OngetRestrictedSSNOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context. When it is called from the
            ' Windows Forms UI thread, the completion handler runs back on that thread.
            ' Overlapping calls need distinct userState objects, because the base class rejects a
            ' state that is still in use.
            Me.InvokeAsync("getRestrictedSSN", New Object(-1) {}, Me.getRestrictedSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRestrictedSSNOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is checked first, so the cast and the event-args
            ' allocation are skipped when nobody has subscribed.
            If (Not (Me.getRestrictedSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are passed to handlers through invokeArgs rather than
                ' thrown here. Handlers must check Error and Cancelled before they use Results.
                RaiseEvent getRestrictedSSNCompleted(Me, New getRestrictedSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveRestrictedSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveRestrictedSSN(ByVal oDS As System.Data.DataSet) As Byte
            ' New Object(0) {oDS} is a one-element array, because the bound in VB is the last
            ' index, not the count. The DataSet is serialized into the request body as it is when
            ' the call is made.
            Dim results() As Object = Me.Invoke("SaveRestrictedSSN", New Object(0) {oDS})
            ' Under Option Strict Off, CType of Nothing to Byte gives 0. A missing return element
            ' therefore looks the same as a real 0 result.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveRestrictedSSN(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This builds the same one-element array as the blocking call. Here the element count
            ' comes from the initializer instead of an explicit bound.
            Return Me.BeginInvoke("SaveRestrictedSSN", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveRestrictedSSN(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveRestrictedSSNAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveRestrictedSSNAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveRestrictedSSNAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveRestrictedSSNOperationCompleted Is Nothing) Then
                Me.SaveRestrictedSSNOperationCompleted = AddressOf Me.OnSaveRestrictedSSNOperationCompleted
            End If
            ' The oDS reference is held until the request is sent, so changing the DataSet before
            ' completion may change what is sent.
            Me.InvokeAsync("SaveRestrictedSSN", New Object() {oDS}, Me.SaveRestrictedSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveRestrictedSSNOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveRestrictedSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveRestrictedSSNCompleted(Me, New SaveRestrictedSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RemoveRestrictedSSNFromList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer) As Boolean
            ' The key is sent as a single integer parameter. The order and count of the array must
            ' match the parameters of the method named in the string.
            Dim results() As Object = Me.Invoke("RemoveRestrictedSSNFromList", New Object(0) {RestrictedSSNKey})
            ' CType of Nothing to Boolean gives False. A missing return element therefore reads
            ' the same as an unsuccessful removal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginRemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RemoveRestrictedSSNFromList", New Object() {RestrictedSSNKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRemoveRestrictedSSNFromList(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveRestrictedSSNFromListAsync(ByVal RestrictedSSNKey As Integer)
            Me.RemoveRestrictedSSNFromListAsync(RestrictedSSNKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveRestrictedSSNFromListAsync(ByVal RestrictedSSNKey As Integer, ByVal userState As Object)
            If (Me.RemoveRestrictedSSNFromListOperationCompleted Is Nothing) Then
                Me.RemoveRestrictedSSNFromListOperationCompleted = AddressOf Me.OnRemoveRestrictedSSNFromListOperationCompleted
            End If
            Me.InvokeAsync("RemoveRestrictedSSNFromList", New Object() {RestrictedSSNKey}, Me.RemoveRestrictedSSNFromListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveRestrictedSSNFromListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveRestrictedSSNFromListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveRestrictedSSNFromListCompleted(Me, New RemoveRestrictedSSNFromListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RunNotifyLtrUtil", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RunNotifyLtrUtil()
            ' There is no return value, so the result array from Invoke is discarded. Faults are
            ' still thrown from this call.
            Me.Invoke("RunNotifyLtrUtil", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function BeginRunNotifyLtrUtil(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RunNotifyLtrUtil", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRunNotifyLtrUtil(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required for a Sub, because it completes the call and rethrows
            ' any fault from the request.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RunNotifyLtrUtilAsync()
            Me.RunNotifyLtrUtilAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RunNotifyLtrUtilAsync(ByVal userState As Object)
            If (Me.RunNotifyLtrUtilOperationCompleted Is Nothing) Then
                Me.RunNotifyLtrUtilOperationCompleted = AddressOf Me.OnRunNotifyLtrUtilOperationCompleted
            End If
            Me.InvokeAsync("RunNotifyLtrUtil", New Object(-1) {}, Me.RunNotifyLtrUtilOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunNotifyLtrUtilOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunNotifyLtrUtilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns nothing, so it raises the base AsyncCompletedEventArgs
                ' with no Results. Only Error, Cancelled and UserState reach handlers.
                RaiseEvent RunNotifyLtrUtilCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SavePoverty", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePoverty(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SavePoverty", New Object(0) {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSavePoverty(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SavePoverty", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSavePoverty(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SavePovertyAsync(ByVal oDS As System.Data.DataSet)
            Me.SavePovertyAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SavePovertyAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SavePovertyOperationCompleted Is Nothing) Then
                Me.SavePovertyOperationCompleted = AddressOf Me.OnSavePovertyOperationCompleted
            End If
            Me.InvokeAsync("SavePoverty", New Object() {oDS}, Me.SavePovertyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSavePovertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SavePovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SavePovertyCompleted(Me, New SavePovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFundClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order must follow the parameter order of this method: agency key,
            ' nEFPCTKey, nEAPFPKey, then the two flags. Two Integers or two Booleans swapped in
            ' the array would still serialize, but under the wrong element names.
            Dim results() As Object = Me.Invoke("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFundClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical in order to the one in getFundClaimTypes. The
            ' Begin call does not define its own parameter list for the request.
            Return Me.BeginInvoke("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFundClaimTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFundClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getFundClaimTypesAsync(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFundClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getFundClaimTypesOperationCompleted Is Nothing) Then
                Me.getFundClaimTypesOperationCompleted = AddressOf Me.OngetFundClaimTypesOperationCompleted
            End If
            ' This is the same five-element ordering as the blocking call. userState is kept out
            ' of the array and goes only to the completion event.
            Me.InvokeAsync("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, Me.getFundClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFundClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFundClaimTypesCompleted(Me, New getFundClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFundClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveFundClaimTypes(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SaveFundClaimTypes", New Object(0) {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveFundClaimTypes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveFundClaimTypes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveFundClaimTypes(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveFundClaimTypesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveFundClaimTypesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFundClaimTypesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveFundClaimTypesOperationCompleted Is Nothing) Then
                Me.SaveFundClaimTypesOperationCompleted = AddressOf Me.OnSaveFundClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("SaveFundClaimTypes", New Object() {oDS}, Me.SaveFundClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFundClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveFundClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveFundClaimTypesCompleted(Me, New SaveFundClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This call shares the parameter list and order of getFundClaimTypes but sends a
            ' different operation name. Copying one call into the other needs the string and the
            ' attribute on the method changed together.
            Dim results() As Object = Me.Invoke("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyClaimTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getAgencyClaimTypesAsync(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getAgencyClaimTypesOperationCompleted Is Nothing) Then
                Me.getAgencyClaimTypesOperationCompleted = AddressOf Me.OngetAgencyClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, Me.getAgencyClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyClaimTypesCompleted(Me, New getAgencyClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveAgencyClaimTypes(ByVal oDS As System.Data.DataSet) As Integer()
            Dim results() As Object = Me.Invoke("SaveAgencyClaimTypes", New Object(0) {oDS})
            ' The result is cast to an Integer array instead of the Byte status the other save
            ' calls return. An absent element leaves the array as Nothing, not empty, so callers
            ' must check for Nothing before reading Length.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyClaimTypes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveAgencyClaimTypes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyClaimTypes(ByVal asyncResult As System.IAsyncResult) As Integer()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing case applies here as in SaveAgencyClaimTypes.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyClaimTypesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyClaimTypesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyClaimTypesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveAgencyClaimTypesOperationCompleted Is Nothing) Then
                Me.SaveAgencyClaimTypesOperationCompleted = AddressOf Me.OnSaveAgencyClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("SaveAgencyClaimTypes", New Object() {oDS}, Me.SaveAgencyClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveAgencyClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyClaimTypesCompleted(Me, New SaveAgencyClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMessages", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMessages(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key is the only parameter. This uses New Object() {nAgencyKey}, so the
            ' one-element size comes from the initializer.
            Dim results() As Object = Me.Invoke("getMessages", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMessages(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMessages", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMessages(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMessagesAsync(ByVal nAgencyKey As Integer)
            Me.getMessagesAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMessagesAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getMessagesOperationCompleted Is Nothing) Then
                Me.getMessagesOperationCompleted = AddressOf Me.OngetMessagesOperationCompleted
            End If
            Me.InvokeAsync("getMessages", New Object() {nAgencyKey}, Me.getMessagesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMessagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMessagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMessagesCompleted(Me, New getMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetRIAALicenseData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetRIAALicenseData() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The SOAP header comes from the attribute on this method. The order in which its two
            ' attributes are listed does not matter.
            Dim results() As Object = Me.Invoke("GetRIAALicenseData", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetRIAALicenseData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRIAALicenseData", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRIAALicenseData(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRIAALicenseDataAsync()
            Me.GetRIAALicenseDataAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRIAALicenseDataAsync(ByVal userState As Object)
            ' The delegate is stored in GetRIAALicenseDataOperationCompleted and reused like the
            ' others. The field name and the handler it is bound to must stay in step with the
            ' names used here.
            If (Me.GetRIAALicenseDataOperationCompleted Is Nothing) Then
                Me.GetRIAALicenseDataOperationCompleted = AddressOf Me.OnGetRIAALicenseDataOperationCompleted
            End If
            ' The call carries no parameters and passes userState through to the completion event
            ' unchanged.
            Me.InvokeAsync("GetRIAALicenseData", New Object(-1) {}, Me.GetRIAALicenseDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when the event-based call started, so a
        ''' call begun on a UI thread completes there. A failed or cancelled call still arrives
        ''' here, with Error or Cancelled set.
        ''' </summary>
        Private Sub OnGetRIAALicenseDataOperationCompleted(ByVal arg As Object)
            ' GetRIAALicenseDataCompletedEvent is the backing delegate that VB creates for the
            ' event. With no subscriber, the completion is dropped and no event args are built.
            If (Not (Me.GetRIAALicenseDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRIAALicenseDataCompleted(Me, New GetRIAALicenseDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveTransmittalClaimUpdates", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTransmittalClaimUpdates(ByVal oDS As DataSet)
            ' The first argument must match this method's name exactly, because the base class
            ' finds the SOAP attributes and parameter list under that name. Renaming one without
            ' the other breaks the call. The array must list arguments in declared order. A server
            ' fault is thrown here as an exception, and the empty result array is ignored because
            ' the operation returns nothing.
            Me.Invoke("SaveTransmittalClaimUpdates", New Object() {oDS})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveTransmittalClaimUpdates(ByVal oDS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each Begin call must be paired with the matching End call, which is passed the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("SaveTransmittalClaimUpdates", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveTransmittalClaimUpdates(ByVal asyncResult As System.IAsyncResult)
            ' Errors from the exchange are rethrown here, not when the call began.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTransmittalClaimUpdatesAsync(ByVal oDS As DataSet)
            ' Passes Nothing as userState, so this call cannot be singled out later by
            ' CancelAsync.
            Me.SaveTransmittalClaimUpdatesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTransmittalClaimUpdatesAsync(ByVal oDS As DataSet, ByVal userState As Object)
            ' The completion delegate is bound on first use and then kept for every later call.
            If (Me.SaveTransmittalClaimUpdatesOperationCompleted Is Nothing) Then
                Me.SaveTransmittalClaimUpdatesOperationCompleted = AddressOf Me.OnSaveTransmittalClaimUpdatesOperationCompleted
            End If
            ' A non-Nothing userState must be unique among calls still pending on this instance,
            ' since it is the key CancelAsync uses. Reusing one while its call is outstanding
            ' throws.
            Me.InvokeAsync("SaveTransmittalClaimUpdates", New Object() {oDS}, Me.SaveTransmittalClaimUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveTransmittalClaimUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveTransmittalClaimUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation has no return value, so plain AsyncCompletedEventArgs is enough.
                ' Handlers should check Error before treating the update as stored.
                RaiseEvent SaveTransmittalClaimUpdatesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RetractTransmittal", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RetractTransmittal(ByVal TransmittalKey As Integer)
            ' The key is sent as is with no range check, so zero or negative keys reach the
            ' service unchanged.
            Me.Invoke("RetractTransmittal", New Object() {TransmittalKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginRetractTransmittal(ByVal TransmittalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RetractTransmittal", New Object() {TransmittalKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRetractTransmittal(ByVal asyncResult As System.IAsyncResult)
            ' Rethrows any failure of the retraction, so an End call that returns normally means
            ' the service reported no fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetractTransmittalAsync(ByVal TransmittalKey As Integer)
            Me.RetractTransmittalAsync(TransmittalKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetractTransmittalAsync(ByVal TransmittalKey As Integer, ByVal userState As Object)
            If (Me.RetractTransmittalOperationCompleted Is Nothing) Then
                Me.RetractTransmittalOperationCompleted = AddressOf Me.OnRetractTransmittalOperationCompleted
            End If
            ' Same uniqueness rule for userState as for the other event-based calls on this
            ' instance.
            Me.InvokeAsync("RetractTransmittal", New Object() {TransmittalKey}, Me.RetractTransmittalOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetractTransmittalOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetractTransmittalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised even when the call failed, so Error must be checked before assuming the
                ' transmittal was retracted.
                RaiseEvent RetractTransmittalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetQualifiedClaimsList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQualifiedClaimsList(ByVal oDS As DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' results(0) holds the deserialized return element. The array has a single entry
            ' because the method returns one value.
            Dim results() As Object = Me.Invoke("GetQualifiedClaimsList", New Object() {oDS})
            ' The bytes arrive already base64-decoded and are returned uninterpreted. If
            ' results(0) is Nothing, CType yields Nothing instead of throwing, so callers must
            ' test for Nothing before reading.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetQualifiedClaimsList(ByVal oDS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetQualifiedClaimsList", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetQualifiedClaimsList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Nothing handling as the blocking call; the bytes are passed through unread.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQualifiedClaimsListAsync(ByVal oDS As DataSet)
            Me.GetQualifiedClaimsListAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQualifiedClaimsListAsync(ByVal oDS As DataSet, ByVal userState As Object)
            If (Me.GetQualifiedClaimsListOperationCompleted Is Nothing) Then
                Me.GetQualifiedClaimsListOperationCompleted = AddressOf Me.OnGetQualifiedClaimsListOperationCompleted
            End If
            Me.InvokeAsync("GetQualifiedClaimsList", New Object() {oDS}, Me.GetQualifiedClaimsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQualifiedClaimsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQualifiedClaimsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array and read the byte value from it.
                RaiseEvent GetQualifiedClaimsListCompleted(Me, New GetQualifiedClaimsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/ChkBatchClaimID", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChkBatchClaimID(ByVal BatchClaimID As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' An empty BatchClaimID is passed through unchanged, with no check on this side.
            Dim results() As Object = Me.Invoke("ChkBatchClaimID", New Object() {BatchClaimID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginChkBatchClaimID(ByVal BatchClaimID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChkBatchClaimID", New Object() {BatchClaimID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndChkBatchClaimID(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form, so a Nothing result reaches the caller as
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChkBatchClaimIDAsync(ByVal BatchClaimID As String)
            Me.ChkBatchClaimIDAsync(BatchClaimID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChkBatchClaimIDAsync(ByVal BatchClaimID As String, ByVal userState As Object)
            If (Me.ChkBatchClaimIDOperationCompleted Is Nothing) Then
                Me.ChkBatchClaimIDOperationCompleted = AddressOf Me.OnChkBatchClaimIDOperationCompleted
            End If
            Me.InvokeAsync("ChkBatchClaimID", New Object() {BatchClaimID}, Me.ChkBatchClaimIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnChkBatchClaimIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChkBatchClaimIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before the result is used, because the event
                ' fires on every outcome.
                RaiseEvent ChkBatchClaimIDCompleted(Me, New ChkBatchClaimIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/ChkPreviousParticipationVendorSponsoredProgram", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ApplicationID is sent as a plain Integer, and any value, including zero, goes to the
            ' service unchanged.
            Dim results() As Object = Me.Invoke("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndChkPreviousParticipationVendorSponsoredProgram(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is returned as raw bytes and is not interpreted here.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChkPreviousParticipationVendorSponsoredProgramAsync(ByVal ApplicationID As Integer)
            Me.ChkPreviousParticipationVendorSponsoredProgramAsync(ApplicationID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChkPreviousParticipationVendorSponsoredProgramAsync(ByVal ApplicationID As Integer, ByVal userState As Object)
            If (Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted Is Nothing) Then
                Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted = AddressOf Me.OnChkPreviousParticipationVendorSponsoredProgramOperationCompleted
            End If
            Me.InvokeAsync("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID}, Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnChkPreviousParticipationVendorSponsoredProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChkPreviousParticipationVendorSponsoredProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike, with the outcome carried in
                ' the args.
                RaiseEvent ChkPreviousParticipationVendorSponsoredProgramCompleted(Me, New ChkPreviousParticipationVendorSponsoredProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/CreateBatchClaims", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function CreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal) As Double()
            ' TtlAllocatedAmt is sent as xs:decimal, so it leaves unrounded. The reply is
            ' Double(), which cannot hold most cent values exactly; for example, 0.1 is stored as
            ' 0.1000000000000000055. Nothing here compares TtlClaims with the rows in oDS.
            Dim results() As Object = Me.Invoke("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt})
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Function BeginCreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Arguments are listed in the same order as in the blocking call, because the base
            ' class maps them by position.
            Return Me.BeginInvoke("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCreateBatchClaims(ByVal asyncResult As System.IAsyncResult) As Double()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing reply stays Nothing here as well.
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateBatchClaimsAsync(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal)
            Me.CreateBatchClaimsAsync(oDS, TtlClaims, TtlAllocatedAmt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateBatchClaimsAsync(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal, ByVal userState As Object)
            If (Me.CreateBatchClaimsOperationCompleted Is Nothing) Then
                Me.CreateBatchClaimsOperationCompleted = AddressOf Me.OnCreateBatchClaimsOperationCompleted
            End If
            ' The three values are captured at call time. Changes made to oDS before the request
            ' is serialized may still be sent, because the array holds the same DataSet reference.
            Me.InvokeAsync("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt}, Me.CreateBatchClaimsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateBatchClaimsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateBatchClaimsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is read through the typed args, which must be checked for Error first.
                RaiseEvent CreateBatchClaimsCompleted(Me, New CreateBatchClaimsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetBatchClaimsByBatchId", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBatchClaimsByBatchId(ByVal BatchClaimID As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' BatchClaimID is sent as given, and empty or unknown IDs are left for the service to
            ' handle.
            Dim results() As Object = Me.Invoke("GetBatchClaimsByBatchId", New Object() {BatchClaimID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetBatchClaimsByBatchId(ByVal BatchClaimID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBatchClaimsByBatchId", New Object() {BatchClaimID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBatchClaimsByBatchId(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The bytes are passed through unread, and Nothing when absent.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBatchClaimsByBatchIdAsync(ByVal BatchClaimID As String)
            Me.GetBatchClaimsByBatchIdAsync(BatchClaimID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBatchClaimsByBatchIdAsync(ByVal BatchClaimID As String, ByVal userState As Object)
            If (Me.GetBatchClaimsByBatchIdOperationCompleted Is Nothing) Then
                Me.GetBatchClaimsByBatchIdOperationCompleted = AddressOf Me.OnGetBatchClaimsByBatchIdOperationCompleted
            End If
            Me.InvokeAsync("GetBatchClaimsByBatchId", New Object() {BatchClaimID}, Me.GetBatchClaimsByBatchIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBatchClaimsByBatchIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBatchClaimsByBatchIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBatchClaimsByBatchIdCompleted(Me, New GetBatchClaimsByBatchIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetVendorSponsoredPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EAPVendorKey and ProgramYear go in that order, with no range check on ProgramYear.
            Dim results() As Object = Me.Invoke("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVendorSponsoredPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVendorSponsoredProgramsAsync(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer)
            Me.GetVendorSponsoredProgramsAsync(EAPVendorKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVendorSponsoredProgramsAsync(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetVendorSponsoredProgramsOperationCompleted Is Nothing) Then
                Me.GetVendorSponsoredProgramsOperationCompleted = AddressOf Me.OnGetVendorSponsoredProgramsOperationCompleted
            End If
            ' Same userState rule as the other event-based calls on this instance.
            Me.InvokeAsync("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear}, Me.GetVendorSponsoredProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorSponsoredProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVendorSponsoredProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVendorSponsoredProgramsCompleted(Me, New GetVendorSponsoredProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SendAMessage", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String) As Boolean
            ' dteSent and dteExpire are serialized as xs:dateTime, and the output depends on each
            ' Date's Kind. Nothing here checks that dteExpire falls after dteSent.
            Dim results() As Object = Me.Invoke("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText})
            ' CType of Nothing to Boolean gives False, so a missing result reads the same as a
            ' False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All six arguments go in declared order, and the Date values are serialized as in the
            ' blocking form.
            Return Me.BeginInvoke("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendAMessage(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, a missing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendAMessageAsync(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String)
            Me.SendAMessageAsync(ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendAMessageAsync(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String, ByVal userState As Object)
            If (Me.SendAMessageOperationCompleted Is Nothing) Then
                Me.SendAMessageOperationCompleted = AddressOf Me.OnSendAMessageOperationCompleted
            End If
            Me.InvokeAsync("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, Me.SendAMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendAMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendAMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is read through the typed args after Error has been checked.
                RaiseEvent SendAMessageCompleted(Me, New SendAMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SendAMessage2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendAMessage2(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String) As Boolean
            ' Both dates travel as strings exactly as given, with no parsing or format check on
            ' this side. The service decides how to read them.
            Dim results() As Object = Me.Invoke("SendAMessage2", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSendAMessage2(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendAMessage2", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendAMessage2(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean reply is converted the same way as in SendAMessage.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendAMessage2Async(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String)
            ' Passes Nothing as userState, so this call cannot be cancelled individually.
            Me.SendAMessage2Async(ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText, Nothing)
        End Sub
        
        Public Overloads Sub SendAMessage2Async(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field. Every later
            ' call of this operation then reuses the same callback.
            If (Me.SendAMessage2OperationCompleted Is Nothing) Then
                Me.SendAMessage2OperationCompleted = AddressOf Me.OnSendAMessage2OperationCompleted
            End If
            ' dteSent and dteExpire are strings and pass through unchanged. Any date format the
            ' service expects must be applied by the caller.
            Me.InvokeAsync("SendAMessage2", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, Me.SendAMessage2OperationCompleted, userState)
        End Sub
        
        Private Sub OnSendAMessage2OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped, Error included. An event-style
            ' call whose outcome matters needs a subscriber attached before it starts.
            If (Not (Me.SendAMessage2CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this
                ' cast holds for calls started by SendAMessage2Async.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendAMessage2Completed(Me, New SendAMessage2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP header is filled from the member named RIAACredentialsValue when the call is
        ''' made, so that member must be set before calling. Every operation in this class declares
        ''' the same header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorCriteria", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMonitorCriteria(ByVal AgencyKeyFor As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this operation's SOAP metadata through the method name given as a
            ' string. That string must stay equal to the method name, and renaming one without the
            ' other breaks the call.
            Dim results() As Object = Me.Invoke("getMonitorCriteria", New Object() {AgencyKeyFor})
            ' With the wrapped, literal style the return element is the first entry of results.
            ' Because it is declared base64Binary, the bytes arrive already decoded. CType turns a
            ' missing value into Nothing, not an empty array, so callers should check for Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorCriteria(ByVal AgencyKeyFor As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End form a pair. The IAsyncResult returned here must be passed to
            ' EndgetMonitorCriteria, which is where the result and any fault surface.
            Return Me.BeginInvoke("getMonitorCriteria", New Object() {AgencyKeyFor}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorCriteria(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows a failure of the call. On the Begin/End path, faults appear only
            ' when End is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorCriteriaAsync(ByVal AgencyKeyFor As Integer)
            ' Passing Nothing as userState means the completed event cannot tell concurrent calls
            ' of this operation apart. Use the other overload to tag each call with its own state.
            Me.getMonitorCriteriaAsync(AgencyKeyFor, Nothing)
        End Sub
        
        Public Overloads Sub getMonitorCriteriaAsync(ByVal AgencyKeyFor As Integer, ByVal userState As Object)
            If (Me.getMonitorCriteriaOperationCompleted Is Nothing) Then
                Me.getMonitorCriteriaOperationCompleted = AddressOf Me.OngetMonitorCriteriaOperationCompleted
            End If
            ' The completed event is raised through the context captured when this call starts. In
            ' a UI application, handlers therefore run on the thread that started the call.
            Me.InvokeAsync("getMonitorCriteria", New Object() {AgencyKeyFor}, Me.getMonitorCriteriaOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorCriteriaOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorCriteriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorCriteriaCompleted(Me, New getMonitorCriteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorSession", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMonitorSession(ByVal SessionKey As Integer, ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Arguments go by position, SessionKey first and then AgencyKey, matching the
            ' parameters. Both are Integer, so swapping them still compiles but sends each value
            ' under the other's name.
            Dim results() As Object = Me.Invoke("getMonitorSession", New Object() {SessionKey, AgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorSession(ByVal SessionKey As Integer, ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMonitorSession", New Object() {SessionKey, AgencyKey}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorSession(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorSessionAsync(ByVal SessionKey As Integer, ByVal AgencyKey As Integer)
            Me.getMonitorSessionAsync(SessionKey, AgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getMonitorSessionAsync(ByVal SessionKey As Integer, ByVal AgencyKey As Integer, ByVal userState As Object)
            If (Me.getMonitorSessionOperationCompleted Is Nothing) Then
                Me.getMonitorSessionOperationCompleted = AddressOf Me.OngetMonitorSessionOperationCompleted
            End If
            Me.InvokeAsync("getMonitorSession", New Object() {SessionKey, AgencyKey}, Me.getMonitorSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorSessionCompleted(Me, New getMonitorSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This attribute list names the header second. Attribute order has no effect, and this
        ''' operation still sends RIAACredentialsValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorSessionListofApplications", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getMonitorSessionListofApplications(ByVal SessionKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getMonitorSessionListofApplications", New Object() {SessionKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorSessionListofApplications(ByVal SessionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMonitorSessionListofApplications", New Object() {SessionKey}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorSessionListofApplications(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorSessionListofApplicationsAsync(ByVal SessionKey As Integer)
            Me.getMonitorSessionListofApplicationsAsync(SessionKey, Nothing)
        End Sub
        
        Public Overloads Sub getMonitorSessionListofApplicationsAsync(ByVal SessionKey As Integer, ByVal userState As Object)
            If (Me.getMonitorSessionListofApplicationsOperationCompleted Is Nothing) Then
                Me.getMonitorSessionListofApplicationsOperationCompleted = AddressOf Me.OngetMonitorSessionListofApplicationsOperationCompleted
            End If
            Me.InvokeAsync("getMonitorSessionListofApplications", New Object() {SessionKey}, Me.getMonitorSessionListofApplicationsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorSessionListofApplicationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorSessionListofApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorSessionListofApplicationsCompleted(Me, New getMonitorSessionListofApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorSessionListofTransmittals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMonitorSessionListofTransmittals(ByVal SessionKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getMonitorSessionListofTransmittals", New Object() {SessionKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorSessionListofTransmittals(ByVal SessionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMonitorSessionListofTransmittals", New Object() {SessionKey}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorSessionListofTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorSessionListofTransmittalsAsync(ByVal SessionKey As Integer)
            Me.getMonitorSessionListofTransmittalsAsync(SessionKey, Nothing)
        End Sub
        
        Public Overloads Sub getMonitorSessionListofTransmittalsAsync(ByVal SessionKey As Integer, ByVal userState As Object)
            If (Me.getMonitorSessionListofTransmittalsOperationCompleted Is Nothing) Then
                Me.getMonitorSessionListofTransmittalsOperationCompleted = AddressOf Me.OngetMonitorSessionListofTransmittalsOperationCompleted
            End If
            Me.InvokeAsync("getMonitorSessionListofTransmittals", New Object() {SessionKey}, Me.getMonitorSessionListofTransmittalsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorSessionListofTransmittalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorSessionListofTransmittalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorSessionListofTransmittalsCompleted(Me, New getMonitorSessionListofTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorSessionSummaryLetter", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMonitorSessionSummaryLetter(ByVal SessionKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getMonitorSessionSummaryLetter", New Object() {SessionKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorSessionSummaryLetter(ByVal SessionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMonitorSessionSummaryLetter", New Object() {SessionKey}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorSessionSummaryLetter(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorSessionSummaryLetterAsync(ByVal SessionKey As Integer)
            Me.getMonitorSessionSummaryLetterAsync(SessionKey, Nothing)
        End Sub
        
        Public Overloads Sub getMonitorSessionSummaryLetterAsync(ByVal SessionKey As Integer, ByVal userState As Object)
            If (Me.getMonitorSessionSummaryLetterOperationCompleted Is Nothing) Then
                Me.getMonitorSessionSummaryLetterOperationCompleted = AddressOf Me.OngetMonitorSessionSummaryLetterOperationCompleted
            End If
            Me.InvokeAsync("getMonitorSessionSummaryLetter", New Object() {SessionKey}, Me.getMonitorSessionSummaryLetterOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorSessionSummaryLetterOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorSessionSummaryLetterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorSessionSummaryLetterCompleted(Me, New getMonitorSessionSummaryLetterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/PullSession", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PullSession(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, ByRef SessionKey As Integer)
            ' The nine values are serialized by position against this method's parameters,
            ' SessionKey included. Reordering the array without reordering the signature sends
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("PullSession", New Object() {AgencyKey, UserKey, DateOnSite, SessionTitle, SelectedCriteria, AppCount, AppStartDate, AppEndDate, SessionKey})
            ' PullSession has no return value, so the single wrapped result is the updated
            ' SessionKey. The value passed in is also sent to the service, which makes it an
            ' in/out parameter. Callers must read SessionKey after this call instead of relying on
            ' the value they supplied.
            SessionKey = CType(results(0),Integer)
        End Sub
        
        Public Function BeginPullSession(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, ByVal SessionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PullSession", New Object() {AgencyKey, UserKey, DateOnSite, SessionTitle, SelectedCriteria, AppCount, AppStartDate, AppEndDate, SessionKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the only place the new key arrives on the Begin/End path. BeginPullSession takes
        ''' SessionKey ByVal, so nothing is written back until EndPullSession runs with the
        ''' IAsyncResult that BeginPullSession returned.
        ''' </summary>
        Public Sub EndPullSession(ByVal asyncResult As System.IAsyncResult, ByRef SessionKey As Integer)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            SessionKey = CType(results(0),Integer)
        End Sub
        
        Public Overloads Sub PullSessionAsync(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, ByVal SessionKey As Integer)
            Me.PullSessionAsync(AgencyKey, UserKey, DateOnSite, SessionTitle, SelectedCriteria, AppCount, AppStartDate, AppEndDate, SessionKey, Nothing)
        End Sub
        
        Public Overloads Sub PullSessionAsync(ByVal AgencyKey As Integer, ByVal UserKey As Integer, ByVal DateOnSite As Date, ByVal SessionTitle As String, ByVal SelectedCriteria As String, ByVal AppCount As Integer, ByVal AppStartDate As Date, ByVal AppEndDate As Date, ByVal SessionKey As Integer, ByVal userState As Object)
            If (Me.PullSessionOperationCompleted Is Nothing) Then
                Me.PullSessionOperationCompleted = AddressOf Me.OnPullSessionOperationCompleted
            End If
            ' SessionKey goes out by value here. The key returned by the service reaches the
            ' caller only through the PullSessionCompleted event arguments.
            Me.InvokeAsync("PullSession", New Object() {AgencyKey, UserKey, DateOnSite, SessionTitle, SelectedCriteria, AppCount, AppStartDate, AppEndDate, SessionKey}, Me.PullSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPullSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.PullSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PullSessionCompleted(Me, New PullSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveSession", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveSession(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal SessionData() As Byte)
            ' No result is read, but a fault from the service still throws here. Returning without
            ' an exception is the only sign the save succeeded.
            Me.Invoke("SaveSession", New Object() {SessionData})
        End Sub
        
        Public Function BeginSaveSession(ByVal SessionData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveSession", New Object() {SessionData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveSession(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveSessionAsync(ByVal SessionData() As Byte)
            Me.SaveSessionAsync(SessionData, Nothing)
        End Sub
        
        Public Overloads Sub SaveSessionAsync(ByVal SessionData() As Byte, ByVal userState As Object)
            If (Me.SaveSessionOperationCompleted Is Nothing) Then
                Me.SaveSessionOperationCompleted = AddressOf Me.OnSaveSessionOperationCompleted
            End If
            Me.InvokeAsync("SaveSession", New Object() {SessionData}, Me.SaveSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveSession returns nothing, so the plain AsyncCompletedEventArgs is raised.
                ' Handlers get only Error, Cancelled and UserState. On this path a failure is
                ' reported in Error instead of being thrown, so handlers must check it.
                RaiseEvent SaveSessionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMonitorInterviewQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMonitorInterviewQuestions() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, since its upper bound is -1. The operation
            ' takes no parameters, so nothing is serialized into the request body.
            Dim results() As Object = Me.Invoke("getMonitorInterviewQuestions", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMonitorInterviewQuestions(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMonitorInterviewQuestions", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetMonitorInterviewQuestions(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMonitorInterviewQuestionsAsync()
            Me.getMonitorInterviewQuestionsAsync(Nothing)
        End Sub
        
        Public Overloads Sub getMonitorInterviewQuestionsAsync(ByVal userState As Object)
            If (Me.getMonitorInterviewQuestionsOperationCompleted Is Nothing) Then
                Me.getMonitorInterviewQuestionsOperationCompleted = AddressOf Me.OngetMonitorInterviewQuestionsOperationCompleted
            End If
            Me.InvokeAsync("getMonitorInterviewQuestions", New Object(-1) {}, Me.getMonitorInterviewQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMonitorInterviewQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMonitorInterviewQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMonitorInterviewQuestionsCompleted(Me, New getMonitorInterviewQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveMonitorInterviewQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveMonitorInterviewQuestions(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal QuestionsData() As Byte)
            Me.Invoke("SaveMonitorInterviewQuestions", New Object() {QuestionsData})
        End Sub
        
        Public Function BeginSaveMonitorInterviewQuestions(ByVal QuestionsData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveMonitorInterviewQuestions", New Object() {QuestionsData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveMonitorInterviewQuestions(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveMonitorInterviewQuestionsAsync(ByVal QuestionsData() As Byte)
            Me.SaveMonitorInterviewQuestionsAsync(QuestionsData, Nothing)
        End Sub
        
        Public Overloads Sub SaveMonitorInterviewQuestionsAsync(ByVal QuestionsData() As Byte, ByVal userState As Object)
            If (Me.SaveMonitorInterviewQuestionsOperationCompleted Is Nothing) Then
                Me.SaveMonitorInterviewQuestionsOperationCompleted = AddressOf Me.OnSaveMonitorInterviewQuestionsOperationCompleted
            End If
            Me.InvokeAsync("SaveMonitorInterviewQuestions", New Object() {QuestionsData}, Me.SaveMonitorInterviewQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveMonitorInterviewQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveMonitorInterviewQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with SaveSession, no result exists, so handlers learn of a failed save only
                ' through Error on these arguments.
                RaiseEvent SaveMonitorInterviewQuestionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestionCategories", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuditQuestionCategories() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetAuditQuestionCategories", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetAuditQuestionCategories(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAuditQuestionCategories", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetAuditQuestionCategories(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetAuditQuestionCategoriesAsync()
            Me.GetAuditQuestionCategoriesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetAuditQuestionCategoriesAsync(ByVal userState As Object)
            If (Me.GetAuditQuestionCategoriesOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionCategoriesOperationCompleted = AddressOf Me.OnGetAuditQuestionCategoriesOperationCompleted
            End If
            Me.InvokeAsync("GetAuditQuestionCategories", New Object(-1) {}, Me.GetAuditQuestionCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAuditQuestionCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionCategoriesCompleted(Me, New GetAuditQuestionCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP header is read from the member named in this attribute, found by name, so a
        ''' field or property called RIAACredentialsValue must exist on this class and be set before
        ''' the call, or the header is not sent. The action URI and both namespaces must match the
        ''' service contract exactly, or the server will not route or bind the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds the method to serialize by this string, so it must equal the name of
            ' the method carrying the SoapDocumentMethod attribute. The array is written in the
            ' order of that method's parameters, so adding, removing or reordering a parameter
            ' means changing the signature and this array together.
            Dim results() As Object = Me.Invoke("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly})
            ' All parameters are ByVal, so the results array holds only the return value at index
            ' 0. The base64Binary element is decoded into raw bytes, and their layout is left to
            ' the caller.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin returns at once. The callback runs on a thread-pool thread, not on the
            ' caller's context, and it must call EndGetAuditQuestions to get the bytes or the
            ' error.
            Return Me.BeginInvoke("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly}, callback, asyncState)
        End Function
        
        Public Function EndGetAuditQuestions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke blocks until the call finishes and rethrows any fault or transport error
            ' from it. It must receive the IAsyncResult returned by the matching Begin call on
            ' this same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetAuditQuestionsAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean)
            ' Passing Nothing as userState lets several such calls be pending at once, but their
            ' completions cannot be told apart by state.
            Me.GetAuditQuestionsAsync(AgencyKey, IsState, ActiveOnly, Nothing)
        End Sub
        
        Public Overloads Sub GetAuditQuestionsAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept for later ones.
            ' If two threads race here, both assign a delegate to the same method, so either value
            ' works.
            If (Me.GetAuditQuestionsOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionsOperationCompleted = AddressOf Me.OnGetAuditQuestionsOperationCompleted
            End If
            ' The completion delegate is posted back through the synchronization context captured
            ' when the call starts, so handlers run on the caller's thread, such as a UI thread,
            ' when one exists. A non-Nothing userState must be unique among calls still pending on
            ' this instance; reusing one throws before anything is sent.
            Me.InvokeAsync("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly}, Me.GetAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionsOperationCompleted(ByVal arg As Object)
            ' The compiler creates a backing field for each event, named after the event with an
            ' Event suffix. Checking it first skips the cast and the allocation of event args when
            ' nobody is subscribed.
            If (Not (Me.GetAuditQuestionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes InvokeCompletedEventArgs, so this cast holds for every
                ' callback it routes here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionsCompleted(Me, New GetAuditQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal wrapped style, each parameter name becomes the XML element name inside the
        ''' request wrapper. Renaming QuestionText or ListOrder here changes what goes on the wire,
        ''' and the service would likely no longer bind that value to its own parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer) As Integer
            Dim results() As Object = Me.Invoke("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder})
            ' The Integer comes straight from the service response. Its meaning is set by the
            ' service, not by this class.
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginAddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder}, callback, asyncState)
        End Function
        
        Public Function EndAddAuditQuestions(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub AddAuditQuestionsAsync(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            Me.AddAuditQuestionsAsync(QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub AddAuditQuestionsAsync(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.AddAuditQuestionsOperationCompleted Is Nothing) Then
                Me.AddAuditQuestionsOperationCompleted = AddressOf Me.OnAddAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder}, Me.AddAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAuditQuestionsCompleted(Me, New AddAuditQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            ' No result is returned, so success is shown only by the absence of an exception. A
            ' server fault surfaces here as a SoapException.
            Me.Invoke("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder})
        End Sub
        
        Public Function BeginUpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder}, callback, asyncState)
        End Function
        
        Public Sub EndUpdAuditQuestions(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still needed for a call with no result, because it is where a failed
            ' call throws.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            Me.UpdAuditQuestionsAsync(QuestionKey, QuestionText, StateOnly, IsActive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.UpdAuditQuestionsOperationCompleted Is Nothing) Then
                Me.UpdAuditQuestionsOperationCompleted = AddressOf Me.OnUpdAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder}, Me.UpdAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs is enough.
                ' Handlers have to check Error and Cancelled themselves, because nothing else
                ' marks a failed call.
                RaiseEvent UpdAuditQuestionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DelAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DelAuditQuestions(ByVal QuestionKey As Integer)
            ' Like the update, this call reports failure only by throwing. Nothing in the response
            ' confirms that a row existed.
            Me.Invoke("DelAuditQuestions", New Object() {QuestionKey})
        End Sub
        
        Public Function BeginDelAuditQuestions(ByVal QuestionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelAuditQuestions", New Object() {QuestionKey}, callback, asyncState)
        End Function
        
        Public Sub EndDelAuditQuestions(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub DelAuditQuestionsAsync(ByVal QuestionKey As Integer)
            Me.DelAuditQuestionsAsync(QuestionKey, Nothing)
        End Sub
        
        Public Overloads Sub DelAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal userState As Object)
            If (Me.DelAuditQuestionsOperationCompleted Is Nothing) Then
                Me.DelAuditQuestionsOperationCompleted = AddressOf Me.OnDelAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("DelAuditQuestions", New Object() {QuestionKey}, Me.DelAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DelAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The delete has no result, so Error is the only sign of failure the handler gets.
                RaiseEvent DelAuditQuestionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same argument shape and byte array result as GetAuditQuestions, but sent to a
            ' different operation. Swapping the two method names still compiles and returns the
            ' other data set.
            Dim results() As Object = Me.Invoke("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly}, callback, asyncState)
        End Function
        
        Public Function EndGetAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetAuditQuestionAnswersAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean)
            Me.GetAuditQuestionAnswersAsync(AgencyKey, IsState, ActiveOnly, Nothing)
        End Sub
        
        Public Overloads Sub GetAuditQuestionAnswersAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal userState As Object)
            If (Me.GetAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionAnswersOperationCompleted = AddressOf Me.OnGetAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly}, Me.GetAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionAnswersCompleted(Me, New GetAuditQuestionAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer) As Integer
            ' The answer is tied to QuestionKey. The update and delete calls take
            ' QuestionAnswerKey instead, a different key.
            Dim results() As Object = Me.Invoke("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginAddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder}, callback, asyncState)
        End Function
        
        Public Function EndAddAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub AddAuditQuestionAnswersAsync(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            Me.AddAuditQuestionAnswersAsync(QuestionKey, Answer, IsPositive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub AddAuditQuestionAnswersAsync(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.AddAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.AddAuditQuestionAnswersOperationCompleted = AddressOf Me.OnAddAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder}, Me.AddAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAuditQuestionAnswersCompleted(Me, New AddAuditQuestionAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Attribute order has no effect. This method still sends the credentials header like the
        ''' rest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub UpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            ' QuestionAnswerKey identifies the answer itself, not its parent question.
            Me.Invoke("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder})
        End Sub
        
        Public Function BeginUpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder}, callback, asyncState)
        End Function
        
        Public Sub EndUpdAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            Me.UpdAuditQuestionAnswersAsync(QuestionAnswerKey, Answer, IsPositive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.UpdAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.UpdAuditQuestionAnswersOperationCompleted = AddressOf Me.OnUpdAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder}, Me.UpdAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdAuditQuestionAnswersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DelAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer)
            ' Takes the answer key, like UpdAuditQuestionAnswers, not the question key used by
            ' DelAuditQuestions.
            Me.Invoke("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey})
        End Sub
        
        Public Function BeginDelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey}, callback, asyncState)
        End Function
        
        Public Sub EndDelAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub DelAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer)
            Me.DelAuditQuestionAnswersAsync(QuestionAnswerKey, Nothing)
        End Sub
        
        Public Overloads Sub DelAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal userState As Object)
            If (Me.DelAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.DelAuditQuestionAnswersOperationCompleted = AddressOf Me.OnDelAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey}, Me.DelAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.DelAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DelAuditQuestionAnswersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationsMonitored", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ProgramYear comes before AgencyKey here, the reverse of GetApplicationStats. Both
            ' are Integer, so swapping the arguments compiles and sends the wrong values without
            ' any error.
            Dim results() As Object = Me.Invoke("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order of the values sent must follow the synchronous method's parameters,
            ' ProgramYear first, even though the Begin signature adds callback and state after
            ' them.
            Return Me.BeginInvoke("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState}, callback, asyncState)
        End Function
        
        Public Function EndGetApplicationsMonitored(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetApplicationsMonitoredAsync(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean)
            Me.GetApplicationsMonitoredAsync(ProgramYear, AgencyKey, IsState, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicationsMonitoredAsync(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal userState As Object)
            If (Me.GetApplicationsMonitoredOperationCompleted Is Nothing) Then
                Me.GetApplicationsMonitoredOperationCompleted = AddressOf Me.OnGetApplicationsMonitoredOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState}, Me.GetApplicationsMonitoredOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationsMonitoredOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicationsMonitoredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationsMonitoredCompleted(Me, New GetApplicationsMonitoredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationStats", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AgencyKey comes first here, unlike GetApplicationsMonitored, where ProgramYear
            ' leads.
            Dim results() As Object = Me.Invoke("GetApplicationStats", New Object() {AgencyKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationStats", New Object() {AgencyKey, ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndGetApplicationStats(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetApplicationStatsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            Me.GetApplicationStatsAsync(AgencyKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationStatsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and then kept, so later async calls on
            ' this instance reuse it and don't allocate a new one.
            If (Me.GetApplicationStatsOperationCompleted Is Nothing) Then
                Me.GetApplicationStatsOperationCompleted = AddressOf Me.OnGetApplicationStatsOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the cached callback through the caller's
            ' synchronization context, so handlers run on the thread that started the call when
            ' one exists, such as a UI thread. userState is the key for a call still running, so
            ' give each running call a different value if any of them will be cancelled.
            Me.InvokeAsync("GetApplicationStats", New Object() {AgencyKey, ProgramYear}, Me.GetApplicationStatsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationStatsOperationCompleted(ByVal arg As Object)
            ' This reads the hidden delegate field behind the GetApplicationStatsCompleted event.
            ' With no handler attached, the result and any error of the call are dropped without
            ' notice.
            If (Not (Me.GetApplicationStatsCompletedEvent) Is Nothing) Then
                ' arg always comes from InvokeAsync as InvokeCompletedEventArgs, so this cast
                ' holds for every completion, including errors and cancellations.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and the caller's userState are copied into the typed
                ' event args. Handlers should check Error and Cancelled before they use the
                ' result.
                RaiseEvent GetApplicationStatsCompleted(Me, New GetApplicationStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/PullApplications", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PullApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds the method metadata by the name "PullApplications", so the string must
            ' match this method's name. The credentials SOAP header is read from the
            ' RIAACredentialsValue member when the call is made, so set that member first. The
            ' Begin and Async forms send the same header because they resolve the same method by
            ' name.
            Dim results() As Object = Me.Invoke("PullApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey})
            ' Element 0 holds the return value. It arrives as base64Binary and is decoded into a
            ' byte array before it is returned. A SOAP fault or transport error is thrown by
            ' Invoke before this line runs.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginPullApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller's callback runs on a worker thread with no synchronization-context
            ' marshaling. EndPullApplications must be called with the returned IAsyncResult to get
            ' the result or the error.
            Return Me.BeginInvoke("PullApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPullApplications(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' A fault from the server or a transport failure from the request started by Begin is
            ' thrown here, not in Begin. The IAsyncResult must be the one returned by the matching
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PullApplicationsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer)
            ' This overload passes Nothing as userState, so calls started through it cannot be
            ' told apart in the completion event.
            Me.PullApplicationsAsync(AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PullApplicationsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.PullApplicationsOperationCompleted Is Nothing) Then
                Me.PullApplicationsOperationCompleted = AddressOf Me.OnPullApplicationsOperationCompleted
            End If
            ' The argument order must match the synchronous PullApplications, because all three
            ' forms serialize the array by position.
            Me.InvokeAsync("PullApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey}, Me.PullApplicationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPullApplicationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PullApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PullApplicationsCompleted(Me, New PullApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/PullMultiApplications", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function PullMultiApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The wrapped request element is built from this array by position, so the values must
            ' keep the parameter order of the signature. dteStart and dteEnd go out as the strings
            ' given, with no date check or formatting here.
            Dim results() As Object = Me.Invoke("PullMultiApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart, dteEnd, IntakeUserKey, IncomeCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginPullMultiApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PullMultiApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart, dteEnd, IntakeUserKey, IncomeCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPullMultiApplications(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PullMultiApplicationsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String)
            ' Nothing is passed as userState, so calls started this way share no identifying
            ' state.
            Me.PullMultiApplicationsAsync(AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart, dteEnd, IntakeUserKey, IncomeCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PullMultiApplicationsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String, ByVal userState As Object)
            If (Me.PullMultiApplicationsOperationCompleted Is Nothing) Then
                Me.PullMultiApplicationsOperationCompleted = AddressOf Me.OnPullMultiApplicationsOperationCompleted
            End If
            ' The argument order must match the synchronous PullMultiApplications, because all
            ' three forms serialize the array by position.
            Me.InvokeAsync("PullMultiApplications", New Object() {AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart, dteEnd, IntakeUserKey, IncomeCode}, Me.PullMultiApplicationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPullMultiApplicationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PullMultiApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PullMultiApplicationsCompleted(Me, New PullMultiApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UnPullApplication", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub UnPullApplication(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer)
            ' No value comes back, but a fault still throws here. Both keys go out exactly as
            ' given, with no client-side check for zero or negative values.
            Me.Invoke("UnPullApplication", New Object() {ApplicationKey, AgencyKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginUnPullApplication(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UnPullApplication", New Object() {ApplicationKey, AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUnPullApplication(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required for a call with no return value, because it is the only
            ' place a fault from that call is reported.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnPullApplicationAsync(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer)
            ' Nothing is passed as userState, so calls started this way share no identifying
            ' state.
            Me.UnPullApplicationAsync(ApplicationKey, AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnPullApplicationAsync(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal userState As Object)
            If (Me.UnPullApplicationOperationCompleted Is Nothing) Then
                Me.UnPullApplicationOperationCompleted = AddressOf Me.OnUnPullApplicationOperationCompleted
            End If
            Me.InvokeAsync("UnPullApplication", New Object() {ApplicationKey, AgencyKey}, Me.UnPullApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnPullApplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnPullApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is enough here because this operation returns
                ' nothing. Only Error, Cancelled and UserState reach the handler.
                RaiseEvent UnPullApplicationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestionsAnswered", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetAuditQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ActiveOnly and IsState are sent as plain booleans. Any filtering they cause happens
            ' on the service side.
            Dim results() As Object = Me.Invoke("GetAuditQuestionsAnswered", New Object() {ApplicationKey, AgencyKey, ActiveOnly, IsState})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetAuditQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAuditQuestionsAnswered", New Object() {ApplicationKey, AgencyKey, ActiveOnly, IsState}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetAuditQuestionsAnswered(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAuditQuestionsAnsweredAsync(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean)
            Me.GetAuditQuestionsAnsweredAsync(ApplicationKey, AgencyKey, ActiveOnly, IsState, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAuditQuestionsAnsweredAsync(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer, ByVal ActiveOnly As Boolean, ByVal IsState As Boolean, ByVal userState As Object)
            If (Me.GetAuditQuestionsAnsweredOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionsAnsweredOperationCompleted = AddressOf Me.OnGetAuditQuestionsAnsweredOperationCompleted
            End If
            Me.InvokeAsync("GetAuditQuestionsAnswered", New Object() {ApplicationKey, AgencyKey, ActiveOnly, IsState}, Me.GetAuditQuestionsAnsweredOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionsAnsweredOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAuditQuestionsAnsweredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionsAnsweredCompleted(Me, New GetAuditQuestionsAnsweredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdQuestionsAnswered", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub UpdQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String)
            ' Both comment strings are sent as given. A Nothing string is serialized by
            ' XmlSerializer as an absent element, not as an empty one.
            Me.Invoke("UpdQuestionsAnswered", New Object() {ApplicationKey, QuestionKey, AgencyQuestionAnswerKey, StateQuestionAnswerKey, AgencyComment, StateComment})
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdQuestionsAnswered(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdQuestionsAnswered", New Object() {ApplicationKey, QuestionKey, AgencyQuestionAnswerKey, StateQuestionAnswerKey, AgencyComment, StateComment}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdQuestionsAnswered(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required for a call with no return value, because it is the only
            ' place a fault from that call is reported.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdQuestionsAnsweredAsync(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String)
            Me.UpdQuestionsAnsweredAsync(ApplicationKey, QuestionKey, AgencyQuestionAnswerKey, StateQuestionAnswerKey, AgencyComment, StateComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdQuestionsAnsweredAsync(ByVal ApplicationKey As Integer, ByVal QuestionKey As Integer, ByVal AgencyQuestionAnswerKey As Integer, ByVal StateQuestionAnswerKey As Integer, ByVal AgencyComment As String, ByVal StateComment As String, ByVal userState As Object)
            If (Me.UpdQuestionsAnsweredOperationCompleted Is Nothing) Then
                Me.UpdQuestionsAnsweredOperationCompleted = AddressOf Me.OnUpdQuestionsAnsweredOperationCompleted
            End If
            Me.InvokeAsync("UpdQuestionsAnswered", New Object() {ApplicationKey, QuestionKey, AgencyQuestionAnswerKey, StateQuestionAnswerKey, AgencyComment, StateComment}, Me.UpdQuestionsAnsweredOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdQuestionsAnsweredOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdQuestionsAnsweredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to pass on, so handlers see only Error, Cancelled and
                ' UserState.
                RaiseEvent UpdQuestionsAnsweredCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdApplicationCompleted", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer)
            ' IsState and UserKey go to the service together with the completion flag. Passing
            ' False for IsComplete uses the same operation.
            Me.Invoke("UpdApplicationCompleted", New Object() {ApplicationKey, IsComplete, IsState, UserKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdApplicationCompleted", New Object() {ApplicationKey, IsComplete, IsState, UserKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdApplicationCompleted(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required for a call with no return value, because it is the only
            ' place a fault from that call is reported.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdApplicationCompletedAsync(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer)
            Me.UpdApplicationCompletedAsync(ApplicationKey, IsComplete, IsState, UserKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdApplicationCompletedAsync(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer, ByVal userState As Object)
            If (Me.UpdApplicationCompletedOperationCompleted Is Nothing) Then
                Me.UpdApplicationCompletedOperationCompleted = AddressOf Me.OnUpdApplicationCompletedOperationCompleted
            End If
            Me.InvokeAsync("UpdApplicationCompleted", New Object() {ApplicationKey, IsComplete, IsState, UserKey}, Me.UpdApplicationCompletedOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdApplicationCompletedOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdApplicationCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to pass on, so handlers see only Error, Cancelled and
                ' UserState.
                RaiseEvent UpdApplicationCompletedCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetCountyLocationStatus", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetCountyLocationStatus(ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AgencyKey is the only argument. Zero or negative keys are sent unchanged.
            Dim results() As Object = Me.Invoke("GetCountyLocationStatus", New Object() {AgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetCountyLocationStatus(ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCountyLocationStatus", New Object() {AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCountyLocationStatus(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCountyLocationStatusAsync(ByVal AgencyKey As Integer)
            Me.GetCountyLocationStatusAsync(AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCountyLocationStatusAsync(ByVal AgencyKey As Integer, ByVal userState As Object)
            If (Me.GetCountyLocationStatusOperationCompleted Is Nothing) Then
                Me.GetCountyLocationStatusOperationCompleted = AddressOf Me.OnGetCountyLocationStatusOperationCompleted
            End If
            Me.InvokeAsync("GetCountyLocationStatus", New Object() {AgencyKey}, Me.GetCountyLocationStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCountyLocationStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCountyLocationStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCountyLocationStatusCompleted(Me, New GetCountyLocationStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetEAPFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEAPFundPrograms() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array, because the upper bound -1 gives zero elements.
            ' The operation takes no parameters, and passing Nothing in place of this array is not
            ' the same.
            Dim results() As Object = Me.Invoke("GetEAPFundPrograms", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetEAPFundPrograms(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The empty argument array must match the parameterless web method, the same as in the
            ' synchronous form.
            Return Me.BeginInvoke("GetEAPFundPrograms", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetEAPFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEAPFundProgramsAsync()
            Me.GetEAPFundProgramsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEAPFundProgramsAsync(ByVal userState As Object)
            If (Me.GetEAPFundProgramsOperationCompleted Is Nothing) Then
                Me.GetEAPFundProgramsOperationCompleted = AddressOf Me.OnGetEAPFundProgramsOperationCompleted
            End If
            ' The empty argument array must match the parameterless web method, the same as in the
            ' synchronous form.
            Me.InvokeAsync("GetEAPFundPrograms", New Object(-1) {}, Me.GetEAPFundProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEAPFundProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEAPFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEAPFundProgramsCompleted(Me, New GetEAPFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetEAPAgencyFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEAPAgencyFundPrograms(ByVal EAPFPKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EAPFPKey is sent unchanged. The result is a base64-decoded byte array, the same as
            ' the other lookup methods.
            Dim results() As Object = Me.Invoke("GetEAPAgencyFundPrograms", New Object() {EAPFPKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetEAPAgencyFundPrograms(ByVal EAPFPKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEAPAgencyFundPrograms", New Object() {EAPFPKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetEAPAgencyFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEAPAgencyFundProgramsAsync(ByVal EAPFPKey As Integer)
            Me.GetEAPAgencyFundProgramsAsync(EAPFPKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEAPAgencyFundProgramsAsync(ByVal EAPFPKey As Integer, ByVal userState As Object)
            ' The callback is cached the same way as for the other operations, one delegate per
            ' instance.
            If (Me.GetEAPAgencyFundProgramsOperationCompleted Is Nothing) Then
                Me.GetEAPAgencyFundProgramsOperationCompleted = AddressOf Me.OnGetEAPAgencyFundProgramsOperationCompleted
            End If
            ' The completion callback passed here is the cached delegate, so every
            ' GetEAPAgencyFundPrograms async call on this instance shares it.
            Me.InvokeAsync("GetEAPAgencyFundPrograms", New Object() {EAPFPKey}, Me.GetEAPAgencyFundProgramsOperationCompleted, userState)
        End Sub
    End Class
    
End Namespace
