Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginGetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string must name a method of this class whose SoapDocumentMethodAttribute
            ' supplies the SOAP action and namespaces. The array must follow that method's
            ' parameters in order and type. Both are matched at run time, not at compile time.
            Return Me.BeginInvoke("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousSummerFill(ByVal asyncResult As System.IAsyncResult) As Double
            ' EndInvoke waits if the call has not finished yet. It rethrows any transport error or
            ' SoapException from the call. It must be given the IAsyncResult returned by the
            ' matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the web method's return value, and CType unboxes it to Double.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousSummerFillAsync(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer)
            ' With Nothing as userState, a handler cannot tell this call's completion apart from
            ' another call started the same way.
            Me.GetPreviousSummerFillAsync(HOHSSN, MemberSSNs, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousSummerFillAsync(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The delegate is created only once, so every later call of this operation on the same
            ' instance reports through the same handler below.
            If (Me.GetPreviousSummerFillOperationCompleted Is Nothing) Then
                Me.GetPreviousSummerFillOperationCompleted = AddressOf Me.OnGetPreviousSummerFillOperationCompleted
            End If
            ' InvokeAsync returns at once. It posts the completion through the synchronization
            ' context that is current at this call, so a call started on a UI thread completes on
            ' that thread. A non-Nothing userState must be distinct among pending calls, because
            ' the base class rejects a userState that is already in use. That same object is what
            ' CancelAsync takes to stop this call.
            Me.InvokeAsync("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear}, Me.GetPreviousSummerFillOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousSummerFillOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached, and the result is
            ' then dropped. A failed call started through GetPreviousSummerFillAsync goes
            ' unreported unless a handler is subscribed before the call finishes.
            If (Not (Me.GetPreviousSummerFillCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when CancelAsync stopped
                ' it. In either case there is no usable result, so handlers check both before
                ' reading one.
                RaiseEvent GetPreviousSummerFillCompleted(Me, New GetPreviousSummerFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousAirConditioner", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String) As Date
            ' Invoke blocks until the response arrives or fails. The SOAP header is read from the
            ' RIAACredentialsValue member on every call, so that member has to be set first.
            Dim results() As Object = Me.Invoke("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN})
            ' The response value is deserialized from xsd:dateTime and unboxed to Date.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousAirConditioner(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditionerAsync(ByVal ApplicationKey As Integer, ByVal SSN As String)
            ' This overload passes Nothing as userState.
            Me.GetPreviousAirConditionerAsync(ApplicationKey, SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditionerAsync(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal userState As Object)
            ' The delegate is built on first use only and is reused by every later call on this
            ' instance.
            If (Me.GetPreviousAirConditionerOperationCompleted Is Nothing) Then
                Me.GetPreviousAirConditionerOperationCompleted = AddressOf Me.OnGetPreviousAirConditionerOperationCompleted
            End If
            ' Arguments go in the declared order, ApplicationKey then SSN, as the service method
            ' expects.
            Me.InvokeAsync("GetPreviousAirConditioner", New Object() {ApplicationKey, SSN}, Me.GetPreviousAirConditionerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousAirConditionerOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, the outcome of the call, including any error, is
            ' discarded.
            If (Not (Me.GetPreviousAirConditionerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousAirConditionerCompleted(Me, New GetPreviousAirConditionerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousAirConditioner2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String) As String
            ' Unlike GetPreviousAirConditioner, this operation returns its result as a String.
            ' Nothing here parses or checks it.
            Dim results() As Object = Me.Invoke("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousAirConditioner2(ByVal asyncResult As System.IAsyncResult) As String
            ' A SOAP fault or transport error from the call surfaces here as an exception, not as
            ' Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditioner2Async(ByVal ApplicationKey As Integer, ByVal SSN As String)
            Me.GetPreviousAirConditioner2Async(ApplicationKey, SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousAirConditioner2Async(ByVal ApplicationKey As Integer, ByVal SSN As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousAirConditioner2OperationCompleted Is Nothing) Then
                Me.GetPreviousAirConditioner2OperationCompleted = AddressOf Me.OnGetPreviousAirConditioner2OperationCompleted
            End If
            Me.InvokeAsync("GetPreviousAirConditioner2", New Object() {ApplicationKey, SSN}, Me.GetPreviousAirConditioner2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousAirConditioner2OperationCompleted(ByVal arg As Object)
            ' Completions that arrive with no handler attached are dropped silently.
            If (Not (Me.GetPreviousAirConditioner2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousAirConditioner2Completed(Me, New GetPreviousAirConditioner2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousClaimAccountNmbr", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
            ' dteApplication is a Date here and goes out as an xsd:dateTime value through
            ' XmlSerializer, with its time part included.
            Dim results() As Object = Me.Invoke("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match the synchronous method: ApplicationKey,
            ' dteApplication, AccountNmbr, AppProgramYear.
            Return Me.BeginInvoke("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousClaimAccountNmbr(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the web method's return value, unboxed to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbrAsync(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer)
            Me.GetPreviousClaimAccountNmbrAsync(ApplicationKey, dteApplication, AccountNmbr, AppProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbrAsync(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousClaimAccountNmbrOperationCompleted Is Nothing) Then
                Me.GetPreviousClaimAccountNmbrOperationCompleted = AddressOf Me.OnGetPreviousClaimAccountNmbrOperationCompleted
            End If
            Me.InvokeAsync("GetPreviousClaimAccountNmbr", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, Me.GetPreviousClaimAccountNmbrOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousClaimAccountNmbrOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetPreviousClaimAccountNmbrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousClaimAccountNmbrCompleted(Me, New GetPreviousClaimAccountNmbrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousClaimAccountNmbr2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviousClaimAccountNmbr2(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
            ' In this variant dteApplication is a String and is sent exactly as given. No date
            ' format is checked or applied on this side.
            Dim results() As Object = Me.Invoke("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPreviousClaimAccountNmbr2(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order and types must match GetPreviousClaimAccountNmbr2, with
            ' dteApplication as a String.
            Return Me.BeginInvoke("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPreviousClaimAccountNmbr2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbr2Async(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer)
            Me.GetPreviousClaimAccountNmbr2Async(ApplicationKey, dteApplication, AccountNmbr, AppProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviousClaimAccountNmbr2Async(ByVal ApplicationKey As Integer, ByVal dteApplication As String, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetPreviousClaimAccountNmbr2OperationCompleted Is Nothing) Then
                Me.GetPreviousClaimAccountNmbr2OperationCompleted = AddressOf Me.OnGetPreviousClaimAccountNmbr2OperationCompleted
            End If
            Me.InvokeAsync("GetPreviousClaimAccountNmbr2", New Object() {ApplicationKey, dteApplication, AccountNmbr, AppProgramYear}, Me.GetPreviousClaimAccountNmbr2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviousClaimAccountNmbr2OperationCompleted(ByVal arg As Object)
            ' Completions that arrive with no handler attached are dropped silently.
            If (Not (Me.GetPreviousClaimAccountNmbr2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreviousClaimAccountNmbr2Completed(Me, New GetPreviousClaimAccountNmbr2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByName", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The response travels as base64 and arrives here decoded to raw bytes. This class
            ' does not interpret their contents. JustThisAgency and ApplicationKeyToSkip are
            ' passed through unchanged.
            Dim results() As Object = Me.Invoke("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByName(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call. Otherwise results(0) holds the decoded
            ' byte array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByNameAsync(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByNameAsync(FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByNameAsync(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetHOHByNameOperationCompleted Is Nothing) Then
                Me.GetHOHByNameOperationCompleted = AddressOf Me.OnGetHOHByNameOperationCompleted
            End If
            ' Five arguments go in the declared order. A non-Nothing userState must differ from
            ' that of any pending call.
            Me.InvokeAsync("GetHOHByName", New Object() {FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByNameOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetHOHByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByNameCompleted(Me, New GetHOHByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHBySSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' As with GetHOHByName, the response is base64 decoded to bytes, and the search flags
            ' are passed through unchanged.
            Dim results() As Object = Me.Invoke("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHBySSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHBySSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetHOHBySSNOperationCompleted Is Nothing) Then
                Me.GetHOHBySSNOperationCompleted = AddressOf Me.OnGetHOHBySSNOperationCompleted
            End If
            ' The argument order is SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear,
            ' matching the synchronous method.
            Me.InvokeAsync("GetHOHBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHBySSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHBySSNOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetHOHBySSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHBySSNCompleted(Me, New GetHOHBySSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMembersBySSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order of the two attributes on this method has no effect. The header is still
            ' taken from RIAACredentialsValue, and the result arrives as decoded base64 bytes.
            Dim results() As Object = Me.Invoke("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMembersBySSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke rethrows any error from the call before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMembersBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetMembersBySSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMembersBySSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.GetMembersBySSNOperationCompleted Is Nothing) Then
                Me.GetMembersBySSNOperationCompleted = AddressOf Me.OnGetMembersBySSNOperationCompleted
            End If
            Me.InvokeAsync("GetMembersBySSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetMembersBySSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMembersBySSNOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, this call's result and any error are discarded.
            If (Not (Me.GetMembersBySSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMembersBySSNCompleted(Me, New GetMembersBySSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SSNOnRestrictedList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SSNOnRestrictedList(ByVal SSN As String) As Boolean
            ' The service's answer is unboxed to Boolean. A failed call throws instead of
            ' returning False, so a failure cannot be mistaken for "not restricted".
            Dim results() As Object = Me.Invoke("SSNOnRestrictedList", New Object() {SSN})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSSNOnRestrictedList(ByVal SSN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SSNOnRestrictedList", New Object() {SSN}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSSNOnRestrictedList(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any error from the call, so False here is always an answer from
            ' the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SSNOnRestrictedListAsync(ByVal SSN As String)
            Me.SSNOnRestrictedListAsync(SSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SSNOnRestrictedListAsync(ByVal SSN As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.SSNOnRestrictedListOperationCompleted Is Nothing) Then
                Me.SSNOnRestrictedListOperationCompleted = AddressOf Me.OnSSNOnRestrictedListOperationCompleted
            End If
            ' Only the SSN is sent, together with the credentials header.
            Me.InvokeAsync("SSNOnRestrictedList", New Object() {SSN}, Me.SSNOnRestrictedListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSSNOnRestrictedListOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the answer and any error are discarded.
            If (Not (Me.SSNOnRestrictedListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SSNOnRestrictedListCompleted(Me, New SSNOnRestrictedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByAddress", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six arguments go in the declared order: HouseNmbr, Address, City, JustThisAgency,
            ' ApplicationKeyToSkip, ProgramYear.
            Dim results() As Object = Me.Invoke("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match GetHOHByAddress in order and type, since it is matched
            ' by name and position at run time.
            Return Me.BeginInvoke("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
