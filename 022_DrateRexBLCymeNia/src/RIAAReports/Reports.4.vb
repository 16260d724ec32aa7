Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAReports
    
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event getAppActionsCompleted As getAppActionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getAppActions2Completed As getAppActions2CompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPTrashBagsReportCompleted As getEAPTrashBagsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPTrashStickersReportCompleted As getEAPTrashStickersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramReportCompleted As getEAPWaterProgramReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramSummaryReportCompleted As getEAPWaterProgramSummaryReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEAPWaterProgramTotalsReportCompleted As getEAPWaterProgramTotalsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantionExceptionsCompleted As getApplicantionExceptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicationValidationHistoryReportCompleted As getApplicationValidationHistoryReportCompletedEventHandler
        
        '''<remarks/>
        Public Function BegingetAppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike the Async overloads, the Begin/End pair does not post the callback through
            ' the caller's synchronization context. UI code must marshal back itself before
            ' touching controls.
            Return Me.BeginInvoke("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAppActions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure of the call, so errors appear here and not at
            ' BeginInvoke. Calling it before the response arrives blocks until the call completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAppActionsAsync(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Passing Nothing as userState allows several calls to be outstanding at once. Their
            ' completions cannot then be told apart, nor cancelled one by one through CancelAsync.
            Me.getAppActionsAsync(nActionKey, ProgramYear, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAppActionsAsync(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused
            ' afterwards. If two threads race here, both assign a delegate to the same method, so
            ' the outcome is the same.
            If (Me.getAppActionsOperationCompleted Is Nothing) Then
                Me.getAppActionsOperationCompleted = AddressOf Me.OngetAppActionsOperationCompleted
            End If
            ' A non-Nothing userState identifies this call while it runs. Reusing one that is
            ' still outstanding makes InvokeAsync throw instead of starting a second call.
            Me.InvokeAsync("getAppActions", New Object() {nActionKey, ProgramYear, dteStart, dteEnd}, Me.getAppActionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAppActionsOperationCompleted(ByVal arg As Object)
            ' This reads the hidden backing field Visual Basic creates for the
            ' getAppActionsCompleted event. With no handler attached, the cast and the event-args
            ' allocation are skipped. RaiseEvent alone would already do nothing when no handler is
            ' attached.
            If (Not (Me.getAppActionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds. The callback is posted through the synchronization context captured when
                ' the call started, so in a UI application handlers run on the thread that began
                ' the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on even when Error is set or Cancelled is true, and then it
                ' holds no report. Handlers should check Error and Cancelled before reading the
                ' result.
                RaiseEvent getAppActionsCompleted(Me, New getAppActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAppActions2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAppActions2(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' With wrapped literal style, each value is written as a child element named after its
            ' parameter. Renaming a parameter changes the element the service receives, even
            ' though the call still compiles.
            Dim results() As Object = Me.Invoke("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd})
            ' CType throws InvalidCastException if the first result is not a byte array. A nil
            ' result comes back as Nothing, not as an empty array, so callers must test for
            ' Nothing before reading the length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAppActions2(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' sLocationKeys and nAgencyKey sit between ProgramYear and dteStart. The array order
            ' must stay identical to the synchronous getAppActions2 call and to the End method's
            ' expectations.
            Return Me.BeginInvoke("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAppActions2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAppActions2Async(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            ' Nothing as userState here means completions of concurrent getAppActions2 calls are
            ' distinguished only by their results, not by state.
            Me.getAppActions2Async(nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAppActions2Async(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' Same lazy creation as for getAppActions. The field belongs to getAppActions2 alone,
            ' so the two operations never raise each other's event.
            If (Me.getAppActions2OperationCompleted Is Nothing) Then
                Me.getAppActions2OperationCompleted = AddressOf Me.OngetAppActions2OperationCompleted
            End If
            Me.InvokeAsync("getAppActions2", New Object() {nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd}, Me.getAppActions2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAppActions2OperationCompleted(ByVal arg As Object)
            ' As with getAppActions, no event args are built when nothing listens to
            ' getAppActions2Completed.
            If (Not (Me.getAppActions2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAppActions2Completed(Me, New getAppActions2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTrashBagsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPTrashBagsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The SoapHeader attribute makes this call send the RIAACredentialsValue member as a
            ' SOAP header. That member must hold the credentials before the call is made.
            Dim results() As Object = Me.Invoke("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPTrashBagsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPTrashBagsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashBagsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPTrashBagsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashBagsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPTrashBagsReportOperationCompleted Is Nothing) Then
                Me.getEAPTrashBagsReportOperationCompleted = AddressOf Me.OngetEAPTrashBagsReportOperationCompleted
            End If
            ' The array is built fresh for each call, so later changes by the caller to the passed
            ' values do not affect a call already started.
            Me.InvokeAsync("getEAPTrashBagsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTrashBagsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPTrashBagsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPTrashBagsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPTrashBagsReportCompleted(Me, New getEAPTrashBagsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPTrashStickersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPTrashStickersReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This report has the same parameter list as the trash bags report. Only the operation
            ' name string picks which report the service builds, so name and array must be changed
            ' together.
            Dim results() As Object = Me.Invoke("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPTrashStickersReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name passed to BeginInvoke must match the one used by the synchronous call,
            ' since it selects the SOAP action and element names.
            Return Me.BeginInvoke("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPTrashStickersReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashStickersReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPTrashStickersReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPTrashStickersReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPTrashStickersReportOperationCompleted Is Nothing) Then
                Me.getEAPTrashStickersReportOperationCompleted = AddressOf Me.OngetEAPTrashStickersReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPTrashStickersReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPTrashStickersReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPTrashStickersReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPTrashStickersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPTrashStickersReportCompleted(Me, New getEAPTrashStickersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPWaterProgramReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks until the response arrives. A SOAP fault surfaces as a SoapException
            ' rather than as an empty or missing result.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' The End method must receive the IAsyncResult returned by the matching Begin method.
            ' Results are read by position, not by operation name.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPWaterProgramReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPWaterProgramReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPWaterProgramReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPWaterProgramReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPWaterProgramReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPWaterProgramReportCompleted(Me, New getEAPWaterProgramReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramSummaryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The summary and totals reports share the water program parameters (agency key, start
            ' and end strings). They differ only in the operation name.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramSummaryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPWaterProgramSummaryReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramSummaryReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPWaterProgramSummaryReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramSummaryReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramSummaryReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPWaterProgramSummaryReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramSummaryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPWaterProgramSummaryReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPWaterProgramSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPWaterProgramSummaryReportCompleted(Me, New getEAPWaterProgramSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPWaterProgramTotalsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Like the other EAP reports, the result is the report file as decoded base64 bytes,
            ' not text.
            Dim results() As Object = Me.Invoke("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEAPWaterProgramTotalsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramTotalsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getEAPWaterProgramTotalsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEAPWaterProgramTotalsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getEAPWaterProgramTotalsReportOperationCompleted Is Nothing) Then
                Me.getEAPWaterProgramTotalsReportOperationCompleted = AddressOf Me.OngetEAPWaterProgramTotalsReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPWaterProgramTotalsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getEAPWaterProgramTotalsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPWaterProgramTotalsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPWaterProgramTotalsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPWaterProgramTotalsReportCompleted(Me, New getEAPWaterProgramTotalsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantionExceptions", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicantionExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This operation takes the two dates first and the agency key last, unlike the EAP
            ' reports. The array must follow this operation's own parameter order, or values reach
            ' the wrong parameters.
            Dim results() As Object = Me.Invoke("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantionExceptions(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantionExceptions(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantionExceptionsAsync(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer)
            ' The date strings keep their leading position when forwarded, matching the order
            ' getApplicantionExceptions expects.
            Me.getApplicantionExceptionsAsync(dteStart, dteEnd, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantionExceptionsAsync(ByVal dteStart As String, ByVal dteEnd As String, ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getApplicantionExceptionsOperationCompleted Is Nothing) Then
                Me.getApplicantionExceptionsOperationCompleted = AddressOf Me.OngetApplicantionExceptionsOperationCompleted
            End If
            Me.InvokeAsync("getApplicantionExceptions", New Object() {dteStart, dteEnd, nAgencyKey}, Me.getApplicantionExceptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicantionExceptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantionExceptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantionExceptionsCompleted(Me, New getApplicantionExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicationValidationHistoryReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getApplicationValidationHistoryReport(ByVal AppKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AppKey is the only input. The report covers one application's validation history and
            ' takes no date range or agency key.
            Dim results() As Object = Me.Invoke("getApplicationValidationHistoryReport", New Object() {AppKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicationValidationHistoryReport(ByVal AppKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getApplicationValidationHistoryReport", New Object() {AppKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicationValidationHistoryReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicationValidationHistoryReportAsync(ByVal AppKey As Integer)
            ' Forwards with Nothing as userState, so only one call at a time can be matched to its
            ' completion.
            Me.getApplicationValidationHistoryReportAsync(AppKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicationValidationHistoryReportAsync(ByVal AppKey As Integer, ByVal userState As Object)
            ' Created on first use and reused for every later validation history request.
            If (Me.getApplicationValidationHistoryReportOperationCompleted Is Nothing) Then
                Me.getApplicationValidationHistoryReportOperationCompleted = AddressOf Me.OngetApplicationValidationHistoryReportOperationCompleted
            End If
            Me.InvokeAsync("getApplicationValidationHistoryReport", New Object() {AppKey}, Me.getApplicationValidationHistoryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicationValidationHistoryReportOperationCompleted(ByVal arg As Object)
            ' The handler receives the bytes in Results only when Error is Nothing and Cancelled
            ' is false.
            If (Not (Me.getApplicationValidationHistoryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicationValidationHistoryReportCompleted(Me, New getApplicationValidationHistoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDRiskReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEDRiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only this report takes real Date values, which are serialized as xs:dateTime, so
            ' each value's Kind decides the offset written. The other reports send their date
            ' strings exactly as the caller formatted them.
            Dim results() As Object = Me.Invoke("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDRiskReport(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All nine values must stay in the same order as in getEDRiskReport and its Async
            ' overload, or booleans and dates reach the wrong parameters.
            Return Me.BeginInvoke("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDRiskReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDRiskReportAsync(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String)
            ' Forwards with Nothing as userState, with the same limits on telling concurrent calls
            ' apart as the other Async overloads.
            Me.getEDRiskReportAsync(nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations, Nothing)
        End Sub
        
    End Class
    
End Namespace
