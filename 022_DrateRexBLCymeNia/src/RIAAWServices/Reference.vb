' Client-side SOAP types for the SupportData service. SupportData derives from
' SoapHttpClientProtocol, sends the RIAACredentials header with its calls, and offers an operation
' as a blocking call, a Begin/End pair and an event-based Async call. In the event pattern, the
' first Async call stores a SendOrPostCallback. InvokeAsync later hands that callback an
' InvokeCompletedEventArgs, and OnXxxOperationCompleted raises XxxCompleted with a typed args
' object whose Result reads results(0) after RaiseExceptionIfNecessary. Option Strict Off lets
' those casts and the other implicit conversions compile.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System
Imports System.Diagnostics
Imports DrateRex.BL.CymeNia.RIAAWServices
Imports Microsoft.VisualBasic

Namespace RIAAWServices
    
    ''' <summary>
    ''' Handler type for the GetVersion completion; its args expose the reply as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values the async call returned, as handed over by the completion callback; element 0 is
        ''' the operation's result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these args. The base class keeps the error,
        ''' the cancelled flag and the caller's user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws before any data is read if the call failed or was cancelled. A cancelled
                ' call gives InvalidOperationException, and a failed one gives a
                ' TargetInvocationException wrapping the error.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element stays Nothing; an element that is not a string makes the cast
                ' throw.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetUserSystemVersions. The synchronous wrapper of the same name in
    ''' RIAAWServiceProxy unpacks the same bytes into a DataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserSystemVersionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSystemVersionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUserSystemVersionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the results array from the completion callback; nothing is copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Guards the read as every args class in this file does: a cancelled or failed
                ' call throws here instead of returning data.
                Me.RaiseExceptionIfNecessary
                ' The raw, still compressed bytes; Nothing when the service sent none.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        ''' <summary>
        ''' Declared after the members that use it, since member order inside a VB class does not
        ''' matter.
        ''' </summary>
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' This operation sends nothing back, so the plain AsyncCompletedEventArgs is enough to carry
    ''' the error, cancellation and user state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateUserSystemVersionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getUser. Async calls go out with whatever CheckSum the shared header holds
    ''' at that moment, since only the synchronous wrapper sets it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getUserCompletedEventHandler(ByVal sender As Object, ByVal e As getUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same constructor shape as every args class here: the results first, then the error, the
        ''' cancelled flag and the user state for the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The raw user payload that RIAAWServiceProxy.getUser also returns unopened.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        ''' <summary>
        ''' Filled once by the constructor and only read afterwards.
        ''' </summary>
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveUserCompletedEventHandler(ByVal sender As Object, ByVal e As SaveUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getSecurityRoles; its args carry the raw bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getSecurityRolesCompletedEventHandler(ByVal sender As Object, ByVal e As getSecurityRolesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSecurityRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Built by the completion callback from InvokeCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so a handler has to check before unpacking.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getAgency; its args carry the raw agency bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getAgencyCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAgencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw agency bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getAgencyEAPVendorSponsoredPrograms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getAgencyEAPVendorSponsoredProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyEAPVendorSponsoredProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAgencyEAPVendorSponsoredProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes of the sponsored programs for the requested agency.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveAgencyCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAgencyCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyLocations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getAgencyLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyLocationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAgencyLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw agency location bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveAgencyLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAgencyLocationsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getVendor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getVendorCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVendorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw vendor bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveVendorCompletedEventHandler(ByVal sender As Object, ByVal e As SaveVendorCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyCounties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getAgencyCountiesCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyCountiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAgencyCountiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw agency county bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getCallBillingCodes; its args carry bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getCallBillingCodesCompletedEventHandler(ByVal sender As Object, ByVal e As getCallBillingCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallBillingCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after RaiseExceptionIfNecessary has passed.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A save with no return value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveCallBillingCodesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyTypeOfCalls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getAgencyTypeOfCallsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyTypeOfCallsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAgencyTypeOfCallsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A save with no return value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveAgencyTypeOfCallsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getCodes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getCodesCompletedEventHandler(ByVal sender As Object, ByVal e As getCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw code table bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveCodesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCodesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getCounties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getCountiesCompletedEventHandler(ByVal sender As Object, ByVal e As getCountiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCountiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw county bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMatrix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getMatrixCompletedEventHandler(ByVal sender As Object, ByVal e As getMatrixCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMatrixCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw matrix bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getPoverty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getPovertyCompletedEventHandler(ByVal sender As Object, ByVal e As getPovertyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPovertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw poverty bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SavePovertyCompletedEventHandler(ByVal sender As Object, ByVal e As SavePovertyCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getZipCodes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getZipCodesCompletedEventHandler(ByVal sender As Object, ByVal e As getZipCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getZipCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw zip code bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' A save with no return value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveZipCodesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getTaxRates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getTaxRatesCompletedEventHandler(ByVal sender As Object, ByVal e As getTaxRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTaxRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw tax rate bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getProgramYears.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getProgramYearsCompletedEventHandler(ByVal sender As Object, ByVal e As getProgramYearsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getProgramYearsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw program year bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getCalculationMethods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getCalculationMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As getCalculationMethodsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCalculationMethodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw calculation method bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for getMessages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As getMessagesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMessagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw message bytes for the requested agency.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SendAMessage2, the variant that takes dates as text, whose result is a
    ''' Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SendAMessage2CompletedEventHandler(ByVal sender As Object, ByVal e As SendAMessage2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendAMessage2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element to Boolean gives False, so a missing value reads as
                ' False instead of throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetRIAALicenseData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetRIAALicenseDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetRIAALicenseDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetRIAALicenseDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw license bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveTransmittalClaimUpdatesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetQualifiedClaimsList. The synchronous wrapper decompresses the same bytes
    ''' into a DataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetQualifiedClaimsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetQualifiedClaimsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetQualifiedClaimsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, still to be unpacked by the handler.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ChkBatchClaimID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub ChkBatchClaimIDCompletedEventHandler(ByVal sender As Object, ByVal e As ChkBatchClaimIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ChkBatchClaimIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ChkPreviousParticipationVendorSponsoredProgram.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub ChkPreviousParticipationVendorSponsoredProgramCompletedEventHandler(ByVal sender As Object, ByVal e As ChkPreviousParticipationVendorSponsoredProgramCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ChkPreviousParticipationVendorSponsoredProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetBatchClaimsByBatchId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetBatchClaimsByBatchIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchClaimsByBatchIdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBatchClaimsByBatchIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetVendorSponsoredPrograms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetVendorSponsoredProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorSponsoredProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVendorSponsoredProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getApplicationPullSummaries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getApplicationPullSummariesCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationPullSummariesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicationPullSummariesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for PullApplication2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub PullApplication2CompletedEventHandler(ByVal sender As Object, ByVal e As PullApplication2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PullApplication2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for CreateBlankApplication.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub CreateBlankApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBlankApplicationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateBlankApplicationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getClientSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getClientSearchCompletedEventHandler(ByVal sender As Object, ByVal e As getClientSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClientSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw search result bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for SaveApplication; here the save returns bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As SaveApplicationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveApplicationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Bytes returned by the save, matching what the synchronous wrapper returns.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub HardDeleteApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveSSNViewingInfoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetIneligibleClients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetIneligibleClientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetIneligibleClientsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetIneligibleClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes; the synchronous wrapper unpacks them and renames the
                ' table.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveIneligibleClientsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteIneligibleClientCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetPreviousSummerFill, whose result is a Double.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviousSummerFillCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousSummerFillCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPreviousSummerFillCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Global qualifies from the root namespace, so a project type named System cannot hide the
        ''' framework Exception; it is the same type used elsewhere.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.0 under VB conversion rules.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetPreviousAirConditioner, whose result is a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviousAirConditionerCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousAirConditionerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPreviousAirConditionerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to the Date default, midnight of 1/1/0001.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetPreviousAirConditioner2, the String form of the same lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviousAirConditioner2CompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousAirConditioner2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPreviousAirConditioner2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element stays Nothing, so an empty answer and a missing one look the
                ' same.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetPreviousClaimAccountNmbr2, the variant with the date as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviousClaimAccountNmbr2CompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousClaimAccountNmbr2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPreviousClaimAccountNmbr2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The account number text, or Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetHOHByName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetHOHByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHOHByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetHOHBySSN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetHOHBySSNCompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHBySSNCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHOHBySSNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetMembersBySSN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetMembersBySSNCompletedEventHandler(ByVal sender As Object, ByVal e As GetMembersBySSNCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMembersBySSNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetHOHByAddress.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetHOHByAddressCompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHByAddressCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHOHByAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetHOHByDemographics2, the variant with DOB as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetHOHByDemographics2CompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHByDemographics2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHOHByDemographics2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetHOHByMembersSSN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetHOHByMembersSSNCompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHByMembersSSNCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHOHByMembersSSNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetApplicationByHOH.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetApplicationByHOHCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationByHOHCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetApplicationByHOHCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw application bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMonitorCriteria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getMonitorCriteriaCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorCriteriaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMonitorCriteriaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw criteria bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMonitorSession.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getMonitorSessionCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMonitorSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw session bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMonitorSessionListofApplications, the report source used by
    ''' GetMonitorSessionListofApplicationsRpt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionListofApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionListofApplicationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMonitorSessionListofApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw report bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMonitorSessionListofTransmittals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub getMonitorSessionListofTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionListofTransmittalsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMonitorSessionListofTransmittalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw report bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getMonitorSessionSummaryLetter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorSessionSummaryLetterCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorSessionSummaryLetterCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMonitorSessionSummaryLetterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw report bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UpdApplicationCompletedCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UnPullApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetCountyLocationStatus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetCountyLocationStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetCountyLocationStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCountyLocationStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw status bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for GetEAPFundPrograms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetEAPFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEAPFundProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetEAPFundProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value; OnUpdEAPAgencyFundProgramsOperationCompleted raises it with plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UpdEAPAgencyFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetEAPAgencyFundPrograms, raised by
    ''' OnGetEAPAgencyFundProgramsOperationCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetEAPAgencyFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEAPAgencyFundProgramsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetEAPAgencyFundProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which the synchronous wrapper unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveFiscalCountyBudgetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for PullMultiApplications.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub PullMultiApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As PullMultiApplicationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PullMultiApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes for the pulled applications.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub NotificationsInsertCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub IncompleteApplicationNotificationInsertCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UnsubscribeFromNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DelAuditQuestionAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DelAuditQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for AddAuditQuestions, whose result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub AddAuditQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As AddAuditQuestionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddAuditQuestionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UpdAuditQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SetADMSUserAuthTokenCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub RetractTransmittalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetFDMatrixAssessment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetFDMatrixAssessmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetFDMatrixAssessmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFDMatrixAssessmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw assessment bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetFDMatrixAssessmentByApplicationKey.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetFDMatrixAssessmentByApplicationKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetFDMatrixAssessmentByApplicationKeyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFDMatrixAssessmentByApplicationKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw assessment bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for UpdateMatrixAssessment, whose result is the assessment key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateMatrixAssessmentCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMatrixAssessmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateMatrixAssessmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteFDMatrixAssessmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetMatrixAssessmentList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetMatrixAssessmentListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMatrixAssessmentListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMatrixAssessmentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw list bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetActionPlan.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetActionPlanCompletedEventHandler(ByVal sender As Object, ByVal e As GetActionPlanCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetActionPlanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw plan bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetActionPlanNotes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetActionPlanNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetActionPlanNotesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetActionPlanNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw note bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetActionPlanGoals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetActionPlanGoalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetActionPlanGoalsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetActionPlanGoalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw goal bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetActionPlanList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetActionPlanListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActionPlanListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetActionPlanListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw list bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SaveActionPlan, whose result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveActionPlanCompletedEventHandler(ByVal sender As Object, ByVal e As SaveActionPlanCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveActionPlanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveActionPlanNotesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub SaveActionPlanGoalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteActionPlanCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteActionPlanNotesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completes with no value, so plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteActionPlanGoalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetDocumentTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetDocumentTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDocumentTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw document type bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveDocumentTypesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocumentTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for CopyDocumentType, whose result is the new key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub CopyDocumentTypeCompletedEventHandler(ByVal sender As Object, ByVal e As CopyDocumentTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CopyDocumentTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetDocumentTypeEntityTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetDocumentTypeEntityTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentTypeEntityTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDocumentTypeEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveDocumentTypeEntityTypesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocumentTypeEntityTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetEntityTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetEntityTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEntityTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetSupportedEntityTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetSupportedEntityTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupportedEntityTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSupportedEntityTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetDocumentList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetDocumentListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDocumentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw list bytes for the entity.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocumentsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetDocumentEntities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetDocumentEntitiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentEntitiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDocumentEntitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveDocumentEntitiesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocumentEntitiesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for GetDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The document content as raw bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    ''' <summary>
    ''' Handler type for GetValueFromSettings, whose result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
    Public Delegate Sub GetValueFromSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetValueFromSettingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetValueFromSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The setting text, or Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Private results() As Object
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SupportDataSoap", [Namespace]:="http://tempuri.org/RIAAWService/SupportData")>  _
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing field for RIAACredentialsValue. SoapHeaderAttribute on the web methods names
        ''' that property, so whatever object it holds at call time is serialized into the request
        ''' header.
        ''' </summary>
        Private rIAACredentialsValueField As RIAACredentials
        
        ''' <summary>
        ''' Completion callback slot for SampleDataCall, the call that TransactionTrace times.
        ''' </summary>
        Private SampleDataCallOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for SetADMSUserAuthToken, which ADMS_AuthorizeUser calls after the ADMS login.
        ''' </summary>
        Private SetADMSUserAuthTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for GetClaimsDataFromTransmittals, the data source of the nested ADMS client's draw
        ''' loop.
        ''' </summary>
        Private GetClaimsDataFromTransmittalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for SetDrawKeyForTransmittal, called once for each draw that came back usable.
        ''' </summary>
        Private SetDrawKeyForTransmittalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for NotificationsInsert, reached through InsertNotifications.
        ''' </summary>
        Private NotificationsInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncompleteApplicationNotificationInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnsubscribeFromNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for FamilyDevelopmentSupportingData, fetched by getFamilyDevelopmentMatrix.
        ''' </summary>
        Private FamilyDevelopmentSupportingDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFDActionPlanOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFDMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for UpdateMatrixAssessment, reached through UpdateFDMatrixAssessment.
        ''' </summary>
        Private UpdateMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFDMatrixAssessmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMatrixAssessmentListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActionPlanListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteActionPlanNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteActionPlanGoalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for SaveActionPlan, reached through SaveFDActionPlan.
        ''' </summary>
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
        
        ''' <summary>
        ''' Slot for GetDMSSettingsLineItemData, whose result is the LineItemMappingData2 DataSet
        ''' rather than bytes.
        ''' </summary>
        Private GetDMSSettingsLineItemDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserSystemVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUserSystemVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for getUser, whose synchronous wrapper sends the usersdata checksum.
        ''' </summary>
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
        
        ''' <summary>
        ''' Slot for getAgencyFundPrograms; the proxy wrapper calls the 2 variant instead.
        ''' </summary>
        Private getAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for getAgencyFundPrograms2, the variant taking dates as text that the
        ''' getAgencyFundPrograms wrapper calls.
        ''' </summary>
        Private getAgencyFundPrograms2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAFPFiscalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for getAFPFiscal2, the variant taking dates as text that getAFPFiscal calls.
        ''' </summary>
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
        
        ''' <summary>
        ''' Slot for GetPreviousClaimAccountNmbr; the proxy wrapper calls the 2 variant instead.
        ''' </summary>
        Private GetPreviousClaimAccountNmbrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for GetPreviousClaimAccountNmbr2, with the application date as text.
        ''' </summary>
        Private GetPreviousClaimAccountNmbr2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHBySSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMembersBySSNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SSNOnRestrictedListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHOHByDemographicsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for GetHOHByDemographics2, with DOB as text.
        ''' </summary>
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
        
        ''' <summary>
        ''' Slot for SendAMessage2, with both dates as text.
        ''' </summary>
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
        
        ''' <summary>
        ''' Slot for PullMultiApplications, with its two dates as text.
        ''' </summary>
        Private PullMultiApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnPullApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuditQuestionsAnsweredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdQuestionsAnsweredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdApplicationCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCountyLocationStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEAPFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for GetEAPAgencyFundPrograms; OnGetEAPAgencyFundProgramsOperationCompleted is its
        ''' completion method.
        ''' </summary>
        Private GetEAPAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until the first UpdEAPAgencyFundProgramsAsync call creates it; later calls
        ''' reuse the same delegate.
        ''' </summary>
        Private UpdEAPAgencyFundProgramsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the caller chose UseDefaultCredentials. It is False only when the constructor
        ''' switched default credentials on by itself for a localhost URL, which lets the Url setter
        ''' undo that choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Starts from the URL in the project settings; RIAAWServiceProxy's static constructor
            ' then replaces it with the appSettings value.
            Me.Url = My.MySettings.Default.CymeNia_RIAAWServices_SupportData
            ' For a localhost URL on a port of 1024 or above, the current Windows credentials are
            ' sent.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowing property, which marks the choice as explicit. The
                ' next line clears that mark, so the order of these two lines matters.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any non-local URL counts as an explicit choice, so later Url changes never touch
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The shared header object; the proxy class changes its fields in place instead of
        ''' assigning a new one after construction.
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
        ''' Shadows the base Url so that leaving an implicitly trusted localhost address turns
        ''' default credentials off.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the old URL was local, the defaults were set implicitly,
                ' and the new URL is not local. Moving from localhost on port 8080 to a remote
                ' host turns the defaults off, while the reverse move leaves them unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Goes through MyBase so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property to record that the caller made a choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After any explicit set, the Url setter leaves credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs each event with a hidden field named after it plus Event, such as
        ''' SampleDataCallCompletedEvent, which the OnXxx methods test for subscribers.
        ''' </summary>
        Public Event SampleDataCallCompleted As SampleDataCallCompletedEventHandler
        
        Public Event SetADMSUserAuthTokenCompleted As SetADMSUserAuthTokenCompletedEventHandler
        
        Public Event GetClaimsDataFromTransmittalsCompleted As GetClaimsDataFromTransmittalsCompletedEventHandler
        
        Public Event SetDrawKeyForTransmittalCompleted As SetDrawKeyForTransmittalCompletedEventHandler

        Public Event GetEAPAgencyFundProgramsCompleted As GetEAPAgencyFundProgramsCompletedEventHandler

        Public Event UpdEAPAgencyFundProgramsCompleted As UpdEAPAgencyFundProgramsCompletedEventHandler

        ''' <summary>
        ''' Runs when InvokeAsync finishes. It raises the event only if something subscribed,
        ''' wrapping the results, error, cancelled flag and user state.
        ''' </summary>
        Private Sub OnGetEAPAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEAPAgencyFundProgramsCompletedEvent) Is Nothing) Then
                ' The callback receives its argument as Object, and InvokeAsync supplies an
                ' InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEAPAgencyFundProgramsCompleted(Me, New GetEAPAgencyFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SoapHeader attaches RIAACredentialsValue to this request, and SoapDocumentMethod sets
        ''' the SOAP action and the wrapped literal message style.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdEAPAgencyFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer)
            ' Blocks until the reply arrives or Timeout expires; the argument array has to follow
            ' the service's parameter order.
            Me.Invoke("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey})
        End Sub

        ''' <summary>
        ''' Starts the same call without blocking; the callback and asyncState go to the caller's
        ''' AsyncCallback.
        ''' </summary>
        Public Function BeginUpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey}, callback, asyncState)
        End Function

        Public Sub EndUpdEAPAgencyFundPrograms(ByVal asyncResult As System.IAsyncResult)
            ' Waits for the Begin call to finish and rethrows any fault it met.
            Me.EndInvoke(asyncResult)
        End Sub

        Public Overloads Sub UpdEAPAgencyFundProgramsAsync(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer)
            ' Passes Nothing as the user state.
            Me.UpdEAPAgencyFundProgramsAsync(ProgramYear, EAPFPKey, ProgramLineItemKey, Nothing)
        End Sub

        Public Overloads Sub UpdEAPAgencyFundProgramsAsync(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As Integer, ByVal userState As Object)
            ' The callback is created on first use and kept, so repeated calls share one delegate.
            If (Me.UpdEAPAgencyFundProgramsOperationCompleted Is Nothing) Then
                Me.UpdEAPAgencyFundProgramsOperationCompleted = AddressOf Me.OnUpdEAPAgencyFundProgramsOperationCompleted
            End If
            ' InvokeAsync posts completion through the SynchronizationContext captured at this
            ' call, so the event is raised on the caller's context, such as a UI thread.
            Me.InvokeAsync("UpdEAPAgencyFundPrograms", New Object() {ProgramYear, EAPFPKey, ProgramLineItemKey}, Me.UpdEAPAgencyFundProgramsOperationCompleted, userState)
        End Sub

        Private Sub OnUpdEAPAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdEAPAgencyFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns nothing, so only the error, cancellation and user state
                ' are passed on.
                RaiseEvent UpdEAPAgencyFundProgramsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels the pending async call started with this user state, whose completion then
        ''' reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether a URL counts as a local service for the credential logic above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any Uri parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException.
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
        ''' Application identifier filled by RIAAWServiceProxy's static constructor.
        ''' </summary>
        Private rIAAGUIDField As String

        ''' <summary>
        ''' User key from the identity, refreshed on login.
        ''' </summary>
        Private userKeyField As Integer

        ''' <summary>
        ''' Acting agency key, refreshed on login and on an agency change.
        ''' </summary>
        Private agencyKeyField As Integer

        ''' <summary>
        ''' Default location key, refreshed on login and on a location change.
        ''' </summary>
        Private locationKeyField As Integer

        ''' <summary>
        ''' BinaryFormatter bytes of the identity produced by GetUserData.
        ''' </summary>
        Private userDataField() As Byte

        ''' <summary>
        ''' A per-call value: 0 at rest, or the local file's checksum (-1 if unreadable) during a
        ''' cached download.
        ''' </summary>
        Private checkSumField As Integer

        ''' <summary>
        ''' Holds unknown XML attributes of the header element, so they are kept instead of dropped.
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
        ''' base64Binary makes the XML serializer write the byte array as base64 text.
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

        ''' <summary>
        ''' The wrappers set this just before a cached download and reset it in Finally.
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
        ''' XmlAnyAttribute routes any attribute without a matching member into this array.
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
        ''' Results of SampleDataCall; element 0 is the trace text.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The trace text that TransactionTrace extends with its timing line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class GetClaimsDataFromTransmittalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Results of GetClaimsDataFromTransmittals.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed DataSet bytes, which the nested ADMS client unpacks with
                ' DecompressDataSet.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class FamilyDevelopmentSupportingDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Results of FamilyDevelopmentSupportingData.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw matrix bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class SaveDocumentTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This save hands back two values, so the array has two elements.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property bData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds bData.
                Return CType(Me.results(0),Byte())
            End Get
        End Property

        Public ReadOnly Property bDeletedData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 1 holds bDeletedData; a results array shorter than two items makes this
                ' throw IndexOutOfRangeException.
                Return CType(Me.results(1),Byte())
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
                ' Element 0 holds bData.
                Return CType(Me.results(0),Byte())
            End Get
        End Property

        Public ReadOnly Property bDeletedData() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 1 holds bDeletedData; the array needs at least two items.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property bData() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds the bData sent back by SaveDocuments.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveDocumentEntitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property bData() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds the bData sent back by SaveDocumentEntities.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDMSSettingsLineItemDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LineItemMappingData2
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to the typed DataSet declared at the end of this file.
                Return CType(Me.results(0),LineItemMappingData2)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' Narrows to one Byte: a numeric value above 255 throws OverflowException, and
                ' Nothing gives 0.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveAgencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveAgencyLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAgencyActionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw agency action bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveAgencyActionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getFundProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw fund program bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMasterFundingProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetMasterFundingPrograms unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetObligatedFundsByFundingProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetObligatedAmountsByFundingProgram unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCurrentBudgetAmountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetCurrentBudgetAmounts unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAgencyFundProgramsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes from the variant without the 2 suffix.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAgencyFundPrograms2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes from the 2 variant that the wrapper uses.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAFPFiscalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw fiscal bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAFPFiscal2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw fiscal bytes from the 2 variant that the wrapper uses.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveFiscalDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property bData() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds bData.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property bDeletedData() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 1 holds bDeletedData; the array needs at least two items.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getFiscalCountyBudgetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw county budget bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveVendorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMasterVendorsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetMasterVendors unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMasterVendorDatePullCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetMasterVendorsDatePull unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw application bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBlankApplicationDataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes of the blank application set.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationExceptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte ()
            Get
                Me.RaiseExceptionIfNecessary
                ' Compressed table bytes, which GetApplicationExceptions unpacks.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetPreviousClaimAccountNmbrCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared with Global-qualified attributes and base type, which name the same framework
        ''' types as in the rest of the file.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The account number text, or Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SSNOnRestrictedListCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByDemographicsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw match bytes from the variant without the 2 suffix.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveCodesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getFuelMatrixCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw fuel matrix bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getRestrictedSSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw restricted SSN bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveRestrictedSSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class RemoveRestrictedSSNFromListCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SavePovertyCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getFundClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw fund claim type bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveFundClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' The same single-Byte narrowing as SaveUser.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getAgencyClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw agency claim type bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveAgencyClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer()
            Get
                Me.RaiseExceptionIfNecessary
                ' An Integer array; Nothing stays Nothing.
                Return CType(Me.results(0),Integer())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class CreateBatchClaimsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Double array; Nothing stays Nothing.
                Return CType(Me.results(0),Double())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SendAMessageCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''PullSessionCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PullSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property SessionKey() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The only value of this reply, exposed as SessionKey rather than Result; Nothing
                ' converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getMonitorInterviewQuestionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMonitorInterviewQuestionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw interview question bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetAuditQuestionCategoriesCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAuditQuestionCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw category bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetAuditQuestionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAuditQuestionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw question bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetAuditQuestionAnswersCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAuditQuestionAnswersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw answer bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''AddAuditQuestionAnswersCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddAuditQuestionAnswersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetApplicationsMonitoredCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationsMonitoredCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetApplicationStatsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationStatsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''PullApplicationsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PullApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''GetAuditQuestionsAnsweredCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAuditQuestionsAnsweredCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''サービスから返されたデータを取得します。
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw bytes after the failure check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for getRestrictedSSN completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getRestrictedSSNCompletedEventHandler(ByVal sender As Object, ByVal e As getRestrictedSSNCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getMasterFundingPrograms completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMasterFundingProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getMasterFundingProgramsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getFundPrograms completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getFundProgramsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getFuelMatrix completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFuelMatrixCompletedEventHandler(ByVal sender As Object, ByVal e As getFuelMatrixCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyFundPrograms completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyFundProgramsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyFundProgramsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyFundPrograms2 completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyFundPrograms2CompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyFundPrograms2CompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getFundClaimTypes completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFundClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getFundClaimTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getAgencyClaimTypes completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getAgencyClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyClaimTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getMonitorInterviewQuestions completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getMonitorInterviewQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As getMonitorInterviewQuestionsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for getFiscalCountyBudget completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")> _
    Public Delegate Sub getFiscalCountyBudgetCompletedEventHandler(ByVal sender As Object, ByVal e As getFiscalCountyBudgetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicationExceptionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddAuditQuestionAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As AddAuditQuestionAnswersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CreateBatchClaimsCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBatchClaimsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteFDActionPlanCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub FamilyDevelopmentSupportingDataCompletedEventHandler(ByVal sender As Object, ByVal e As FamilyDevelopmentSupportingDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicationDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicationExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationExceptionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicationStatsCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationStatsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicationsMonitoredCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationsMonitoredCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAuditQuestionAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuditQuestionAnswersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAuditQuestionCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuditQuestionCategoriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAuditQuestionsAnsweredCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuditQuestionsAnsweredCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAuditQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuditQuestionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetBlankApplicationDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetBlankApplicationDataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetClaimsDataFromTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClaimsDataFromTransmittalsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetCurrentBudgetAmountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentBudgetAmountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetDMSSettingsLineItemDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetDMSSettingsLineItemDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetHOHByDemographicsCompletedEventHandler(ByVal sender As Object, ByVal e As GetHOHByDemographicsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetMasterVendorDatePullCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterVendorDatePullCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetMasterVendorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterVendorsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetObligatedFundsByFundingProgramCompletedEventHandler(ByVal sender As Object, ByVal e As GetObligatedFundsByFundingProgramCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPreviousClaimAccountNmbrCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousClaimAccountNmbrCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub PullApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As PullApplicationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub PullSessionCompletedEventHandler(ByVal sender As Object, ByVal e As PullSessionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub RemoveRestrictedSSNFromListCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveRestrictedSSNFromListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub RunNotifyLtrUtilCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SSNOnRestrictedListCompletedEventHandler(ByVal sender As Object, ByVal e As SSNOnRestrictedListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SampleDataCallCompletedEventHandler(ByVal sender As Object, ByVal e As SampleDataCallCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveAgencyActionsCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAgencyActionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveAgencyClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAgencyClaimTypesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveFiscalDataCompletedEventHandler(ByVal sender As Object, ByVal e As SaveFiscalDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveFundClaimTypesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveFundClaimTypesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveMonitorInterviewQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveRestrictedSSNCompletedEventHandler(ByVal sender As Object, ByVal e As SaveRestrictedSSNCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveSessionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SendAMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SendAMessageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetDrawKeyForTransmittalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdAuditQuestionAnswersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdQuestionsAnsweredCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAFPFiscal2CompletedEventHandler(ByVal sender As Object, ByVal e As getAFPFiscal2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAFPFiscalCompletedEventHandler(ByVal sender As Object, ByVal e As getAFPFiscalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAgencyActionsCompletedEventHandler(ByVal sender As Object, ByVal e As getAgencyActionsCompletedEventArgs)
    
    '''<remarks/>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlRootAttribute("LineItemMappingData2")>  _
    Partial Public Class LineItemMappingData2
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' A typed DataSet with no tables of its own. The XmlRoot attribute gives the element name,
        ''' so a GetDMSSettingsLineItemData reply can be read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' DataSetName matches the XmlRoot name.
            Me.DataSetName = "LineItemMappingData2"
        End Sub
    End Class
    
End Namespace
