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
        
        ''' <summary>
        ''' Holds the result array from the finished call as it was passed in; nothing is cast until
        ''' Result is read, so a failed call with no usable array costs nothing up front.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is the result set of the completed invoke. Element 0 holds the
        ''' operation's return value, and each Result property casts that element to the operation's
        ''' return type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the caller's state object,
            ' and those three decide later whether Result may be read at all.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, so the object in element 0 is the same instance
            ' that Result later returns or converts.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result after a failed or cancelled call throws here, so handlers should
                ' check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, this CType goes through the Visual Basic conversion
                ' rules, so a Nothing element gives Nothing and a boxed number would come back as
                ' its text instead of failing.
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
        
        ''' <summary>
        ''' As in the other completed-event classes, the array stays untouched here and is only
        ''' unpacked by the Result getter.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can build these arguments; outside callers
        ''' receive them as the e parameter of the matching completed-event handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when Error is set or Cancelled is true, so the unboxing below only runs
                ' after a call that finished normally.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean is unboxed here; under the Visual Basic conversion rules a
                ' Nothing element would turn into False instead of throwing, so False on its own
                ' does not show that the service returned a value.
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
        
        ''' <summary>
        ''' The raw results of an AuthorizeUser call; element 0 is expected to be an
        ''' AuthorizationToken or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled flag and user state go to the base class unchanged, so Error,
        ''' Cancelled and UserState report exactly what the invoke reported.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthorizationToken
            Get
                ' The guard has to come before the cast; if it were removed, a cancelled call
                ' would fail on element 0 with an error that hides the real cause.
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
        
        ''' <summary>
        ''' The results of a GetDraw call, kept as an object array because the completion path hands
        ''' every operation its results in that one shape.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the asynchronous completion path of the matching operation; nothing in this
        ''' class checks that the array has any elements.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The cancelled flag passed here is what makes Result throw for a call that
            ' CancelAsync stopped.
            MyBase.New(exception, cancelled, userState)
            ' Result reads element 0 of this field later, so the array must have at least one
            ' element whenever the call succeeded.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                ' After this guard passes, the Draw cast below can only fail if element 0 holds an
                ' object of some other type.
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
        
        ''' <summary>
        ''' The results of a SaveClaim call; Result expects a Draw in element 0, the same type that
        ''' GetDraw and SubmitClaim return.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes its four values in the same order as every other completed-event class here:
        ''' results, exception, cancelled, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is never written again after this, so Result returns the same Draw on each
            ' read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                ' Because this check runs on each read of Result, and not only once, every access
                ' throws again after a failed save.
                Me.RaiseExceptionIfNecessary
                ' The Draw returned by a save may carry entries in its Errors array; those are
                ' plain data and do not pass through the exception check above, so callers must
                ' inspect them on their own.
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
        
        ''' <summary>
        ''' The results of a SubmitClaim call; element 0 holds the Draw that the service sent back.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same layout as the save case, so a handler can treat a saved Draw and a submitted Draw
        ''' the same way once it has Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without checking its length or contents; all validation waits
            ' until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Draw
            Get
                ' Reading Result after a cancelled submit throws here, even though the cancel
                ' itself raised no error.
                Me.RaiseExceptionIfNecessary
                ' Casting to Draw keeps the reference; changes made through it are seen by every
                ' later read of Result.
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
        
        ''' <summary>
        ''' The results of an award info lookup; element 0 is a RIAAAwardsData DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As with the other lookups, the arguments only pass results through; they never start or
        ''' repeat a call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array for the life of these arguments, so the DataSet in element 0 stays
            ' reachable while a handler holds them.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                ' Surfaces any fault from the call before the DataSet is handed out.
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
        
        ''' <summary>
        ''' The results of an award list lookup; element 0 carries the RIAAAwardsData whose
        ''' AwardList table has typed row accessors.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called once per finished call; a separate set of arguments is made for each completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Result depends on this field and on the base-class state set in the line above.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                ' Must run before the cast below so that a cancelled or faulted lookup throws
                ' instead of returning a half-read DataSet.
                Me.RaiseExceptionIfNecessary
                ' The returned DataSet is shared with these arguments, so a handler that edits its
                ' rows changes what later reads of Result see.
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
        
        ''' <summary>
        ''' The results of the available-awards lookup; element 0 is the RIAAAwardsData carrying the
        ''' AvailableEAPAwards table.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Follows the shared constructor order; the results array is the only value this class
        ''' keeps for itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept unread until Result is requested.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                ' Throws when Error is set or Cancelled is true; otherwise returns quietly and the
                ' cast goes ahead.
                Me.RaiseExceptionIfNecessary
                ' Returns the whole DataSet, not just one table; the caller picks the table it
                ' needs through the typed properties.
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
        
        ''' <summary>
        ''' The results of the line-item and budget detail lookup; element 0 is a RIAAAwardsData
        ''' whose LineItems table holds the amounts.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the other lookups: results first, then error, cancelled
        ''' flag and state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing is copied or checked here; an empty array only fails once Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAAAwardsData
            Get
                ' The guard runs on each read, so checking Error once does not let a handler skip
                ' it on later reads.
                Me.RaiseExceptionIfNecessary
                ' The LineItems table in this DataSet declares its five money columns as Decimal,
                ' so values keep their exact digits after this cast.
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
        
        ''' <summary>
        ''' The results of the line-item lookup by program key; element 0 is a
        ''' RIAALineItemMaintenanceData DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes error, cancelled and state to the base class so the shared exception check in
        ''' Result can use them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored for the Result getter, which is the only reader of this field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAALineItemMaintenanceData
            Get
                ' After this check, a Nothing in element 0 would make Result Nothing instead of
                ' throwing.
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
        
        ''' <summary>
        ''' The results of the lookup by a single program line-item key; the DataSet type matches
        ''' the lookup by program key.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four values as every completed-event class in this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is private and read only by Result, so the array cannot be swapped after
            ' construction.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RIAALineItemMaintenanceData
            Get
                ' Stops a cancelled or failed lookup from reaching the cast below.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet whose LineItemsByProgram table holds the matched rows.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class AuthorizationToken
        
        ''' <summary>
        ''' Filled by the XML serializer from the token element of the service response, or set by
        ''' the caller before sending.
        ''' </summary>
        Private applicationTokenField As String
        
        ''' <summary>
        ''' Stored and returned as is, with no checks; Nothing means the element was absent.
        ''' </summary>
        Private userTokenField As String
        
        '''<remarks/>
        Public Property ApplicationToken() As String
            Get
                ' Returns whatever the serializer or a caller last stored; no trimming or checks
                ' happen here.
                Return Me.applicationTokenField
            End Get
            Set
                ' Setting this only changes the local object; nothing is sent until the object is
                ' passed to a service call.
                Me.applicationTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserToken() As String
            Get
                ' Nothing here unless the response carried the element or a caller set it.
                Return Me.userTokenField
            End Get
            Set
                ' Plain storage, so an empty string and Nothing are kept apart exactly as given.
                Me.userTokenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class Draw
        
        ''' <summary>
        ''' A key element missing from the XML leaves this at 0, the Integer default, so 0 cannot be
        ''' told apart from an absent key.
        ''' </summary>
        Private drawKeyField As Integer
        
        ''' <summary>
        ''' Same default rule as DrawKey: without a value from the serializer or a caller, this
        ''' stays 0.
        ''' </summary>
        Private transmittalKeyField As Integer
        
        ''' <summary>
        ''' Free text with no format checks in this class.
        ''' </summary>
        Private referenceNumberField As String
        
        ''' <summary>
        ''' Kept exactly as received or set, including Nothing.
        ''' </summary>
        Private commentField As String
        
        ''' <summary>
        ''' A nested object serialized as a child element; Nothing when the response has no award
        ''' element.
        ''' </summary>
        Private awardField As Award
        
        ''' <summary>
        ''' Holds the full vendor record; any of its string fields may be Nothing on its own.
        ''' </summary>
        Private vendorField As Vendor
        
        ''' <summary>
        ''' An array, not a list, so adding a line item means building a new array and assigning it
        ''' here.
        ''' </summary>
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Problems reported in this array come back inside an ordinary result, so callers have to
        ''' look here as well as at the Error of the completed event.
        ''' </summary>
        Private errorsField() As ServiceError
        
        '''<remarks/>
        Public Property DrawKey() As Integer
            Get
                ' Returns the stored Integer; a Draw that was never loaded reports 0.
                Return Me.drawKeyField
            End Get
            Set
                ' No range check, so negative keys are stored as given.
                Me.drawKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransmittalKey() As Integer
            Get
                ' Returns 0 until the serializer or a caller sets it.
                Return Me.transmittalKeyField
            End Get
            Set
                ' Stored without checks against DrawKey or any other field.
                Me.transmittalKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceNumber() As String
            Get
                ' Returns the stored text or Nothing.
                Return Me.referenceNumberField
            End Get
            Set
                ' Any string, including Nothing, is accepted.
                Me.referenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comment() As String
            Get
                ' Returns the stored comment as is.
                Return Me.commentField
            End Get
            Set
                ' Plain storage with no length limit enforced here.
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Award() As Award
            Get
                ' Returns the stored reference, so edits to the Award object show up in this Draw.
                Return Me.awardField
            End Get
            Set
                ' The Award is held by reference and not copied, so one Award shared by two Draws
                ' changes for both.
                Me.awardField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Vendor() As Vendor
            Get
                ' Returns the stored Vendor reference, or Nothing.
                Return Me.vendorField
            End Get
            Set
                ' Held by reference, like Award.
                Me.vendorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LineItems() As LineItem()
            Get
                ' Returns the array itself, so changing an element changes this Draw; check for
                ' Nothing before looping.
                Return Me.lineItemsField
            End Get
            Set
                ' Replaces the whole array; no merging with the old items happens.
                Me.lineItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Errors() As ServiceError()
            Get
                ' Returns the error array as stored; Nothing and an empty array both mean no
                ' entries to read.
                Return Me.errorsField
            End Get
            Set
                ' Replaces the whole error list at once.
                Me.errorsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class Award
        
        ''' <summary>
        ''' The only value an Award carries in this model; 0 when not set.
        ''' </summary>
        Private keyField As Integer
        
        '''<remarks/>
        Public Property Key() As Integer
            Get
                ' Returns the stored key.
                Return Me.keyField
            End Get
            Set
                ' No validation; any Integer is accepted.
                Me.keyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class Vendor
        
        ''' <summary>
        ''' Defaults to 0 like the other Integer keys in these classes.
        ''' </summary>
        Private keyField As Integer
        
        ''' <summary>
        ''' Each address and contact field below is an independent string; none of them is required
        ''' by this class.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Stored as given.
        ''' </summary>
        Private contactNameField As String
        
        ''' <summary>
        ''' A single street line; this class has no second address line.
        ''' </summary>
        Private streetField As String
        
        ''' <summary>
        ''' Stored as given.
        ''' </summary>
        Private cityField As String
        
        ''' <summary>
        ''' Free text; this class enforces no code list or length.
        ''' </summary>
        Private stateField As String
        
        ''' <summary>
        ''' Held as a string, so leading zeros are kept.
        ''' </summary>
        Private zipcodeField As String
        
        ''' <summary>
        ''' Held as text, so any format the service sends is kept unchanged.
        ''' </summary>
        Private phoneNumberField As String
        
        ''' <summary>
        ''' No format check is made on this value.
        ''' </summary>
        Private emailAddressField As String
        
        '''<remarks/>
        Public Property Key() As Integer
            Get
                ' Returns the stored key.
                Return Me.keyField
            End Get
            Set
                ' Plain storage.
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                ' Returns the stored name or Nothing.
                Return Me.nameField
            End Get
            Set
                ' Plain storage.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactName() As String
            Get
                ' Returns the stored contact name.
                Return Me.contactNameField
            End Get
            Set
                ' Plain storage.
                Me.contactNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Street() As String
            Get
                ' Returns the stored street.
                Return Me.streetField
            End Get
            Set
                ' Plain storage.
                Me.streetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                ' Returns the stored city.
                Return Me.cityField
            End Get
            Set
                ' Plain storage.
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                ' Returns the stored state text.
                Return Me.stateField
            End Get
            Set
                ' Plain storage.
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zipcode() As String
            Get
                ' Returns the stored zip code text.
                Return Me.zipcodeField
            End Get
            Set
                ' Plain storage; a number-like value is never parsed.
                Me.zipcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                ' Returns the stored phone text.
                Return Me.phoneNumberField
            End Get
            Set
                ' Plain storage.
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailAddress() As String
            Get
                ' Returns the stored email text.
                Return Me.emailAddressField
            End Get
            Set
                ' Plain storage.
                Me.emailAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class LineItem
        
        ''' <summary>
        ''' The key naming which budget line this amount belongs to; 0 when unset.
        ''' </summary>
        Private lineItemKeyField As Integer
        
        ''' <summary>
        ''' Decimal keeps money exact; an amount of 0.10 stays 0.10 with no binary rounding.
        ''' </summary>
        Private amountField As Decimal
        
        '''<remarks/>
        Public Property LineItemKey() As Integer
            Get
                ' Returns the stored key.
                Return Me.lineItemKeyField
            End Get
            Set
                ' Plain storage.
                Me.lineItemKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                ' Returns the stored amount; 0 when not set.
                Return Me.amountField
            End Get
            Set
                ' No sign or range check, so negative amounts are stored as given.
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ihcdaonline.com/ADMSDataService/Claims/RIAA")>  _
    Partial Public Class ServiceError
        
        ''' <summary>
        ''' A numeric code for the problem; its meaning is not defined in this class.
        ''' </summary>
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' The short text for the problem.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Extra text beside the message; may be Nothing.
        ''' </summary>
        Private errorDetailsField As String
        
        ''' <summary>
        ''' Defaults to False, so an entry counts as an error unless the service marks it as a
        ''' warning.
        ''' </summary>
        Private isWarningField As Boolean
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                ' Returns the stored code.
                Return Me.errorCodeField
            End Get
            Set
                ' Plain storage.
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                ' Returns the stored message.
                Return Me.errorMessageField
            End Get
            Set
                ' Plain storage.
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorDetails() As String
            Get
                ' Returns the stored details.
                Return Me.errorDetailsField
            End Get
            Set
                ' Plain storage.
                Me.errorDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsWarning() As Boolean
            Get
                ' Returns the stored flag.
                Return Me.isWarningField
            End Get
            Set
                ' Plain storage.
                Me.isWarningField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlRootAttribute("RIAAAwardsData")>  _
    Partial Public Class RIAAAwardsData
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Cached references to the four tables, set in InitClass and set again by InitVars after a
        ''' clone, so each typed property is a field read and not a name lookup.
        ''' </summary>
        Private tableAvailableEAPAwards As AvailableEAPAwardsDataTable
        
        Private tableAwardInfo As AwardInfoDataTable
        
        Private tableAwardList As AwardListDataTable
        
        Private tableLineItems As LineItemsDataTable
        
        ''' <summary>
        ''' The parameterless constructor is what the XML serializer and the DataSet clone path use
        ''' to build an instance, so it has to create all four tables.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket table creation so the DataSet treats the setup as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Browsable false hides the table from property grids, and Content makes designers
        ''' serialize the table contents instead of the reference.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AvailableEAPAwards() As AvailableEAPAwardsDataTable
            Get
                ' Returns the cached table; if the DataSet was rebuilt without InitVars running,
                ' this could point at a table no longer in Tables.
                Return Me.tableAvailableEAPAwards
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AwardInfo() As AwardInfoDataTable
            Get
                ' Returns the cached AwardInfo table.
                Return Me.tableAwardInfo
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AwardList() As AwardListDataTable
            Get
                ' The only table in this DataSet whose rows expose typed column properties.
                Return Me.tableAwardList
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LineItems() As LineItemsDataTable
            Get
                ' Returns the cached LineItems table with the budget and claim amounts.
                Return Me.tableLineItems
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone builds a new DataSet of this type and copies the schema, but the copy's
        ''' cached table fields would still point at the tables its constructor made, so InitVars
        ''' re-reads them by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataSet
            Dim cln As RIAAAwardsData = CType(MyBase.Clone,RIAAAwardsData)
            ' Without this call, the clone's typed properties would return tables that are not in
            ' its Tables collection.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Looks up each table by name and reconnects its cached field; a table missing from Tables
        ''' leaves the field Nothing and its own InitVars is skipped.
        ''' </summary>
        Friend Sub InitVars()
            ' A table under this name whose type is not AvailableEAPAwardsDataTable makes this
            ' cast throw.
            Me.tableAvailableEAPAwards = CType(MyBase.Tables("AvailableEAPAwards"),AvailableEAPAwardsDataTable)
            If (Not (Me.tableAvailableEAPAwards) Is Nothing) Then
                ' Each table also caches its columns, so those references must be refreshed too.
                Me.tableAvailableEAPAwards.InitVars
            End If
            ' Same lookup and refresh for the AwardInfo table.
            Me.tableAwardInfo = CType(MyBase.Tables("AwardInfo"),AwardInfoDataTable)
            If (Not (Me.tableAwardInfo) Is Nothing) Then
                Me.tableAwardInfo.InitVars
            End If
            ' Same lookup and refresh for the AwardList table.
            Me.tableAwardList = CType(MyBase.Tables("AwardList"),AwardListDataTable)
            If (Not (Me.tableAwardList) Is Nothing) Then
                Me.tableAwardList.InitVars
            End If
            ' Same lookup and refresh for the LineItems table.
            Me.tableLineItems = CType(MyBase.Tables("LineItems"),LineItemsDataTable)
            If (Not (Me.tableLineItems) Is Nothing) Then
                Me.tableLineItems.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Sets up the schema once: the name, constraint checking and the four tables in a fixed
        ''' order.
        ''' </summary>
        Private Sub InitClass()
            ' This name is also the XML root name given in the XmlRoot attribute on the class, so
            ' the two must change together.
            Me.DataSetName = "RIAAAwardsData"
            ' With constraint checking on, any unique or foreign-key constraint added to these
            ' tables is checked whenever rows load or change.
            Me.EnforceConstraints = true
            ' Each table is created and then added, so Tables holds them in this order:
            ' AvailableEAPAwards, AwardInfo, AwardList, LineItems.
            Me.tableAvailableEAPAwards = New AvailableEAPAwardsDataTable()
            MyBase.Tables.Add(Me.tableAvailableEAPAwards)
            Me.tableAwardInfo = New AwardInfoDataTable()
            MyBase.Tables.Add(Me.tableAwardInfo)
            Me.tableAwardList = New AwardListDataTable()
            MyBase.Tables.Add(Me.tableAwardList)
            Me.tableLineItems = New LineItemsDataTable()
            MyBase.Tables.Add(Me.tableLineItems)
        End Sub
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class AvailableEAPAwardsDataTable
            Inherits Global.System.Data.TypedTableBase(Of AvailableEAPAwardsRow)
            
            ''' <summary>
            ''' Six cached column references, set by InitClass for a new table and by InitVars for a
            ''' clone.
            ''' </summary>
            Private columnDevelopmentProgramKey As Global.System.Data.DataColumn
            
            Private columnAwardNumber As Global.System.Data.DataColumn
            
            Private columnProgramKey As Global.System.Data.DataColumn
            
            Private columnProgramName As Global.System.Data.DataColumn
            
            Private columnDevelopmentKey As Global.System.Data.DataColumn
            
            Private columnDevelopmentName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before the columns are added; the DataSet's InitVars finds this
            ''' table by that name.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AvailableEAPAwards"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached DataColumn, so callers can index rows by
            ''' column object instead of by name.
            ''' </summary>
            Public ReadOnly Property DevelopmentProgramKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentProgramKey
                End Get
            End Property
            
            ''' <summary>
            ''' The award number column, of type String.
            ''' </summary>
            Public ReadOnly Property AwardNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAwardNumber
                End Get
            End Property
            
            ''' <summary>
            ''' An Integer key column.
            ''' </summary>
            Public ReadOnly Property ProgramKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramKey
                End Get
            End Property
            
            ''' <summary>
            ''' A String name column.
            ''' </summary>
            Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramName
                End Get
            End Property
            
            ''' <summary>
            ''' An Integer key column.
            ''' </summary>
            Public ReadOnly Property DevelopmentKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentKey
                End Get
            End Property
            
            ''' <summary>
            ''' A String name column.
            ''' </summary>
            Public ReadOnly Property DevelopmentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentName
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at a zero-based index; an index outside 0 to Rows.Count minus 1 throws
            ''' from the Rows collection.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As AvailableEAPAwardsRow
                Get
                    ' The cast always works for rows this table created, because NewRowFromBuilder
                    ' below makes every new row an AvailableEAPAwardsRow.
                    Return CType(Me.Rows(index),AvailableEAPAwardsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The base Clone makes an empty table through CreateInstance and copies the schema
            ''' into it, so the cached column fields are re-read here.
            ''' </summary>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As AvailableEAPAwardsDataTable = CType(MyBase.Clone,AvailableEAPAwardsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new empty table of the same kind, such
            ''' as during Clone.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New AvailableEAPAwardsDataTable()
            End Function
            
            ''' <summary>
            ''' Reconnects each column field by name; a missing column leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnDevelopmentProgramKey = MyBase.Columns("DevelopmentProgramKey")
                Me.columnAwardNumber = MyBase.Columns("AwardNumber")
                Me.columnProgramKey = MyBase.Columns("ProgramKey")
                Me.columnProgramName = MyBase.Columns("ProgramName")
                Me.columnDevelopmentKey = MyBase.Columns("DevelopmentKey")
                Me.columnDevelopmentName = MyBase.Columns("DevelopmentName")
            End Sub
            
            ''' <summary>
            ''' Defines the six columns in the order they appear in the schema.
            ''' </summary>
            Private Sub InitClass()
                ' MappingType.Element makes the column read and write as a child element in XML
                ' instead of as an attribute.
                Me.columnDevelopmentProgramKey = New Global.System.Data.DataColumn("DevelopmentProgramKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentProgramKey)
                Me.columnAwardNumber = New Global.System.Data.DataColumn("AwardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAwardNumber)
                Me.columnProgramKey = New Global.System.Data.DataColumn("ProgramKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramKey)
                Me.columnProgramName = New Global.System.Data.DataColumn("ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramName)
                Me.columnDevelopmentKey = New Global.System.Data.DataColumn("DevelopmentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentKey)
                Me.columnDevelopmentName = New Global.System.Data.DataColumn("DevelopmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentName)
            End Sub
            
            ''' <summary>
            ''' The base class calls this for every new row, so rows from NewRow or from loading
            ''' data are all typed rows.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New AvailableEAPAwardsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table uses.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AvailableEAPAwardsRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class AvailableEAPAwardsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The owning table, cast once so typed accessors can reach its column objects.
            ''' </summary>
            Private tableAvailableEAPAwards As AvailableEAPAwardsDataTable
            
            ''' <summary>
            ''' Friend, so rows are only created through the table's row builder and not directly by
            ''' callers.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row's Table is already set by the base constructor, so the cast here gets
                ' the typed table that made this row.
                Me.tableAvailableEAPAwards = CType(Me.Table,AvailableEAPAwardsDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class AwardInfoDataTable
            Inherits Global.System.Data.TypedTableBase(Of AwardInfoRow)
            
            ''' <summary>
            ''' Three cached column references, all of type String.
            ''' </summary>
            Private columnAwardNumber As Global.System.Data.DataColumn
            
            Private columnProgramName As Global.System.Data.DataColumn
            
            Private columnDevelopmentName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name set here is the key used by the DataSet's InitVars lookup.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AwardInfo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Returns the award number column.
            ''' </summary>
            Public ReadOnly Property AwardNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAwardNumber
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the program name column.
            ''' </summary>
            Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramName
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the development name column.
            ''' </summary>
            Public ReadOnly Property DevelopmentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentName
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based row index into Rows, cast to the typed row.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As AwardInfoRow
                Get
                    Return CType(Me.Rows(index),AwardInfoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-reads the three column fields on the clone after the base class has rebuilt its
            ''' columns.
            ''' </summary>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As AwardInfoDataTable = CType(MyBase.Clone,AwardInfoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies a new empty AwardInfo table when the base class needs one.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New AwardInfoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up the three columns by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnAwardNumber = MyBase.Columns("AwardNumber")
                Me.columnProgramName = MyBase.Columns("ProgramName")
                Me.columnDevelopmentName = MyBase.Columns("DevelopmentName")
            End Sub
            
            ''' <summary>
            ''' All three columns are Strings stored as XML elements.
            ''' </summary>
            Private Sub InitClass()
                Me.columnAwardNumber = New Global.System.Data.DataColumn("AwardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAwardNumber)
                Me.columnProgramName = New Global.System.Data.DataColumn("ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramName)
                Me.columnDevelopmentName = New Global.System.Data.DataColumn("DevelopmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentName)
            End Sub
            
            ''' <summary>
            ''' Makes every row of this table an AwardInfoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New AwardInfoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base class.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AwardInfoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class AwardInfoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table; this row class defines no column properties of its own, so
            ''' values are read through the DataRow indexer.
            ''' </summary>
            Private tableAwardInfo As AwardInfoDataTable
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table through the builder.
                MyBase.New(rb)
                ' Casts once so the field refers to the typed table.
                Me.tableAwardInfo = CType(Me.Table,AwardInfoDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class AwardListDataTable
            Inherits Global.System.Data.TypedTableBase(Of AwardListRow)
            
            ''' <summary>
            ''' Five cached column references; the typed row properties below read and write through
            ''' them.
            ''' </summary>
            Private columnDevelopmentProgramKey As Global.System.Data.DataColumn
            
            Private columnAwardNumber As Global.System.Data.DataColumn
            
            Private columnProgramKey As Global.System.Data.DataColumn
            
            Private columnProgramName As Global.System.Data.DataColumn
            
            Private columnDevelopmentName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before building the columns so lookups by name work at once.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "AwardList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Integer column read by the row's DevelopmentProgramKey property.
            ''' </summary>
            Public ReadOnly Property DevelopmentProgramKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentProgramKey
                End Get
            End Property
            
            ''' <summary>
            ''' String column read by the row's AwardNumber property.
            ''' </summary>
            Public ReadOnly Property AwardNumberColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAwardNumber
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column read by the row's ProgramKey property.
            ''' </summary>
            Public ReadOnly Property ProgramKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramKey
                End Get
            End Property
            
            ''' <summary>
            ''' String column read by the row's ProgramName property.
            ''' </summary>
            Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramName
                End Get
            End Property
            
            ''' <summary>
            ''' String column read by the row's DevelopmentName property.
            ''' </summary>
            Public ReadOnly Property DevelopmentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevelopmentName
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based row lookup, cast to AwardListRow.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As AwardListRow
                Get
                    Return CType(Me.Rows(index),AwardListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-reads the five column fields on the clone so the typed row properties of copied
            ''' rows use the clone's columns.
            ''' </summary>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As AwardListDataTable = CType(MyBase.Clone,AwardListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class uses this to make empty tables of the same type.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New AwardListDataTable()
            End Function
            
            ''' <summary>
            ''' If any of these five columns is missing, its field becomes Nothing and the matching
            ''' row property then fails on access.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnDevelopmentProgramKey = MyBase.Columns("DevelopmentProgramKey")
                Me.columnAwardNumber = MyBase.Columns("AwardNumber")
                Me.columnProgramKey = MyBase.Columns("ProgramKey")
                Me.columnProgramName = MyBase.Columns("ProgramName")
                Me.columnDevelopmentName = MyBase.Columns("DevelopmentName")
            End Sub
            
            ''' <summary>
            ''' Two Integer keys and three Strings, in schema order.
            ''' </summary>
            Private Sub InitClass()
                Me.columnDevelopmentProgramKey = New Global.System.Data.DataColumn("DevelopmentProgramKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentProgramKey)
                Me.columnAwardNumber = New Global.System.Data.DataColumn("AwardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAwardNumber)
                Me.columnProgramKey = New Global.System.Data.DataColumn("ProgramKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramKey)
                Me.columnProgramName = New Global.System.Data.DataColumn("ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramName)
                Me.columnDevelopmentName = New Global.System.Data.DataColumn("DevelopmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevelopmentName)
            End Sub
            
            ''' <summary>
            ''' Makes every new row an AwardListRow so the typed properties are available.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New AwardListRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base class.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AwardListRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class AwardListRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The owning table, used to reach the column objects without looking them up by name.
            ''' </summary>
            Private tableAwardList As AwardListDataTable
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row through the builder supplied by the table.
                MyBase.New(rb)
                ' Cast once here; the row properties below depend on this field.
                Me.tableAwardList = CType(Me.Table,AwardListDataTable)
            End Sub
            
            ''' <summary>
            ''' Reading a key that holds DBNull throws StrongTypingException, so callers with
            ''' optional data must test for DBNull before reading.
            ''' </summary>
            Public Property DevelopmentProgramKey() As Integer
                Get
                    ' Only InvalidCastException is turned into StrongTypingException; other
                    ' failures, such as reading a deleted row, pass through unchanged.
                    Try 
                        ' DBNull cannot convert to Integer, so a null cell raises
                        ' InvalidCastException here.
                        Return CType(Me(Me.tableAwardList.DevelopmentProgramKeyColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast error is kept as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DevelopmentProgramKey' in table 'AwardList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, so the table's column-change events and
                    ' type checks apply.
                    Me(Me.tableAwardList.DevelopmentProgramKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A string property with the same catch-and-rethrow pattern as the Integer keys.
            ''' </summary>
            Public Property AwardNumber() As String
                Get
                    Try 
                        ' Any cast failure here is reported with the DBNull message below.
                        Return CType(Me(Me.tableAwardList.AwardNumberColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Keeps the cast error as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AwardNumber' in table 'AwardList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the row indexer like the other setters.
                    Me(Me.tableAwardList.AwardNumberColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An Integer key; DBNull reads throw like DevelopmentProgramKey.
            ''' </summary>
            Public Property ProgramKey() As Integer
                Get
                    Try 
                        ' Unboxes the stored Integer.
                        Return CType(Me(Me.tableAwardList.ProgramKeyColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the cast error with the column and table names.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramKey' in table 'AwardList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed into the cell of the Integer column.
                    Me(Me.tableAwardList.ProgramKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern for the program name.
            ''' </summary>
            Public Property ProgramName() As String
                Get
                    Try 
                        ' A stored String is returned as is.
                        Return CType(Me(Me.tableAwardList.ProgramNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps any cast failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramName' in table 'AwardList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the row indexer.
                    Me(Me.tableAwardList.ProgramNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern for the development name.
            ''' </summary>
            Public Property DevelopmentName() As String
                Get
                    Try 
                        ' A stored String is returned as is.
                        Return CType(Me(Me.tableAwardList.DevelopmentNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps any cast failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DevelopmentName' in table 'AwardList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the row indexer.
                    Me(Me.tableAwardList.DevelopmentNameColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class LineItemsDataTable
            Inherits Global.System.Data.TypedTableBase(Of LineItemsRow)
            
            ''' <summary>
            ''' Ten cached columns: three Integer, two String and five Decimal, as InitClass creates
            ''' them.
            ''' </summary>
            Private columnLineItemGroupKey As Global.System.Data.DataColumn
            
            Private columnProgramLineItemKey As Global.System.Data.DataColumn
            
            Private columnLineItemGroupDescription As Global.System.Data.DataColumn
            
            Private columnLineItemTypeDesc As Global.System.Data.DataColumn
            
            Private columnDisplayOrder As Global.System.Data.DataColumn
            
            Private columnBudgetAmount As Global.System.Data.DataColumn
            
            Private columnTotalSubmittedClaims As Global.System.Data.DataColumn
            
            Private columnTotalPaidClaims As Global.System.Data.DataColumn
            
            Private columnBalanceToClaim As Global.System.Data.DataColumn
            
            Private columnTotalReturnOfFundsClaimed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The name set here lets the DataSet find this table again after a clone.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "LineItems"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Integer group key column.
            ''' </summary>
            Public ReadOnly Property LineItemGroupKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemGroupKey
                End Get
            End Property
            
            ''' <summary>
            ''' Integer key column shared in name with the maintenance data table, though the two
            ''' tables are separate objects.
            ''' </summary>
            Public ReadOnly Property ProgramLineItemKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramLineItemKey
                End Get
            End Property
            
            ''' <summary>
            ''' Group description text.
            ''' </summary>
            Public ReadOnly Property LineItemGroupDescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemGroupDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Type description text.
            ''' </summary>
            Public ReadOnly Property LineItemTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column holding a display order; this table does not sort by it.
            ''' </summary>
            Public ReadOnly Property DisplayOrderColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDisplayOrder
                End Get
            End Property
            
            ''' <summary>
            ''' The first of five Decimal money columns.
            ''' </summary>
            Public ReadOnly Property BudgetAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBudgetAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal total of submitted claims.
            ''' </summary>
            Public ReadOnly Property TotalSubmittedClaimsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSubmittedClaims
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal total of paid claims.
            ''' </summary>
            Public ReadOnly Property TotalPaidClaimsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalPaidClaims
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal balance column; it is filled from the data and is not computed from the
            ''' other columns here.
            ''' </summary>
            Public ReadOnly Property BalanceToClaimColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBalanceToClaim
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal total of returned funds.
            ''' </summary>
            Public ReadOnly Property TotalReturnOfFundsClaimedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalReturnOfFundsClaimed
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based row lookup, cast to LineItemsRow.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As LineItemsRow
                Get
                    Return CType(Me.Rows(index),LineItemsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-reads all ten column fields on the clone.
            ''' </summary>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LineItemsDataTable = CType(MyBase.Clone,LineItemsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies an empty LineItems table to the base class.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LineItemsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up all ten columns by name; any that is missing leaves its field Nothing.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnLineItemGroupKey = MyBase.Columns("LineItemGroupKey")
                Me.columnProgramLineItemKey = MyBase.Columns("ProgramLineItemKey")
                Me.columnLineItemGroupDescription = MyBase.Columns("LineItemGroupDescription")
                Me.columnLineItemTypeDesc = MyBase.Columns("LineItemTypeDesc")
                Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
                Me.columnBudgetAmount = MyBase.Columns("BudgetAmount")
                Me.columnTotalSubmittedClaims = MyBase.Columns("TotalSubmittedClaims")
                Me.columnTotalPaidClaims = MyBase.Columns("TotalPaidClaims")
                Me.columnBalanceToClaim = MyBase.Columns("BalanceToClaim")
                Me.columnTotalReturnOfFundsClaimed = MyBase.Columns("TotalReturnOfFundsClaimed")
            End Sub
            
            ''' <summary>
            ''' Column order here sets the order of the table's columns.
            ''' </summary>
            Private Sub InitClass()
                Me.columnLineItemGroupKey = New Global.System.Data.DataColumn("LineItemGroupKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemGroupKey)
                Me.columnProgramLineItemKey = New Global.System.Data.DataColumn("ProgramLineItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramLineItemKey)
                Me.columnLineItemGroupDescription = New Global.System.Data.DataColumn("LineItemGroupDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemGroupDescription)
                Me.columnLineItemTypeDesc = New Global.System.Data.DataColumn("LineItemTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemTypeDesc)
                Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDisplayOrder)
                ' Decimal columns keep money values exact, so a sum such as 0.10 plus 0.20 gives
                ' exactly 0.30.
                Me.columnBudgetAmount = New Global.System.Data.DataColumn("BudgetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBudgetAmount)
                Me.columnTotalSubmittedClaims = New Global.System.Data.DataColumn("TotalSubmittedClaims", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSubmittedClaims)
                Me.columnTotalPaidClaims = New Global.System.Data.DataColumn("TotalPaidClaims", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPaidClaims)
                Me.columnBalanceToClaim = New Global.System.Data.DataColumn("BalanceToClaim", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBalanceToClaim)
                Me.columnTotalReturnOfFundsClaimed = New Global.System.Data.DataColumn("TotalReturnOfFundsClaimed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalReturnOfFundsClaimed)
            End Sub
            
            ''' <summary>
            ''' Makes every new row a LineItemsRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LineItemsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base class.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LineItemsRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LineItemsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table; values in this row are read through the DataRow indexer.
            ''' </summary>
            Private tableLineItems As LineItemsDataTable
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row through the builder.
                MyBase.New(rb)
                ' Casts once to the typed table.
                Me.tableLineItems = CType(Me.Table,LineItemsDataTable)
            End Sub
        End Class
    End Class
    
    '''<remarks/>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlRootAttribute("RIAALineItemMaintenanceData")>  _
    Partial Public Class RIAALineItemMaintenanceData
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' The single table this DataSet holds, cached like the tables of the awards DataSet.
        ''' </summary>
        Private tableLineItemsByProgram As LineItemsByProgramDataTable
        
        ''' <summary>
        ''' Used by the XML serializer and by Clone, so it must create the table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Brackets the one-table setup in BeginInit and EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Hidden from property grids; designers serialize its contents.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LineItemsByProgram() As LineItemsByProgramDataTable
            Get
                ' Returns the cached table; Clone refreshes it through InitVars.
                Return Me.tableLineItemsByProgram
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance, then InitVars points the cached
        ''' field at the copy's table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataSet
            Dim cln As RIAALineItemMaintenanceData = CType(MyBase.Clone,RIAALineItemMaintenanceData)
            ' Without this call the clone's property would return the table its constructor made,
            ' which the base clone path has replaced.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Looks up the single table by name; if it is absent the field becomes Nothing and the
        ''' column refresh is skipped.
        ''' </summary>
        Friend Sub InitVars()
            ' A table under this name of any other type makes this cast throw.
            Me.tableLineItemsByProgram = CType(MyBase.Tables("LineItemsByProgram"),LineItemsByProgramDataTable)
            If (Not (Me.tableLineItemsByProgram) Is Nothing) Then
                ' Refreshes the six cached columns of the table.
                Me.tableLineItemsByProgram.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the name, turns on constraint checking and adds the one table.
        ''' </summary>
        Private Sub InitClass()
            ' Matches the XmlRoot name on the class, so both must change together.
            Me.DataSetName = "RIAALineItemMaintenanceData"
            Me.EnforceConstraints = true
            Me.tableLineItemsByProgram = New LineItemsByProgramDataTable()
            MyBase.Tables.Add(Me.tableLineItemsByProgram)
        End Sub
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable()>  _
        Partial Public Class LineItemsByProgramDataTable
            Inherits Global.System.Data.TypedTableBase(Of LineItemsByProgramRow)
            
            ''' <summary>
            ''' Six cached columns: four Integer and two String.
            ''' </summary>
            Private columnProgramLineItemKey As Global.System.Data.DataColumn
            
            Private columnLineItemGroupKey As Global.System.Data.DataColumn
            
            Private columnLineItemGroupDescription As Global.System.Data.DataColumn
            
            Private columnLineItemGroupDisplayOrder As Global.System.Data.DataColumn
            
            Private columnLineItemTypeKey As Global.System.Data.DataColumn
            
            Private columnLineItemTypeDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name set here is what InitVars uses to find the table again.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "LineItemsByProgram"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Integer key for one program line item.
            ''' </summary>
            Public ReadOnly Property ProgramLineItemKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProgramLineItemKey
                End Get
            End Property
            
            ''' <summary>
            ''' Integer group key.
            ''' </summary>
            Public ReadOnly Property LineItemGroupKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemGroupKey
                End Get
            End Property
            
            ''' <summary>
            ''' Group description text.
            ''' </summary>
            Public ReadOnly Property LineItemGroupDescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemGroupDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Integer display order of the group; nothing in this table sorts by it.
            ''' </summary>
            Public ReadOnly Property LineItemGroupDisplayOrderColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemGroupDisplayOrder
                End Get
            End Property
            
            ''' <summary>
            ''' Integer type key.
            ''' </summary>
            Public ReadOnly Property LineItemTypeKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemTypeKey
                End Get
            End Property
            
            ''' <summary>
            ''' Type description text.
            ''' </summary>
            Public ReadOnly Property LineItemTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLineItemTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based row lookup, cast to LineItemsByProgramRow.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As LineItemsByProgramRow
                Get
                    Return CType(Me.Rows(index),LineItemsByProgramRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-reads the six column fields on the cloned table.
            ''' </summary>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LineItemsByProgramDataTable = CType(MyBase.Clone,LineItemsByProgramDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies an empty table of this type to the base class.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LineItemsByProgramDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up the six columns by name.
            ''' </summary>
            Friend Sub InitVars()
                Me.columnProgramLineItemKey = MyBase.Columns("ProgramLineItemKey")
                Me.columnLineItemGroupKey = MyBase.Columns("LineItemGroupKey")
                Me.columnLineItemGroupDescription = MyBase.Columns("LineItemGroupDescription")
                Me.columnLineItemGroupDisplayOrder = MyBase.Columns("LineItemGroupDisplayOrder")
                Me.columnLineItemTypeKey = MyBase.Columns("LineItemTypeKey")
                Me.columnLineItemTypeDesc = MyBase.Columns("LineItemTypeDesc")
            End Sub
            
            ''' <summary>
            ''' Defines the columns in schema order; the first two keys come in the opposite order
            ''' from the LineItems table in the awards DataSet.
            ''' </summary>
            Private Sub InitClass()
                Me.columnProgramLineItemKey = New Global.System.Data.DataColumn("ProgramLineItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProgramLineItemKey)
                Me.columnLineItemGroupKey = New Global.System.Data.DataColumn("LineItemGroupKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemGroupKey)
                Me.columnLineItemGroupDescription = New Global.System.Data.DataColumn("LineItemGroupDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemGroupDescription)
                Me.columnLineItemGroupDisplayOrder = New Global.System.Data.DataColumn("LineItemGroupDisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemGroupDisplayOrder)
                Me.columnLineItemTypeKey = New Global.System.Data.DataColumn("LineItemTypeKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemTypeKey)
                Me.columnLineItemTypeDesc = New Global.System.Data.DataColumn("LineItemTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLineItemTypeDesc)
            End Sub
            
            ''' <summary>
            ''' Makes every new row a LineItemsByProgramRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LineItemsByProgramRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base class.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LineItemsByProgramRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LineItemsByProgramRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table; this row class adds no column properties.
            ''' </summary>
            Private tableLineItemsByProgram As LineItemsByProgramDataTable
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row through the builder.
                MyBase.New(rb)
                ' Casts once to the typed table.
                Me.tableLineItemsByProgram = CType(Me.Table,LineItemsByProgramDataTable)
            End Sub
        End Class
    End Class
    
End Namespace

Namespace RIAAPing
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PingSoap", [Namespace]:="http://tempuri.org/RIAAWService/Ping")>  _
    Partial Public Class Ping
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The callback handed to InvokeAsync; the base class posts it back through the
        ''' synchronization context captured when the call began, so on a UI thread the completed
        ''' event runs on that thread.
        ''' </summary>
        Private getPingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the default credentials came from the constructor's localhost check;
        ''' any assignment through the UseDefaultCredentials property sets it to True for good.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The address comes from the application settings, and this assignment runs the
            ' shadowed Url setter below, not the base property directly.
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
        
        ''' <summary>
        ''' Shadows only takes effect when the instance is typed as Ping; through a base-class
        ''' reference, the base Url runs and the credential check below is skipped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: built for localhost on port 8080, so default credentials are on and the
                ' flag is False; setting Url to a remote host makes all three tests true and turns
                ' them off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Uses the base property so the flag stays False, which marks the change as
                    ' automatic and not a caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above must read MyBase.Url before this line, because it compares the
                ' old address with the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Url: so the flag is updated, and only when accessed
        ''' through a Ping reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reading the value has no side effects; only the setter marks the choice as
                ' explicit.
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
            ' Under Option Strict Off, a Nothing element here would convert to False instead of
            ' throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegingetPing(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here must be passed to EndgetPing to get the value or the
            ' fault.
            Return Me.BeginInvoke("getPing", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPing(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any fault from the call started by BegingetPing, so the cast only
            ' runs on success.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxes the service's Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPingAsync()
            ' Passes Nothing as the state, so handlers of getPingCompleted see UserState as
            ' Nothing for calls started this way.
            Me.getPingAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPingAsync(ByVal userState As Object)
            ' The completion delegate is created once on the first asynchronous call and reused by
            ' every later getPingAsync call on this instance.
            If (Me.getPingOperationCompleted Is Nothing) Then
                ' The cached delegate means repeated calls do not allocate a new callback each
                ' time.
                Me.getPingOperationCompleted = AddressOf Me.OngetPingOperationCompleted
            End If
            ' Returns at once; the result arrives later through OngetPingOperationCompleted and
            ' the getPingCompleted event.
            Me.InvokeAsync("getPing", New Object(-1) {}, Me.getPingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous invoke finishes. The event arguments are only built when
        ''' at least one handler is attached, so a call made with no subscribers finishes silently
        ''' and any error is dropped.
        ''' </summary>
        Private Sub OngetPingOperationCompleted(ByVal arg As Object)
            ' getPingCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event; it is Nothing when no handler is attached.
            If (Not (Me.getPingCompletedEvent) Is Nothing) Then
                ' The argument passed here is always the InvokeCompletedEventArgs that the base
                ' class supplies for InvokeAsync completions.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the results, error, cancelled flag and state into typed arguments so
                ' handlers can read Result as a Boolean.
                RaiseEvent getPingCompleted(Me, New getPingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This only forwards to the base class. A cancelled call still raises getPingCompleted
            ' with Cancelled set, and reading Result then throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only for an address whose host is localhost, in any letter case, on port 1024 or
        ''' above; used both at construction and on each Url change.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Handles Nothing before the Uri is built, since the Uri constructor cannot take it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes this constructor throw, and that exception
            ' reaches whoever set Url.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' With no explicit port the scheme default is used, 80 for http, so a plain localhost
            ' address gives False, while localhost on port 8080 gives True; a numeric loopback
            ' host does not match the name test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other address, remote hosts included, counts as not local.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw results of a getPing call; element 0 is the service's Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, by OngetPingOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState come from the base class with these values.
            MyBase.New(exception, cancelled, userState)
            ' Kept unread until Result is requested.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws an InvalidOperationException when the call was
                ' cancelled, or a TargetInvocationException that wraps the error. Results are
                ' therefore only read after a successful call.
                Me.RaiseExceptionIfNecessary
                ' Unboxes element 0; under Option Strict Off a Nothing element would read as
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
