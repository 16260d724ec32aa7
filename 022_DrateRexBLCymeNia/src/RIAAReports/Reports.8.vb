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
        Public Function EndgetSendToFiscalList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the deserialized return value. An empty base64 element yields a
            ' zero-length array, while a missing or nil element yields Nothing, so callers must
            ' handle both cases.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSendToFiscalListAsync(ByVal bSendToFiscal As Boolean)
            ' Passing Nothing as userState gives the completed event no state to tell overlapping
            ' calls apart.
            Me.getSendToFiscalListAsync(bSendToFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSendToFiscalListAsync(ByVal bSendToFiscal As Boolean, ByVal userState As Object)
            If (Me.getSendToFiscalListOperationCompleted Is Nothing) Then
                ' The delegate is built once and cached in this field, so later calls reuse it
                ' instead of creating a new one each time.
                Me.getSendToFiscalListOperationCompleted = AddressOf Me.OngetSendToFiscalListOperationCompleted
            End If
            ' Give each call that may overlap another its own userState object. CancelAsync is
            ' keyed on that object, and the same object comes back in the completion event args,
            ' which is how the caller tells results apart.
            Me.InvokeAsync("getSendToFiscalList", New Object() {bSendToFiscal}, Me.getSendToFiscalListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSendToFiscalListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped without notice, and so is any error.
            ' Attach the handler before starting the call.
            If (Not (Me.getSendToFiscalListCompletedEvent) Is Nothing) Then
                ' This follows the event-based async pattern. The completion is posted to the
                ' synchronization context that was current when InvokeAsync was called, such as a
                ' UI thread, so handlers there need no marshalling.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSendToFiscalListCompleted(Me, New getSendToFiscalListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorMarkedPaidList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorMarkedPaidList(ByVal dDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds the method on this class whose name matches this string and builds the
            ' SOAP envelope from that method's attributes, so the string must match the method
            ' name exactly. The Begin and Async variants reach those same attributes only through
            ' this string. The Object array is matched to the parameters by position.
            Dim results() As Object = Me.Invoke("getVendorMarkedPaidList", New Object() {dDate})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorMarkedPaidList(ByVal dDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback given here runs when the response arrives, outside the caller's
            ' synchronization context, unlike the event raised by the Async variant.
            Return Me.BeginInvoke("getVendorMarkedPaidList", New Object() {dDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorMarkedPaidList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Pass only the IAsyncResult returned by the matching Begin call for this operation,
            ' and end each Begin exactly once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidListAsync(ByVal dDate As Date)
            Me.getVendorMarkedPaidListAsync(dDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidListAsync(ByVal dDate As Date, ByVal userState As Object)
            If (Me.getVendorMarkedPaidListOperationCompleted Is Nothing) Then
                Me.getVendorMarkedPaidListOperationCompleted = AddressOf Me.OngetVendorMarkedPaidListOperationCompleted
            End If
            Me.InvokeAsync("getVendorMarkedPaidList", New Object() {dDate}, Me.getVendorMarkedPaidListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetVendorMarkedPaidListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getVendorMarkedPaidListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorMarkedPaidListCompleted(Me, New getVendorMarkedPaidListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorMarkedPaidList2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorMarkedPaidList2(ByVal dDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The date goes out as the caller's text, unchanged, so its format is whatever the
            ' service accepts. The Date overload sends an xs:dateTime instead, whose time part and
            ' offset depend on the value's Kind. The two overloads can therefore reach the server
            ' differently for the same day.
            Dim results() As Object = Me.Invoke("getVendorMarkedPaidList2", New Object() {dDate})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorMarkedPaidList2(ByVal dDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getVendorMarkedPaidList2", New Object() {dDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorMarkedPaidList2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is read the same way as in the Date overload. Only the request parameter
            ' differs in type.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidList2Async(ByVal dDate As String)
            Me.getVendorMarkedPaidList2Async(dDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorMarkedPaidList2Async(ByVal dDate As String, ByVal userState As Object)
            If (Me.getVendorMarkedPaidList2OperationCompleted Is Nothing) Then
                Me.getVendorMarkedPaidList2OperationCompleted = AddressOf Me.OngetVendorMarkedPaidList2OperationCompleted
            End If
            Me.InvokeAsync("getVendorMarkedPaidList2", New Object() {dDate}, Me.getVendorMarkedPaidList2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetVendorMarkedPaidList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getVendorMarkedPaidList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorMarkedPaidList2Completed(Me, New getVendorMarkedPaidList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMarkedPaidDateList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarkedPaidDateList() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array, because an upper bound of -1 gives zero
            ' elements. That matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("getMarkedPaidDateList", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMarkedPaidDateList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMarkedPaidDateList", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMarkedPaidDateList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation takes no parameters, so the response alone determines the returned
            ' bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMarkedPaidDateListAsync()
            Me.getMarkedPaidDateListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMarkedPaidDateListAsync(ByVal userState As Object)
            If (Me.getMarkedPaidDateListOperationCompleted Is Nothing) Then
                Me.getMarkedPaidDateListOperationCompleted = AddressOf Me.OngetMarkedPaidDateListOperationCompleted
            End If
            Me.InvokeAsync("getMarkedPaidDateList", New Object(-1) {}, Me.getMarkedPaidDateListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarkedPaidDateListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarkedPaidDateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarkedPaidDateListCompleted(Me, New getMarkedPaidDateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransSentToFiscal", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransSentToFiscal(ByVal sTransmittalKeys As String)
            ' There is no return value, so success is signalled only by returning without an
            ' exception. A SOAP fault raised by the server surfaces as SoapException, and a
            ' transport failure as WebException.
            Me.Invoke("setTransSentToFiscal", New Object() {sTransmittalKeys})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransSentToFiscal(ByVal sTransmittalKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setTransSentToFiscal", New Object() {sTransmittalKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransSentToFiscal(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke must still be called for void operations. It is where an exception from
            ' the call is rethrown, and skipping it loses that error.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransSentToFiscalAsync(ByVal sTransmittalKeys As String)
            Me.setTransSentToFiscalAsync(sTransmittalKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransSentToFiscalAsync(ByVal sTransmittalKeys As String, ByVal userState As Object)
            If (Me.setTransSentToFiscalOperationCompleted Is Nothing) Then
                Me.setTransSentToFiscalOperationCompleted = AddressOf Me.OnsetTransSentToFiscalOperationCompleted
            End If
            Me.InvokeAsync("setTransSentToFiscal", New Object() {sTransmittalKeys}, Me.setTransSentToFiscalOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetTransSentToFiscalOperationCompleted(ByVal arg As Object)
            If (Not (Me.setTransSentToFiscalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operations complete with plain AsyncCompletedEventArgs, which carry no
                ' result. Check Error and Cancelled to learn the outcome.
                RaiseEvent setTransSentToFiscalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/SetDateReturnedFromVendor", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
            ' The key comes first and the returned-date text second, matching the parameter order
            ' of SetDateReturnedFromVendor.
            Me.Invoke("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned})
        End Sub
        
        '''<remarks/>
        Public Function BeginSetDateReturnedFromVendor(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSetDateReturnedFromVendor(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDateReturnedFromVendorAsync(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String)
            Me.SetDateReturnedFromVendorAsync(nTransmittalKey, sDteReturned, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDateReturnedFromVendorAsync(ByVal nTransmittalKey As Integer, ByVal sDteReturned As String, ByVal userState As Object)
            If (Me.SetDateReturnedFromVendorOperationCompleted Is Nothing) Then
                Me.SetDateReturnedFromVendorOperationCompleted = AddressOf Me.OnSetDateReturnedFromVendorOperationCompleted
            End If
            Me.InvokeAsync("SetDateReturnedFromVendor", New Object() {nTransmittalKey, sDteReturned}, Me.SetDateReturnedFromVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetDateReturnedFromVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetDateReturnedFromVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetDateReturnedFromVendorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransDatePaid", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
            ' dPaid is serialized as xs:dateTime. setTransDatePaid2 sends the same value as text
            ' instead.
            Me.Invoke("setTransDatePaid", New Object() {sTransmittalKeys, dPaid})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransDatePaid(ByVal sTransmittalKeys As String, ByVal dPaid As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match setTransDatePaid, because Invoke uses the parameters of
            ' the method named by the string.
            Return Me.BeginInvoke("setTransDatePaid", New Object() {sTransmittalKeys, dPaid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransDatePaid(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaidAsync(ByVal sTransmittalKeys As String, ByVal dPaid As Date)
            Me.setTransDatePaidAsync(sTransmittalKeys, dPaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaidAsync(ByVal sTransmittalKeys As String, ByVal dPaid As Date, ByVal userState As Object)
            If (Me.setTransDatePaidOperationCompleted Is Nothing) Then
                Me.setTransDatePaidOperationCompleted = AddressOf Me.OnsetTransDatePaidOperationCompleted
            End If
            Me.InvokeAsync("setTransDatePaid", New Object() {sTransmittalKeys, dPaid}, Me.setTransDatePaidOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetTransDatePaidOperationCompleted(ByVal arg As Object)
            If (Not (Me.setTransDatePaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setTransDatePaidCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/setTransDatePaid2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub setTransDatePaid2(ByVal sTransmittalKeys As String, ByVal dPaid As String)
            ' The date is passed as text, unchanged; its format is set by the service, not checked
            ' here.
            Me.Invoke("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid})
        End Sub
        
        '''<remarks/>
        Public Function BeginsetTransDatePaid2(ByVal sTransmittalKeys As String, ByVal dPaid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsetTransDatePaid2(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaid2Async(ByVal sTransmittalKeys As String, ByVal dPaid As String)
            Me.setTransDatePaid2Async(sTransmittalKeys, dPaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTransDatePaid2Async(ByVal sTransmittalKeys As String, ByVal dPaid As String, ByVal userState As Object)
            If (Me.setTransDatePaid2OperationCompleted Is Nothing) Then
                Me.setTransDatePaid2OperationCompleted = AddressOf Me.OnsetTransDatePaid2OperationCompleted
            End If
            Me.InvokeAsync("setTransDatePaid2", New Object() {sTransmittalKeys, dPaid}, Me.setTransDatePaid2OperationCompleted, userState)
        End Sub
        
        Private Sub OnsetTransDatePaid2OperationCompleted(ByVal arg As Object)
            If (Not (Me.setTransDatePaid2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setTransDatePaid2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransSentToFiscalReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransSentToFiscalReport(ByVal dFiscal As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The header named in SoapHeaderAttribute is read from the RIAACredentialsValue member
            ' when the call is made. Set it before calling any operation on this proxy, because
            ' every operation here carries that header.
            Dim results() As Object = Me.Invoke("getTransSentToFiscalReport", New Object() {dFiscal})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransSentToFiscalReport(ByVal dFiscal As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransSentToFiscalReport", New Object() {dFiscal}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransSentToFiscalReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReportAsync(ByVal dFiscal As Date)
            Me.getTransSentToFiscalReportAsync(dFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReportAsync(ByVal dFiscal As Date, ByVal userState As Object)
            If (Me.getTransSentToFiscalReportOperationCompleted Is Nothing) Then
                Me.getTransSentToFiscalReportOperationCompleted = AddressOf Me.OngetTransSentToFiscalReportOperationCompleted
            End If
            Me.InvokeAsync("getTransSentToFiscalReport", New Object() {dFiscal}, Me.getTransSentToFiscalReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransSentToFiscalReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransSentToFiscalReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransSentToFiscalReportCompleted(Me, New getTransSentToFiscalReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransSentToFiscalReport2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransSentToFiscalReport2(ByVal dFiscal As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This matches getTransSentToFiscalReport except that the date goes out as the
            ' caller's text.
            Dim results() As Object = Me.Invoke("getTransSentToFiscalReport2", New Object() {dFiscal})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransSentToFiscalReport2(ByVal dFiscal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransSentToFiscalReport2", New Object() {dFiscal}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransSentToFiscalReport2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReport2Async(ByVal dFiscal As String)
            Me.getTransSentToFiscalReport2Async(dFiscal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransSentToFiscalReport2Async(ByVal dFiscal As String, ByVal userState As Object)
            If (Me.getTransSentToFiscalReport2OperationCompleted Is Nothing) Then
                Me.getTransSentToFiscalReport2OperationCompleted = AddressOf Me.OngetTransSentToFiscalReport2OperationCompleted
            End If
            Me.InvokeAsync("getTransSentToFiscalReport2", New Object() {dFiscal}, Me.getTransSentToFiscalReport2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransSentToFiscalReport2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransSentToFiscalReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransSentToFiscalReport2Completed(Me, New getTransSentToFiscalReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransPaySummary", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransPaySummary(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array is typed Object, so swapping its items still compiles. It would silently
            ' send the wrong value for each parameter.
            Dim results() As Object = Me.Invoke("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTransPaySummary(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three values keep the same order as in getTransPaySummary. Changing it here
            ' alone would make this path disagree with the synchronous call.
            Return Me.BeginInvoke("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTransPaySummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTransPaySummaryAsync(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean)
            Me.getTransPaySummaryAsync(dPaid, sVendorKeys, bGenerateAttach, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTransPaySummaryAsync(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean, ByVal userState As Object)
            If (Me.getTransPaySummaryOperationCompleted Is Nothing) Then
                Me.getTransPaySummaryOperationCompleted = AddressOf Me.OngetTransPaySummaryOperationCompleted
            End If
            Me.InvokeAsync("getTransPaySummary", New Object() {dPaid, sVendorKeys, bGenerateAttach}, Me.getTransPaySummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransPaySummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransPaySummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed event args wrap the Results array so the handler can read the returned
                ' bytes as the event's result.
                RaiseEvent getTransPaySummaryCompleted(Me, New getTransPaySummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransPaySummary2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTransPaySummary2(ByVal dPaid As String, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This matches getTransPaySummary except that the date goes out as text rather than as
            ' xs:dateTime.
            Dim results() As Object = Me.Invoke("getTransPaySummary2", New Object() {dPaid, sVendorKeys, bGenerateAttach})
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
