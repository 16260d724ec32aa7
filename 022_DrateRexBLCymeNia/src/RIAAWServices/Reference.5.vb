Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    <  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetPreviousSummerFillCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these. The array is stored as passed,
        ''' not copied, so a later change to it by the creator alters what Result returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the user state. If either of
            ' the first two is set, every read of Result throws, so results may be Nothing in that
            ' case without any failure here.
            MyBase.New(exception, cancelled, userState)
            ' No check is made here. A Nothing or empty array only fails later, when Result reads
            ' element 0 of a call that did not report an error or a cancel.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read this only from the completed handler. Reading it after a failed or cancelled call
        ''' throws instead of returning a value.
        ''' </summary>
        Public ReadOnly Property Result() As Double
            Get
                ' This must stay before the index. It throws a TargetInvocationException wrapping
                ' Error when the call failed, or an InvalidOperationException when it was
                ' cancelled. Without it, a failed call would return a default value or hit a
                ' missing array.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType from Object runs the VB runtime conversion, not a
                ' plain unbox. A boxed Integer 7 becomes 7.0, and a Nothing element yields 0, the
                ' same as a real zero reply.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetPreviousAirConditionerCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Date
            Get
                ' Checked first, so a failed or cancelled call never returns a date.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to Date's default, midnight on 1 January of year 1.
                ' That looks like a real value, so callers cannot tell it apart from a stored date
                ' of that day.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetPreviousAirConditioner2CompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on error or cancel before the string is read.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so callers must allow for a null string. A non-string
                ' element goes through the VB runtime conversion, so a boxed 5 becomes "5".
                Return CType(Me.results(0),String)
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
        ''' Holds the reply to GetPreviousClaimAccountNmbr. It follows the same string rules as
        ''' GetPreviousAirConditioner2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A null reply comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetPreviousClaimAccountNmbr2CompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByNameCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' A failed or cancelled call throws here rather than returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' An array CType is a reference cast. Nothing passes through, and any other
                ' element type throws InvalidCastException. The caller gets the same array
                ' instance held in results, so writing into it changes what later reads return.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHBySSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetMembersBySSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SSNOnRestrictedListCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SSNOnRestrictedList as one Boolean.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' This must run first. Without it, a failed call would read as False.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields False, identical to a real False reply. A boxed nonzero
                ' number converts to True, so 2 gives True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByAddressCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByDemographicsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to GetHOHByDemographics. It follows the same byte-array rules as the
        ''' other lookups.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByDemographics2CompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetHOHByMembersSSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetApplicationByHOHCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getCodesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveCodesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SaveCodes as a single Byte, not an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                ' On error or cancel this throws, so the value below always comes from a completed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' The VB runtime conversion checks the range. A boxed Integer 300 throws
                ' OverflowException, a Double 2.5 rounds to even and gives 2, and Nothing gives 0.
                Return CType(Me.results(0),Byte)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getCountiesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMatrixCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getFuelMatrixCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to getFuelMatrix. Element 0 is a byte array or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getPovertyCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getRestrictedSSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to getRestrictedSSN. Element 0 is a byte array or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveRestrictedSSNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SaveRestrictedSSN as a single Byte. Out-of-range numbers throw on
        ''' conversion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing reads as 0, the same as a real zero reply.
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
        
        ''' <summary>
        ''' Holds the reply to RemoveRestrictedSSNFromList as one Boolean.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element reads as False, the same as a real False reply.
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
        
        ''' <summary>
        ''' Holds the reply to SavePoverty as a single Byte. The same range rules apply as for
        ''' SaveCodes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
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
        
        ''' <summary>
        ''' Holds the reply to getFundClaimTypes. Element 0 is a byte array or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveFundClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SaveFundClaimTypes as a single Byte.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte
            Get
                Me.RaiseExceptionIfNecessary
                ' A value above 255 or below 0 throws OverflowException rather than wrapping.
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
        
        ''' <summary>
        ''' Holds the reply to getAgencyClaimTypes. Element 0 is a byte array or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SaveAgencyClaimTypesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SaveAgencyClaimTypes as an Integer array, unlike the other Save
        ''' calls, which return a single Byte.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer()
            Get
                Me.RaiseExceptionIfNecessary
                ' This is a reference cast. A Long() or Object() element throws
                ' InvalidCastException instead of being converted element by element, and Nothing
                ' passes through.
                Return CType(Me.results(0),Integer())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMessagesCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetRIAALicenseDataCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetQualifiedClaimsListCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class ChkBatchClaimIDCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class ChkPreviousParticipationVendorSponsoredProgramCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class CreateBatchClaimsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to CreateBatchClaims as a Double array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double()
            Get
                Me.RaiseExceptionIfNecessary
                ' This is a reference cast, so an Integer() element throws InvalidCastException.
                ' Nothing passes through as Nothing, and an empty array stays empty.
                Return CType(Me.results(0),Double())
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetBatchClaimsByBatchIdCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class GetVendorSponsoredProgramsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SendAMessageCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to SendAMessage as one Boolean.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing reads as False, so a null reply looks like a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class SendAMessage2CompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMonitorCriteriaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMonitorSessionCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMonitorSessionListofApplicationsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
    
    <  _
     Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.ComponentModel.DesignerCategory("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.18408")>  _
    Partial Public Class getMonitorSessionListofTransmittalsCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
        
        Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' As in every class here, a failed or cancelled call throws before element 0 is
                ' touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
End Namespace
