Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP header is read from the member named in this attribute, found by name, so a
        ''' field or property called RIAACredentialsValue must exist on this class and be set before
        ''' the call, or the header is not sent. The action URI and both namespaces must match the
        ''' service contract exactly, or the server will not route or bind the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds the method to serialize by this string, so it must equal the name of
            ' the method carrying the SoapDocumentMethod attribute. The array is written in the
            ' order of that method's parameters, so adding, removing or reordering a parameter
            ' means changing the signature and this array together.
            Dim results() As Object = Me.Invoke("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly})
            ' All parameters are ByVal, so the results array holds only the return value at index
            ' 0. The base64Binary element is decoded into raw bytes, and their layout is left to
            ' the caller.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetAuditQuestions(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin returns at once. The callback runs on a thread-pool thread, not on the
            ' caller's context, and it must call EndGetAuditQuestions to get the bytes or the
            ' error.
            Return Me.BeginInvoke("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly}, callback, asyncState)
        End Function
        
        Public Function EndGetAuditQuestions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke blocks until the call finishes and rethrows any fault or transport error
            ' from it. It must receive the IAsyncResult returned by the matching Begin call on
            ' this same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetAuditQuestionsAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean)
            ' Passing Nothing as userState lets several such calls be pending at once, but their
            ' completions cannot be told apart by state.
            Me.GetAuditQuestionsAsync(AgencyKey, IsState, ActiveOnly, Nothing)
        End Sub
        
        Public Overloads Sub GetAuditQuestionsAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept for later ones.
            ' If two threads race here, both assign a delegate to the same method, so either value
            ' works.
            If (Me.GetAuditQuestionsOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionsOperationCompleted = AddressOf Me.OnGetAuditQuestionsOperationCompleted
            End If
            ' The completion delegate is posted back through the synchronization context captured
            ' when the call starts, so handlers run on the caller's thread, such as a UI thread,
            ' when one exists. A non-Nothing userState must be unique among calls still pending on
            ' this instance; reusing one throws before anything is sent.
            Me.InvokeAsync("GetAuditQuestions", New Object() {AgencyKey, IsState, ActiveOnly}, Me.GetAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionsOperationCompleted(ByVal arg As Object)
            ' The compiler creates a backing field for each event, named after the event with an
            ' Event suffix. Checking it first skips the cast and the allocation of event args when
            ' nobody is subscribed.
            If (Not (Me.GetAuditQuestionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes InvokeCompletedEventArgs, so this cast holds for every
                ' callback it routes here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionsCompleted(Me, New GetAuditQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal wrapped style, each parameter name becomes the XML element name inside the
        ''' request wrapper. Renaming QuestionText or ListOrder here changes what goes on the wire,
        ''' and the service would likely no longer bind that value to its own parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer) As Integer
            Dim results() As Object = Me.Invoke("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder})
            ' The Integer comes straight from the service response. Its meaning is set by the
            ' service, not by this class.
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginAddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder}, callback, asyncState)
        End Function
        
        Public Function EndAddAuditQuestions(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub AddAuditQuestionsAsync(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            Me.AddAuditQuestionsAsync(QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub AddAuditQuestionsAsync(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.AddAuditQuestionsOperationCompleted Is Nothing) Then
                Me.AddAuditQuestionsOperationCompleted = AddressOf Me.OnAddAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("AddAuditQuestions", New Object() {QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder}, Me.AddAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAuditQuestionsCompleted(Me, New AddAuditQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            ' No result is returned, so success is shown only by the absence of an exception. A
            ' server fault surfaces here as a SoapException.
            Me.Invoke("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder})
        End Sub
        
        Public Function BeginUpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder}, callback, asyncState)
        End Function
        
        Public Sub EndUpdAuditQuestions(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still needed for a call with no result, because it is where a failed
            ' call throws.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
            Me.UpdAuditQuestionsAsync(QuestionKey, QuestionText, StateOnly, IsActive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.UpdAuditQuestionsOperationCompleted Is Nothing) Then
                Me.UpdAuditQuestionsOperationCompleted = AddressOf Me.OnUpdAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("UpdAuditQuestions", New Object() {QuestionKey, QuestionText, StateOnly, IsActive, ListOrder}, Me.UpdAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs is enough.
                ' Handlers have to check Error and Cancelled themselves, because nothing else
                ' marks a failed call.
                RaiseEvent UpdAuditQuestionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DelAuditQuestions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DelAuditQuestions(ByVal QuestionKey As Integer)
            ' Like the update, this call reports failure only by throwing. Nothing in the response
            ' confirms that a row existed.
            Me.Invoke("DelAuditQuestions", New Object() {QuestionKey})
        End Sub
        
        Public Function BeginDelAuditQuestions(ByVal QuestionKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelAuditQuestions", New Object() {QuestionKey}, callback, asyncState)
        End Function
        
        Public Sub EndDelAuditQuestions(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub DelAuditQuestionsAsync(ByVal QuestionKey As Integer)
            Me.DelAuditQuestionsAsync(QuestionKey, Nothing)
        End Sub
        
        Public Overloads Sub DelAuditQuestionsAsync(ByVal QuestionKey As Integer, ByVal userState As Object)
            If (Me.DelAuditQuestionsOperationCompleted Is Nothing) Then
                Me.DelAuditQuestionsOperationCompleted = AddressOf Me.OnDelAuditQuestionsOperationCompleted
            End If
            Me.InvokeAsync("DelAuditQuestions", New Object() {QuestionKey}, Me.DelAuditQuestionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelAuditQuestionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DelAuditQuestionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The delete has no result, so Error is the only sign of failure the handler gets.
                RaiseEvent DelAuditQuestionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same argument shape and byte array result as GetAuditQuestions, but sent to a
            ' different operation. Swapping the two method names still compiles and returns the
            ' other data set.
            Dim results() As Object = Me.Invoke("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetAuditQuestionAnswers(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly}, callback, asyncState)
        End Function
        
        Public Function EndGetAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetAuditQuestionAnswersAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean)
            Me.GetAuditQuestionAnswersAsync(AgencyKey, IsState, ActiveOnly, Nothing)
        End Sub
        
        Public Overloads Sub GetAuditQuestionAnswersAsync(ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal ActiveOnly As Boolean, ByVal userState As Object)
            If (Me.GetAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.GetAuditQuestionAnswersOperationCompleted = AddressOf Me.OnGetAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("GetAuditQuestionAnswers", New Object() {AgencyKey, IsState, ActiveOnly}, Me.GetAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuditQuestionAnswersCompleted(Me, New GetAuditQuestionAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer) As Integer
            ' The answer is tied to QuestionKey. The update and delete calls take
            ' QuestionAnswerKey instead, a different key.
            Dim results() As Object = Me.Invoke("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginAddAuditQuestionAnswers(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder}, callback, asyncState)
        End Function
        
        Public Function EndAddAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub AddAuditQuestionAnswersAsync(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            Me.AddAuditQuestionAnswersAsync(QuestionKey, Answer, IsPositive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub AddAuditQuestionAnswersAsync(ByVal QuestionKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.AddAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.AddAuditQuestionAnswersOperationCompleted = AddressOf Me.OnAddAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("AddAuditQuestionAnswers", New Object() {QuestionKey, Answer, IsPositive, ListOrder}, Me.AddAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAuditQuestionAnswersCompleted(Me, New AddAuditQuestionAnswersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Attribute order has no effect. This method still sends the credentials header like the
        ''' rest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub UpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            ' QuestionAnswerKey identifies the answer itself, not its parent question.
            Me.Invoke("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder})
        End Sub
        
        Public Function BeginUpdAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder}, callback, asyncState)
        End Function
        
        Public Sub EndUpdAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer)
            Me.UpdAuditQuestionAnswersAsync(QuestionAnswerKey, Answer, IsPositive, ListOrder, Nothing)
        End Sub
        
        Public Overloads Sub UpdAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal Answer As String, ByVal IsPositive As Boolean, ByVal ListOrder As Integer, ByVal userState As Object)
            If (Me.UpdAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.UpdAuditQuestionAnswersOperationCompleted = AddressOf Me.OnUpdAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("UpdAuditQuestionAnswers", New Object() {QuestionAnswerKey, Answer, IsPositive, ListOrder}, Me.UpdAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdAuditQuestionAnswersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DelAuditQuestionAnswers", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer)
            ' Takes the answer key, like UpdAuditQuestionAnswers, not the question key used by
            ' DelAuditQuestions.
            Me.Invoke("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey})
        End Sub
        
        Public Function BeginDelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey}, callback, asyncState)
        End Function
        
        Public Sub EndDelAuditQuestionAnswers(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub DelAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer)
            Me.DelAuditQuestionAnswersAsync(QuestionAnswerKey, Nothing)
        End Sub
        
        Public Overloads Sub DelAuditQuestionAnswersAsync(ByVal QuestionAnswerKey As Integer, ByVal userState As Object)
            If (Me.DelAuditQuestionAnswersOperationCompleted Is Nothing) Then
                Me.DelAuditQuestionAnswersOperationCompleted = AddressOf Me.OnDelAuditQuestionAnswersOperationCompleted
            End If
            Me.InvokeAsync("DelAuditQuestionAnswers", New Object() {QuestionAnswerKey}, Me.DelAuditQuestionAnswersOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelAuditQuestionAnswersOperationCompleted(ByVal arg As Object)
            If (Not (Me.DelAuditQuestionAnswersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DelAuditQuestionAnswersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationsMonitored", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ProgramYear comes before AgencyKey here, the reverse of GetApplicationStats. Both
            ' are Integer, so swapping the arguments compiles and sends the wrong values without
            ' any error.
            Dim results() As Object = Me.Invoke("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetApplicationsMonitored(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order of the values sent must follow the synchronous method's parameters,
            ' ProgramYear first, even though the Begin signature adds callback and state after
            ' them.
            Return Me.BeginInvoke("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState}, callback, asyncState)
        End Function
        
        Public Function EndGetApplicationsMonitored(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetApplicationsMonitoredAsync(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean)
            Me.GetApplicationsMonitoredAsync(ProgramYear, AgencyKey, IsState, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicationsMonitoredAsync(ByVal ProgramYear As Integer, ByVal AgencyKey As Integer, ByVal IsState As Boolean, ByVal userState As Object)
            If (Me.GetApplicationsMonitoredOperationCompleted Is Nothing) Then
                Me.GetApplicationsMonitoredOperationCompleted = AddressOf Me.OnGetApplicationsMonitoredOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationsMonitored", New Object() {ProgramYear, AgencyKey, IsState}, Me.GetApplicationsMonitoredOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationsMonitoredOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicationsMonitoredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationsMonitoredCompleted(Me, New GetApplicationsMonitoredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationStats", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AgencyKey comes first here, unlike GetApplicationsMonitored, where ProgramYear
            ' leads.
            Dim results() As Object = Me.Invoke("GetApplicationStats", New Object() {AgencyKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetApplicationStats(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationStats", New Object() {AgencyKey, ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndGetApplicationStats(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetApplicationStatsAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            Me.GetApplicationStatsAsync(AgencyKey, ProgramYear, Nothing)
        End Sub
        
    End Class
    
End Namespace
