Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices


    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Raised from OnGetEAPAgencyFundProgramsOperationCompleted only when a handler is attached
        ''' at completion time.
        ''' </summary>
        Public Event GetEAPAgencyFundProgramsCompleted As GetEAPAgencyFundProgramsCompletedEventHandler

        ''' <summary>
        ''' Handlers receive AsyncCompletedEventArgs, which carries error, cancelled and user state
        ''' but no result.
        ''' </summary>
        Public Event UpdEAPAgencyFundProgramsCompleted As UpdEAPAgencyFundProgramsCompletedEventHandler

        Private Sub OnGetEAPAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            ' The cast and the event-args object are only built when a handler is attached. With
            ' no handler the completion is dropped silently, and so is any error it carries.
            If (Not (Me.GetEAPAgencyFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEAPAgencyFundProgramsCompleted(Me, New GetEAPAgencyFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The header is read from the member named RIAACredentialsValue and sent with every call
        ''' to this method. The name is matched by reflection, so renaming that member without
        ''' changing this string breaks the call when the proxy is first used, not at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdEAPAgencyFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer)
            ' The array order must match this method's parameter order. Values are bound by
            ' position, not by name, so swapping EAPFPKey and ProgramLineItemKey still compiles
            ' and sends both integers into the wrong elements. A fault returned by the service
            ' surfaces here as an exception.
            Me.Invoke("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey})
        End Sub

        ''' <summary>
        ''' Begin and End form a pair. The IAsyncResult returned here must be passed to
        ''' EndUpdEAPAgencyFundPrograms to finish the call.
        ''' </summary>
        Public Function BeginUpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey}, callback, asyncState)
        End Function

        Public Sub EndUpdEAPAgencyFundPrograms(ByVal asyncResult As System.IAsyncResult)
            ' A fault from the service is rethrown here rather than in Begin, so exceptions must
            ' be caught around this call.
            Me.EndInvoke(asyncResult)
        End Sub

        Public Overloads Sub UpdEAPAgencyFundProgramsAsync(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer)
            ' Passes Nothing as userState, so the completion event carries no state to tell
            ' concurrent calls apart.
            Me.UpdEAPAgencyFundProgramsAsync(ProgramYear, EAPFPKey, ProgramLineItemKey, Nothing)
        End Sub

        Public Overloads Sub UpdEAPAgencyFundProgramsAsync(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused for every later async
            ' call on this instance.
            If (Me.UpdEAPAgencyFundProgramsOperationCompleted Is Nothing) Then
                Me.UpdEAPAgencyFundProgramsOperationCompleted = AddressOf Me.OnUpdEAPAgencyFundProgramsOperationCompleted
            End If
            ' userState comes back unchanged in the completion event's UserState. It is also the
            ' key CancelAsync uses to pick which pending call to cancel, so callers running
            ' several updates at once should give each its own object.
            Me.InvokeAsync("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey}, Me.UpdEAPAgencyFundProgramsOperationCompleted, userState)
        End Sub

        Private Sub OnUpdEAPAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            ' As with the Get completion, a failed or cancelled update goes unnoticed unless a
            ' handler is attached to UpdEAPAgencyFundProgramsCompleted.
            If (Not (Me.UpdEAPAgencyFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update returns no value, so plain AsyncCompletedEventArgs is raised and
                ' invokeArgs.Results is ignored. Handlers learn of failure only through Error and
                ' Cancelled.
                RaiseEvent UpdEAPAgencyFundProgramsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Shadows hides the base method under the same name but only forwards to it. userState
        ''' must be the same object given to the async call being cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A url that is not an absolute URI makes the Uri constructor throw UriFormatException
            ' instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RIAAWService/SupportData"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://tempuri.org/RIAAWService/SupportData", IsNullable:=false)>  _
    Partial Public Class RIAACredentials
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' These fields travel in the SOAP header of each call that names the credentials member.
        ''' The integer keys are always written and default to 0 when never set.
        ''' </summary>
        Private rIAAGUIDField As String

        Private userKeyField As Integer

        Private agencyKeyField As Integer

        Private locationKeyField As Integer

        ''' <summary>
        ''' Serialized as base64 text because of the DataType on UserData. When left as Nothing, the
        ''' element is left out of the header.
        ''' </summary>
        Private userDataField() As Byte

        Private checkSumField As Integer

        Private anyAttrField() As System.Xml.XmlAttribute

        Public Property RIAAGUID() As String
            Get
                ' Stored as given, with no check on format or length.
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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property UserData() As Byte()
            Get
                ' The array is stored and returned by reference, so changing it after assignment
                ' changes what the next serialized header contains.
                Return Me.userDataField
            End Get
            Set
                Me.userDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and sent as given. Nothing in this class computes or checks it against the other
        ''' fields.
        ''' </summary>
        Public Property CheckSum() As Integer
            Get
                Return Me.checkSumField
            End Get
            Set
                Me.checkSumField = value
            End Set
        End Property

        ''' <summary>
        ''' Attributes on the header element that map to no property are kept here, so they survive
        ''' deserialization instead of being discarded.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SampleDataCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Set once in the constructor and never replaced. Each Result getter reads from this
        ''' array.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly builds these objects. results holds the call's
        ''' return value at index 0, followed by any out values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' This throws if the call failed or was cancelled. A failure comes through as a
                ' TargetInvocationException wrapping Error, and a cancelled call raises
                ' InvalidOperationException. Check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only for a successful call. A Nothing return value from the service
                ' converts to Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetClaimsDataFromTransmittalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A byte array is returned directly, with no copy. Changes a handler makes to it
                ' are visible to anyone else holding this event-args object.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class FamilyDevelopmentSupportingDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class UpdateMatrixAssessmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' An Integer result is unboxed here. It is reached only when the call succeeded,
                ' so results(0) holds the returned value.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetFDMatrixAssessmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetMatrixAssessmentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetActionPlanListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SaveActionPlanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetActionPlanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetActionPlanNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetActionPlanGoalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetDocumentTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SaveDocumentTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Index 0 holds the call's return value.
        ''' </summary>
        Public ReadOnly Property bData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property

        ''' <summary>
        ''' Like bData, this throws if the call failed or was cancelled, so both properties need the
        ''' same Error and Cancelled check.
        ''' </summary>
        Public ReadOnly Property bDeletedData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the second value the call returns. Reading it assumes the call
                ' hands back two values in this order.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class CopyDocumentTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetDocumentTypeEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SaveDocumentTypeEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property bData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property

        ''' <summary>
        ''' Index 1 is read here for the same reason as in SaveDocumentTypesCompletedEventArgs, so
        ''' the two classes depend on the same result order.
        ''' </summary>
        Public ReadOnly Property bDeletedData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetSupportedEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
End Namespace
