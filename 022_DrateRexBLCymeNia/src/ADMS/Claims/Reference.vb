Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System

Namespace ADMS.Claims
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TestResponseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is the result set of the completed invoke. Element 0 holds the
        ''' operation's return value, and each Result property casts that element to the operation's
        ''' return type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result after a failed or cancelled call throws here, so handlers should
                ' check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VerifyApplicationAuthorizationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AuthorizeUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthorizationToken
            Get
                Me.RaiseExceptionIfNecessary
                ' The token is cast as-is, so Result is Nothing if the service returned no token.
                Return CType(Me.results(0),AuthorizationToken)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDrawCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                Me.RaiseExceptionIfNecessary
                ' GetDraw, SaveClaim and SubmitClaim all return a Draw, so their Result properties
                ' share this shape.
                Return CType(Me.results(0),Draw)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveClaimCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Draw)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SubmitClaimCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Draw)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAwardInfoForRIAACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                Me.RaiseExceptionIfNecessary
                ' The award info, award list, available awards and budget detail operations all
                ' return RIAAAwardsData, so these Result properties share one cast.
                Return CType(Me.results(0),RIAAAwardsData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAwardListForRIAACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RIAAAwardsData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAvailableRiaaEapAwardsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RIAAAwardsData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RIAAAwardsData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLineItemsByProgramKeyForRIAACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAALineItemMaintenanceData
            Get
                Me.RaiseExceptionIfNecessary
                ' Both line-item lookups, by program key and by program line-item key, return
                ' RIAALineItemMaintenanceData.
                Return CType(Me.results(0),RIAALineItemMaintenanceData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAALineItemMaintenanceData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RIAALineItemMaintenanceData)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''AuthorizeUserCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AuthorizeUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeUserCompletedEventArgs)
    
    '''<summary>
    '''GetAvailableRiaaEapAwardsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAvailableRiaaEapAwardsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailableRiaaEapAwardsCompletedEventArgs)
    
    '''<summary>
    '''GetAwardInfoForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAwardInfoForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetAwardInfoForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetAwardListForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAwardListForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetAwardListForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetDrawCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetDrawCompletedEventHandler(ByVal sender As Object, ByVal e As GetDrawCompletedEventArgs)
    
    '''<summary>
    '''GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemByProgramLineItemKeyForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemsAndBudgetDetailsForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetLineItemsByProgramKeyForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemsByProgramKeyForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemsByProgramKeyForRIAACompletedEventArgs)
    
    '''<summary>
    '''RetractTransmittalCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub RetractTransmittalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<summary>
    '''SaveClaimCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveClaimCompletedEventHandler(ByVal sender As Object, ByVal e As SaveClaimCompletedEventArgs)
    
    '''<summary>
    '''SubmitClaimCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SubmitClaimCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitClaimCompletedEventArgs)
    
    '''<summary>
    '''TestResponseCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub TestResponseCompletedEventHandler(ByVal sender As Object, ByVal e As TestResponseCompletedEventArgs)
    
    '''<summary>
    '''VerifyApplicationAuthorizationCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub VerifyApplicationAuthorizationCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyApplicationAuthorizationCompletedEventArgs)
    
End Namespace

Namespace RIAAPing
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PingSoap", [Namespace]:="http://tempuri.org/RIAAWService/Ping")>  _
    Partial Public Class Ping
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private getPingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.CymeNia_RIAAPing_Ping
            ' A localhost address on port 1024 or above gets the current Windows credentials by
            ' default. Any other address leaves the base class default in place and counts as
            ' explicitly set, so a later Url change never clears credentials for it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This has to follow the line above, because the shadowed UseDefaultCredentials
                ' setter marks the flag true. Resetting it here records that the credentials came
                ' from this constructor and not from a caller.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment through this property, including False, counts as explicit and
                ' stops the Url setter from changing credentials afterwards.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getPingCompleted As getPingCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Ping/getPing", RequestNamespace:="http://tempuri.org/RIAAWService/Ping", ResponseNamespace:="http://tempuri.org/RIAAWService/Ping", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPing() As Boolean
            ' The operation takes no parameters, so an empty argument array is sent. The first
            ' element of the results is the service's Boolean return value.
            Dim results() As Object = Me.Invoke("getPing", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegingetPing(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPing", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPing(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any fault from the call started by BegingetPing, so the cast only
            ' runs on success.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPingAsync()
            Me.getPingAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPingAsync(ByVal userState As Object)
            ' The completion delegate is created once on the first asynchronous call and reused by
            ' every later getPingAsync call on this instance.
            If (Me.getPingOperationCompleted Is Nothing) Then
                Me.getPingOperationCompleted = AddressOf Me.OngetPingOperationCompleted
            End If
            Me.InvokeAsync("getPing", New Object(-1) {}, Me.getPingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous invoke finishes. The event arguments are only built when
        ''' at least one handler is attached, so a call made with no subscribers finishes silently
        ''' and any error is dropped.
        ''' </summary>
        Private Sub OngetPingOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPingCompletedEvent) Is Nothing) Then
                ' The argument passed here is always the InvokeCompletedEventArgs that the base
                ' class supplies for InvokeAsync completions.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPingCompleted(Me, New getPingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This only forwards to the base class. A cancelled call still raises getPingCompleted
            ' with Cancelled set, and reading Result then throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws an InvalidOperationException when the call was
                ' cancelled, or a TargetInvocationException that wraps the error. Results are
                ' therefore only read after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
