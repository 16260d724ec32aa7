Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Diagnostics

Namespace RIAAReports
    
    '''<summary>
    '''GetFDActionPlanReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFDActionPlanReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetFDActionPlanReportCompletedEventArgs)
    
    '''<summary>
    '''GetFamilyDevelopmentReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFamilyDevelopmentReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamilyDevelopmentReportCompletedEventArgs)
    
    '''<summary>
    '''GetFamilyMatrixScoreSheetCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetFamilyMatrixScoreSheetCompletedEventHandler(ByVal sender As Object, ByVal e As GetFamilyMatrixScoreSheetCompletedEventArgs)
    
    '''<summary>
    '''GetHomeownersByFSCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetHomeownersByFSCompletedEventHandler(ByVal sender As Object, ByVal e As GetHomeownersByFSCompletedEventArgs)
    
    '''<summary>
    '''SetDateReturnedFromVendorCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetDateReturnedFromVendorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<summary>
    '''UpdateApplicantNotificationByFSReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantNotificationByFSReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNotificationByFSReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateApplicantNotificationByFSReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned for one UpdateApplicantNotificationByFSReport call. Result
        ''' reads only element 0, and nothing in this class replaces the array after the constructor
        ''' stores it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. A handler receives a finished instance
        ''' through UpdateApplicantNotificationByFSReportCompletedEventHandler and can only read it.
        ''' The four arguments arrive together, so one object describes the whole outcome of the
        ''' call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the MyBase.New call to be the first statement of a
            ' constructor. That is why Error, Cancelled and UserState are set before the results
            ' array is stored.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, with no check for Nothing or for its length. On a
            ' failed call the guard in Result throws first, so an error outcome never reaches the
            ' index.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Error is tested before Cancelled. If an exception is given and cancelled is
                ' True, a reader gets TargetInvocationException carrying that exception as
                ' InnerException, not InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Unlike the byte-array results, this cast runs the Visual Basic Boolean
                ' conversion. A boxed True gives True, a nonzero number such as 1 gives True, the
                ' string "False" gives False, and a Nothing element gives False. So a False result
                ' alone does not prove that a value was sent.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''UpdateApplicantNotificationReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantNotificationReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNotificationReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateApplicantNotificationReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same storage as the ByFS variant above, but for UpdateApplicantNotificationReport. The
        ''' two types are distinct, and each event delegate names its own one.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here validates how the arguments combine. A caller could pass an exception
        ''' together with a full results array, and Result would still throw rather than return the
        ''' stored value.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing userState on lets a handler read UserState and tell which request finished
            ' when several UpdateApplicantNotificationReport calls overlap.
            MyBase.New(exception, cancelled, userState)
            ' The field is assigned after the base call, as the language demands. After this line
            ' the instance's own code never changes it, so several handlers reading it in turn see
            ' the same state.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Worked case: with exception Nothing, cancelled False and results {True}, this
                ' returns without throwing and the next line yields True. Set cancelled to True
                ' and this line throws InvalidOperationException instead.
                Me.RaiseExceptionIfNecessary
                ' This is a conversion, not an unboxing. A results(0) holding the Integer 0 yields
                ' False, and the string "True" yields True. A string the Boolean conversion cannot
                ' parse, such as "yes", throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getAllClientsLabelsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAllClientsLabelsCompletedEventHandler(ByVal sender As Object, ByVal e As getAllClientsLabelsCompletedEventArgs)
    
    '''<summary>
    '''getAppActions2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAppActions2CompletedEventHandler(ByVal sender As Object, ByVal e As getAppActions2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAppActions2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds what the getAppActions2 call returned. Result reads element 0 only: a results
        ''' array of {reportBytes, extra} gives back reportBytes and ignores extra.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can call this. Handlers of
        ''' getAppActions2CompletedEventHandler get an instance that is already built and have no
        ''' member that changes its results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The caller keeps its own reference to this same array. If it changes element 0 after
            ' raising the event, Result returns the changed value to any handler that reads it
            ' later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Both failure checks live in the base class. With exception Nothing and cancelled
                ' False it returns quietly. Any other combination throws before the array is
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' The cast only checks the runtime type. A five-byte array {1, 2, 3, 4, 5} comes
                ' back with Length 5 as the very same object. An Integer() element would throw
                ' InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getAppActionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getAppActionsCompletedEventHandler(ByVal sender As Object, ByVal e As getAppActionsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAppActionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The getAppActions counterpart of the class above. The two types carry the same kind of
        ''' data but are separate, so each event keeps its own handler signature.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState describe how the call ended, and results holds what
        ''' it produced. When cancelled is True, Result never reaches results, so its contents do
        ''' not matter on that path.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made, so building an instance costs the same however large the
            ' report is.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Worked case: cancelled True with exception Nothing makes this throw
                ' InvalidOperationException. The handler never sees the stored bytes, even if
                ' results(0) holds a complete report.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantBalanceListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantBalanceListCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantBalanceListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantBalanceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of one getApplicantBalanceList call. The field is private, so Result is the only
        ''' route to the bytes, and every read passes through the error check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The event raiser decides all four values
        ''' at once, and the instance exposes them read-only afterwards.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' In Visual Basic the base constructor must run first. After it, Error, Cancelled and
            ' UserState return exactly these three arguments, and reading them never throws.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty report is a zero-length array. It passes the cast and comes back with
                ' Length 0, which is different from a Nothing element, so a handler should treat
                ' the two cases separately.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantListByReferralCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantListByReferralCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantListByReferralCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantListByReferralCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the return values of getApplicantListByReferral. Nothing here enforces that
        ''' element 0 exists, so that precondition falls on whoever builds the instance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: with results {bytes}, exception Nothing and cancelled False, Result later
        ''' returns bytes. Supply an exception instead and the same results array can no longer be
        ''' reached through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If exception is set, storing Nothing here never leads to a NullReferenceException,
            ' because Result throws from its guard before indexing. With no exception, a Nothing
            ' array fails with NullReferenceException at the index.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A handler that reads Result inside a Try block sees TargetInvocationException on
                ' failure, and the exception passed to the constructor is its InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantListByVendorCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantListByVendorCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantListByVendorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantListByVendorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of getApplicantListByVendor. Its layout matches the referral variant,
        ''' yet the two types are not interchangeable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are taken as given. A cancelled flag of True together with a full results
        ''' array is accepted, and Result will still throw for it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This reference is the only state the class adds to the base. The instance's own code
            ' does not change it after this assignment.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself. Two handlers reading Result get the same
                ' object, so a write into it by one handler alters what the other sees.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantNotificationByFSReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationByFSReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationByFSReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantNotificationByFSReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getApplicantNotificationByFSReport, read through Result as a byte
        ''' array. Compare UpdateApplicantNotificationByFSReport above, whose result is converted to
        ''' Boolean instead.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because construction is Friend, the Error, Cancelled and UserState a handler sees are
        ''' the values the event raiser supplied, never values set by a handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error outranks Cancelled in this check. An instance built with an exception and
                ' cancelled True throws TargetInvocationException, not InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Element 0 may hold any object, but only a Byte() or Nothing passes this cast.
                ' Nothing comes back as Nothing, not as an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantNotificationReportByBatchCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationReportByBatchCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationReportByBatchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantNotificationReportByBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the values for getApplicantNotificationReportByBatch. The property below reads
        ''' only the first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Each instance captures one completed request. Building a new one per completion keeps
        ''' results from different calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The order here matters only because the language puts MyBase.New first. This
            ' assignment does not depend on the base values.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Reading Error directly avoids this throw. A handler that needs to handle every
                ' outcome can test Error, then Cancelled, and only then read Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantNotificationReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantNotificationReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantNotificationReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantNotificationReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getApplicantNotificationReport outcome. It is distinct from the ByBatch and
        ''' ByFS report arguments above, and each has its own handler delegate.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts any userState object, including Nothing. The base class hands it back unchanged
        ''' through UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this line the object is complete, and nothing in this class writes to results
            ' again.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked cases: results {New Byte() {}} gives an empty array with Length 0,
                ' results {Nothing} gives Nothing, and results {} throws IndexOutOfRangeException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantProviderListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantProviderListCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantProviderListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantProviderListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getApplicantProviderList. The array may hold more than one element,
        ''' but only index 0 ever reaches callers.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so outside code cannot create one of these
        ''' to raise the event itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Each read repeats the check and builds a new exception. A handler that reads
                ' Result twice after an error gets two separate exceptions, not one cached
                ' failure.
                Me.RaiseExceptionIfNecessary
                ' The cast leaves the bytes untouched. No decoding or copying happens between the
                ' stored element and the returned reference.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicantionExceptionsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicantionExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicantionExceptionsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicantionExceptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getApplicantionExceptions, spelled as the type name has it. The constructor
        ''' writes this field once.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' All four values are positional: results comes first, then the three that the base class
        ''' keeps.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If two instances were given the same results array, a change made through one would
            ' show up in the other, since neither copies it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On a clean completion this call returns without effect, and the next line reads
                ' the data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicationDateReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicationDateReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationDateReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicationDateReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores what getApplicationDateReport returned. Result is the only member that exposes
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(results, Nothing, False, request1) builds an instance whose UserState is
        ''' request1 and whose Result returns results(0) as bytes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This is stored after the base call, which Visual Basic requires to be the first
            ' statement of the constructor.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A results(0) holding a String such as "report" is not turned into bytes. The
                ' cast throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getApplicationValidationHistoryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getApplicationValidationHistoryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getApplicationValidationHistoryReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getApplicationValidationHistoryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getApplicationValidationHistoryReport, read back as one byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because this is Friend, code outside this assembly can handle the event but cannot
        ''' construct its arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No length check is made here. An empty array is accepted and fails only later, when
            ' Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If exception holds an error E, this throws TargetInvocationException with E as
                ' its InnerException, and the line below never runs.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getBenefitsByPovertyCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBenefitsByPovertyCompletedEventHandler(ByVal sender As Object, ByVal e As getBenefitsByPovertyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getBenefitsByPovertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of getBenefitsByPoverty. It is assigned once and never cleared.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller decides cancelled. This class does not infer it from exception or from
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The instance has no exclusive hold on the array, because the code that passed it
            ' still keeps the same reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' For results {bytes, Nothing, 42}, this returns bytes, and the other two elements
                ' are never looked at.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getBudgetReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBudgetReportCompletedEventHandler(ByVal sender As Object, ByVal e As getBudgetReportCompletedEventArgs)
    
    '''<summary>
    '''getBulkFuelCustomersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getBulkFuelCustomersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getBulkFuelCustomersReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getBulkFuelCustomersReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getBulkFuelCustomersReport. The getBudgetReport event declared just
        ''' before it uses a separate argument type, defined further down.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' All arguments pass through unchanged. A Nothing userState or results is not replaced
        ''' with a default.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the array here, after the base setup, completes the object. Result reads it
            ' on every access.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This checks both Error and Cancelled, Error first. A handler that reads Result
                ' without testing them must be ready for either exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getClaimBreakdownReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimBreakdownReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimBreakdownReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClaimBreakdownReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getClaimBreakdownReport, kept as an object array with the report bytes at
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Each completed call gets its own instance, so two overlapping getClaimBreakdownReport
        ''' calls never share state through this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If results is Nothing and the call succeeded, Result throws NullReferenceException
            ' at the index below, after the guard has passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array unchanged. Reading Result three times yields one
                ' object, not three copies.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getClaimsAgingReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimsAgingReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimsAgingReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClaimsAgingReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values for getClaimsAgingReport. Nothing here reads beyond index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means code outside this assembly can receive these arguments but cannot construct
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This guard makes Result throw on failure instead of returning Nothing. So when
                ' Result does return Nothing, the call completed with no error and no cancel.
                Me.RaiseExceptionIfNecessary
                ' Worked case: results(0) = New Byte(9) {} gives a ten-element array, because
                ' Visual Basic array bounds are inclusive, and the cast returns it as is.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getClaimsByDateReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClaimsByDateReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClaimsByDateReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClaimsByDateReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getClaimsByDateReport. It is private, so handlers cannot get around the check
        ''' in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three trailing parameters follow the base constructor's order exactly, which is why
        ''' they can be forwarded as a group.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying, so a large report takes no extra memory in this class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' When cancelled is True and exception is Nothing, this throws
                ' InvalidOperationException on every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getClientProgramsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientProgramsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientProgramsReportCompletedEventArgs)
    
    '''<summary>
    '''getClientUnpaidClaimsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientUnpaidClaimsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientUnpaidClaimsReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClientUnpaidClaimsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getClientUnpaidClaimsReport. getClientProgramsReport, declared nearby,
        ''' gets its own argument type further down.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here offers a public setter for results, Error, Cancelled or UserState, so the
        ''' four values cannot change after construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This assignment finishes construction, and nothing reassigns the field afterwards.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Handlers that write these bytes to a stream must handle Nothing, because the
                ' cast lets a Nothing element through unchanged.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getClientsByCountyReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientsByCountyReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsByCountyReportCompletedEventArgs)
    
    '''<summary>
    '''getClientsReceivingACReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getClientsReceivingACReportCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsReceivingACReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPCSBGAnnualReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPCSBGAnnualReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPCSBGAnnualReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPClaimsAuditTrailReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPClaimsAuditTrailReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPClaimsAuditTrailReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPClaimsAuditTrailReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getEAPClaimsAuditTrailReport result. One slot is used and any extra slots are
        ''' ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({New Byte() {7}}, Nothing, False, Nothing) makes Result return a one-byte
        ''' array holding 7, and UserState return Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This is the only state the subclass adds. Error, Cancelled and UserState live in the
            ' base class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' With exception Nothing and cancelled False the call falls through. Otherwise it
                ' throws, and the array below stays unread.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPCountyClaimsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPCountyClaimsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPCountyClaimsReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPMatrixAuditTrailReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPMatrixAuditTrailReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPMatrixAuditTrailReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPMatrixAuditTrailReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getEAPMatrixAuditTrailReport, a sibling type of the claims audit trail
        ''' arguments above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here checks that results fits the other arguments, so keeping them consistent is
        ''' up to the caller.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not its contents, so later edits by the caller stay
            ' visible through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast requires a Byte(). Any other array type, such as Object(), throws
                ' InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPStatsByCountyReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPStatsByCountyReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPStatsByCountyReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTANFSummerReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTANFSummerReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTANFSummerReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTANFWinterReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTANFWinterReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTANFWinterReportCompletedEventArgs)
    
    '''<summary>
    '''getEAPTrashBagsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTrashBagsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTrashBagsReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPTrashBagsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getEAPTrashBagsReport result. The sticker report type that follows has the
        ''' same shape.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The delegate for this event passes the sender and this object. This constructor is how
        ''' the object gets its four values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given, including an empty array. An empty array makes Result throw
            ' IndexOutOfRangeException even after a clean completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A handler can read Cancelled first and skip this throw when the request was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPTrashStickersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPTrashStickersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPTrashStickersReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPTrashStickersReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getEAPTrashStickersReport. It is a separate type from the trash bags
        ''' report even though the body matches.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: cancelled True with a full results array still makes Result throw
        ''' InvalidOperationException, so the stored bytes cannot be reached.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made, so the handler sees exactly the array the raiser passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is converted: results {bytesA, bytesB} returns bytesA.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPWaterProgramReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPWaterProgramReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getEAPWaterProgramReport. The summary and totals variants follow as their own
        ''' types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means instances come only from code inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this the object never changes, so several handlers reading it in turn get the
            ' same answers.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On error the thrown wrapper is TargetInvocationException. Catch it and read
                ' InnerException to get the underlying failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPWaterProgramSummaryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramSummaryReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPWaterProgramSummaryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getEAPWaterProgramSummaryReport result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The failure arguments go to the base and the data goes to the field. Keeping them in one
        ''' object lets Result refuse data from a failed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' An instance built with results Nothing and no error fails later, with
            ' NullReferenceException in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A zero-length array and Nothing both pass this cast, but only the array has a
                ' Length to read.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEAPWaterProgramTotalsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEAPWaterProgramTotalsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEAPWaterProgramTotalsReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPWaterProgramTotalsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getEAPWaterProgramTotalsReport, the third of the water program argument
        ''' types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched, so a handler can compare UserState with the token
        ''' it gave when it started the call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored last, after the base class has its values.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Two reads after a cancellation throw twice. Nothing is remembered between reads.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEDElectricCustomersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDElectricCustomersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDElectricCustomersReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEDElectricCustomersReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the bytes of the getEDElectricCustomersReport result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: exception E and cancelled False give Error = E and Cancelled False. Result then
        ''' throws with E as its InnerException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, and this class never writes into the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Byte() reference. If results(0) has length 1024, the handler
                ' gets Length 1024 with no allocation made here.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getEDHomeownersReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDHomeownersReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDHomeownersReportCompletedEventArgs)
    
    '''<summary>
    '''getEDRiskReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getEDRiskReportCompletedEventHandler(ByVal sender As Object, ByVal e As getEDRiskReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEDRiskReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getEDRiskReport. getEDHomeownersReport, declared just above, gets its
        ''' argument type later in the namespace.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction: handlers of getEDRiskReportCompletedEventHandler only ever receive
        ''' these.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing here rejects an empty array, so that failure surfaces at the index in
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' When both an exception and the cancel flag are set, the exception wins and is
                ' thrown wrapped.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getFiscalSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getFiscalSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getFiscalSummaryCompletedEventArgs)
    
    '''<summary>
    '''getFundingBreakdownReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getFundingBreakdownReportCompletedEventHandler(ByVal sender As Object, ByVal e As getFundingBreakdownReportCompletedEventArgs)
    
    '''<summary>
    '''getMarkedPaidDateListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMarkedPaidDateListCompletedEventHandler(ByVal sender As Object, ByVal e As getMarkedPaidDateListCompletedEventArgs)
    
    '''<summary>
    '''getMissingClaimByTypeCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMissingClaimByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As getMissingClaimByTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMissingClaimByTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getMissingClaimByType: one byte array at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Each instance ties one outcome to one userState, so a handler can match it back to the
        ''' call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This completes the object, and nothing changes it later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Any element type other than Byte(), or Nothing, throws InvalidCastException
                ' here.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getMoratoriumSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMoratoriumSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getMoratoriumSummaryCompletedEventArgs)
    
    '''<summary>
    '''getMoratoriumVendorListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getMoratoriumVendorListCompletedEventHandler(ByVal sender As Object, ByVal e As getMoratoriumVendorListCompletedEventArgs)
    
    '''<summary>
    '''getPaymentProcessReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getPaymentProcessReportCompletedEventHandler(ByVal sender As Object, ByVal e As getPaymentProcessReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPaymentProcessReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of getPaymentProcessReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({Nothing}, Nothing, False, Nothing) builds a successful completion whose
        ''' Result is Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored after MyBase.New, following the Visual Basic rule on constructor order.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On a clean completion the check passes and Result reads the first slot.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getPossibleDuplicateClientsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getPossibleDuplicateClientsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getPossibleDuplicateClientsReportCompletedEventArgs)
    
    '''<summary>
    '''getRemotePaymentSummaryReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRemotePaymentSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As getRemotePaymentSummaryReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRemotePaymentSummaryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome of getRemotePaymentSummaryReport, held as values with the bytes first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend: outside the assembly this type can be handled but not created.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed, and the same array keeps supplying Result for the life of the
            ' instance.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The handler gets the stored object itself. It must make its own copy, for
                ' example with Clone, before changing bytes that other handlers may read.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getRunMoratoriumCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunMoratoriumCompletedEventHandler(ByVal sender As Object, ByVal e As getRunMoratoriumCompletedEventArgs)
    
    '''<summary>
    '''getRunTransmittals2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunTransmittals2CompletedEventHandler(ByVal sender As Object, ByVal e As getRunTransmittals2CompletedEventArgs)
    
    '''<summary>
    '''getRunTransmittalsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getRunTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As getRunTransmittalsCompletedEventArgs)
    
    '''<summary>
    '''getSecondaryBenefitCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getSecondaryBenefitCompletedEventHandler(ByVal sender As Object, ByVal e As getSecondaryBenefitCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSecondaryBenefitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getSecondaryBenefit. Only element 0 matters to Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancelled is taken literally. An exception with cancelled False counts as an error, not
        ''' as a cancel.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing is validated, so an empty array stays empty until Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A handler catching exceptions from Result sees TargetInvocationException or
                ' InvalidOperationException from here, depending on which flag was set.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getSendToFiscalListCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getSendToFiscalListCompletedEventHandler(ByVal sender As Object, ByVal e As getSendToFiscalListCompletedEventArgs)
    
    '''<summary>
    '''getStatewideHouseholdReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatewideHouseholdReportCompletedEventHandler(ByVal sender As Object, ByVal e As getStatewideHouseholdReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getStatewideHouseholdReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of getStatewideHouseholdReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments describe the whole completion, and the class adds no computation of
        ''' its own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Last step of construction; the field is not written again.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results {New Byte() {0, 255}} returns a two-byte array. The cast
                ' does not interpret the bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<summary>
    '''getStatisticsReport2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatisticsReport2CompletedEventHandler(ByVal sender As Object, ByVal e As getStatisticsReport2CompletedEventArgs)
    
    '''<summary>
    '''getStatisticsReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getStatisticsReportCompletedEventHandler(ByVal sender As Object, ByVal e As getStatisticsReportCompletedEventArgs)
    
    '''<summary>
    '''getTransPaySummary2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransPaySummary2CompletedEventHandler(ByVal sender As Object, ByVal e As getTransPaySummary2CompletedEventArgs)
    
    '''<summary>
    '''getTransPaySummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransPaySummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getTransPaySummaryCompletedEventArgs)
    
    '''<summary>
    '''getTransSentToFiscalReport2CompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransSentToFiscalReport2CompletedEventHandler(ByVal sender As Object, ByVal e As getTransSentToFiscalReport2CompletedEventArgs)
    
    '''<summary>
    '''getTransSentToFiscalReportCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransSentToFiscalReportCompletedEventHandler(ByVal sender As Object, ByVal e As getTransSentToFiscalReportCompletedEventArgs)
    
    '''<summary>
    '''getTransmittalBreakdownDetailCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalBreakdownDetailCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalBreakdownDetailCompletedEventArgs)
    
    '''<summary>
    '''getTransmittalBreakdownSummaryCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalBreakdownSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalBreakdownSummaryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEDHomeownersReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries one finished report request to its completion handler. The base class keeps the
        ''' error, the cancel flag and the caller's state, and this array keeps the returned values.
        ''' Only the first of those values is ever read. Every class below follows this same shape.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This is Friend, so only code inside this assembly can build these arguments. Handlers
        ''' receive them but never construct them. The array is stored as passed, not copied, so
        ''' whoever fills it must leave it unchanged after the event is raised.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception, cancelled and userState values go to the base class. Error, Cancelled
            ' and UserState read them back, and RaiseExceptionIfNecessary decides from them
            ' whether to throw.
            MyBase.New(exception, cancelled, userState)
            ' Nothing checks results for Nothing or for its length here. That is why the guard in
            ' Result has to run before any element is indexed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This must stay ahead of the read below. When Error is set it throws a
                ' TargetInvocationException wrapping that error, and when Cancelled is true it
                ' throws InvalidOperationException. A handler that wants to react to failure
                ' should test Error and Cancelled before touching Result. The check is repeated on
                ' every read.
                Me.RaiseExceptionIfNecessary
                ' The single return value sits at index 0. An empty array throws
                ' IndexOutOfRangeException, and an element that is not a byte array throws
                ' InvalidCastException. A Nothing element comes back as Nothing, so test for it
                ' before reading Length. Every read returns the same array instance, so a handler
                ' that edits the bytes changes them for every other handler of the same event.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClientsByCountyReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of one getClientsByCountyReport request. It uses the same layout and
        ''' checks as the homeowners arguments above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Like the homeowners type above, this is built only inside this assembly, once per
        ''' getClientsByCountyReport completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' exception, cancelled and userState are forwarded as a group, in the base
            ' constructor's own order.
            MyBase.New(exception, cancelled, userState)
            ' Example: results {bytes} stored here makes Result return bytes after a clean
            ' completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled True throws InvalidOperationException here, and a set error throws
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Reached only when there was no error and no cancel. The value may still be
                ' Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClientsReceivingACReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getClientsReceivingACReport, shaped like the classes around it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built once per getClientsReceivingACReport completion, by code inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this call first, so the base values exist before results is
            ' stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error is checked before Cancelled, so when both are set the wrapped error is
                ' what gets thrown.
                Me.RaiseExceptionIfNecessary
                ' The first element is the whole report. Any later elements are ignored.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPossibleDuplicateClientsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getPossibleDuplicateClientsReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({bytes}, Nothing, True, token) gives Cancelled True, UserState token, and a
        ''' Result that throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' An empty array stored here throws IndexOutOfRangeException on the first read of
            ' Result after a clean completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' An error or cancel surfaces here as an exception, not as an empty result.
                Me.RaiseExceptionIfNecessary
                ' This is a cast only. A results(0) of type Integer() throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAllClientsLabelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getAllClientsLabels. The label output arrives as one byte
        ''' array, like every other report here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Each getAllClientsLabels completion gets its own instance, which keeps concurrent calls
        ''' apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without a length check, so Result depends on index 0 existing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A handler's code after reading Result runs only for completions with no error
                ' and no cancel.
                Me.RaiseExceptionIfNecessary
                ' The bytes are handed back as stored. Copy them before changing them if other
                ' handlers also read this event.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getStatisticsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getStatisticsReport. This is a separate type from
        ''' getStatisticsReport2, so each has its own handler signature.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction stays inside the assembly. Handlers of
        ''' getStatisticsReportCompletedEventHandler only receive these.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array remains the caller's object too, so its contents are shared rather
            ' than owned.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Worked case: exception Nothing with cancelled False passes. A set exception
                ' throws TargetInvocationException that carries it.
                Me.RaiseExceptionIfNecessary
                ' Index 0 must exist, or this throws before any cast.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getStatisticsReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getStatisticsReport2. Its body is identical to
        ''' getStatisticsReport's, but the types are not interchangeable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments match the getStatisticsReport constructor one for one.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState comes back through UserState, so a handler can tell which
            ' getStatisticsReport2 call finished.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This runs before the index, so a Nothing results array on a failed call never
                ' causes NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' This returns Nothing when the stored element is Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getClientProgramsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getClientProgramsReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getClientProgramsReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made, so the same array backs every read of Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Reading Result when Cancelled is true always throws, so check Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Example: results {New Byte() {}} returns an empty array with Length 0, not
                ' Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetHomeownersByFSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for GetHomeownersByFS. The capital G is part of the type name and
        ''' must match wherever the type is referenced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, once per GetHomeownersByFS completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base values come first, as the language requires. Error then reports the
            ' exception exactly as it was passed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If both an exception and cancelled are given, the exception is what this throws,
                ' wrapped.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type fails here with InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFamilyDevelopmentReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for GetFamilyDevelopmentReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for GetFamilyDevelopmentReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing here checks results, so an empty array shows up as IndexOutOfRangeException
            ' in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On a clean completion the check returns silently and the following line reads
                ' the first slot.
                Me.RaiseExceptionIfNecessary
                ' This returns the same array on each read. No new buffer is made.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFamilyMatrixScoreSheetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for GetFamilyMatrixScoreSheet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for GetFamilyMatrixScoreSheet completions, callable only within the
        ''' assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This completes construction, and the instance's own code does not modify it
            ' afterwards.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' When Error is set, the original error is the InnerException of what is thrown
                ' here.
                Me.RaiseExceptionIfNecessary
                ' With results {bytes, more}, only bytes is returned.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFDActionPlanReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for GetFDActionPlanReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Four positional arguments: the data first, then the error, the cancel flag and the state
        ''' for the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored reference is shared with the caller, so later edits by the caller show
            ' through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled with no exception throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Only results(0) is read. Anything else in the array is ignored.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRunMoratoriumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getRunMoratorium.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getRunMoratorium completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: if an exception is stored, a Nothing results array never leads to
            ' NullReferenceException, because Result throws from its guard first.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The guard runs before the index, so a failed request never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' Only a Byte() or Nothing passes the cast. For Nothing, the handler gets Nothing
                ' back.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMoratoriumSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getMoratoriumSummary.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getMoratoriumSummary completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' exception and cancelled are stored independently, and nothing forces cancelled to
            ' False when an exception is set.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This throws TargetInvocationException for an error and InvalidOperationException
                ' for a cancel. Otherwise it throws nothing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing report is passed through unchanged. Callers decide how to treat it.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMoratoriumVendorListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getMoratoriumVendorList.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getMoratoriumVendorList completions. Code outside the assembly cannot
        ''' call it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' One array per instance, read by Result on each access.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error and Cancelled can be read with no throw. Only this property raises.
                Me.RaiseExceptionIfNecessary
                ' This has the same rules as every Result here: it throws on error or cancel, and
                ' otherwise returns the first element as bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRunTransmittalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getRunTransmittals. It stays distinct from getRunTransmittals2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getRunTransmittals completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {bytes} with exception Nothing and cancelled False makes Result
            ' return bytes on every read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' When this throws, the next line never runs.
                Me.RaiseExceptionIfNecessary
                ' An empty results array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRunTransmittals2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getRunTransmittals2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getRunTransmittals2 completions, a separate type from
        ''' getRunTransmittals.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, not a copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error is tested before Cancelled in this call.
                Me.RaiseExceptionIfNecessary
                ' Edits to the returned bytes are visible to every later reader of Result.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalReportByTransNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalReportByTransNumber.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getTransmittalReportByTransNumber completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' This must be the constructor's first statement. It fixes Error, Cancelled and
            ' UserState for the instance's lifetime.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancellation shows up here as InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' A zero-length element comes back as a zero-length array, with Length 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalSummary.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getTransmittalSummary completions, restricted to the assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field takes the array as given, including an empty array or Nothing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' An error is wrapped in TargetInvocationException, and a cancel becomes
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' This is the first element cast to a byte array, with no copy and no length
                ' check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getFiscalSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getFiscalSummary.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getFiscalSummary completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {New Byte() {1, 2}} stored here makes Result return that two-byte
            ' array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This throws on every read while Error is set, not just the first.
                Me.RaiseExceptionIfNecessary
                ' An Object() element fails the cast with InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalBreakdownSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalBreakdownSummary. It is paired with the detail
        ''' variant below, which is a separate type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getTransmittalBreakdownSummary completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No validation is done, so an empty array becomes IndexOutOfRangeException at
            ' Result's index.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled True with exception Nothing throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing, not an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalBreakdownDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalBreakdownDetail.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getTransmittalBreakdownDetail completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored once and is read only through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This guard is the only error check between the request outcome and the bytes.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored reference, so repeated reads give the same object.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getUnpaidTransmittalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getUnpaidTransmittals.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getUnpaidTransmittals completions, built only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic needs this call first. After it, the base holds the error, the cancel
            ' flag and the user state.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If both an error and the cancel flag are set, the error is what this throws.
                Me.RaiseExceptionIfNecessary
                ' The same array reference is returned to every handler of the event.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalsByCountyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalsByCounty.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getTransmittalsByCounty completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results Nothing with cancelled True makes Result throw
            ' InvalidOperationException, never NullReferenceException, because the guard runs
            ' first.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' An error set at construction is raised here, wrapped in
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' results {bytes, extra} returns bytes only.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalEDIResponseLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransmittalEDIResponseLookup.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getTransmittalEDIResponseLookup completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared reference: the raiser and this instance point at one array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Worked case: with no error and no cancel this passes silently, and the next line
                ' then indexes results.
                Me.RaiseExceptionIfNecessary
                ' A non-byte-array element fails with InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSendToFiscalListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getSendToFiscalList.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getSendToFiscalList completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: New({Nothing}, Nothing, False, Nothing) makes Result return Nothing after a
            ' clean completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Test Error and Cancelled first to avoid catching exceptions in the handler.
                Me.RaiseExceptionIfNecessary
                ' A zero-length element passes the cast and comes back with Length 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVendorMarkedPaidListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getVendorMarkedPaidList. It is not interchangeable with the
        ''' List2 type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getVendorMarkedPaidList completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without any check for length or Nothing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A cancel raises InvalidOperationException here, and an error raises
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' This reads index 0 only.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVendorMarkedPaidList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getVendorMarkedPaidList2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getVendorMarkedPaidList2 completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this line the instance's own code never changes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error is tested before Cancelled in this call.
                Me.RaiseExceptionIfNecessary
                ' Nothing can come back here even after a clean completion.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMarkedPaidDateListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getMarkedPaidDateList.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getMarkedPaidDateList completions, callable only within the assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {New Byte() {9}} stored here makes Result return a one-byte array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This throws InvalidOperationException when the request was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reads only the first slot. An Integer() there fails with InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransSentToFiscalReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransSentToFiscalReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getTransSentToFiscalReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed and shared with the caller.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If an error is stored, this throws TargetInvocationException with that error as
                ' its InnerException.
                Me.RaiseExceptionIfNecessary
                ' The stored array is returned as is. Copy it before altering it.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransSentToFiscalReport2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransSentToFiscalReport2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getTransSentToFiscalReport2 completions, a type separate from the non-2
        ''' one.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {} passes construction here but makes Result throw
            ' IndexOutOfRangeException after a clean completion.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The error check repeats on each access, so Result never returns data for a
                ' failed request.
                Me.RaiseExceptionIfNecessary
                ' results {bytes, other} returns bytes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransPaySummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransPaySummary.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getTransPaySummary completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' One array per instance, with no later writes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled True throws InvalidOperationException here even when the results array
                ' is full.
                Me.RaiseExceptionIfNecessary
                ' An empty or missing results array fails here, after the guard passes.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransPaySummary2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getTransPaySummary2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getTransPaySummary2 completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, so edits the raiser makes after this point are visible to
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The check passes only when Error is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' Only the first returned value is exposed.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPCountyClaimsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getEAPCountyClaimsReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getEAPCountyClaimsReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results Nothing with an exception stored makes Result throw
            ' TargetInvocationException, never NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The original failure is kept as the InnerException of the thrown exception.
                Me.RaiseExceptionIfNecessary
                ' A zero-length array comes back with Length 0, and Nothing comes back as Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getWeeklyCallInReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getWeeklyCallInReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getWeeklyCallInReport completions, used only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed, empty arrays included.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A cancel throws InvalidOperationException, and an error throws
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' This yields Nothing when the element is Nothing. Check before reading Length.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getWeeklyPerformanceReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getWeeklyPerformanceReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getWeeklyPerformanceReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {New Byte() {3, 4, 5}} stored here makes Result return an array of
            ' Length 3.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' This must precede the index so that cancel and error win over a cast failure.
                Me.RaiseExceptionIfNecessary
                ' The same stored reference is returned on every read.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPTANFWinterReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getEAPTANFWinterReport. It is a separate type from the Summer
        ''' variant below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getEAPTANFWinterReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made, so the raiser and the instance share one array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' When both an error and the cancel flag are set, the error is what this throws.
                Me.RaiseExceptionIfNecessary
                ' The same instance comes back on each read. Nothing is cloned.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPTANFSummerReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getEAPTANFSummerReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getEAPTANFSummerReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored once, and the instance does not write to it again.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled requests throw here rather than return partial data.
                Me.RaiseExceptionIfNecessary
                ' Only results(0) is read, and a Byte() or Nothing passes the cast.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getBudgetReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getBudgetReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getBudgetReport completions, restricted to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results {bytes} with exception E makes Result throw with E inside, so bytes
            ' stays unreachable.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled with no error throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getFundingBreakdownReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getFundingBreakdownReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getFundingBreakdownReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given, with no length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Check Error first if the handler should not throw.
                Me.RaiseExceptionIfNecessary
                ' results {bytes, extra} returns bytes, and the cast leaves the bytes as they are.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPCSBGAnnualReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getEAPCSBGAnnualReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor for getEAPCSBGAnnualReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is the caller's own, and nothing is duplicated.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If an error is set, it is wrapped in TargetInvocationException and thrown on
                ' every read.
                Me.RaiseExceptionIfNecessary
                ' This reads index 0 only, with no length check.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getEAPStatsByCountyReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for getEAPStatsByCountyReport, the last of these report types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for getEAPStatsByCountyReport completions.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Example: results Nothing with no error and no cancel makes Result throw
            ' NullReferenceException at the index, after the guard passes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Cancelled True throws InvalidOperationException before the index is reached.
                Me.RaiseExceptionIfNecessary
                ' The bytes are returned by reference. Copy them before editing if other handlers
                ' also read this event.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalEDIResponseLookupCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalEDIResponseLookupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalReportByTransNumberCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalReportByTransNumberCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalSummaryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalsAgingReportCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalsAgingReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransmittalsAgingReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of getTransmittalsAgingReport. Result reads element 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly constructs these. Handlers of
        ''' getTransmittalsAgingReportCompletedEventHandler receive them ready-made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor first, which sets Error, Cancelled and
            ' UserState.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, with no check for Nothing or length.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error is checked first, then Cancelled, and either one throws and stops the
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Example: results {New Byte() {10, 20}} returns an array of Length 2, while
                ' results {} throws IndexOutOfRangeException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getTransmittalsByCountyCompletedEventHandler(ByVal sender As Object, ByVal e As getTransmittalsByCountyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getUnobligatedBalanceReportCompletedEventHandler(ByVal sender As Object, ByVal e As getUnobligatedBalanceReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getUnobligatedBalanceReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getUnobligatedBalanceReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The event raiser inside the assembly supplies all four values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared with the caller, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On a cancel this throws InvalidOperationException. On an error it throws
                ' TargetInvocationException with the error inside.
                Me.RaiseExceptionIfNecessary
                ' A non-Byte() element throws InvalidCastException, and Nothing returns Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getUnpaidTransmittalsCompletedEventHandler(ByVal sender As Object, ByVal e As getUnpaidTransmittalsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getVendorListCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVendorListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getVendorList outcome, with the bytes at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({bytes}, Nothing, False, token) gives UserState token and a Result of
        ''' bytes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored after the base call, and nothing later writes to it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Reading Error and Cancelled first lets a handler avoid this throw.
                Me.RaiseExceptionIfNecessary
                ' The same object comes back on each read, so copy it before changing it if other
                ' handlers read this event.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getVendorMarkedPaidList2CompletedEventHandler(ByVal sender As Object, ByVal e As getVendorMarkedPaidList2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getVendorMarkedPaidListCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorMarkedPaidListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getVendorSponsoredProgramReportCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorSponsoredProgramReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVendorSponsoredProgramReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values for getVendorSponsoredProgramReport.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction is limited to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept without a length check, so an empty array fails only when Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' In this check an error outranks the cancel flag.
                Me.RaiseExceptionIfNecessary
                ' Example: results {bytes, Nothing} returns bytes, and the second element is never
                ' read.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getWeeklyCallInReportCompletedEventHandler(ByVal sender As Object, ByVal e As getWeeklyCallInReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub getWeeklyPerformanceReportCompletedEventHandler(ByVal sender As Object, ByVal e As getWeeklyPerformanceReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub setTransDatePaid2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub setTransDatePaidCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub setTransSentToFiscalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RIAAWService/Reports"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/RIAAWService/Reports", IsNullable:=false)>  _
    Partial Public Class RIAACredentials
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Backing field for RIAAGUID. As a SoapHeader subclass, this object is serialized into the
        ''' SOAP header of a call, and a Nothing string is left out of the XML rather than written
        ''' as an empty element.
        ''' </summary>
        Private rIAAGUIDField As String
        
        ''' <summary>
        ''' Integer fields start at 0. Being value types, XmlSerializer always writes them, so an
        ''' unset UserKey goes out as 0 rather than being left out.
        ''' </summary>
        Private userKeyField As Integer
        
        ''' <summary>
        ''' Same rule as UserKey: AgencyKey defaults to 0 and is always serialized.
        ''' </summary>
        Private agencyKeyField As Integer
        
        ''' <summary>
        ''' LocationKey likewise defaults to 0 and is written on every call that carries this
        ''' header.
        ''' </summary>
        Private locationKeyField As Integer
        
        ''' <summary>
        ''' Raw bytes that travel as base64 text because of the DataType on UserData. For example,
        ''' the bytes {1, 2, 3} are written as AQID.
        ''' </summary>
        Private userDataField() As Byte
        
        ''' <summary>
        ''' Carried as a plain integer. Nothing in this class computes or checks it, so it holds
        ''' whatever the code filling the header set.
        ''' </summary>
        Private checkSumField As Integer
        
        ''' <summary>
        ''' When XML is read, this receives any attributes on the header element that match no
        ''' member, and serialization writes them back out. Nothing means there are none.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property RIAAGUID() As String
            Get
                ' Plain accessor. Reading it causes no serialization and no validation.
                Return Me.rIAAGUIDField
            End Get
            Set
                ' No format check is made, so any string, including Nothing, is accepted and sent
                ' as is.
                Me.rIAAGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserKey() As Integer
            Get
                Return Me.userKeyField
            End Get
            Set
                ' Accepts any Integer, negatives included, with no range check.
                Me.userKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AgencyKey() As Integer
            Get
                Return Me.agencyKeyField
            End Get
            Set
                ' The same pass-through as UserKey, with no range check.
                Me.agencyKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocationKey() As Integer
            Get
                Return Me.locationKeyField
            End Get
            Set
                ' Stored as given, with no check against AgencyKey or any other member.
                Me.locationKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property UserData() As Byte()
            Get
                ' Returns the stored array itself, so a caller editing it changes what the next
                ' serialization sends.
                Return Me.userDataField
            End Get
            Set
                ' Keeps the caller's array reference, so later edits to that array by the caller
                ' show up when the header is serialized.
                Me.userDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CheckSum() As Integer
            Get
                ' Returns the stored value, which is not recomputed from the other members.
                Return Me.checkSumField
            End Get
            Set
                ' Set independently of UserData and the keys. Changing them does not update it.
                Me.checkSumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                ' Returns the live array. Since arrays do not grow, adding attributes means
                ' assigning a new array.
                Return Me.anyAttrField
            End Get
            Set
                ' Assigning Nothing drops all extra attributes from the next serialization.
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
End Namespace
