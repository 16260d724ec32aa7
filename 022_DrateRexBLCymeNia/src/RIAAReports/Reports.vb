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
        ''' This stays Nothing until RIAACredentialsValue is assigned.
        ''' </summary>
        Private rIAACredentialsValueField As RIAACredentials
        
        ''' <summary>
        ''' There is one completion callback per service operation. Each pairs by name with a
        ''' Completed event declared below. None are assigned in this part of the class.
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
        ''' This is False only while the constructor has turned on default credentials for a local
        ''' address and nobody has assigned UseDefaultCredentials since. It is True in every other
        ''' case.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter while
            ' useDefaultCredentialsSetExplicitly still has its default of False. The address is
            ' read from settings once, here. Changing the setting later does not move an instance
            ' that already exists.
            Me.Url = My.MySettings.Default.CymeNia_RIAAReports_Reports
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, which sets
                ' useDefaultCredentialsSetExplicitly to True. The next line must come after it to
                ' put the flag back to False. In the other order the flag would stay True, and a
                ' later move to a remote Url would keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote address the credentials are left as they are. The flag is set True
                ' so that later Url changes never clear UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This passes the value through without any check. Nothing is accepted and returned as
        ''' given.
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
        ''' Shadows hides the base property only for references typed as Reports. Setting Url
        ''' through a SoapHttpClientProtocol or base-typed reference skips the credential check
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the current address is
                ' a local file-system service, no caller has set UseDefaultCredentials, and the
                ' new address is not local. This undoes the automatic switch-on from the
                ' constructor when moving from a local address to a remote one. The check reads
                ' MyBase.Url before the assignment below. Assigning first would compare the new
                ' address with itself, so the switch would never be seen.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase rather than Me, so useDefaultCredentialsSetExplicitly
                    ' stays False. Later address changes are still judged as automatic rather than
                    ' caller-chosen.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows applies here as with Url. Assigning through a base-typed reference changes the
        ''' credentials without marking them as explicitly set.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as a caller's choice, even one that repeats the current
                ' value or sets False. From then on the Url setter no longer clears the
                ' credentials automatically.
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
        
    End Class
    
End Namespace
