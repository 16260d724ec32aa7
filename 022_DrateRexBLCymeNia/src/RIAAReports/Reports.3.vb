Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAReports
    
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BegingetClientUnpaidClaimsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation is looked up by this name, so its SOAP action, request namespace and
            ' credential header come from the attributes on the service method of that name. The
            ' array must match that method's parameters in count and order; a reordered array puts
            ' values in the wrong elements or fails to serialize.
            Return Me.BeginInvoke("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientUnpaidClaimsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke waits until the call finishes and rethrows any SOAP fault or transport
            ' error from it, so failures surface here rather than in the Begin call. Call it once,
            ' with the IAsyncResult returned by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the return value; any out parameters would follow it. If the response
            ' carries no value, the cast yields Nothing rather than an empty array, so callers
            ' must check for Nothing before using the bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientUnpaidClaimsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Without a userState, the completed handler cannot tell overlapping calls of this
            ' operation apart.
            Me.getClientUnpaidClaimsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientUnpaidClaimsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused for every later
            ' call of this operation, so repeated calls allocate no new delegate.
            If (Me.getClientUnpaidClaimsReportOperationCompleted Is Nothing) Then
                Me.getClientUnpaidClaimsReportOperationCompleted = AddressOf Me.OngetClientUnpaidClaimsReportOperationCompleted
            End If
            ' Returns at once. The callback is posted to the synchronization context current at
            ' this call, so in a UI or page context the completed event runs there rather than on
            ' a pool thread. A userState already held by a pending call is rejected, so
            ' overlapping calls need distinct states.
            Me.InvokeAsync("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientUnpaidClaimsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OngetClientUnpaidClaimsReportOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of the call, including any error, is dropped
            ' without notice.
            If (Not (Me.getClientUnpaidClaimsReportCompletedEvent) Is Nothing) Then
                ' The argument is the InvokeCompletedEventArgs built by InvokeAsync; Results,
                ' Error, Cancelled and UserState are forwarded unchanged, so the handler should
                ' check Error and Cancelled before reading the report.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientUnpaidClaimsReportCompleted(Me, New getClientUnpaidClaimsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks the calling thread until the response arrives or the Timeout property
            ' elapses, which is 100 seconds unless changed. The credential header is read from
            ' RIAACredentialsValue at the moment of the call, so it must be set beforehand.
            Dim results() As Object = Me.Invoke("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr})
            ' The document travels base64-encoded inside the XML, so the message is about a third
            ' larger than the report. For example, a 3,000,000-byte report is sent as 4,000,000
            ' characters.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer)
            Me.getApplicantNotificationReportAsync(nAgencyKey, nApplicationKey, nPrintNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal userState As Object)
            If (Me.getApplicantNotificationReportOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationReportOperationCompleted = AddressOf Me.OngetApplicantNotificationReportOperationCompleted
            End If
            Me.InvokeAsync("getApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr}, Me.getApplicantNotificationReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicantNotificationReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantNotificationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantNotificationReportCompleted(Me, New getApplicantNotificationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/UpdateApplicantNotificationReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function UpdateApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer) As Boolean
            ' The batch number is the last argument here, while
            ' getApplicantNotificationReportByBatch takes it second. Keep each array in its own
            ' method's order.
            Dim results() As Object = Me.Invoke("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr})
            ' A missing or nil value in the response converts to False, which cannot be told apart
            ' from a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateApplicantNotificationReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateApplicantNotificationReport(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer)
            Me.UpdateApplicantNotificationReportAsync(nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer, ByVal userState As Object)
            If (Me.UpdateApplicantNotificationReportOperationCompleted Is Nothing) Then
                Me.UpdateApplicantNotificationReportOperationCompleted = AddressOf Me.OnUpdateApplicantNotificationReportOperationCompleted
            End If
            ' If an asynchronous update is cancelled or fails after it was sent, the client cannot
            ' tell from Error or Cancelled whether the service already recorded it.
            Me.InvokeAsync("UpdateApplicantNotificationReport", New Object() {nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr}, Me.UpdateApplicantNotificationReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateApplicantNotificationReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateApplicantNotificationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateApplicantNotificationReportCompleted(Me, New UpdateApplicantNotificationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationByFSReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sFundingSources is sent as one text value exactly as given. The client does no
            ' splitting, trimming or validation.
            Dim results() As Object = Me.Invoke("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationByFSReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean)
            Me.getApplicantNotificationByFSReportAsync(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal userState As Object)
            If (Me.getApplicantNotificationByFSReportOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationByFSReportOperationCompleted = AddressOf Me.OngetApplicantNotificationByFSReportOperationCompleted
            End If
            Me.InvokeAsync("getApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, Me.getApplicantNotificationByFSReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicantNotificationByFSReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantNotificationByFSReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantNotificationByFSReportCompleted(Me, New getApplicantNotificationByFSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/UpdateApplicantNotificationByFSReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Boolean
            ' Takes the same four arguments, in the same order, as
            ' getApplicantNotificationByFSReport, so the selection used to print can be passed
            ' unchanged to record it. The same False-on-nil rule applies to the result.
            Dim results() As Object = Me.Invoke("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateApplicantNotificationByFSReport(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateApplicantNotificationByFSReport(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean)
            Me.UpdateApplicantNotificationByFSReportAsync(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateApplicantNotificationByFSReportAsync(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean, ByVal userState As Object)
            If (Me.UpdateApplicantNotificationByFSReportOperationCompleted Is Nothing) Then
                Me.UpdateApplicantNotificationByFSReportOperationCompleted = AddressOf Me.OnUpdateApplicantNotificationByFSReportOperationCompleted
            End If
            Me.InvokeAsync("UpdateApplicantNotificationByFSReport", New Object() {nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation}, Me.UpdateApplicantNotificationByFSReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateApplicantNotificationByFSReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateApplicantNotificationByFSReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateApplicantNotificationByFSReportCompleted(Me, New UpdateApplicantNotificationByFSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantNotificationReportByBatch", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantNotificationReportByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Selects by batch number instead of application key. The order is agency, batch, then
            ' print number.
            Dim results() As Object = Me.Invoke("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantNotificationReportByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantNotificationReportByBatch(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportByBatchAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer)
            Me.getApplicantNotificationReportByBatchAsync(nAgencyKey, nBatchNmbr, nPrintNmbr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantNotificationReportByBatchAsync(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer, ByVal userState As Object)
            If (Me.getApplicantNotificationReportByBatchOperationCompleted Is Nothing) Then
                Me.getApplicantNotificationReportByBatchOperationCompleted = AddressOf Me.OngetApplicantNotificationReportByBatchOperationCompleted
            End If
            Me.InvokeAsync("getApplicantNotificationReportByBatch", New Object() {nAgencyKey, nBatchNmbr, nPrintNmbr}, Me.getApplicantNotificationReportByBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicantNotificationReportByBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantNotificationReportByBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantNotificationReportByBatchCompleted(Me, New getApplicantNotificationReportByBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBulkFuelCustomersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBulkFuelCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sLocationKeys is sent verbatim as a single string, with no parsing on the client.
            Dim results() As Object = Me.Invoke("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetBulkFuelCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetBulkFuelCustomersReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBulkFuelCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            Me.getBulkFuelCustomersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBulkFuelCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            If (Me.getBulkFuelCustomersReportOperationCompleted Is Nothing) Then
                Me.getBulkFuelCustomersReportOperationCompleted = AddressOf Me.OngetBulkFuelCustomersReportOperationCompleted
            End If
            Me.InvokeAsync("getBulkFuelCustomersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getBulkFuelCustomersReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBulkFuelCustomersReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBulkFuelCustomersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBulkFuelCustomersReportCompleted(Me, New getBulkFuelCustomersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRemotePaymentSummaryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getRemotePaymentSummaryReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the agency key is sent; this request carries no date range or other filter.
            Dim results() As Object = Me.Invoke("getRemotePaymentSummaryReport", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRemotePaymentSummaryReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRemotePaymentSummaryReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRemotePaymentSummaryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRemotePaymentSummaryReportAsync(ByVal nAgencyKey As Integer)
            Me.getRemotePaymentSummaryReportAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRemotePaymentSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getRemotePaymentSummaryReportOperationCompleted Is Nothing) Then
                Me.getRemotePaymentSummaryReportOperationCompleted = AddressOf Me.OngetRemotePaymentSummaryReportOperationCompleted
            End If
            Me.InvokeAsync("getRemotePaymentSummaryReport", New Object() {nAgencyKey}, Me.getRemotePaymentSummaryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRemotePaymentSummaryReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRemotePaymentSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRemotePaymentSummaryReportCompleted(Me, New getRemotePaymentSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getUnobligatedBalanceReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getUnobligatedBalanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Start and end dates travel as strings with no parsing or conversion on the client,
            ' so the caller must supply the format the service expects.
            Dim results() As Object = Me.Invoke("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUnobligatedBalanceReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUnobligatedBalanceReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUnobligatedBalanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean)
            Me.getUnobligatedBalanceReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUnobligatedBalanceReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nFilter As Boolean, ByVal userState As Object)
            If (Me.getUnobligatedBalanceReportOperationCompleted Is Nothing) Then
                Me.getUnobligatedBalanceReportOperationCompleted = AddressOf Me.OngetUnobligatedBalanceReportOperationCompleted
            End If
            Me.InvokeAsync("getUnobligatedBalanceReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter}, Me.getUnobligatedBalanceReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUnobligatedBalanceReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getUnobligatedBalanceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getUnobligatedBalanceReportCompleted(Me, New getUnobligatedBalanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAppActions", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike the other reports, the first argument is an action key and no agency key is
            ' sent. The array order must stay action key, program year, start, end.
            Dim results() As Object = Me.Invoke("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
