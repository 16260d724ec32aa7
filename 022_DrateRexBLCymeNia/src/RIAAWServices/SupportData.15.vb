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
        
    End Class
    
End Namespace
