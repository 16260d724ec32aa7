Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DrateRex.BL.CymeNia.RIAAWServices

Namespace RIAAWServices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SupportDataSoap", [Namespace]:="http://tempuri.org/RIAAWService/SupportData")>  _
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the credentials for this instance. It is Nothing until RIAACredentialsValue is
        ''' assigned, and no constructor sets it.
        ''' </summary>
        Private rIAACredentialsValueField As RIAACredentials
        
        ''' <summary>
        ''' One completion callback per service operation, named after the operation. None is
        ''' assigned in the constructor, so each is Nothing until set, and code that uses one must
        ''' allow for that.
        ''' </summary>
        Private SampleDataCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetADMSUserAuthTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClaimsDataFromTransmittalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetDrawKeyForTransmittalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NotificationsInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncompleteApplicationNotificationInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnsubscribeFromNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FamilyDevelopmentSupportingDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFDActionPlanOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFDMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFDMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMatrixAssessmentListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActionPlanListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteActionPlanNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteActionPlanGoalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveActionPlanOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveActionPlanGoalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveActionPlanNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActionPlanOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActionPlanNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActionPlanGoalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDocumentTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDocumentTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CopyDocumentTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDocumentTypeEntityTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDocumentTypeEntityTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEntityTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSupportedEntityTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDocumentListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDocumentEntitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDocumentEntitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetValueFromSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDMSSettingsLineItemDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserSystemVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUserSystemVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecurityRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyEAPVendorSponsoredProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAgencyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAgencyLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyCountiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyActionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAgencyActionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMasterFundingProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetObligatedFundsByFundingProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentBudgetAmountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyFundPrograms2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAFPFiscalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAFPFiscal2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveFiscalDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFiscalCountyBudgetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveFiscalCountyBudgetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getZipCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTaxRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProgramYearsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCalculationMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMasterVendorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMasterVendorDatePullOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBlankApplicationDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveSSNViewingInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationExceptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddApplicationExceptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIneligibleClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveIneligibleClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteIneligibleClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreviousSummerFillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreviousAirConditionerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreviousAirConditioner2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreviousClaimAccountNmbrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreviousClaimAccountNmbr2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHBySSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMembersBySSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SSNOnRestrictedListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByDemographicsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByDemographics2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByMembersSSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationByHOHOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCountiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMatrixOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFuelMatrixOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPovertyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRestrictedSSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveRestrictedSSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveRestrictedSSNFromListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunNotifyLtrUtilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SavePovertyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFundClaimTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveFundClaimTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAgencyClaimTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAgencyClaimTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMessagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRIAALicenseDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveTransmittalClaimUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetractTransmittalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQualifiedClaimsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChkBatchClaimIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChkPreviousParticipationVendorSponsoredProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateBatchClaimsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBatchClaimsByBatchIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendorSponsoredProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendAMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendAMessage2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorCriteriaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorSessionListofApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorSessionListofTransmittalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorSessionSummaryLetterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PullSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMonitorInterviewQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveMonitorInterviewQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuditQuestionCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuditQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAuditQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdAuditQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DelAuditQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuditQuestionAnswersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAuditQuestionAnswersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdAuditQuestionAnswersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DelAuditQuestionAnswersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationsMonitoredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PullApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PullMultiApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnPullApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuditQuestionsAnsweredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdQuestionsAnsweredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdApplicationCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCountyLocationStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEAPFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEAPAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdEAPAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means default credentials were switched on only because the address was local, and
        ''' a Url change may reset them. True means the Url setter leaves UseDefaultCredentials
        ''' alone. It starts False and is decided in the constructor.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' After construction, Url is the configured address. UseDefaultCredentials is True only if
        ''' that address is a local file-system service. The explicit flag records whether later Url
        ''' changes may still undo that.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The address comes from the application settings. Assigning through Me.Url rather
            ' than MyBase.Url runs the shadowing setter. At that point the explicit flag is still
            ' False, so the setter's outcome depends only on the base class's starting Url and the
            ' new value.
            Me.Url = My.MySettings.Default.CymeNia_RIAAWServices_SupportData
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' A local file-system address turns default credentials on automatically.
                Me.UseDefaultCredentials = true
                ' The flag stays False so that moving later to a non-local address through Url
                ' switches those automatic default credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the flag is marked explicit even though nothing was
                ' assigned. Later Url changes then never switch default credentials off.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The value is stored as given, with no checks, and is read back unchanged. Assign it
        ''' before making calls that need the user's credentials. Because the property lives on the
        ''' instance, an instance shared between users carries whichever credentials were set last.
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
        ''' Shadows hides the base member rather than overriding it. Code that reaches this instance
        ''' through a SoapHttpClientProtocol or WebClientProtocol reference sets the base Url
        ''' directly and skips the credential handling below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The check reads the old MyBase.Url, so it must run before the assignment below.
                ' Default credentials are dropped only when moving from a local file-system
                ' address to a non-local one, and only if nobody set UseDefaultCredentials
                ' explicitly. Any other change of address leaves the credential setting as it is.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows: assigning through a base-class reference changes the setting without
        ''' marking it explicit. A later Url change from local to non-local could then still switch
        ''' it off.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, including False and setting the value it
                ' already had. After that, the Url setter never changes default credentials for
                ' this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completion events for the matching operations. Each uses its own handler type, so a
        ''' handler written for one operation cannot be attached to another.
        ''' </summary>
        Public Event SampleDataCallCompleted As SampleDataCallCompletedEventHandler
        
        Public Event SetADMSUserAuthTokenCompleted As SetADMSUserAuthTokenCompletedEventHandler
        
        Public Event GetClaimsDataFromTransmittalsCompleted As GetClaimsDataFromTransmittalsCompletedEventHandler
        
        Public Event SetDrawKeyForTransmittalCompleted As SetDrawKeyForTransmittalCompletedEventHandler
        
    End Class
    
End Namespace
