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
        ''' The cast always holds, because InvokeAsync passes InvokeCompletedEventArgs to this
        ''' callback.
        ''' </summary>
        Private Sub OngetApplicantListByVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantListByVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantListByVendorCompleted(Me, New getApplicantListByVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The member named in this header attribute must exist on this class. Its value at call
        ''' time goes out as a SOAP header with every request for this operation, including the
        ''' Begin and Async forms, because those reuse the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantProviderList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The name string must match this function's own name exactly, because Invoke looks up
            ' the calling method by that name to read its SOAP attributes. The array must list the
            ' arguments in parameter order, since they are serialized by position into the wrapped
            ' request element.
            Dim results() As Object = Me.Invoke("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear})
            ' results(0) is the return element, already decoded from base64; any out parameters
            ' would follow it at later indexes. A SOAP fault from the service is thrown as an
            ' exception by Invoke, not returned here.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetApplicantProviderList(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState go straight to BeginInvoke. The report bytes are only
            ' available through EndgetApplicantProviderList.
            Return Me.BeginInvoke("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndgetApplicantProviderList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure from the call, so the IAsyncResult must be the one
            ' returned by BegingetApplicantProviderList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getApplicantProviderListAsync(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer)
            ' Starts the call with Nothing as userState, which therefore cannot be targeted by
            ' CancelAsync with a state of its own.
            Me.getApplicantProviderListAsync(AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getApplicantProviderListAsync(ByVal AgencyKey As Integer, ByVal UtilCompanyKeys As String, ByVal AppStatusKeys As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and reused for every later call of
            ' this operation.
            If (Me.getApplicantProviderListOperationCompleted Is Nothing) Then
                Me.getApplicantProviderListOperationCompleted = AddressOf Me.OngetApplicantProviderListOperationCompleted
            End If
            ' Completion is posted through the synchronization context that is current when this
            ' call starts. In a form, the completed event therefore fires on the UI thread if the
            ' call began there. A non-null userState must be unique among calls still pending, and
            ' it is also the key CancelAsync uses.
            Me.InvokeAsync("getApplicantProviderList", New Object() {AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear}, Me.getApplicantProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicantProviderListOperationCompleted(ByVal arg As Object)
            ' If nothing has subscribed, the result is dropped here, including any error, and no
            ' event args are built.
            If (Not (Me.getApplicantProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on exactly as received, so handlers
                ' must check Error and Cancelled before using the result.
                RaiseEvent getApplicantProviderListCompleted(Me, New getApplicantProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicationDateReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicationDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' nProgramYear is declared String here, while getApplicantProviderList and
            ' getPaymentProcessReport declare it Integer. The XML type sent follows each
            ' declaration, so changing one to match the others changes the contract with the
            ' service.
            Dim results() As Object = Me.Invoke("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetApplicationDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The date strings are sent exactly as given, with no parsing or range check on this
            ' side.
            Return Me.BeginInvoke("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview}, callback, asyncState)
        End Function
        
        Public Function EndgetApplicationDateReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getApplicationDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean)
            Me.getApplicationDateReportAsync(nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview, Nothing)
        End Sub
        
        Public Overloads Sub getApplicationDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean, ByVal userState As Object)
            If (Me.getApplicationDateReportOperationCompleted Is Nothing) Then
                Me.getApplicationDateReportOperationCompleted = AddressOf Me.OngetApplicationDateReportOperationCompleted
            End If
            ' Uses the same delegate caching and userState rules as getApplicantProviderListAsync.
            Me.InvokeAsync("getApplicationDateReport", New Object() {nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview}, Me.getApplicationDateReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetApplicationDateReportOperationCompleted(ByVal arg As Object)
            ' Drops the completion when there are no subscribers, as the other handlers do.
            If (Not (Me.getApplicationDateReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicationDateReportCompleted(Me, New getApplicationDateReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimsByDateReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimsByDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' LocationKeys is sent as one string, unchanged; any list format inside it is only
            ' interpreted by the service.
            Dim results() As Object = Me.Invoke("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetClaimsByDateReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys}, callback, asyncState)
        End Function
        
        Public Function EndgetClaimsByDateReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure, so pass only the IAsyncResult from
            ' BegingetClaimsByDateReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getClaimsByDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String)
            Me.getClaimsByDateReportAsync(nAgencyKey, dteStart, dteEnd, LocationKeys, Nothing)
        End Sub
        
        Public Overloads Sub getClaimsByDateReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal LocationKeys As String, ByVal userState As Object)
            If (Me.getClaimsByDateReportOperationCompleted Is Nothing) Then
                Me.getClaimsByDateReportOperationCompleted = AddressOf Me.OngetClaimsByDateReportOperationCompleted
            End If
            ' Uses the same delegate caching and userState rules as getApplicantProviderListAsync.
            Me.InvokeAsync("getClaimsByDateReport", New Object() {nAgencyKey, dteStart, dteEnd, LocationKeys}, Me.getClaimsByDateReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClaimsByDateReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClaimsByDateReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClaimsByDateReportCompleted(Me, New getClaimsByDateReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getPaymentProcessReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPaymentProcessReport(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' nProgramYear is an Integer here, unlike in getApplicationDateReport.
            Dim results() As Object = Me.Invoke("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetPaymentProcessReport(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndgetPaymentProcessReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure, so pass only the IAsyncResult from
            ' BegingetPaymentProcessReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getPaymentProcessReportAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer)
            Me.getPaymentProcessReportAsync(nAgencyKey, nProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub getPaymentProcessReportAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal userState As Object)
            If (Me.getPaymentProcessReportOperationCompleted Is Nothing) Then
                Me.getPaymentProcessReportOperationCompleted = AddressOf Me.OngetPaymentProcessReportOperationCompleted
            End If
            ' Uses the same delegate caching and userState rules as getApplicantProviderListAsync.
            Me.InvokeAsync("getPaymentProcessReport", New Object() {nAgencyKey, nProgramYear}, Me.getPaymentProcessReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPaymentProcessReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPaymentProcessReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPaymentProcessReportCompleted(Me, New getPaymentProcessReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attributes are listed in the other order from most operations. That has no effect,
        ''' since both are read the same way whatever their position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getTransmittalsAgingReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getTransmittalsAgingReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the agency key is sent; the call has no date or program year filter.
            Dim results() As Object = Me.Invoke("getTransmittalsAgingReport", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetTransmittalsAgingReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTransmittalsAgingReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        Public Function EndgetTransmittalsAgingReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getTransmittalsAgingReportAsync(ByVal nAgencyKey As Integer)
            Me.getTransmittalsAgingReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getTransmittalsAgingReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getTransmittalsAgingReportOperationCompleted Is Nothing) Then
                Me.getTransmittalsAgingReportOperationCompleted = AddressOf Me.OngetTransmittalsAgingReportOperationCompleted
            End If
            Me.InvokeAsync("getTransmittalsAgingReport", New Object() {nAgencyKey}, Me.getTransmittalsAgingReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransmittalsAgingReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransmittalsAgingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransmittalsAgingReportCompleted(Me, New getTransmittalsAgingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimsAgingReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimsAgingReport(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the agency key is sent, as with getTransmittalsAgingReport.
            Dim results() As Object = Me.Invoke("getClaimsAgingReport", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetClaimsAgingReport(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimsAgingReport", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        Public Function EndgetClaimsAgingReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getClaimsAgingReportAsync(ByVal nAgencyKey As Integer)
            Me.getClaimsAgingReportAsync(nAgencyKey, Nothing)
        End Sub
        
        Public Overloads Sub getClaimsAgingReportAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getClaimsAgingReportOperationCompleted Is Nothing) Then
                Me.getClaimsAgingReportOperationCompleted = AddressOf Me.OngetClaimsAgingReportOperationCompleted
            End If
            Me.InvokeAsync("getClaimsAgingReport", New Object() {nAgencyKey}, Me.getClaimsAgingReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClaimsAgingReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClaimsAgingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClaimsAgingReportCompleted(Me, New getClaimsAgingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with getTransmittalsAgingReport, listing the header attribute second changes nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPClaimsAuditTrailReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getEAPClaimsAuditTrailReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both date strings and the application key are sent unchanged, in this order.
            Dim results() As Object = Me.Invoke("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPClaimsAuditTrailReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPClaimsAuditTrailReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure, so pass only the IAsyncResult from
            ' BegingetEAPClaimsAuditTrailReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPClaimsAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer)
            Me.getEAPClaimsAuditTrailReportAsync(nAgencyKey, dteStart, dteEnd, nApplicationKey, Nothing)
        End Sub
        
        Public Overloads Sub getEAPClaimsAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nApplicationKey As Integer, ByVal userState As Object)
            If (Me.getEAPClaimsAuditTrailReportOperationCompleted Is Nothing) Then
                Me.getEAPClaimsAuditTrailReportOperationCompleted = AddressOf Me.OngetEAPClaimsAuditTrailReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPClaimsAuditTrailReport", New Object() {nAgencyKey, dteStart, dteEnd, nApplicationKey}, Me.getEAPClaimsAuditTrailReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPClaimsAuditTrailReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPClaimsAuditTrailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPClaimsAuditTrailReportCompleted(Me, New getEAPClaimsAuditTrailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEAPMatrixAuditTrailReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEAPMatrixAuditTrailReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the agency and application keys are sent; there is no date range, unlike
            ' getEAPClaimsAuditTrailReport.
            Dim results() As Object = Me.Invoke("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetEAPMatrixAuditTrailReport(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey}, callback, asyncState)
        End Function
        
        Public Function EndgetEAPMatrixAuditTrailReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure, so pass only the IAsyncResult from
            ' BegingetEAPMatrixAuditTrailReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getEAPMatrixAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer)
            Me.getEAPMatrixAuditTrailReportAsync(nAgencyKey, nApplicationKey, Nothing)
        End Sub
        
        Public Overloads Sub getEAPMatrixAuditTrailReportAsync(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal userState As Object)
            If (Me.getEAPMatrixAuditTrailReportOperationCompleted Is Nothing) Then
                Me.getEAPMatrixAuditTrailReportOperationCompleted = AddressOf Me.OngetEAPMatrixAuditTrailReportOperationCompleted
            End If
            Me.InvokeAsync("getEAPMatrixAuditTrailReport", New Object() {nAgencyKey, nApplicationKey}, Me.getEAPMatrixAuditTrailReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEAPMatrixAuditTrailReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEAPMatrixAuditTrailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEAPMatrixAuditTrailReportCompleted(Me, New getEAPMatrixAuditTrailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClaimBreakdownReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClaimBreakdownReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The start and end strings are sent as given. Their order in the array must stay
            ' start first, matching the parameter order.
            Dim results() As Object = Me.Invoke("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetClaimBreakdownReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        Public Function EndgetClaimBreakdownReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure, so pass only the IAsyncResult from
            ' BegingetClaimBreakdownReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getClaimBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getClaimBreakdownReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        Public Overloads Sub getClaimBreakdownReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getClaimBreakdownReportOperationCompleted Is Nothing) Then
                Me.getClaimBreakdownReportOperationCompleted = AddressOf Me.OngetClaimBreakdownReportOperationCompleted
            End If
            Me.InvokeAsync("getClaimBreakdownReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClaimBreakdownReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClaimBreakdownReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClaimBreakdownReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClaimBreakdownReportCompleted(Me, New getClaimBreakdownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientUnpaidClaimsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientUnpaidClaimsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes the same arguments as getClaimBreakdownReport, the agency key and a start and
            ' end string, sent in the same order.
            Dim results() As Object = Me.Invoke("getClientUnpaidClaimsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
