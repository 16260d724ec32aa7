Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAReports
    
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Begin/End pair for the IAsyncResult pattern. Unlike the Async/Completed pair below, the
        ''' callback is not marshalled to the caller's context and runs on whatever thread completes
        ''' the request.
        ''' </summary>
        Public Function BegingetTransPaySummary2(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match a method of this class that carries the SOAP
            ' attributes, because the framework reads the action, namespaces and header binding
            ' from that method. The array must list the arguments in that method's parameter
            ' order.
            Return Me.BeginInvoke("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BegingetTransPaySummary2. A SOAP fault or transport
        ''' error from the call is thrown here, not from Begin.
        ''' </summary>
        Public Function EndgetTransPaySummary2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The only return value is always at index 0. If results(0) is Nothing, CType returns
            ' Nothing rather than throwing, so callers must handle Nothing as well as an empty
            ' array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Without a userState, the Completed handler cannot tell concurrent calls to this
        ''' operation apart.
        ''' </summary>
        Public Overloads Sub getTransPaySummary2Async(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean)
            Me.getTransPaySummary2Async(dPaid, sVendorKeys, bGenerateAttach, Nothing)
        End Sub
        
        Public Overloads Sub getTransPaySummary2Async(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal userState As Object)
            ' The delegate is bound only once. Later calls reuse it, so this check is not a
            ' per-call reset.
            If (Me.getTransPaySummary2OperationCompleted Is Nothing) Then
                Me.getTransPaySummary2OperationCompleted = AddressOf Me.OngetTransPaySummary2OperationCompleted
            End If
            ' Completion is posted back to the synchronization context captured here, so a call
            ' made on a UI thread raises the Completed event on that thread. Failures do not throw
            ' from this call; they arrive in the event arguments' Error.
            Me.InvokeAsync("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach}, Me.getTransPaySummary2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call and turns the generic completion arguments into
        ''' the operation-specific event.
        ''' </summary>
        Private Sub OngetTransPaySummary2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result is dropped without notice, including any Error.
            If (Not (Me.getTransPaySummary2CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this dispatcher an InvokeCompletedEventArgs, so the cast holds
                ' for the callback wired above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on unchanged; the conversion to Byte() is left to the event
                ' arguments class.
                RaiseEvent getTransPaySummary2Completed(Me, New getTransPaySummary2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style: each VB parameter name becomes an element name inside the
        ''' getEAPCountyClaimsReport wrapper, so renaming a parameter changes the request the
        ''' service receives. The header is read from the RIAACredentialsValue member of this
        ''' instance at call time, so it has to be set before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPCountyClaimsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPCountyClaimsReport(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sAgencyKeys, dteStart and dteEnd go out as plain text and are not checked here, so
            ' their format is whatever the service accepts. A Nothing string is left out of the
            ' request, while nProgramYear, an Integer, is always sent, 0 included.
            Dim results() As Object = Me.Invoke("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear})
            ' The serializer decodes the base64Binary element into bytes before this cast.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPCountyClaimsReport(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPCountyClaimsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPCountyClaimsReportAsync(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            Me.getEAPCountyClaimsReportAsync(sAgencyKeys, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same sequence as getTransPaySummary2Async: bind the dispatcher once, then start the
        ''' call with the caller's userState.
        ''' </summary>
        Public Overloads Sub getEAPCountyClaimsReportAsync(ByVal sAgencyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            If (Me.getEAPCountyClaimsReportOperationCompleted Is Nothing) Then
                Me.getEAPCountyClaimsReportOperationCompleted = AddressOf Me.OngetEAPCountyClaimsReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPCountyClaimsReport", New Object() {sAgencyKeys, dteStart, dteEnd, nProgramYear}, Me.getEAPCountyClaimsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPCountyClaimsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPCountyClaimsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPCountyClaimsReportCompleted(Me, New getEAPCountyClaimsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute order differs from the neighbouring methods but has no effect; the binding
        ''' is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getWeeklyCallInReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getWeeklyCallInReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' nAgencyKey is a single Integer here, unlike the String of keys that
            ' getEAPCountyClaimsReport takes.
            Dim results() As Object = Me.Invoke("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The arguments must stay in the same order as in getWeeklyCallInReport, since BeginInvoke
        ''' maps them by position.
        ''' </summary>
        Public Function BegingetWeeklyCallInReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A fault raised by the service is thrown here. The cast only runs after a successful
        ''' reply.
        ''' </summary>
        Public Function EndgetWeeklyCallInReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getWeeklyCallInReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            Me.getWeeklyCallInReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getWeeklyCallInReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            If (Me.getWeeklyCallInReportOperationCompleted Is Nothing) Then
                Me.getWeeklyCallInReportOperationCompleted = AddressOf Me.OngetWeeklyCallInReportOperationCompleted
            End If
            Me.InvokeAsync("getWeeklyCallInReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, Me.getWeeklyCallInReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWeeklyCallInReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWeeklyCallInReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getWeeklyCallInReportCompleted(Me, New getWeeklyCallInReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameters match getWeeklyCallInReport, but the operation name and SOAP action
        ''' differ, so swapping the string would silently request the other report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getWeeklyPerformanceReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getWeeklyPerformanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetWeeklyPerformanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndgetWeeklyPerformanceReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getWeeklyPerformanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            Me.getWeeklyPerformanceReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getWeeklyPerformanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            If (Me.getWeeklyPerformanceReportOperationCompleted Is Nothing) Then
                Me.getWeeklyPerformanceReportOperationCompleted = AddressOf Me.OngetWeeklyPerformanceReportOperationCompleted
            End If
            Me.InvokeAsync("getWeeklyPerformanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear}, Me.getWeeklyPerformanceReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWeeklyPerformanceReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWeeklyPerformanceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getWeeklyPerformanceReportCompleted(Me, New getWeeklyPerformanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The winter and summer operations send no program year, only the agency and the date
        ''' range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTANFWinterReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPTANFWinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both dates are sent as text without validation. An empty string is still sent as an
            ' element, unlike Nothing.
            Dim results() As Object = Me.Invoke("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPTANFWinterReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPTANFWinterReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPTANFWinterReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPTANFWinterReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getEAPTANFWinterReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPTANFWinterReportOperationCompleted Is Nothing) Then
                Me.getEAPTANFWinterReportOperationCompleted = AddressOf Me.OngetEAPTANFWinterReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPTANFWinterReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTANFWinterReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPTANFWinterReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPTANFWinterReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPTANFWinterReportCompleted(Me, New getEAPTANFWinterReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The summer operation has the same shape as the winter one. Only the operation name and
        ''' SOAP action keep the two requests apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTANFSummerReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPTANFSummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPTANFSummerReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPTANFSummerReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPTANFSummerReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPTANFSummerReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getEAPTANFSummerReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPTANFSummerReportOperationCompleted Is Nothing) Then
                Me.getEAPTANFSummerReportOperationCompleted = AddressOf Me.OngetEAPTANFSummerReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPTANFSummerReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTANFSummerReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPTANFSummerReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPTANFSummerReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPTANFSummerReportCompleted(Me, New getEAPTANFSummerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sFiscalYear is a String while other operations send an Integer year, so it goes over the
        ''' wire as text and is not range-checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBudgetReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getBudgetReport(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' A Nothing sFiscalYear is omitted from the request, and nAgencyKey is always sent.
            Dim results() As Object = Me.Invoke("getBudgetReport", New Object() {nAgencyKey, sFiscalYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetBudgetReport(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBudgetReport", New Object() {nAgencyKey, sFiscalYear}, callback, asyncState)
        End Function
        
        Public Function EndgetBudgetReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getBudgetReportAsync(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String)
            Me.getBudgetReportAsync(nAgencyKey, sFiscalYear, Nothing)
        End Sub
        
        Public Overloads Sub getBudgetReportAsync(ByVal nAgencyKey As Integer, ByVal sFiscalYear As String, ByVal userState As Object)
            If (Me.getBudgetReportOperationCompleted Is Nothing) Then
                Me.getBudgetReportOperationCompleted = AddressOf Me.OngetBudgetReportOperationCompleted
            End If
            Me.InvokeAsync("getBudgetReport", New Object() {nAgencyKey, sFiscalYear}, Me.getBudgetReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBudgetReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBudgetReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBudgetReportCompleted(Me, New getBudgetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the agency key is passed; this request carries no dates or year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getFundingBreakdownReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundingBreakdownReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The one-element array must still be an Object array, because Invoke binds arguments
            ' by position against the method's parameters.
            Dim results() As Object = Me.Invoke("getFundingBreakdownReport", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetFundingBreakdownReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFundingBreakdownReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        Public Function EndgetFundingBreakdownReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getFundingBreakdownReportAsync(ByVal nAgencyKey As Integer)
            Me.getFundingBreakdownReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getFundingBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getFundingBreakdownReportOperationCompleted Is Nothing) Then
                Me.getFundingBreakdownReportOperationCompleted = AddressOf Me.OngetFundingBreakdownReportOperationCompleted
            End If
            Me.InvokeAsync("getFundingBreakdownReport", New Object() {nAgencyKey}, Me.getFundingBreakdownReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundingBreakdownReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFundingBreakdownReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFundingBreakdownReportCompleted(Me, New getFundingBreakdownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bEAPOnly travels as a boolean element. False is still sent, not omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPCSBGAnnualReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPCSBGAnnualReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five arguments, in the order of the parameter list. Inserting a new parameter
            ' anywhere but the end shifts every later value to the wrong element.
            Dim results() As Object = Me.Invoke("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPCSBGAnnualReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPCSBGAnnualReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPCSBGAnnualReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean)
            Me.getEAPCSBGAnnualReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calls started with different userState values can run at the same time and share the one
        ''' dispatcher. The handler tells them apart only by UserState.
        ''' </summary>
        Public Overloads Sub getEAPCSBGAnnualReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal bEAPOnly As Boolean, ByVal userState As Object)
            If (Me.getEAPCSBGAnnualReportOperationCompleted Is Nothing) Then
                Me.getEAPCSBGAnnualReportOperationCompleted = AddressOf Me.OngetEAPCSBGAnnualReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPCSBGAnnualReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly}, Me.getEAPCSBGAnnualReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPCSBGAnnualReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPCSBGAnnualReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPCSBGAnnualReportCompleted(Me, New getEAPCSBGAnnualReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the funding breakdown, only the agency key is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPStatsByCountyReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPStatsByCountyReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getEAPStatsByCountyReport", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The callback may run before BegingetEAPStatsByCountyReport returns if the request
        ''' finishes quickly, so do not rely on state assigned after the Begin call.
        ''' </summary>
        Public Function BegingetEAPStatsByCountyReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPStatsByCountyReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Each IAsyncResult must be ended exactly once. A second End on the same result is not
        ''' supported by this pattern.
        ''' </summary>
        Public Function EndgetEAPStatsByCountyReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPStatsByCountyReportAsync(ByVal nAgencyKey As Integer)
            Me.getEAPStatsByCountyReportAsync(nAgencyKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The dispatcher is bound on first use here too, so the Completed event fires only for
        ''' calls made through this method, not for Begin/End calls.
        ''' </summary>
        Public Overloads Sub getEAPStatsByCountyReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getEAPStatsByCountyReportOperationCompleted Is Nothing) Then
                Me.getEAPStatsByCountyReportOperationCompleted = AddressOf Me.OngetEAPStatsByCountyReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPStatsByCountyReport", New Object() {nAgencyKey}, Me.getEAPStatsByCountyReportOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
