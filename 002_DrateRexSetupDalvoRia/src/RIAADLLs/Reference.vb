' Calls a SOAP "getDLLs" operation: a byte array goes out as base64, and an array of RIAADLLFile
' records (path, base64 contents, string checksum) comes back. Each call carries a RIAACredentials
' SOAP header taken from RIAACredentialsValue. The operation can be called blocking, through the
' BegingetDLLs/EndgetDLLs pair, or through getDLLsAsync, which raises getDLLsCompleted with a
' getDLLsCompletedEventArgs whose Result rethrows any failure. The shadowed Url and
' UseDefaultCredentials properties share a flag, so that default credentials switched on
' automatically for a localhost endpoint are switched off again when the URL moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAADLLs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DLLSoap", [Namespace]:="http://tempuri.org/RIAAWService/DLL")>  _
    Public Class DLL
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the credentials header; the caller fills it before calling, and the
        ''' same object is reused on every call until replaced.
        ''' </summary>
        Private evdeLinCredentialsValueField As RIAACredentials
        
        ''' <summary>
        ''' Cached completion delegate, created on the first getDLLsAsync call and reused after
        ''' that.
        ''' </summary>
        Private getDLLsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays false only when the constructor enabled default credentials on its own for a
        ''' localhost URL; any explicit UseDefaultCredentials assignment, or a non-local URL at
        ''' construction, sets it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter, whose reset check looks at the previous base
            ' URL and not at this new value.
            Me.Url = Global.DrateRex.Setup.DalvoRia.My.MySettings.Default.DalvoRia_RIAADLLs_DLL
            ' For a localhost endpoint on port 1024 or above, default credentials are turned on
            ' but marked implicit, so a later change to Url can undo them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other URL the flag is set true, so later Url changes never touch the
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Property RIAACredentialsValue() As RIAACredentials
            Get
                Return Me.evdeLinCredentialsValueField
            End Get
            Set
                Me.evdeLinCredentialsValueField = value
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
                    ' Written through MyBase so the explicit flag stays false.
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
                ' Any assignment, even of the current value, counts as explicit and turns off the
                ' automatic reset in the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from OngetDLLsOperationCompleted, after a getDLLsAsync call finishes.
        ''' </summary>
        Public Event getDLLsCompleted As getDLLsCompletedEventHandler
        
        ''' <summary>
        ''' The header is read from the member named in this attribute string. Renaming
        ''' RIAACredentialsValue without updating the string breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/DLL/getDLLs", RequestNamespace:="http://tempuri.org/RIAAWService/DLL", ResponseNamespace:="http://tempuri.org/RIAAWService/DLL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDLLs(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bClientVersions() As Byte) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> RIAADLLFile()
            ' Invoke serializes the byte array as a base64 element and returns the response parts;
            ' element 0 is the file array, and the CType throws if it holds anything else.
            Dim results() As Object = Me.Invoke("getDLLs", New Object() {bClientVersions})
            Return CType(results(0),RIAADLLFile())
        End Function
        
        Public Function BegingetDLLs(ByVal bClientVersions() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back through the IAsyncResult; finish the call with EndgetDLLs on
            ' this same instance.
            Return Me.BeginInvoke("getDLLs", New Object() {bClientVersions}, callback, asyncState)
        End Function
        
        Public Function EndgetDLLs(ByVal asyncResult As System.IAsyncResult) As RIAADLLFile()
            ' Blocks until the call started by BegingetDLLs completes, and rethrows any error from
            ' that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RIAADLLFile())
        End Function
        
        Public Overloads Sub getDLLsAsync(ByVal bClientVersions() As Byte)
            ' Without a userState the call cannot be targeted by CancelAsync.
            Me.getDLLsAsync(bClientVersions, Nothing)
        End Sub
        
        Public Overloads Sub getDLLsAsync(ByVal bClientVersions() As Byte, ByVal userState As Object)
            If (Me.getDLLsOperationCompleted Is Nothing) Then
                Me.getDLLsOperationCompleted = AddressOf Me.OngetDLLsOperationCompleted
            End If
            ' The framework runs the cached delegate when the call ends, passing
            ' InvokeCompletedEventArgs as arg.
            Me.InvokeAsync("getDLLs", New Object() {bClientVersions}, Me.getDLLsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDLLsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped, and so is any error.
            If (Not (Me.getDLLsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel state and userState pass through unchanged; errors
                ' surface only when the handler reads Result.
                RaiseEvent getDLLsCompleted(Me, New getDLLsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending getDLLsAsync call that was started with the same userState
            ' object.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw a UriFormatException,
            ' which propagates out of the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RIAAWService/DLL"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/RIAAWService/DLL", IsNullable:=false)>  _
    Public Class RIAACredentials
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Each public property below becomes a child element of the SOAP header.
        ''' </summary>
        Private rIAAGUIDField As String
        
        Private userKeyField As Integer
        
        Private agencyKeyField As Integer
        
        Private locationKeyField As Integer
        
        Private userDataField() As Byte
        
        ''' <summary>
        ''' An Integer here, while the checksum on RIAADLLFile is a String.
        ''' </summary>
        Private checkSumField As Integer
        
        ''' <summary>
        ''' Extra XML attributes found on the header element are collected here on deserialization
        ''' and written back on serialization.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property RIAAGUID() As String
            Get
                Return Me.rIAAGUIDField
            End Get
            Set
                Me.rIAAGUIDField = value
            End Set
        End Property
        
        Public Property UserKey() As Integer
            Get
                Return Me.userKeyField
            End Get
            Set
                Me.userKeyField = value
            End Set
        End Property
        
        Public Property AgencyKey() As Integer
            Get
                Return Me.agencyKeyField
            End Get
            Set
                Me.agencyKeyField = value
            End Set
        End Property
        
        Public Property LocationKey() As Integer
            Get
                Return Me.locationKeyField
            End Get
            Set
                Me.locationKeyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as base64 text; Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property UserData() As Byte()
            Get
                Return Me.userDataField
            End Get
            Set
                Me.userDataField = value
            End Set
        End Property
        
        Public Property CheckSum() As Integer
            Get
                Return Me.checkSumField
            End Get
            Set
                Me.checkSumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RIAAWService/DLL")>  _
    Public Class RIAADLLFile
        
        Private filePathField As String
        
        Private fileBytesField() As Byte
        
        Private checkSumField As String
        
        Public Property FilePath() As String
            Get
                Return Me.filePathField
            End Get
            Set
                Me.filePathField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The file contents travel as base64 text in the response and arrive here decoded to raw
        ''' bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property FileBytes() As Byte()
            Get
                Return Me.fileBytesField
            End Get
            Set
                Me.fileBytesField = value
            End Set
        End Property
        
        Public Property CheckSum() As String
            Get
                Return Me.checkSumField
            End Get
            Set
                Me.checkSumField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getDLLsCompletedEventHandler(ByVal sender As Object, ByVal e As getDLLsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDLLsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the raw response parts; the first one is read lazily by Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RIAADLLFile()
            Get
                ' Throws instead of returning: a failed call rethrows its error wrapped in a
                ' TargetInvocationException, and a cancelled call throws an
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RIAADLLFile())
            End Get
        End Property
    End Class
End Namespace
