' Defines a SOAP client for an error-reporting web service with one operation, setEDCErr, which
' sends a DataSet and gets an integer back. The call can be made in three ways: blocking
' (setEDCErr), with a Begin/End pair, or through setEDCErrAsync plus the setEDCErrCompleted event.
' Each form sends the ErrorCredentials object held in ErrorCredentialsValue as a SOAP header. The
' Url and UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly flag.
' While the service address is a localhost port of 1024 or above, that flag lets the client use
' default Windows credentials automatically until the caller chooses otherwise.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EDCService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EDCSvcSoap", [Namespace]:="http://tempuri.org/EDCService/EDCSvc")>  _
    Public Class EDCSvc
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the header object that the SoapHeader attribute on setEDCErr names, so whatever is
        ''' stored here is sent with each request.
        ''' </summary>
        Private errorCredentialsValueField As ErrorCredentials
        
        Private setEDCErrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the caller, or the constructor for a non-local address, has settled
        ''' UseDefaultCredentials. While it is False, the Url setter may turn default credentials
        ''' back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The address comes from the application settings key shown. If that key is absent,
            ' Url is Nothing, IsLocalFileSystemWebService returns False and the Else branch runs.
            Me.Url = System.Configuration.ConfigurationManager.AppSettings("DrateRexBL.EDCService.EDCSvc")
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Property ErrorCredentialsValue() As ErrorCredentials
            Get
                Return Me.errorCredentialsValueField
            End Get
            Set
                Me.errorCredentialsValueField = value
            End Set
        End Property
        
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
                MyBase.UseDefaultCredentials = value
                ' Marks the choice as explicit, so later Url changes never override it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event setEDCErrCompleted As setEDCErrCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ErrorCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EDCService/EDCSvc/setEDCErr", RequestNamespace:="http://tempuri.org/EDCService/EDCSvc", ResponseNamespace:="http://tempuri.org/EDCService/EDCSvc", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setEDCErr(ByVal oDS As DataSet) As Integer
            ' The first element of the returned array holds the service's integer return value.
            Dim results() As Object = Me.Invoke("setEDCErr", New Object() {oDS})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginsetEDCErr(ByVal oDS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setEDCErr", New Object() {oDS}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginsetEDCErr. A fault raised by the service
        ''' surfaces here rather than at Begin.
        ''' </summary>
        Public Function EndsetEDCErr(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub setEDCErrAsync(ByVal oDS As DataSet)
            Me.setEDCErrAsync(oDS, Nothing)
        End Sub
        
        Public Overloads Sub setEDCErrAsync(ByVal oDS As DataSet, ByVal userState As Object)
            ' The delegate is created once and reused on each later async call.
            If (Me.setEDCErrOperationCompleted Is Nothing) Then
                Me.setEDCErrOperationCompleted = AddressOf Me.OnsetEDCErrOperationCompleted
            End If
            Me.InvokeAsync("setEDCErr", New Object() {oDS}, Me.setEDCErrOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetEDCErrOperationCompleted(ByVal arg As Object)
            ' setEDCErrCompletedEvent is the hidden backing field VB generates for the event, so
            ' the event is raised only when at least one handler is attached.
            If (Not (Me.setEDCErrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setEDCErrCompleted(Me, New setEDCErrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels pending setEDCErrAsync calls that were started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/EDCService/EDCSvc"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/EDCService/EDCSvc", IsNullable:=false)>  _
    Public Class ErrorCredentials
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private rIAAGUIDField As String
        
        Public Property RIAAGUID() As String
            Get
                Return Me.rIAAGUIDField
            End Get
            Set
                Me.rIAAGUIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setEDCErrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled, so the result is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub setEDCErrCompletedEventHandler(ByVal sender as Object, ByVal e as setEDCErrCompletedEventArgs)
    
End Namespace
