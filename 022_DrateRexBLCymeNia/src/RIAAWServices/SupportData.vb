Option Strict On
Option Explicit On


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
    End Class
    
End Namespace
