Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    ''' <summary>
    ''' Each delegate here is the handler signature for the completion of one asynchronous
    ''' web-service call. The sender comes in untyped as Object, and e is typed to that call's own
    ''' event-args class, so a handler reads the lookup's outcome through e rather than through a
    ''' return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getVendorCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getRestrictedSSNCompletedEventHandler(ByVal sender As Object, ByVal e As getRestrictedSSNCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getUserCompletedEventHandler(ByVal sender As Object, ByVal e As getUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getClientSearchCompletedEventHandler(ByVal sender As Object, ByVal e As getClientSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getCodesCompletedEventHandler(ByVal sender As Object, ByVal e As getCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As getMessagesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getSecurityRolesCompletedEventHandler(ByVal sender As Object, ByVal e As getSecurityRolesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getTaxRatesCompletedEventHandler(ByVal sender As Object, ByVal e As getTaxRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getCountiesCompletedEventHandler(ByVal sender As Object, ByVal e As getCountiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getZipCodesCompletedEventHandler(ByVal sender As Object, ByVal e As getZipCodesCompletedEventArgs)
    
    ''' <summary>
    ''' Master funding programs and fund programs are separate lookups with separate args types.
    ''' Data from one completion is not delivered through the other's handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMasterFundingProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getMasterFundingProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getFundProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getCalculationMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As getCalculationMethodsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFuelMatrixCompletedEventHandler(ByVal sender As Object, ByVal e As getFuelMatrixCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getProgramYearsCompletedEventHandler(ByVal sender As Object, ByVal e As getProgramYearsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMatrixCompletedEventHandler(ByVal sender As Object, ByVal e As getMatrixCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyEAPVendorSponsoredProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyEAPVendorSponsoredProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyFundProgramsCompletedEventArgs)
    
    ''' <summary>
    ''' getAgencyFundPrograms2 has its own delegate and args type, distinct from
    ''' getAgencyFundPrograms. A handler declared with one args type does not match the other
    ''' delegate, so the two completions have to be wired separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyFundPrograms2CompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyFundPrograms2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyLocationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyCountiesCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyCountiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFundClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getFundClaimTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyClaimTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorCriteriaCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorCriteriaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionCompletedEventArgs)
    
    ''' <summary>
    ''' The list of applications and the list of transmittals for a monitor session each complete
    ''' through their own delegate. A page that needs both has to handle two separate completions,
    ''' which may arrive in either order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionListofApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionListofApplicationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionListofTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionListofTransmittalsCompletedEventArgs)
    
    ''' <summary>
    ''' The summary letter completes independently of the session lookup above, so its handler
    ''' cannot assume the session data has already arrived.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionSummaryLetterCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionSummaryLetterCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorInterviewQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorInterviewQuestionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getPovertyCompletedEventHandler(ByVal sender As Object, ByVal e As getPovertyCompletedEventArgs)
    
    ''' <summary>
    ''' The county budget completion is typed separately from the counties lookup, so one handler
    ''' cannot serve both without a looser parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFiscalCountyBudgetCompletedEventHandler(ByVal sender As Object, ByVal e As getFiscalCountyBudgetCompletedEventArgs)
    
End Namespace
