' Exposes a remote SOAP service for claims, draws, awards and line items as ordinary .NET methods,
' with every request and reply carried as document/literal XML. Each remote operation appears in
' four forms that all name the same operation: a blocking call through Invoke, a Begin/End pair
' built on IAsyncResult, and an event-based *Async method whose completion handler raises a
' matching *Completed event. Every operation except TestResponse takes an AuthorizationToken as
' its first argument, and AuthorizeUser is the one operation that returns a token. The class's
' shared state is one lazily created completion delegate per operation, plus a flag that ties the
' constructor, Url and UseDefaultCredentials together so that local default credentials are
' dropped when the endpoint moves to a non-local host.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ADMS.Claims
    
    ''' <summary>
    ''' The binding attribute supplies the binding name and XML namespace that the SOAP method
    ''' attributes below refer to, and DebuggerStepThrough makes the debugger step over these
    ''' members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RIAA Claims Processing ServiceSoap", [Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Public Class RIAAClaimsProcessingService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for TestResponseAsync; it stays Nothing until the first async call
        ''' and is then reused, so one delegate instance serves every later call of that operation.
        ''' </summary>
        Private TestResponseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other *OperationCompleted fields, this is set on first use by
        ''' VerifyApplicationAuthorizationAsync and passed to InvokeAsync so the result comes back
        ''' through OnVerifyApplicationAuthorizationOperationCompleted.
        ''' </summary>
        Private VerifyApplicationAuthorizationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthorizeUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDrawOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveClaim and SubmitClaim each keep their own delegate even though they share argument
        ''' and result types, so their completions raise different events.
        ''' </summary>
        Private SaveClaimOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RetractTransmittal returns no value, but it still needs this delegate so its completion,
        ''' error or cancellation reaches RetractTransmittalCompleted.
        ''' </summary>
        Private RetractTransmittalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SubmitClaimOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAwardInfoForRIAAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAwardListForRIAAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAvailableRiaaEapAwardsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLineItemsAndBudgetDetailsForRIAAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLineItemsByProgramKeyForRIAAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLineItemByProgramLineItemKeyForRIAAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials or the starting URL was judged
        ''' non-local; while it is False, the Url setter may turn default credentials off by itself.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets up the default endpoint and decides whether default credentials are switched on
        ''' automatically or left to the caller.
        ''' </summary>
        Public Sub New()
            ' The base SoapHttpClientProtocol must be built first, because the next line goes
            ' through the shadowed Url setter, and that setter reads MyBase.Url.
            MyBase.New
            ' This assignment runs the Url setter below while MyBase.Url is still Nothing, so
            ' IsLocalFileSystemWebService returns False for the old value and the setter leaves
            ' credentials unchanged.
            Me.Url = "http://localhost/ADMSDataService/Claims/RIAA/default.asmx"
            ' The default address names localhost with no explicit port, so Uri.Port is the HTTP
            ' default 80; since 80 is under 1024 the check returns False and control goes to the
            ' Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Runs only for a localhost URL on a port of 1024 or above; it writes through the
                ' shadowed property, which also sets the flag to True, so the next line is needed
                ' to put it back to False.
                Me.UseDefaultCredentials = true
                ' Leaving the flag False marks these credentials as chosen automatically, which
                ' lets the Url setter withdraw them later if the endpoint moves away from the
                ' local host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting URL no automatic credential choice was made, so the
                ' flag is set as if the caller had chosen, and later Url changes never touch
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also undo credentials that the
        ''' constructor switched on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class, so what it returns is always the address the
                ' SOAP calls will use.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, credentials were not
                ' set explicitly, and the new value is not local. For example, moving from a
                ' localhost address on port 8080 (local, since 8080 is 1024 or above) to another
                ' host turns default credentials off, while moving between two such localhost
                ' addresses keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly rather than through the shadowed property, so
                    ' the flag stays False and the credentials still count as automatically
                    ' managed.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the credential check, because the check
                ' needs the old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller is recorded as an explicit
        ''' choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is passed to the base class before the flag is set; both happen on
                ' every assignment, including setting the same value again.
                MyBase.UseDefaultCredentials = value
                ' Once this is True, no later Url change alters the caller's credential choice.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each *Completed event is raised only for calls started through the matching *Async
        ''' method; the blocking and Begin/End forms never raise these events.
        ''' </summary>
        Public Event TestResponseCompleted As TestResponseCompletedEventHandler
        
        Public Event VerifyApplicationAuthorizationCompleted As VerifyApplicationAuthorizationCompletedEventHandler
        
        Public Event AuthorizeUserCompleted As AuthorizeUserCompletedEventHandler
        
        Public Event GetDrawCompleted As GetDrawCompletedEventHandler
        
        Public Event SaveClaimCompleted As SaveClaimCompletedEventHandler
        
        ''' <summary>
        ''' Declared with its own handler type, but its completion handler raises it with plain
        ''' AsyncCompletedEventArgs because the operation returns no data.
        ''' </summary>
        Public Event RetractTransmittalCompleted As RetractTransmittalCompletedEventHandler
        
        Public Event SubmitClaimCompleted As SubmitClaimCompletedEventHandler
        
        Public Event GetAwardInfoForRIAACompleted As GetAwardInfoForRIAACompletedEventHandler
        
        Public Event GetAwardListForRIAACompleted As GetAwardListForRIAACompletedEventHandler
        
        Public Event GetAvailableRiaaEapAwardsCompleted As GetAvailableRiaaEapAwardsCompletedEventHandler
        
        Public Event GetLineItemsAndBudgetDetailsForRIAACompleted As GetLineItemsAndBudgetDetailsForRIAACompletedEventHandler
        
        Public Event GetLineItemsByProgramKeyForRIAACompleted As GetLineItemsByProgramKeyForRIAACompletedEventHandler
        
        Public Event GetLineItemByProgramLineItemKeyForRIAACompleted As GetLineItemByProgramLineItemKeyForRIAACompletedEventHandler
        
        ''' <summary>
        ''' The action URI, request and response namespaces and the wrapped literal style set the
        ''' XML that is sent; the method name string passed to Invoke must match the .NET method so
        ''' the base class finds this attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/TestResponse", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestResponse() As <System.Xml.Serialization.XmlElementAttribute("Response", IsNullable:=true)> String
            ' New Object(-1) {} is a zero-length array, because the operation takes no parameters;
            ' Invoke serializes the call, sends it to Url and blocks until the reply is parsed.
            Dim results() As Object = Me.Invoke("TestResponse", New Object(-1) {})
            ' The reply element is declared nullable, so results(0) can be Nothing and this method
            ' then returns Nothing instead of throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; the callback runs when the reply arrives, and
        ''' asyncState is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginTestResponse(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestResponse", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginTestResponse; it waits if the call has not
        ''' finished, and any error from the call surfaces here instead of in Begin.
        ''' </summary>
        Public Function EndTestResponse(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the deserialized out values in the same order as the synchronous
            ' form, so element 0 is the response string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as the user state means this call cannot be told apart from other calls
        ''' with no state when CancelAsync is used or results are matched.
        ''' </summary>
        Public Overloads Sub TestResponseAsync()
            Me.TestResponseAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels with the call and comes back in the event args, so it is what lets
        ''' callers match a completion to its request or cancel it.
        ''' </summary>
        Public Overloads Sub TestResponseAsync(ByVal userState As Object)
            ' The delegate is built only once per proxy instance; later calls reuse it.
            If (Me.TestResponseOperationCompleted Is Nothing) Then
                Me.TestResponseOperationCompleted = AddressOf Me.OnTestResponseOperationCompleted
            End If
            ' InvokeAsync returns at once; the reply or error is delivered later to
            ' OnTestResponseOperationCompleted through the delegate.
            Me.InvokeAsync("TestResponse", New Object(-1) {}, Me.TestResponseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class and converts them into the
        ''' event args type of this operation.
        ''' </summary>
        Private Sub OnTestResponseOperationCompleted(ByVal arg As Object)
            ' TestResponseCompletedEvent is the event's backing delegate, so with no subscribers
            ' nothing is cast or allocated and the result is simply dropped.
            If (Not (Me.TestResponseCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast holds
                ' for every completion, whether it succeeded, failed or was cancelled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all forwarded, so failures reach the
                ' handler through the args instead of being thrown.
                RaiseEvent TestResponseCompleted(Me, New TestResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations; only the action URI and the
        ''' Authorized result element differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/VerifyApplicationAuthorization", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyApplicationAuthorization(ByVal Token As AuthorizationToken) As <System.Xml.Serialization.XmlElementAttribute("Authorized")> Boolean
            ' The token is the single element of the argument array; Invoke maps arguments to
            ' message parts by position, so the order here must follow the method's parameter
            ' list.
            Dim results() As Object = Me.Invoke("VerifyApplicationAuthorization", New Object() {Token})
            ' CType of Nothing to Boolean yields False, so a missing reply value reads as not
            ' authorized instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginVerifyApplicationAuthorization(ByVal Token As AuthorizationToken, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VerifyApplicationAuthorization", New Object() {Token}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginVerifyApplicationAuthorization and returns the same Boolean the blocking
        ''' call would, with the same False result for a missing value.
        ''' </summary>
        Public Function EndVerifyApplicationAuthorization(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VerifyApplicationAuthorizationAsync(ByVal Token As AuthorizationToken)
            Me.VerifyApplicationAuthorizationAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as TestResponseAsync, with the token added to the
        ''' argument array.
        ''' </summary>
        Public Overloads Sub VerifyApplicationAuthorizationAsync(ByVal Token As AuthorizationToken, ByVal userState As Object)
            If (Me.VerifyApplicationAuthorizationOperationCompleted Is Nothing) Then
                Me.VerifyApplicationAuthorizationOperationCompleted = AddressOf Me.OnVerifyApplicationAuthorizationOperationCompleted
            End If
            Me.InvokeAsync("VerifyApplicationAuthorization", New Object() {Token}, Me.VerifyApplicationAuthorizationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to VerifyApplicationAuthorizationCompleted only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnVerifyApplicationAuthorizationOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifyApplicationAuthorizationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyApplicationAuthorizationCompleted(Me, New VerifyApplicationAuthorizationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is mapped from the AuthorizedToken element, so the token returned is a new
        ''' deserialized object, separate from the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/AuthorizeUser", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthorizeUser(ByVal Token As AuthorizationToken, ByVal Login As String, ByVal Password As String) As <System.Xml.Serialization.XmlElementAttribute("AuthorizedToken")> AuthorizationToken
            ' Token, Login and Password go into the request body in this order, matching the
            ' parameter order that the SOAP binding serializes.
            Dim results() As Object = Me.Invoke("AuthorizeUser", New Object() {Token, Login, Password})
            ' The returned token is what the caller would then pass as the Token argument of the
            ' other operations; a reply without the element gives Nothing.
            Return CType(results(0),AuthorizationToken)
        End Function
        
        Public Function BeginAuthorizeUser(ByVal Token As AuthorizationToken, ByVal Login As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuthorizeUser", New Object() {Token, Login, Password}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the token from a call started by BeginAuthorizeUser; errors from the call are
        ''' thrown here.
        ''' </summary>
        Public Function EndAuthorizeUser(ByVal asyncResult As System.IAsyncResult) As AuthorizationToken
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AuthorizationToken)
        End Function
        
        Public Overloads Sub AuthorizeUserAsync(ByVal Token As AuthorizationToken, ByVal Login As String, ByVal Password As String)
            Me.AuthorizeUserAsync(Token, Login, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Login and password are held in the argument array until InvokeAsync serializes them, and
        ''' the completion arrives through OnAuthorizeUserOperationCompleted.
        ''' </summary>
        Public Overloads Sub AuthorizeUserAsync(ByVal Token As AuthorizationToken, ByVal Login As String, ByVal Password As String, ByVal userState As Object)
            If (Me.AuthorizeUserOperationCompleted Is Nothing) Then
                Me.AuthorizeUserOperationCompleted = AddressOf Me.OnAuthorizeUserOperationCompleted
            End If
            Me.InvokeAsync("AuthorizeUser", New Object() {Token, Login, Password}, Me.AuthorizeUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AuthorizeUserCompleted with the forwarded results, error, cancellation flag and
        ''' user state.
        ''' </summary>
        Private Sub OnAuthorizeUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AuthorizeUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthorizeUserCompleted(Me, New AuthorizeUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result type is Draw, but it is read from an element named Claim, so the XML name and
        ''' the .NET type name differ on purpose here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetDraw", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDraw(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("Claim")> Draw
            ' DrawKey is an Integer and is serialized as a value in the request; no range check
            ' happens on the client.
            Dim results() As Object = Me.Invoke("GetDraw", New Object() {Token, DrawKey})
            ' A reply without a Claim element gives Nothing instead of an empty Draw.
            Return CType(results(0),Draw)
        End Function
        
        Public Function BeginGetDraw(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDraw", New Object() {Token, DrawKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginGetDraw call and returns the draw in the same form as the blocking
        ''' GetDraw.
        ''' </summary>
        Public Function EndGetDraw(ByVal asyncResult As System.IAsyncResult) As Draw
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Draw)
        End Function
        
        Public Overloads Sub GetDrawAsync(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer)
            Me.GetDrawAsync(Token, DrawKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetDraw without blocking; the result arrives in GetDrawCompleted.
        ''' </summary>
        Public Overloads Sub GetDrawAsync(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer, ByVal userState As Object)
            If (Me.GetDrawOperationCompleted Is Nothing) Then
                Me.GetDrawOperationCompleted = AddressOf Me.OnGetDrawOperationCompleted
            End If
            Me.InvokeAsync("GetDraw", New Object() {Token, DrawKey}, Me.GetDrawOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the GetDraw completion to subscribers, if there are any.
        ''' </summary>
        Private Sub OnGetDrawOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDrawCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDrawCompleted(Me, New GetDrawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Draw and receives a Draw back, both under the Claim element name; the returned
        ''' object is the server's version, not the instance that was passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/SaveClaim", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveClaim(ByVal Token As AuthorizationToken, ByVal Claim As Draw) As <System.Xml.Serialization.XmlElementAttribute("Claim")> Draw
            ' The Claim object is serialized at call time, so changes made to it after Invoke
            ' returns are not sent.
            Dim results() As Object = Me.Invoke("SaveClaim", New Object() {Token, Claim})
            Return CType(results(0),Draw)
        End Function
        
        Public Function BeginSaveClaim(ByVal Token As AuthorizationToken, ByVal Claim As Draw, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveClaim", New Object() {Token, Claim}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Draw from a SaveClaim call started with BeginSaveClaim.
        ''' </summary>
        Public Function EndSaveClaim(ByVal asyncResult As System.IAsyncResult) As Draw
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Draw)
        End Function
        
        Public Overloads Sub SaveClaimAsync(ByVal Token As AuthorizationToken, ByVal Claim As Draw)
            Me.SaveClaimAsync(Token, Claim, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Draw passed here is only serialized when the request is sent, so it should not be
        ''' changed while the call is still pending.
        ''' </summary>
        Public Overloads Sub SaveClaimAsync(ByVal Token As AuthorizationToken, ByVal Claim As Draw, ByVal userState As Object)
            If (Me.SaveClaimOperationCompleted Is Nothing) Then
                Me.SaveClaimOperationCompleted = AddressOf Me.OnSaveClaimOperationCompleted
            End If
            Me.InvokeAsync("SaveClaim", New Object() {Token, Claim}, Me.SaveClaimOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaveClaimCompleted, whose args carry the saved Draw in their results.
        ''' </summary>
        Private Sub OnSaveClaimOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveClaimCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveClaimCompleted(Me, New SaveClaimCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here without a return value; the reply carries no data, only success
        ''' or a fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/RetractTransmittal", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RetractTransmittal(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer)
            ' The results array from Invoke is ignored; a server fault still surfaces as an
            ' exception from this call.
            Me.Invoke("RetractTransmittal", New Object() {Token, DrawKey})
        End Sub
        
        Public Function BeginRetractTransmittal(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RetractTransmittal", New Object() {Token, DrawKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Still needs to be called after BeginRetractTransmittal so that the call is completed and
        ''' any error is thrown.
        ''' </summary>
        Public Sub EndRetractTransmittal(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub RetractTransmittalAsync(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer)
            Me.RetractTransmittalAsync(Token, DrawKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other async starters; the completion reports only error,
        ''' cancellation and user state.
        ''' </summary>
        Public Overloads Sub RetractTransmittalAsync(ByVal Token As AuthorizationToken, ByVal DrawKey As Integer, ByVal userState As Object)
            If (Me.RetractTransmittalOperationCompleted Is Nothing) Then
                Me.RetractTransmittalOperationCompleted = AddressOf Me.OnRetractTransmittalOperationCompleted
            End If
            Me.InvokeAsync("RetractTransmittal", New Object() {Token, DrawKey}, Me.RetractTransmittalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without results to carry, the event args are the plain AsyncCompletedEventArgs instead
        ''' of an operation-specific type.
        ''' </summary>
        Private Sub OnRetractTransmittalOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetractTransmittalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is not forwarded, because the reply contains no return value.
                RaiseEvent RetractTransmittalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes and returns a Draw under the Claim element, the same shape as SaveClaim but under
        ''' its own action URI, so the server handles the two separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/SubmitClaim", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubmitClaim(ByVal Token As AuthorizationToken, ByVal Claim As Draw) As <System.Xml.Serialization.XmlElementAttribute("Claim")> Draw
            ' The arguments are sent in the order Token, Claim; a Nothing claim is still sent as
            ' part of the request.
            Dim results() As Object = Me.Invoke("SubmitClaim", New Object() {Token, Claim})
            Return CType(results(0),Draw)
        End Function
        
        Public Function BeginSubmitClaim(ByVal Token As AuthorizationToken, ByVal Claim As Draw, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SubmitClaim", New Object() {Token, Claim}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Draw from a call started by BeginSubmitClaim.
        ''' </summary>
        Public Function EndSubmitClaim(ByVal asyncResult As System.IAsyncResult) As Draw
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Draw)
        End Function
        
        Public Overloads Sub SubmitClaimAsync(ByVal Token As AuthorizationToken, ByVal Claim As Draw)
            Me.SubmitClaimAsync(Token, Claim, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SubmitClaim without blocking and routes the reply to
        ''' OnSubmitClaimOperationCompleted.
        ''' </summary>
        Public Overloads Sub SubmitClaimAsync(ByVal Token As AuthorizationToken, ByVal Claim As Draw, ByVal userState As Object)
            If (Me.SubmitClaimOperationCompleted Is Nothing) Then
                Me.SubmitClaimOperationCompleted = AddressOf Me.OnSubmitClaimOperationCompleted
            End If
            Me.InvokeAsync("SubmitClaim", New Object() {Token, Claim}, Me.SubmitClaimOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SubmitClaimCompleted with the results forwarded from the base class.
        ''' </summary>
        Private Sub OnSubmitClaimOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubmitClaimCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubmitClaimCompleted(Me, New SubmitClaimCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up award data for a single program key; the reply element is RIAAAwardsData, the
        ''' same type returned by the two list-style lookups below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetAwardInfoForRIAA", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAwardInfoForRIAA(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("RIAAAwardsData")> RIAAAwardsData
            ' DevelopmentProgramKey is sent as an integer value with no checking on the client
            ' side.
            Dim results() As Object = Me.Invoke("GetAwardInfoForRIAA", New Object() {Token, DevelopmentProgramKey})
            ' A missing RIAAAwardsData element gives Nothing, so callers need to check before
            ' reading it.
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Function BeginGetAwardInfoForRIAA(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAwardInfoForRIAA", New Object() {Token, DevelopmentProgramKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the award data from a BeginGetAwardInfoForRIAA call.
        ''' </summary>
        Public Function EndGetAwardInfoForRIAA(ByVal asyncResult As System.IAsyncResult) As RIAAAwardsData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Overloads Sub GetAwardInfoForRIAAAsync(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer)
            Me.GetAwardInfoForRIAAAsync(Token, DevelopmentProgramKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the award lookup without blocking; the result arrives through
        ''' GetAwardInfoForRIAACompleted.
        ''' </summary>
        Public Overloads Sub GetAwardInfoForRIAAAsync(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer, ByVal userState As Object)
            If (Me.GetAwardInfoForRIAAOperationCompleted Is Nothing) Then
                Me.GetAwardInfoForRIAAOperationCompleted = AddressOf Me.OnGetAwardInfoForRIAAOperationCompleted
            End If
            Me.InvokeAsync("GetAwardInfoForRIAA", New Object() {Token, DevelopmentProgramKey}, Me.GetAwardInfoForRIAAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the award lookup completion only when a handler is attached.
        ''' </summary>
        Private Sub OnGetAwardInfoForRIAAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAwardInfoForRIAACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAwardInfoForRIAACompleted(Me, New GetAwardInfoForRIAACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The program keys travel as one string, not as an array, so the format of the list is
        ''' left to the caller and to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetAwardListForRIAA", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAwardListForRIAA(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String) As <System.Xml.Serialization.XmlElementAttribute("RIAAAwardsData")> RIAAAwardsData
            ' The string is passed through unchanged; no splitting, trimming or validation happens
            ' on the client, and Nothing or an empty string is sent as it is.
            Dim results() As Object = Me.Invoke("GetAwardListForRIAA", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys})
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Function BeginGetAwardListForRIAA(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAwardListForRIAA", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the award data from a call started by BeginGetAwardListForRIAA.
        ''' </summary>
        Public Function EndGetAwardListForRIAA(ByVal asyncResult As System.IAsyncResult) As RIAAAwardsData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Overloads Sub GetAwardListForRIAAAsync(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String)
            Me.GetAwardListForRIAAAsync(Token, CommaDelimitedListOfDevelopmentProgramKeys, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument array as the blocking form, sent through InvokeAsync with the lazily
        ''' created delegate.
        ''' </summary>
        Public Overloads Sub GetAwardListForRIAAAsync(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal userState As Object)
            If (Me.GetAwardListForRIAAOperationCompleted Is Nothing) Then
                Me.GetAwardListForRIAAOperationCompleted = AddressOf Me.OnGetAwardListForRIAAOperationCompleted
            End If
            Me.InvokeAsync("GetAwardListForRIAA", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys}, Me.GetAwardListForRIAAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetAwardListForRIAACompleted with the forwarded outcome of the call.
        ''' </summary>
        Private Sub OnGetAwardListForRIAAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAwardListForRIAACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAwardListForRIAACompleted(Me, New GetAwardListForRIAACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Combines a comma-delimited key string with an organization key; both are sent exactly as
        ''' given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetAvailableRiaaEapAwards", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailableRiaaEapAwards(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal AdmsOrganizationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("RIAAAwardsData")> RIAAAwardsData
            ' The three arguments must stay in this order (token, key list, organization key),
            ' because they are matched to the message parts by position.
            Dim results() As Object = Me.Invoke("GetAvailableRiaaEapAwards", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys, AdmsOrganizationKey})
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Function BeginGetAvailableRiaaEapAwards(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal AdmsOrganizationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAvailableRiaaEapAwards", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys, AdmsOrganizationKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the award data from a call started by BeginGetAvailableRiaaEapAwards.
        ''' </summary>
        Public Function EndGetAvailableRiaaEapAwards(ByVal asyncResult As System.IAsyncResult) As RIAAAwardsData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Overloads Sub GetAvailableRiaaEapAwardsAsync(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal AdmsOrganizationKey As Integer)
            Me.GetAvailableRiaaEapAwardsAsync(Token, CommaDelimitedListOfDevelopmentProgramKeys, AdmsOrganizationKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the lookup without blocking; the caller's userState comes back in the completed
        ''' event args.
        ''' </summary>
        Public Overloads Sub GetAvailableRiaaEapAwardsAsync(ByVal Token As AuthorizationToken, ByVal CommaDelimitedListOfDevelopmentProgramKeys As String, ByVal AdmsOrganizationKey As Integer, ByVal userState As Object)
            If (Me.GetAvailableRiaaEapAwardsOperationCompleted Is Nothing) Then
                Me.GetAvailableRiaaEapAwardsOperationCompleted = AddressOf Me.OnGetAvailableRiaaEapAwardsOperationCompleted
            End If
            Me.InvokeAsync("GetAvailableRiaaEapAwards", New Object() {Token, CommaDelimitedListOfDevelopmentProgramKeys, AdmsOrganizationKey}, Me.GetAvailableRiaaEapAwardsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the result to GetAvailableRiaaEapAwardsCompleted subscribers.
        ''' </summary>
        Private Sub OnGetAvailableRiaaEapAwardsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAvailableRiaaEapAwardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAvailableRiaaEapAwardsCompleted(Me, New GetAvailableRiaaEapAwardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines with &amp;; the joined constant must still
        ''' end with the full operation name, or the server will not recognize the action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetLineItemsAndBudgetDetailsForRIA" & _
            "A", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLineItemsAndBudgetDetailsForRIAA(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("RIAAAwardsData")> RIAAAwardsData
            ' Same call shape as GetAwardInfoForRIAA, but under a different action, and it returns
            ' the same RIAAAwardsData type.
            Dim results() As Object = Me.Invoke("GetLineItemsAndBudgetDetailsForRIAA", New Object() {Token, DevelopmentProgramKey})
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Function BeginGetLineItemsAndBudgetDetailsForRIAA(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLineItemsAndBudgetDetailsForRIAA", New Object() {Token, DevelopmentProgramKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the budget and line item data from a call started with
        ''' BeginGetLineItemsAndBudgetDetailsForRIAA.
        ''' </summary>
        Public Function EndGetLineItemsAndBudgetDetailsForRIAA(ByVal asyncResult As System.IAsyncResult) As RIAAAwardsData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAAAwardsData)
        End Function
        
        Public Overloads Sub GetLineItemsAndBudgetDetailsForRIAAAsync(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer)
            Me.GetLineItemsAndBudgetDetailsForRIAAAsync(Token, DevelopmentProgramKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the lookup without blocking; its completion arrives through
        ''' OnGetLineItemsAndBudgetDetailsForRIAAOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetLineItemsAndBudgetDetailsForRIAAAsync(ByVal Token As AuthorizationToken, ByVal DevelopmentProgramKey As Integer, ByVal userState As Object)
            If (Me.GetLineItemsAndBudgetDetailsForRIAAOperationCompleted Is Nothing) Then
                Me.GetLineItemsAndBudgetDetailsForRIAAOperationCompleted = AddressOf Me.OnGetLineItemsAndBudgetDetailsForRIAAOperationCompleted
            End If
            Me.InvokeAsync("GetLineItemsAndBudgetDetailsForRIAA", New Object() {Token, DevelopmentProgramKey}, Me.GetLineItemsAndBudgetDetailsForRIAAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetLineItemsAndBudgetDetailsForRIAACompleted when a handler is present.
        ''' </summary>
        Private Sub OnGetLineItemsAndBudgetDetailsForRIAAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLineItemsAndBudgetDetailsForRIAACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLineItemsAndBudgetDetailsForRIAACompleted(Me, New GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns RIAALineItemMaintenanceData, a different type from the award lookups, keyed by a
        ''' program key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetLineItemsByProgramKeyForRIAA", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLineItemsByProgramKeyForRIAA(ByVal Token As AuthorizationToken, ByVal AdmsProgramKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("RIAALineItemMaintenanceData")> RIAALineItemMaintenanceData
            ' AdmsProgramKey is sent as the second part of the request, after the token.
            Dim results() As Object = Me.Invoke("GetLineItemsByProgramKeyForRIAA", New Object() {Token, AdmsProgramKey})
            Return CType(results(0),RIAALineItemMaintenanceData)
        End Function
        
        Public Function BeginGetLineItemsByProgramKeyForRIAA(ByVal Token As AuthorizationToken, ByVal AdmsProgramKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLineItemsByProgramKeyForRIAA", New Object() {Token, AdmsProgramKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the line item data from a call started by BeginGetLineItemsByProgramKeyForRIAA.
        ''' </summary>
        Public Function EndGetLineItemsByProgramKeyForRIAA(ByVal asyncResult As System.IAsyncResult) As RIAALineItemMaintenanceData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAALineItemMaintenanceData)
        End Function
        
        Public Overloads Sub GetLineItemsByProgramKeyForRIAAAsync(ByVal Token As AuthorizationToken, ByVal AdmsProgramKey As Integer)
            Me.GetLineItemsByProgramKeyForRIAAAsync(Token, AdmsProgramKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the program key lookup without blocking, reusing the cached completion delegate
        ''' after the first call.
        ''' </summary>
        Public Overloads Sub GetLineItemsByProgramKeyForRIAAAsync(ByVal Token As AuthorizationToken, ByVal AdmsProgramKey As Integer, ByVal userState As Object)
            If (Me.GetLineItemsByProgramKeyForRIAAOperationCompleted Is Nothing) Then
                Me.GetLineItemsByProgramKeyForRIAAOperationCompleted = AddressOf Me.OnGetLineItemsByProgramKeyForRIAAOperationCompleted
            End If
            Me.InvokeAsync("GetLineItemsByProgramKeyForRIAA", New Object() {Token, AdmsProgramKey}, Me.GetLineItemsByProgramKeyForRIAAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the line item lookup result to subscribers.
        ''' </summary>
        Private Sub OnGetLineItemsByProgramKeyForRIAAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLineItemsByProgramKeyForRIAACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLineItemsByProgramKeyForRIAACompleted(Me, New GetLineItemsByProgramKeyForRIAACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This action string is also split with &amp;; the two pieces must join exactly into the
        ''' operation's URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ihcdaonline.com/ADMSDataService/Claims/RIAA/GetLineItemByProgramLineItemKeyFo" & _
            "rRIAA", RequestNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", ResponseNamespace:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLineItemByProgramLineItemKeyForRIAA(ByVal Token As AuthorizationToken, ByVal AdmsProgramLineItemKey As Integer) As <System.Xml.Serialization.XmlElementAttribute("RIAALineItemMaintenanceData")> RIAALineItemMaintenanceData
            ' Looks up data for a single line item key, and returns the same
            ' RIAALineItemMaintenanceData type as the per-program lookup.
            Dim results() As Object = Me.Invoke("GetLineItemByProgramLineItemKeyForRIAA", New Object() {Token, AdmsProgramLineItemKey})
            Return CType(results(0),RIAALineItemMaintenanceData)
        End Function
        
        Public Function BeginGetLineItemByProgramLineItemKeyForRIAA(ByVal Token As AuthorizationToken, ByVal AdmsProgramLineItemKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLineItemByProgramLineItemKeyForRIAA", New Object() {Token, AdmsProgramLineItemKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the line item data from a call started by
        ''' BeginGetLineItemByProgramLineItemKeyForRIAA.
        ''' </summary>
        Public Function EndGetLineItemByProgramLineItemKeyForRIAA(ByVal asyncResult As System.IAsyncResult) As RIAALineItemMaintenanceData
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAALineItemMaintenanceData)
        End Function
        
        Public Overloads Sub GetLineItemByProgramLineItemKeyForRIAAAsync(ByVal Token As AuthorizationToken, ByVal AdmsProgramLineItemKey As Integer)
            Me.GetLineItemByProgramLineItemKeyForRIAAAsync(Token, AdmsProgramLineItemKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Last of the async starters; it follows the same lazy-delegate and InvokeAsync pattern as
        ''' the others.
        ''' </summary>
        Public Overloads Sub GetLineItemByProgramLineItemKeyForRIAAAsync(ByVal Token As AuthorizationToken, ByVal AdmsProgramLineItemKey As Integer, ByVal userState As Object)
            If (Me.GetLineItemByProgramLineItemKeyForRIAAOperationCompleted Is Nothing) Then
                Me.GetLineItemByProgramLineItemKeyForRIAAOperationCompleted = AddressOf Me.OnGetLineItemByProgramLineItemKeyForRIAAOperationCompleted
            End If
            Me.InvokeAsync("GetLineItemByProgramLineItemKeyForRIAA", New Object() {Token, AdmsProgramLineItemKey}, Me.GetLineItemByProgramLineItemKeyForRIAAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetLineItemByProgramLineItemKeyForRIAACompleted with the forwarded results.
        ''' </summary>
        Private Sub OnGetLineItemByProgramLineItemKeyForRIAAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLineItemByProgramLineItemKeyForRIAACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLineItemByProgramLineItemKeyForRIAACompleted(Me, New GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a pending *Async call started with the same userState object; the cancelled
        ''' call's Completed event then reports Cancelled instead of results.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base class does the work; this member only re-exposes it on the proxy type.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address points at a local development server, meaning host localhost
        ''' (in any letter case) on port 1024 or above. The constructor and the Url setter use it to
        ''' decide how default credentials are handled.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty count as not local, so the constructor's first pass through
            ' the Url setter, when MyBase.Url is still Nothing, never builds a Uri.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri requires an absolute, well-formed address; a relative or malformed URL
            ' throws UriFormatException out of the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass: a localhost address on port 80 or 443 is judged not local,
            ' while the same host on port 8080 is local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other host, or localhost on a port under 1024, returns False.
            Return false
        End Function
    End Class
    
End Namespace
