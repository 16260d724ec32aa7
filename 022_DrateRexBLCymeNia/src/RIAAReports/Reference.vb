Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAReports
    
    '''<summary>
    '''GetFDActionPlanReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFDActionPlanReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetFDActionPlanReportCompletedEventArgs)
    
    '''<summary>
    '''GetFamilyDevelopmentReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFamilyDevelopmentReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamilyDevelopmentReportCompletedEventArgs)
    
    '''<summary>
    '''GetFamilyMatrixScoreSheetCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFamilyMatrixScoreSheetCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamilyMatrixScoreSheetCompletedEventArgs)
    
    '''<summary>
    '''GetHomeownersByFSCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetHomeownersByFSCompletedEventHandler(ByVal sender As Object, ByVal e As GetHomeownersByFSCompletedEventArgs)
    
    '''<summary>
    '''SetDateReturnedFromVendorCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetDateReturnedFromVendorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<summary>
    '''UpdateApplicantNotificationByFSReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantNotificationByFSReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNotificationByFSReportCompletedEventArgs)
    
    '''<summary>
    '''UpdateApplicantNotificationReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantNotificationReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNotificationReportCompletedEventArgs)
    
    '''<summary>
    '''getAllClientsLabelsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAllClientsLabelsCompletedEventHandler(ByVal sender As Object, ByVal e As getAllClientsLabelsCompletedEventArgs)
    
    '''<summary>
    '''getAppActions2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAppActions2CompletedEventHandler(ByVal sender As Object, ByVal e As getAppActions2CompletedEventArgs)
    
    '''<summary>
    '''getAppActionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAppActionsCompletedEventHandler(ByVal sender As Object, ByVal e As getAppActionsCompletedEventArgs)
    
    '''<summary>
    '''getApplicantBalanceListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantBalanceListCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantBalanceListCompletedEventArgs)
    
    '''<summary>
    '''getApplicantListByReferralCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantListByReferralCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantListByReferralCompletedEventArgs)
    
    '''<summary>
    '''getApplicantListByVendorCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantListByVendorCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantListByVendorCompletedEventArgs)
    
    '''<summary>
    '''getApplicantNotificationByFSReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationByFSReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationByFSReportCompletedEventArgs)
    
    '''<summary>
    '''getApplicantNotificationReportByBatchCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationReportByBatchCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationReportByBatchCompletedEventArgs)
    
    '''<summary>
    '''getApplicantNotificationReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationReportCompletedEventArgs)
    
    '''<summary>
    '''getApplicantProviderListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantProviderListCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantProviderListCompletedEventArgs)
    
    '''<summary>
    '''getApplicantionExceptionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantionExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantionExceptionsCompletedEventArgs)
    
    '''<summary>
    '''getApplicationDateReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicationDateReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationDateReportCompletedEventArgs)
    
    '''<summary>
    '''getApplicationValidationHistoryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicationValidationHistoryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationValidationHistoryReportCompletedEventArgs)
    
    '''<summary>
    '''getBenefitsByPovertyCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBenefitsByPovertyCompletedEventHandler(ByVal sender As Object, ByVal e As getBenefitsByPovertyCompletedEventArgs)
    
    '''<summary>
    '''getBudgetReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBudgetReportCompletedEventHandler(ByVal sender As Object, ByVal e As getBudgetReportCompletedEventArgs)
    
    '''<summary>
    '''getBulkFuelCustomersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBulkFuelCustomersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getBulkFuelCustomersReportCompletedEventArgs)
    
    '''<summary>
    '''getClaimBreakdownReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimBreakdownReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimBreakdownReportCompletedEventArgs)
    
    '''<summary>
    '''getClaimsAgingReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimsAgingReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimsAgingReportCompletedEventArgs)
    
    '''<summary>
    '''getClaimsByDateReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimsByDateReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimsByDateReportCompletedEventArgs)
    
    '''<summary>
    '''getClientProgramsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientProgramsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientProgramsReportCompletedEventArgs)
    
    '''<summary>
    '''getClientUnpaidClaimsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientUnpaidClaimsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientUnpaidClaimsReportCompletedEventArgs)
    
    '''<summary>
    '''getClientsByCountyReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientsByCountyReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsByCountyReportCompletedEventArgs)
    
    '''<summary>
    '''getClientsReceivingACReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientsReceivingACReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsReceivingACReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPCSBGAnnualReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPCSBGAnnualReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPCSBGAnnualReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPClaimsAuditTrailReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPClaimsAuditTrailReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPClaimsAuditTrailReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPCountyClaimsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPCountyClaimsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPCountyClaimsReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPMatrixAuditTrailReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPMatrixAuditTrailReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPMatrixAuditTrailReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPStatsByCountyReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPStatsByCountyReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPStatsByCountyReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTANFSummerReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTANFSummerReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTANFSummerReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTANFWinterReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTANFWinterReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTANFWinterReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTrashBagsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTrashBagsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTrashBagsReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTrashStickersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTrashStickersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTrashStickersReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPWaterProgramReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPWaterProgramSummaryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramSummaryReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPWaterProgramTotalsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramTotalsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramTotalsReportCompletedEventArgs)
    
    '''<summary>
    '''getEDElectricCustomersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDElectricCustomersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDElectricCustomersReportCompletedEventArgs)
    
    '''<summary>
    '''getEDHomeownersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDHomeownersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDHomeownersReportCompletedEventArgs)
    
    '''<summary>
    '''getEDRiskReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDRiskReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDRiskReportCompletedEventArgs)
    
    '''<summary>
    '''getFiscalSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getFiscalSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getFiscalSummaryCompletedEventArgs)
    
    '''<summary>
    '''getFundingBreakdownReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getFundingBreakdownReportCompletedEventHandler(ByVal sender As Object, ByVal e As getFundingBreakdownReportCompletedEventArgs)
    
    '''<summary>
    '''getMarkedPaidDateListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMarkedPaidDateListCompletedEventHandler(ByVal sender As Object, ByVal e As getMarkedPaidDateListCompletedEventArgs)
    
    '''<summary>
    '''getMissingClaimByTypeCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMissingClaimByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As getMissingClaimByTypeCompletedEventArgs)
    
    '''<summary>
    '''getMoratoriumSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMoratoriumSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getMoratoriumSummaryCompletedEventArgs)
    
    '''<summary>
    '''getMoratoriumVendorListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMoratoriumVendorListCompletedEventHandler(ByVal sender As Object, ByVal e As getMoratoriumVendorListCompletedEventArgs)
    
    '''<summary>
    '''getPaymentProcessReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getPaymentProcessReportCompletedEventHandler(ByVal sender As Object, ByVal e As getPaymentProcessReportCompletedEventArgs)
    
    '''<summary>
    '''getPossibleDuplicateClientsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getPossibleDuplicateClientsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getPossibleDuplicateClientsReportCompletedEventArgs)
    
    '''<summary>
    '''getRemotePaymentSummaryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRemotePaymentSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getRemotePaymentSummaryReportCompletedEventArgs)
    
    '''<summary>
    '''getRunMoratoriumCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunMoratoriumCompletedEventHandler(ByVal sender As Object, ByVal e As getRunMoratoriumCompletedEventArgs)
    
    '''<summary>
    '''getRunTransmittals2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunTransmittals2CompletedEventHandler(ByVal sender As Object, ByVal e As getRunTransmittals2CompletedEventArgs)
    
    '''<summary>
    '''getRunTransmittalsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As getRunTransmittalsCompletedEventArgs)
    
    '''<summary>
    '''getSecondaryBenefitCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getSecondaryBenefitCompletedEventHandler(ByVal sender As Object, ByVal e As getSecondaryBenefitCompletedEventArgs)
    
    '''<summary>
    '''getSendToFiscalListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getSendToFiscalListCompletedEventHandler(ByVal sender As Object, ByVal e As getSendToFiscalListCompletedEventArgs)
    
    '''<summary>
    '''getStatewideHouseholdReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatewideHouseholdReportCompletedEventHandler(ByVal sender As Object, ByVal e As getStatewideHouseholdReportCompletedEventArgs)
    
    '''<summary>
    '''getStatisticsReport2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatisticsReport2CompletedEventHandler(ByVal sender As Object, ByVal e As getStatisticsReport2CompletedEventArgs)
    
    '''<summary>
    '''getStatisticsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatisticsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getStatisticsReportCompletedEventArgs)
    
    '''<summary>
    '''getTransPaySummary2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransPaySummary2CompletedEventHandler(ByVal sender As Object, ByVal e As getTransPaySummary2CompletedEventArgs)
    
    '''<summary>
    '''getTransPaySummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransPaySummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getTransPaySummaryCompletedEventArgs)
    
    '''<summary>
    '''getTransSentToFiscalReport2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransSentToFiscalReport2CompletedEventHandler(ByVal sender As Object, ByVal e As getTransSentToFiscalReport2CompletedEventArgs)
    
    '''<summary>
    '''getTransSentToFiscalReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransSentToFiscalReportCompletedEventHandler(ByVal sender As Object, ByVal e As getTransSentToFiscalReportCompletedEventArgs)
    
    '''<summary>
    '''getTransmittalBreakdownDetailCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalBreakdownDetailCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalBreakdownDetailCompletedEventArgs)
    
    '''<summary>
    '''getTransmittalBreakdownSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalBreakdownSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalBreakdownSummaryCompletedEventArgs)
    
End Namespace
