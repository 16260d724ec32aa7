Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EVDELINReports
    
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

		''' <summary>
		''' Each completion event is declared with its own handler delegate type, so a subscriber
		''' must match that delegate's signature. Renaming an event or its delegate breaks existing
		''' handlers.
		''' </summary>
		Public Event getUnobligatedBalanceReportCompleted As getUnobligatedBalanceReportCompletedEventHandler

		Public Event getAppActionsCompleted As getAppActionsCompletedEventHandler

		Public Event getAppActions2Completed As getAppActions2CompletedEventHandler

		Public Event getEAPTrashBagsReportCompleted As getEAPTrashBagsReportCompletedEventHandler

		Public Event getEAPTrashStickersReportCompleted As getEAPTrashStickersReportCompletedEventHandler

		Public Event getEAPWaterProgramReportCompleted As getEAPWaterProgramReportCompletedEventHandler

		Public Event getEAPWaterProgramSummaryReportCompleted As getEAPWaterProgramSummaryReportCompletedEventHandler

		Public Event getEAPWaterProgramTotalsReportCompleted As getEAPWaterProgramTotalsReportCompletedEventHandler

		Public Event getApplicantionExceptionsCompleted As getApplicantionExceptionsCompletedEventHandler

		Public Event getApplicationValidationHistoryReportCompleted As getApplicationValidationHistoryReportCompletedEventHandler

		Public Event getEDRiskReportCompleted As getEDRiskReportCompletedEventHandler

		Public Event getEDElectricCustomersReportCompleted As getEDElectricCustomersReportCompletedEventHandler

		Public Event getEDHomeownersReportCompleted As getEDHomeownersReportCompletedEventHandler

		Public Event getClientsByCountyReportCompleted As getClientsByCountyReportCompletedEventHandler

		Public Event getClientsReceivingACReportCompleted As getClientsReceivingACReportCompletedEventHandler

		Public Event getPossibleDuplicateClientsReportCompleted As getPossibleDuplicateClientsReportCompletedEventHandler

		Public Event getAllClientsLabelsCompleted As getAllClientsLabelsCompletedEventHandler

		Public Event getStatisticsReportCompleted As getStatisticsReportCompletedEventHandler

		Public Event getStatisticsReport2Completed As getStatisticsReport2CompletedEventHandler

		Public Event getClientProgramsReportCompleted As getClientProgramsReportCompletedEventHandler

		Public Event GetHomeownersByFSCompleted As GetHomeownersByFSCompletedEventHandler

		Public Event GetFamilyDevelopmentReportCompleted As GetFamilyDevelopmentReportCompletedEventHandler

		Public Event GetFamilyMatrixScoreSheetCompleted As GetFamilyMatrixScoreSheetCompletedEventHandler

		Public Event GetFDActionPlanReportCompleted As GetFDActionPlanReportCompletedEventHandler

		Public Event getRunMoratoriumCompleted As getRunMoratoriumCompletedEventHandler

		Public Event getMoratoriumSummaryCompleted As getMoratoriumSummaryCompletedEventHandler

		Public Event getMoratoriumVendorListCompleted As getMoratoriumVendorListCompletedEventHandler

		Public Event getRunTransmittalsCompleted As getRunTransmittalsCompletedEventHandler

		Public Event getRunTransmittals2Completed As getRunTransmittals2CompletedEventHandler

		Public Event getTransmittalReportByTransNumberCompleted As getTransmittalReportByTransNumberCompletedEventHandler

		Public Event getTransmittalSummaryCompleted As getTransmittalSummaryCompletedEventHandler

		Public Event getFiscalSummaryCompleted As getFiscalSummaryCompletedEventHandler

		Public Event getTransmittalBreakdownSummaryCompleted As getTransmittalBreakdownSummaryCompletedEventHandler

		Public Event getTransmittalBreakdownDetailCompleted As getTransmittalBreakdownDetailCompletedEventHandler

		Public Event getUnpaidTransmittalsCompleted As getUnpaidTransmittalsCompletedEventHandler

		Public Event getTransmittalsByCountyCompleted As getTransmittalsByCountyCompletedEventHandler

		Public Event getTransmittalEDIResponseLookupCompleted As getTransmittalEDIResponseLookupCompletedEventHandler

		Public Event getSendToFiscalListCompleted As getSendToFiscalListCompletedEventHandler

		Public Event getVendorMarkedPaidListCompleted As getVendorMarkedPaidListCompletedEventHandler

		Public Event getVendorMarkedPaidList2Completed As getVendorMarkedPaidList2CompletedEventHandler

		Public Event getMarkedPaidDateListCompleted As getMarkedPaidDateListCompletedEventHandler

		Public Event setTransSentToFiscalCompleted As setTransSentToFiscalCompletedEventHandler

		Public Event SetDateReturnedFromVendorCompleted As SetDateReturnedFromVendorCompletedEventHandler

		Public Event setTransDatePaidCompleted As setTransDatePaidCompletedEventHandler

		Public Event setTransDatePaid2Completed As setTransDatePaid2CompletedEventHandler

		Public Event getTransSentToFiscalReportCompleted As getTransSentToFiscalReportCompletedEventHandler

		Public Event getTransSentToFiscalReport2Completed As getTransSentToFiscalReport2CompletedEventHandler

		Public Event getTransPaySummaryCompleted As getTransPaySummaryCompletedEventHandler

		Public Event getTransPaySummary2Completed As getTransPaySummary2CompletedEventHandler

		Public Event getEAPCountyClaimsReportCompleted As getEAPCountyClaimsReportCompletedEventHandler

		Public Event getWeeklyCallInReportCompleted As getWeeklyCallInReportCompletedEventHandler

		Public Event getWeeklyPerformanceReportCompleted As getWeeklyPerformanceReportCompletedEventHandler

		Public Event getEAPTANFWinterReportCompleted As getEAPTANFWinterReportCompletedEventHandler

		Public Event getEAPTANFSummerReportCompleted As getEAPTANFSummerReportCompletedEventHandler

		Public Event getBudgetReportCompleted As getBudgetReportCompletedEventHandler

		Public Event getFundingBreakdownReportCompleted As getFundingBreakdownReportCompletedEventHandler

		Public Event getEAPCSBGAnnualReportCompleted As getEAPCSBGAnnualReportCompletedEventHandler

		Public Event getEAPStatsByCountyReportCompleted As getEAPStatsByCountyReportCompletedEventHandler

		''' <summary>
		''' The header value is read from the member named RIAACredentialsValue on this instance
		''' at call time, so it must be assigned before calling. The SOAPAction and both namespaces
		''' must match the service description exactly, or the service will not recognise the
		''' request. With the literal, wrapped style, each parameter name becomes a child element
		''' name inside a getVendorList element, so renaming a parameter changes the message on the
		''' wire even though callers still compile.
		''' </summary>
		<System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
		 System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function getVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
			' Invoke blocks until the response arrives. A SOAP fault from the service is thrown
			' here as an exception rather than returned. The values in the array are serialized in
			' order, so their order must match the parameter order in the method signature above.
			' Adding, removing or reordering parameters without regenerating against the service
			' breaks the request.
			Dim results() As Object = Me.Invoke("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber})
			' The first result is the decoded base64Binary response element. If it is Nothing,
			' CType returns Nothing instead of throwing, so callers must handle a Nothing array as
			' well as an empty one.
			Return CType(results(0),Byte())
		End Function

    End Class

End Namespace
