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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunTransmittals2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRunTransmittals2(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up the SOAP action and message layout by this method name, so the
            ' string must stay equal to the name of the enclosing function. Arguments are matched
            ' to the parameters by position, so the array order must follow the signature exactly.
            ' Under the wrapped literal style each parameter name becomes the element name on the
            ' wire, so renaming a parameter changes the request the service receives. The
            ' credentials header is read from RIAACredentialsValue when the call is made, so set
            ' it before calling.
            Dim results() As Object = Me.Invoke("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate})
            ' Element 0 holds the return value. If it is Nothing, the cast yields Nothing rather
            ' than an empty array, so callers must test for that before reading a length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRunTransmittals2(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order is the same as in the synchronous call. Pass the returned
            ' IAsyncResult to EndgetRunTransmittals2 to get the bytes or to see a failure.
            Return Me.BeginInvoke("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRunTransmittals2(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' A fault or transport failure from the call started by Begin is thrown here, not at
            ' Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous call, the result may be Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRunTransmittals2Async(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String)
            ' Passing Nothing as userState leaves no handle for telling concurrent calls apart in
            ' the completed event.
            Me.getRunTransmittals2Async(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRunTransmittals2Async(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal userState As Object)
            ' The completion delegate is made once and then reused by every later async call of
            ' this operation.
            If (Me.getRunTransmittals2OperationCompleted Is Nothing) Then
                Me.getRunTransmittals2OperationCompleted = AddressOf Me.OngetRunTransmittals2OperationCompleted
            End If
            ' userState identifies this call for cancellation and in the completed event. A state
            ' object already held by an outstanding call is rejected, so give each concurrent call
            ' its own.
            Me.InvokeAsync("getRunTransmittals2", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, Me.getRunTransmittals2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when InvokeAsync finishes, whether the call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OngetRunTransmittals2OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is dropped without notice, including any
            ' error.
            If (Not (Me.getRunTransmittals2CompletedEvent) Is Nothing) Then
                ' This cast relies on InvokeAsync always handing the callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and the cancelled flag are passed on inside the event arguments
                ' instead of being thrown, so handlers must check them before using the result.
                RaiseEvent getRunTransmittals2Completed(Me, New getRunTransmittals2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalReportByTransNumber", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalReportByTransNumber(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The name and positional rules are the same as for getRunTransmittals2. Here the
            ' arguments go in the order agency, sort order, then transmittal number, which differs
            ' from the breakdown calls.
            Dim results() As Object = Me.Invoke("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalReportByTransNumber(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalReportByTransNumber(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults from the call started by BegingetTransmittalReportByTransNumber are thrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result may be Nothing, as in the synchronous call.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalReportByTransNumberAsync(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String)
            Me.getTransmittalReportByTransNumberAsync(nAgencyKey, nSortOrder, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalReportByTransNumberAsync(ByVal nAgencyKey As Integer, ByVal nSortOrder As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' The completion delegate is created on first use and shared by later calls.
            If (Me.getTransmittalReportByTransNumberOperationCompleted Is Nothing) Then
                Me.getTransmittalReportByTransNumberOperationCompleted = AddressOf Me.OngetTransmittalReportByTransNumberOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getTransmittalReportByTransNumber", New Object() {nAgencyKey, nSortOrder, sTransNumber}, Me.getTransmittalReportByTransNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalReportByTransNumberOperationCompleted(ByVal arg As Object)
            ' Without a handler the result and any error are discarded.
            If (Not (Me.getTransmittalReportByTransNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and cancellation travel in the event arguments and are not thrown here.
                RaiseEvent getTransmittalReportByTransNumberCompleted(Me, New getTransmittalReportByTransNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the agency key and batch number are sent, in that order.
            Dim results() As Object = Me.Invoke("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults surface here rather than in BegingetTransmittalSummary.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            Me.getTransmittalSummaryAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getTransmittalSummaryOperationCompleted Is Nothing) Then
                Me.getTransmittalSummaryOperationCompleted = AddressOf Me.OngetTransmittalSummaryOperationCompleted
            End If
            ' A userState still in use by an outstanding call is rejected.
            Me.InvokeAsync("getTransmittalSummary", New Object() {nAgencyKey, nBatchNumber}, Me.getTransmittalSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalSummaryOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result is dropped.
            If (Not (Me.getTransmittalSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalSummaryCompleted(Me, New getTransmittalSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getFiscalSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getFiscalSummary(ByVal nAgencyKey As Integer, ByVal dStartDt As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dStartDt is a String, not a Date, so no conversion or validation happens on this
            ' side. The service receives exactly the text the caller passes.
            Dim results() As Object = Me.Invoke("getFiscalSummary", New Object() {nAgencyKey, dStartDt})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFiscalSummary(ByVal nAgencyKey As Integer, ByVal dStartDt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFiscalSummary", New Object() {nAgencyKey, dStartDt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFiscalSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults from the call started by BegingetFiscalSummary are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFiscalSummaryAsync(ByVal nAgencyKey As Integer, ByVal dStartDt As String)
            Me.getFiscalSummaryAsync(nAgencyKey, dStartDt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFiscalSummaryAsync(ByVal nAgencyKey As Integer, ByVal dStartDt As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getFiscalSummaryOperationCompleted Is Nothing) Then
                Me.getFiscalSummaryOperationCompleted = AddressOf Me.OngetFiscalSummaryOperationCompleted
            End If
            ' dStartDt goes out unchanged here as well, and each concurrent call needs its own
            ' userState.
            Me.InvokeAsync("getFiscalSummary", New Object() {nAgencyKey, dStartDt}, Me.getFiscalSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFiscalSummaryOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result and any error are dropped.
            If (Not (Me.getFiscalSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFiscalSummaryCompleted(Me, New getFiscalSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalBreakdownSummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order is agency, batch number, then transmittal number.
            ' getTransmittalBreakdownDetail uses the same three arguments in the same order, so
            ' the two calls must stay in step if either changes.
            Dim results() As Object = Me.Invoke("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalBreakdownSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalBreakdownSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults surface here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String)
            Me.getTransmittalBreakdownSummaryAsync(nAgencyKey, nBatchNumber, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getTransmittalBreakdownSummaryOperationCompleted Is Nothing) Then
                Me.getTransmittalBreakdownSummaryOperationCompleted = AddressOf Me.OngetTransmittalBreakdownSummaryOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getTransmittalBreakdownSummary", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, Me.getTransmittalBreakdownSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalBreakdownSummaryOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.getTransmittalBreakdownSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalBreakdownSummaryCompleted(Me, New getTransmittalBreakdownSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalBreakdownDetail", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalBreakdownDetail(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' These are the same arguments, in the same order, as getTransmittalBreakdownSummary;
            ' only the operation name differs.
            Dim results() As Object = Me.Invoke("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalBreakdownDetail(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalBreakdownDetail(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults from the call started by BegingetTransmittalBreakdownDetail are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownDetailAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String)
            Me.getTransmittalBreakdownDetailAsync(nAgencyKey, nBatchNumber, sTransNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalBreakdownDetailAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal sTransNumber As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getTransmittalBreakdownDetailOperationCompleted Is Nothing) Then
                Me.getTransmittalBreakdownDetailOperationCompleted = AddressOf Me.OngetTransmittalBreakdownDetailOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getTransmittalBreakdownDetail", New Object() {nAgencyKey, nBatchNumber, sTransNumber}, Me.getTransmittalBreakdownDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalBreakdownDetailOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.getTransmittalBreakdownDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalBreakdownDetailCompleted(Me, New getTransmittalBreakdownDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getUnpaidTransmittals", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getUnpaidTransmittals(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key is the only argument. No batch or transmittal filter is sent.
            Dim results() As Object = Me.Invoke("getUnpaidTransmittals", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUnpaidTransmittals(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getUnpaidTransmittals", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUnpaidTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults surface here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUnpaidTransmittalsAsync(ByVal nAgencyKey As Integer)
            Me.getUnpaidTransmittalsAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUnpaidTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getUnpaidTransmittalsOperationCompleted Is Nothing) Then
                Me.getUnpaidTransmittalsOperationCompleted = AddressOf Me.OngetUnpaidTransmittalsOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getUnpaidTransmittals", New Object() {nAgencyKey}, Me.getUnpaidTransmittalsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUnpaidTransmittalsOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.getUnpaidTransmittalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getUnpaidTransmittalsCompleted(Me, New getUnpaidTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalsByCounty", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalsByCounty(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key and batch number are sent, in that order, as for
            ' getTransmittalSummary.
            Dim results() As Object = Me.Invoke("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalsByCounty(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalsByCounty(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults surface here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalsByCountyAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            Me.getTransmittalsByCountyAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalsByCountyAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getTransmittalsByCountyOperationCompleted Is Nothing) Then
                Me.getTransmittalsByCountyOperationCompleted = AddressOf Me.OngetTransmittalsByCountyOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getTransmittalsByCounty", New Object() {nAgencyKey, nBatchNumber}, Me.getTransmittalsByCountyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalsByCountyOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.getTransmittalsByCountyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalsByCountyCompleted(Me, New getTransmittalsByCountyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalEDIResponseLookup", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalEDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The parameter names nBatchNmbr and sAccountNmbrs become the element names on the
            ' wire. Keep them as they are even though the other calls spell the batch parameter
            ' differently. sAccountNmbrs is sent as one string, unchanged.
            Dim results() As Object = Me.Invoke("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransmittalEDIResponseLookup(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransmittalEDIResponseLookup(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Faults surface here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransmittalEDIResponseLookupAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String)
            Me.getTransmittalEDIResponseLookupAsync(nAgencyKey, nBatchNmbr, sAccountNmbrs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransmittalEDIResponseLookupAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal sAccountNmbrs As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.getTransmittalEDIResponseLookupOperationCompleted Is Nothing) Then
                Me.getTransmittalEDIResponseLookupOperationCompleted = AddressOf Me.OngetTransmittalEDIResponseLookupOperationCompleted
            End If
            ' Each concurrent call needs a distinct userState.
            Me.InvokeAsync("getTransmittalEDIResponseLookup", New Object() {nAgencyKey, nBatchNmbr, sAccountNmbrs}, Me.getTransmittalEDIResponseLookupOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalEDIResponseLookupOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.getTransmittalEDIResponseLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalEDIResponseLookupCompleted(Me, New getTransmittalEDIResponseLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getSendToFiscalList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getSendToFiscalList(ByVal bSendToFiscal As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This is the only call without an agency key. The service gets nothing but the flag,
            ' and the credentials header still goes with the request.
            Dim results() As Object = Me.Invoke("getSendToFiscalList", New Object() {bSendToFiscal})
            ' The result may be Nothing, as with the other calls.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSendToFiscalList(ByVal bSendToFiscal As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The flag is the single positional argument, as in the synchronous call.
            Return Me.BeginInvoke("getSendToFiscalList", New Object() {bSendToFiscal}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
