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
        ''' The header attribute sends the value of the member named RIAACredentialsValue with every
        ''' call. That value is read at call time, so it must be set before calling, whichever of
        ''' the three calling styles is used. The action URI and both namespaces must match the
        ''' service's contract exactly. With the wrapped style the request element is named after
        ''' the operation, and each parameter name becomes a child element name. Renaming a
        ''' parameter therefore changes the XML, and the service will no longer bind that value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientProgramsReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientProgramsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up this class's method by the name given here and reads its SOAP
            ' attributes. The string must stay equal to the method name, or the call fails before
            ' anything is sent. The object array is serialized by position, so its order must
            ' match the parameter list. The date strings go out unchanged, because this client
            ' does no parsing or validation. Their format is whatever the service accepts. This
            ' call blocks until the response arrives, and a SOAP fault is raised here as an
            ' exception.
            Dim results() As Object = Me.Invoke("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd})
            ' The single return value is the first element of the results. The report travels as
            ' base64 text, which costs 4 characters per 3 bytes, so a 300,000-byte file is about
            ' 400,000 characters on the wire. If the service returns a nil element, this yields
            ' Nothing, not an empty array, so callers should check before reading the length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Returns at once. The callback and asyncState are handed through untouched. The result or
        ''' fault is only collected by passing the returned IAsyncResult to the matching End method.
        ''' </summary>
        Public Function BegingetClientProgramsReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call on this same client. A fault
        ''' or transport error from the request surfaces here, not in Begin.
        ''' </summary>
        Public Function EndgetClientProgramsReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Blocks if the request has not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Only one call with a given userState, Nothing included, may
        ''' be outstanding at a time, so overlapping calls need the overload that takes a distinct
        ''' state object.
        ''' </summary>
        Public Overloads Sub getClientProgramsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getClientProgramsReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call in the completion event and in CancelAsync. It must be
        ''' unique among pending calls on this client.
        ''' </summary>
        Public Overloads Sub getClientProgramsReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            ' The delegate is built only once and then reused, so repeated calls do not allocate a
            ' new one each time.
            If (Me.getClientProgramsReportOperationCompleted Is Nothing) Then
                Me.getClientProgramsReportOperationCompleted = AddressOf Me.OngetClientProgramsReportOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. The completion handler is
            ' therefore posted back to it, for example to the UI thread when called from one.
            Me.InvokeAsync("getClientProgramsReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientProgramsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous call ends, whether it succeeded, failed or was cancelled. The
        ''' argument is always an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OngetClientProgramsReportOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the result, including any error, is dropped without notice.
            If (Not (Me.getClientProgramsReportCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation's own event arguments. Handlers must check Error and Cancelled before
                ' using the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientProgramsReportCompleted(Me, New getClientProgramsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised only for calls started through the Async overloads. The synchronous and Begin/End
        ''' styles never raise it.
        ''' </summary>
        Public Event getClientProgramsReportCompleted As getClientProgramsReportCompletedEventHandler
        
        ''' <summary>
        ''' The attribute order differs from the first operation but has no effect. Both attributes
        ''' apply the same way, including the credentials header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetHomeownersByFS", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' FundingSources is sent as one string exactly as given. Any list format inside it is
            ' for the service to interpret. The array order is AgencyKey, FundingSources,
            ' ProgramYear.
            Dim results() As Object = Me.Invoke("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetHomeownersByFS(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndGetHomeownersByFS(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetHomeownersByFSAsync(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer)
            Me.GetHomeownersByFSAsync(AgencyKey, FundingSources, ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub GetHomeownersByFSAsync(ByVal AgencyKey As Integer, ByVal FundingSources As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHomeownersByFSOperationCompleted Is Nothing) Then
                Me.GetHomeownersByFSOperationCompleted = AddressOf Me.OnGetHomeownersByFSOperationCompleted
            End If
            Me.InvokeAsync("GetHomeownersByFS", New Object() {AgencyKey, FundingSources, ProgramYear}, Me.GetHomeownersByFSOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHomeownersByFSOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHomeownersByFSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHomeownersByFSCompleted(Me, New GetHomeownersByFSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event GetHomeownersByFSCompleted As GetHomeownersByFSCompletedEventHandler
        
        ''' <summary>
        ''' Takes a single assessment key. The same credentials header and wrapped style apply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFamilyDevelopmentReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetFamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey}, callback, asyncState)
        End Function
        
        Public Function EndGetFamilyDevelopmentReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetFamilyDevelopmentReportAsync(ByVal MatrixAssessmentKey As Integer)
            Me.GetFamilyDevelopmentReportAsync(MatrixAssessmentKey, Nothing)
        End Sub
        
        Public Overloads Sub GetFamilyDevelopmentReportAsync(ByVal MatrixAssessmentKey As Integer, ByVal userState As Object)
            If (Me.GetFamilyDevelopmentReportOperationCompleted Is Nothing) Then
                Me.GetFamilyDevelopmentReportOperationCompleted = AddressOf Me.OnGetFamilyDevelopmentReportOperationCompleted
            End If
            Me.InvokeAsync("GetFamilyDevelopmentReport", New Object() {MatrixAssessmentKey}, Me.GetFamilyDevelopmentReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFamilyDevelopmentReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFamilyDevelopmentReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFamilyDevelopmentReportCompleted(Me, New GetFamilyDevelopmentReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event GetFamilyDevelopmentReportCompleted As GetFamilyDevelopmentReportCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFamilyMatrixScoreSheet", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFamilyMatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The four keys are sent by position in the order 1 to 4. Swapping arguments would not
            ' fail here, because all four are integers, but the service would receive them under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetFamilyMatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4}, callback, asyncState)
        End Function
        
        Public Function EndGetFamilyMatrixScoreSheet(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetFamilyMatrixScoreSheetAsync(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer)
            Me.GetFamilyMatrixScoreSheetAsync(MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4, Nothing)
        End Sub
        
        Public Overloads Sub GetFamilyMatrixScoreSheetAsync(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer, ByVal userState As Object)
            If (Me.GetFamilyMatrixScoreSheetOperationCompleted Is Nothing) Then
                Me.GetFamilyMatrixScoreSheetOperationCompleted = AddressOf Me.OnGetFamilyMatrixScoreSheetOperationCompleted
            End If
            Me.InvokeAsync("GetFamilyMatrixScoreSheet", New Object() {MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4}, Me.GetFamilyMatrixScoreSheetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFamilyMatrixScoreSheetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFamilyMatrixScoreSheetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFamilyMatrixScoreSheetCompleted(Me, New GetFamilyMatrixScoreSheetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event GetFamilyMatrixScoreSheetCompleted As GetFamilyMatrixScoreSheetCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/GetFDActionPlanReport", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFDActionPlanReport(ByVal ActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the action plan key is sent. Any further selection is made by the service.
            Dim results() As Object = Me.Invoke("GetFDActionPlanReport", New Object() {ActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetFDActionPlanReport(ByVal ActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFDActionPlanReport", New Object() {ActionPlanKey}, callback, asyncState)
        End Function
        
        Public Function EndGetFDActionPlanReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetFDActionPlanReportAsync(ByVal ActionPlanKey As Integer)
            Me.GetFDActionPlanReportAsync(ActionPlanKey, Nothing)
        End Sub
        
        Public Overloads Sub GetFDActionPlanReportAsync(ByVal ActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetFDActionPlanReportOperationCompleted Is Nothing) Then
                Me.GetFDActionPlanReportOperationCompleted = AddressOf Me.OnGetFDActionPlanReportOperationCompleted
            End If
            Me.InvokeAsync("GetFDActionPlanReport", New Object() {ActionPlanKey}, Me.GetFDActionPlanReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFDActionPlanReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFDActionPlanReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFDActionPlanReportCompleted(Me, New GetFDActionPlanReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event GetFDActionPlanReportCompleted As GetFDActionPlanReportCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunMoratorium", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getRunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight values are sent by position. Several share a type: three integers after
            ' sSelected and two Booleans. A misordered argument therefore compiles and runs, but
            ' reaches the service under the wrong name. sEndClaimDate is a string, sent without
            ' any date check.
            Dim results() As Object = Me.Invoke("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetRunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must list the same eight values in the same order as the synchronous call
            ' and the Async overload.
            Return Me.BeginInvoke("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, callback, asyncState)
        End Function
        
        Public Function EndgetRunMoratorium(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getRunMoratoriumAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String)
            Me.getRunMoratoriumAsync(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, Nothing)
        End Sub
        
        Public Overloads Sub getRunMoratoriumAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String, ByVal userState As Object)
            If (Me.getRunMoratoriumOperationCompleted Is Nothing) Then
                Me.getRunMoratoriumOperationCompleted = AddressOf Me.OngetRunMoratoriumOperationCompleted
            End If
            ' Apart from userState, this call must carry the same eight values in the same order
            ' as the synchronous call.
            Me.InvokeAsync("getRunMoratorium", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate}, Me.getRunMoratoriumOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRunMoratoriumOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRunMoratoriumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRunMoratoriumCompleted(Me, New getRunMoratoriumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event getRunMoratoriumCompleted As getRunMoratoriumCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMoratoriumSummary", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The batch number and agency key are both integers, so swapping them is not caught
            ' when compiling.
            Dim results() As Object = Me.Invoke("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber}, callback, asyncState)
        End Function
        
        Public Function EndgetMoratoriumSummary(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMoratoriumSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer)
            Me.getMoratoriumSummaryAsync(nAgencyKey, nBatchNumber, Nothing)
        End Sub
        
        Public Overloads Sub getMoratoriumSummaryAsync(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer, ByVal userState As Object)
            If (Me.getMoratoriumSummaryOperationCompleted Is Nothing) Then
                Me.getMoratoriumSummaryOperationCompleted = AddressOf Me.OngetMoratoriumSummaryOperationCompleted
            End If
            Me.InvokeAsync("getMoratoriumSummary", New Object() {nAgencyKey, nBatchNumber}, Me.getMoratoriumSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMoratoriumSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMoratoriumSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMoratoriumSummaryCompleted(Me, New getMoratoriumSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event getMoratoriumSummaryCompleted As getMoratoriumSummaryCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMoratoriumVendorList", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Here the Boolean bGetList comes first, before the agency key, unlike the other
            ' operations. sSortOrder is a string, although the run operations take an integer sort
            ' order.
            Dim results() As Object = Me.Invoke("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetMoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber}, callback, asyncState)
        End Function
        
        Public Function EndgetMoratoriumVendorList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getMoratoriumVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer)
            Me.getMoratoriumVendorListAsync(bGetList, nAgencyKey, sSortOrder, nBatchNumber, Nothing)
        End Sub
        
        Public Overloads Sub getMoratoriumVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal userState As Object)
            If (Me.getMoratoriumVendorListOperationCompleted Is Nothing) Then
                Me.getMoratoriumVendorListOperationCompleted = AddressOf Me.OngetMoratoriumVendorListOperationCompleted
            End If
            ' Keep the order bGetList, nAgencyKey, sSortOrder, nBatchNumber in step with the
            ' synchronous call.
            Me.InvokeAsync("getMoratoriumVendorList", New Object() {bGetList, nAgencyKey, sSortOrder, nBatchNumber}, Me.getMoratoriumVendorListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMoratoriumVendorListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMoratoriumVendorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMoratoriumVendorListCompleted(Me, New getMoratoriumVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event getMoratoriumVendorListCompleted As getMoratoriumVendorListCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getRunTransmittals", RequestNameSpace:="http://tempuri.org/RIAAWService/Reports", ResponseNameSpace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The first seven values match getRunMoratorium in name and order. There is no end
            ' claim date, so code shared between the two calls must drop that final value.
            Dim results() As Object = Me.Invoke("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BegingetRunTransmittals(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey}, callback, asyncState)
        End Function
        
        Public Function EndgetRunTransmittals(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub getRunTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer)
            Me.getRunTransmittalsAsync(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, Nothing)
        End Sub
        
        Public Overloads Sub getRunTransmittalsAsync(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal userState As Object)
            If (Me.getRunTransmittalsOperationCompleted Is Nothing) Then
                Me.getRunTransmittalsOperationCompleted = AddressOf Me.OngetRunTransmittalsOperationCompleted
            End If
            ' Apart from userState, this call must carry the same seven values in the same order
            ' as the synchronous call.
            Me.InvokeAsync("getRunTransmittals", New Object() {nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey}, Me.getRunTransmittalsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRunTransmittalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRunTransmittalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRunTransmittalsCompleted(Me, New getRunTransmittalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Event getRunTransmittalsCompleted As getRunTransmittalsCompletedEventHandler
        
    End Class
    
End Namespace
