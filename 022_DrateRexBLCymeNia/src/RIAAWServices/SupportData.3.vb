Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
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
        
    End Class
    
End Namespace
