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
        Public Event getEDRiskReportCompleted As getEDRiskReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEDElectricCustomersReportCompleted As getEDElectricCustomersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getEDHomeownersReportCompleted As getEDHomeownersReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClientsByCountyReportCompleted As getClientsByCountyReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getClientsReceivingACReportCompleted As getClientsReceivingACReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getPossibleDuplicateClientsReportCompleted As getPossibleDuplicateClientsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getAllClientsLabelsCompleted As getAllClientsLabelsCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatisticsReportCompleted As getStatisticsReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatisticsReport2Completed As getStatisticsReport2CompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub getEDRiskReportAsync(ByVal nAgencyKey As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal nProgramYear As Integer, ByVal bElderly As Boolean, ByVal bDisabled As Boolean, ByVal bAtRisk As Boolean, ByVal bAllRecords As Boolean, ByVal sLocations As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused by every later call. All
            ' pending getEDRiskReport calls share one completion handler and are told apart only
            ' by userState.
            If (Me.getEDRiskReportOperationCompleted Is Nothing) Then
                Me.getEDRiskReportOperationCompleted = AddressOf Me.OngetEDRiskReportOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. The callback and the
            ' event it raises therefore run on that context, such as the UI thread of a forms
            ' application, rather than on a background thread. A non-Nothing userState is also the
            ' key CancelAsync uses, so give each pending call its own object. The operation name
            ' must match the proxy method that carries this operation's SOAP attributes, because
            ' the framework finds the header and namespace settings by that name.
            Me.InvokeAsync("getEDRiskReport", New Object() {nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations}, Me.getEDRiskReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEDRiskReportOperationCompleted(ByVal arg As Object)
            ' getEDRiskReportCompletedEvent is the hidden field behind the
            ' getEDRiskReportCompleted event, and it stays Nothing until a handler is added. With
            ' no handler, the result, any error and the cancelled flag are all dropped without a
            ' trace. Attach the handler before the call can finish.
            If (Not (Me.getEDRiskReportCompletedEvent) Is Nothing) Then
                ' This callback receives an InvokeCompletedEventArgs. Its Results array follows
                ' the same layout as Invoke, with the report bytes at index 0, and holds a report
                ' only when Error is Nothing and Cancelled is False.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' New event args are built for each completion, so handlers may keep them.
                ' UserState comes back as the object passed to the Async call.
                RaiseEvent getEDRiskReportCompleted(Me, New getEDRiskReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDElectricCustomersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEDElectricCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke serializes this array by position against the parameters of this method, so
            ' its order must follow the signature exactly. Swapping two entries of the same type
            ' would send wrong values with no error. A SOAP fault from the service surfaces here
            ' as a SoapException. The header named in the SoapHeader attribute above goes out with
            ' the request.
            Dim results() As Object = Me.Invoke("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys})
            ' The response element is typed base64Binary, so the base64 text has already been
            ' decoded to raw file bytes at this point. CType on a Nothing entry yields Nothing
            ' rather than throwing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDElectricCustomersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike the Async overloads, the callback here runs on a background thread rather
            ' than on the caller's context. No result or error is available until
            ' EndgetEDElectricCustomersReport is called with the returned IAsyncResult.
            Return Me.BeginInvoke("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDElectricCustomersReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke blocks until the reply arrives and rethrows any transport error or SOAP
            ' fault from the call. Failures on the Begin path therefore appear here, not in the
            ' callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDElectricCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            ' This starts the call with no userState, so a shared completion handler cannot tell
            ' it apart from other pending calls of the same operation.
            Me.getEDElectricCustomersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEDElectricCustomersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            ' The lazy check avoids building a new delegate per call. It is not synchronized, but
            ' two threads racing here would only build two equivalent delegates, and either one
            ' works.
            If (Me.getEDElectricCustomersReportOperationCompleted Is Nothing) Then
                Me.getEDElectricCustomersReportOperationCompleted = AddressOf Me.OngetEDElectricCustomersReportOperationCompleted
            End If
            Me.InvokeAsync("getEDElectricCustomersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getEDElectricCustomersReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEDElectricCustomersReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEDElectricCustomersReportCompletedEvent) Is Nothing) Then
                ' The CType fails with InvalidCastException if the argument is anything other than
                ' InvokeCompletedEventArgs. InvokeAsync above is what supplies this argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEDElectricCustomersReportCompleted(Me, New getEDElectricCustomersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getEDHomeownersReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEDHomeownersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The homeowners report takes the same two arguments as the electric-customers report.
            ' sLocationKeys is passed through as one string, so any list format inside it is not
            ' checked on this side.
            Dim results() As Object = Me.Invoke("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetEDHomeownersReport(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetEDHomeownersReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEDHomeownersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String)
            Me.getEDHomeownersReportAsync(nAgencyKey, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEDHomeownersReportAsync(ByVal nAgencyKey As Integer, ByVal sLocationKeys As String, ByVal userState As Object)
            If (Me.getEDHomeownersReportOperationCompleted Is Nothing) Then
                Me.getEDHomeownersReportOperationCompleted = AddressOf Me.OngetEDHomeownersReportOperationCompleted
            End If
            Me.InvokeAsync("getEDHomeownersReport", New Object() {nAgencyKey, sLocationKeys}, Me.getEDHomeownersReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEDHomeownersReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEDHomeownersReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEDHomeownersReportCompleted(Me, New getEDHomeownersReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientsByCountyReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientsByCountyReport(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The date range travels as two plain strings, not Date values, so no date conversion
            ' or validation happens on this side. Whatever format the service expects must already
            ' be in dteStart and dteEnd. Agencies and counties are likewise passed as single key
            ' strings.
            Dim results() As Object = Me.Invoke("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientsByCountyReport(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientsByCountyReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientsByCountyReportAsync(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            Me.getClientsByCountyReportAsync(sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientsByCountyReportAsync(ByVal sAgencyKeys As String, ByVal sCountyKeys As String, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            If (Me.getClientsByCountyReportOperationCompleted Is Nothing) Then
                Me.getClientsByCountyReportOperationCompleted = AddressOf Me.OngetClientsByCountyReportOperationCompleted
            End If
            Me.InvokeAsync("getClientsByCountyReport", New Object() {sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear}, Me.getClientsByCountyReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientsByCountyReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClientsByCountyReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientsByCountyReportCompleted(Me, New getClientsByCountyReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getClientsReceivingACReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClientsReceivingACReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Start and end go as strings here too. The at-risk and first statistics reports
            ' instead take Date values, which are serialized as xs:dateTime. The two styles are
            ' not interchangeable.
            Dim results() As Object = Me.Invoke("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientsReceivingACReport(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientsReceivingACReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientsReceivingACReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getClientsReceivingACReportAsync(nAgencyKey, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientsReceivingACReportAsync(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getClientsReceivingACReportOperationCompleted Is Nothing) Then
                Me.getClientsReceivingACReportOperationCompleted = AddressOf Me.OngetClientsReceivingACReportOperationCompleted
            End If
            Me.InvokeAsync("getClientsReceivingACReport", New Object() {nAgencyKey, dteStart, dteEnd}, Me.getClientsReceivingACReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientsReceivingACReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClientsReceivingACReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientsReceivingACReportCompleted(Me, New getClientsReceivingACReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getPossibleDuplicateClientsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getPossibleDuplicateClientsReport(ByVal nAgencyKey As Integer, ByVal sBasedOn As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sBasedOn is sent verbatim, with no check on this side.
            Dim results() As Object = Me.Invoke("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetPossibleDuplicateClientsReport(ByVal nAgencyKey As Integer, ByVal sBasedOn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPossibleDuplicateClientsReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPossibleDuplicateClientsReportAsync(ByVal nAgencyKey As Integer, ByVal sBasedOn As String)
            Me.getPossibleDuplicateClientsReportAsync(nAgencyKey, sBasedOn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPossibleDuplicateClientsReportAsync(ByVal nAgencyKey As Integer, ByVal sBasedOn As String, ByVal userState As Object)
            If (Me.getPossibleDuplicateClientsReportOperationCompleted Is Nothing) Then
                Me.getPossibleDuplicateClientsReportOperationCompleted = AddressOf Me.OngetPossibleDuplicateClientsReportOperationCompleted
            End If
            ' The operation name here must stay identical to the one used by Invoke and
            ' BeginInvoke for this report. A mismatch would make the framework look up a different
            ' method's metadata or fail to find one.
            Me.InvokeAsync("getPossibleDuplicateClientsReport", New Object() {nAgencyKey, sBasedOn}, Me.getPossibleDuplicateClientsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPossibleDuplicateClientsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPossibleDuplicateClientsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPossibleDuplicateClientsReportCompleted(Me, New getPossibleDuplicateClientsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getAllClientsLabels", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAllClientsLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sReportType and sLocationKeys are sent as given; this proxy places no limit on their
            ' values.
            Dim results() As Object = Me.Invoke("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAllClientsLabels(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAllClientsLabels(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAllClientsLabelsAsync(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String)
            Me.getAllClientsLabelsAsync(nAgencyKey, sReportType, sLocationKeys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAllClientsLabelsAsync(ByVal nAgencyKey As Integer, ByVal sReportType As String, ByVal sLocationKeys As String, ByVal userState As Object)
            If (Me.getAllClientsLabelsOperationCompleted Is Nothing) Then
                Me.getAllClientsLabelsOperationCompleted = AddressOf Me.OngetAllClientsLabelsOperationCompleted
            End If
            Me.InvokeAsync("getAllClientsLabels", New Object() {nAgencyKey, sReportType, sLocationKeys}, Me.getAllClientsLabelsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAllClientsLabelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAllClientsLabelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAllClientsLabelsCompleted(Me, New getAllClientsLabelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatisticsReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatisticsReport(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' nAgencyKey is a String in both statistics operations, while the other reports take
            ' an Integer agency key. The eight Integer counts, nDistributeAC through nPurchFan,
            ' follow in a fixed order. Because they share a type, a swapped pair compiles and is
            ' sent unnoticed.
            Dim results() As Object = Me.Invoke("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatisticsReport(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke gets the same twelve values, in the same order, as the synchronous call.
            ' Keep both arrays in step if the signature changes.
            Return Me.BeginInvoke("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatisticsReport(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReportAsync(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer)
            Me.getStatisticsReportAsync(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReportAsync(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal userState As Object)
            If (Me.getStatisticsReportOperationCompleted Is Nothing) Then
                Me.getStatisticsReportOperationCompleted = AddressOf Me.OngetStatisticsReportOperationCompleted
            End If
            Me.InvokeAsync("getStatisticsReport", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan}, Me.getStatisticsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStatisticsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStatisticsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStatisticsReportCompleted(Me, New getStatisticsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatisticsReport2", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatisticsReport2(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This differs from getStatisticsReport in two ways: it takes the dates as strings,
            ' and it adds nEAPFPKey as the last argument. nEAPFPKey must stay last in the array to
            ' match the signature.
            Dim results() As Object = Me.Invoke("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatisticsReport2(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatisticsReport2(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReport2Async(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer)
            Me.getStatisticsReport2Async(nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatisticsReport2Async(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer, ByVal userState As Object)
            If (Me.getStatisticsReport2OperationCompleted Is Nothing) Then
                Me.getStatisticsReport2OperationCompleted = AddressOf Me.OngetStatisticsReport2OperationCompleted
            End If
            ' This argument list must match the ones in getStatisticsReport2 and
            ' BegingetStatisticsReport2, since all three address the same operation. Adding a
            ' parameter means changing all of them in step.
            Me.InvokeAsync("getStatisticsReport2", New Object() {nAgencyKey, dStartDt, dEndDt, nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey}, Me.getStatisticsReport2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetStatisticsReport2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getStatisticsReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStatisticsReport2Completed(Me, New getStatisticsReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
