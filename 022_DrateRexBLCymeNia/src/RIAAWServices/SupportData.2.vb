Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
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
        
    End Class
    
End Namespace
