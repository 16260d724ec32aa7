Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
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
