Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Sub OngetAgencyActionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyActionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for every completion that reaches here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Same pass-through as the other completions: handlers must check Error and
                ' Cancelled before reading the result, and no handler means the outcome is
                ' discarded.
                RaiseEvent getAgencyActionsCompleted(Me, New getAgencyActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyActions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgencyActions(ByVal oDS As System.Data.DataSet) As Byte
            ' Invoke looks up this method's SOAP settings by the name string, so the string must
            ' stay equal to the Visual Basic method name. The array must list the arguments in
            ' parameter order, because values are matched to parameters by position. The DataSet
            ' is sent as XML together with its schema.
            Dim results() As Object = Me.Invoke("SaveAgencyActions", New Object() {oDS})
            ' Slot 0 of the results array holds the return value. If that slot were Nothing, CType
            ' to Byte would give 0, which cannot be told apart from a real 0. The result always
            ' lies in 0 to 255.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyActions(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once. The result or the failure is only available through
            ' EndSaveAgencyActions, so every Begin needs a matching End.
            Return Me.BeginInvoke("SaveAgencyActions", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyActions(ByVal asyncResult As System.IAsyncResult) As Byte
            ' EndInvoke blocks until the call finishes, then rethrows any SOAP fault or transport
            ' error. The IAsyncResult must be the one returned by BeginSaveAgencyActions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyActionsAsync(ByVal oDS As System.Data.DataSet)
            ' A Nothing userState gives no way to pick out this call in the completed event or for
            ' CancelAsync.
            Me.SaveAgencyActionsAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyActionsAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveAgencyActionsOperationCompleted Is Nothing) Then
                ' The delegate is created on first use only, so repeated async calls do not build
                ' a new one each time.
                Me.SaveAgencyActionsOperationCompleted = AddressOf Me.OnSaveAgencyActionsOperationCompleted
            End If
            ' The same completion delegate is reused for every call. The userState comes back as
            ' UserState in the completed event. A non-null state lets CancelAsync target this
            ' call, and the base class rejects a state that is already in use by a pending call.
            Me.InvokeAsync("SaveAgencyActions", New Object() {oDS}, Me.SaveAgencyActionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyActionsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped. Both the result and any error
            ' are lost without notice, so attach the handler before starting the call.
            If (Not (Me.SaveAgencyActionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received, so a
                ' handler must check Error and Cancelled before using the result. The event is
                ' raised on the synchronization context captured when the async call began, which
                ' for a UI caller is its UI thread.
                RaiseEvent SaveAgencyActionsCompleted(Me, New SaveAgencyActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundPrograms(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Arguments go in the order nEAPFPKey, bJustActive, bJustAgency. Reordering them here,
            ' without the same change to the signature, sends the wrong values.
            Dim results() As Object = Me.Invoke("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency})
            ' The reply arrives as base64 text and is decoded into raw bytes. This line does not
            ' interpret the content. If the reply element is missing or nil, the array is Nothing,
            ' so callers must allow for it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFundPrograms(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Errors raised during the call come out here, not at BegingetFundPrograms.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFundProgramsAsync(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getFundProgramsAsync(nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFundProgramsAsync(ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getFundProgramsOperationCompleted Is Nothing) Then
                Me.getFundProgramsOperationCompleted = AddressOf Me.OngetFundProgramsOperationCompleted
            End If
            ' The argument order must match getFundPrograms exactly, or the async path sends
            ' different values from the synchronous one.
            Me.InvokeAsync("getFundPrograms", New Object() {nEAPFPKey, bJustActive, bJustAgency}, Me.getFundProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundProgramsOperationCompleted(ByVal arg As Object)
            ' As with the other completions, no attached handler means the result and any error
            ' are discarded.
            If (Not (Me.getFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFundProgramsCompleted(Me, New getFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMasterFundingPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMasterFundingPrograms() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array. Invoke still needs an array when the
            ' method takes no arguments.
            Dim results() As Object = Me.Invoke("getMasterFundingPrograms", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMasterFundingPrograms(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The empty argument array must stay empty, since the remote method takes no
            ' parameters.
            Return Me.BeginInvoke("getMasterFundingPrograms", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMasterFundingPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMasterFundingProgramsAsync()
            ' With a Nothing userState, this call cannot be picked out in the event or cancelled
            ' by state.
            Me.getMasterFundingProgramsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMasterFundingProgramsAsync(ByVal userState As Object)
            If (Me.getMasterFundingProgramsOperationCompleted Is Nothing) Then
                Me.getMasterFundingProgramsOperationCompleted = AddressOf Me.OngetMasterFundingProgramsOperationCompleted
            End If
            ' The zero-length array matches the parameterless remote method. The delegate is
            ' reused across calls.
            Me.InvokeAsync("getMasterFundingPrograms", New Object(-1) {}, Me.getMasterFundingProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMasterFundingProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMasterFundingProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMasterFundingProgramsCompleted(Me, New getMasterFundingProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetObligatedFundsByFundingProgram", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObligatedFundsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' AgencyKey goes before ProgramYear. Both are Integer, so swapping them still compiles
            ' and fails only in the data returned.
            Dim results() As Object = Me.Invoke("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetObligatedFundsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetObligatedFundsByFundingProgram(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure. The IAsyncResult must come from
            ' BeginGetObligatedFundsByFundingProgram.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetObligatedFundsByFundingProgramAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer)
            Me.GetObligatedFundsByFundingProgramAsync(AgencyKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetObligatedFundsByFundingProgramAsync(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetObligatedFundsByFundingProgramOperationCompleted Is Nothing) Then
                Me.GetObligatedFundsByFundingProgramOperationCompleted = AddressOf Me.OnGetObligatedFundsByFundingProgramOperationCompleted
            End If
            ' Same order as the synchronous call: AgencyKey, then ProgramYear.
            Me.InvokeAsync("GetObligatedFundsByFundingProgram", New Object() {AgencyKey, ProgramYear}, Me.GetObligatedFundsByFundingProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetObligatedFundsByFundingProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetObligatedFundsByFundingProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetObligatedFundsByFundingProgramCompleted(Me, New GetObligatedFundsByFundingProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetCurrentBudgetAmounts", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetCurrentBudgetAmounts(ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The only argument is AgencyKey. The reply is a byte array in the same form as the
            ' other fetch calls.
            Dim results() As Object = Me.Invoke("GetCurrentBudgetAmounts", New Object() {AgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetCurrentBudgetAmounts(ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCurrentBudgetAmounts", New Object() {AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCurrentBudgetAmounts(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows any failure. Slot 0 holds the returned bytes, which may be
            ' Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentBudgetAmountsAsync(ByVal AgencyKey As Integer)
            Me.GetCurrentBudgetAmountsAsync(AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentBudgetAmountsAsync(ByVal AgencyKey As Integer, ByVal userState As Object)
            ' The delegate is created once and shared by all GetCurrentBudgetAmounts async calls
            ' on this instance.
            If (Me.GetCurrentBudgetAmountsOperationCompleted Is Nothing) Then
                Me.GetCurrentBudgetAmountsOperationCompleted = AddressOf Me.OnGetCurrentBudgetAmountsOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentBudgetAmounts", New Object() {AgencyKey}, Me.GetCurrentBudgetAmountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentBudgetAmountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentBudgetAmountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentBudgetAmountsCompleted(Me, New GetCurrentBudgetAmountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyFundPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyFundPrograms(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dteStart and dteEnd are Date values and are sent as xs:dateTime. Their Kind affects
            ' the time-zone part written to the message.
            Dim results() As Object = Me.Invoke("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyFundPrograms(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyFundPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundProgramsAsync(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
            Me.getAgencyFundProgramsAsync(nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundProgramsAsync(ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal userState As Object)
            ' The delegate is created once and shared by all getAgencyFundPrograms async calls on
            ' this instance.
            If (Me.getAgencyFundProgramsOperationCompleted Is Nothing) Then
                Me.getAgencyFundProgramsOperationCompleted = AddressOf Me.OngetAgencyFundProgramsOperationCompleted
            End If
            Me.InvokeAsync("getAgencyFundPrograms", New Object() {nEAPAFPKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, Me.getAgencyFundProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyFundProgramsOperationCompleted(ByVal arg As Object)
            ' The check is made when the call completes, not when it starts. A handler removed in
            ' between means the outcome is dropped.
            If (Not (Me.getAgencyFundProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyFundProgramsCompleted(Me, New getAgencyFundProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyFundPrograms2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyFundPrograms2(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike getAgencyFundPrograms, this call puts nAgencyKey second and takes the dates
            ' as String. The strings are sent as given, with no conversion or check, so their
            ' format is up to the caller.
            Dim results() As Object = Me.Invoke("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyFundPrograms2(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match getAgencyFundPrograms2, with nAgencyKey second, not
            ' getAgencyFundPrograms.
            Return Me.BeginInvoke("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyFundPrograms2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundPrograms2Async(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getAgencyFundPrograms2Async(nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyFundPrograms2Async(ByVal nEAPAFPKey As Integer, ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getAgencyFundPrograms2OperationCompleted Is Nothing) Then
                Me.getAgencyFundPrograms2OperationCompleted = AddressOf Me.OngetAgencyFundPrograms2OperationCompleted
            End If
            ' The argument order must match the synchronous getAgencyFundPrograms2, with
            ' nAgencyKey between nEAPAFPKey and nEAPFPKey.
            Me.InvokeAsync("getAgencyFundPrograms2", New Object() {nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart, dteEnd}, Me.getAgencyFundPrograms2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyFundPrograms2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyFundPrograms2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyFundPrograms2Completed(Me, New getAgencyFundPrograms2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAFPFiscal", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAFPFiscal(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The first three keys are all Integer, so swapping any two still compiles. Keep the
            ' order nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey.
            Dim results() As Object = Me.Invoke("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAFPFiscal(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAFPFiscal(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscalAsync(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date)
            Me.getAFPFiscalAsync(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscalAsync(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal userState As Object)
            If (Me.getAFPFiscalOperationCompleted Is Nothing) Then
                Me.getAFPFiscalOperationCompleted = AddressOf Me.OngetAFPFiscalOperationCompleted
            End If
            ' The argument order must match getAFPFiscal. The dates are Date values and are
            ' serialized as xs:dateTime.
            Me.InvokeAsync("getAFPFiscal", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, Me.getAFPFiscalOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAFPFiscalOperationCompleted(ByVal arg As Object)
            ' The check is made when the call completes. A handler removed in between means the
            ' outcome is dropped.
            If (Not (Me.getAFPFiscalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAFPFiscalCompleted(Me, New getAFPFiscalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAFPFiscal2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAFPFiscal2(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This takes the same arguments as getAFPFiscal, except the dates are String. They are
            ' sent unchanged, with no conversion.
            Dim results() As Object = Me.Invoke("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAFPFiscal2(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAFPFiscal2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscal2Async(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String)
            Me.getAFPFiscal2Async(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAFPFiscal2Async(ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal dteStart As String, ByVal dteEnd As String, ByVal userState As Object)
            If (Me.getAFPFiscal2OperationCompleted Is Nothing) Then
                Me.getAFPFiscal2OperationCompleted = AddressOf Me.OngetAFPFiscal2OperationCompleted
            End If
            ' The argument order must match getAFPFiscal2. The dates here are strings, not Date.
            Me.InvokeAsync("getAFPFiscal2", New Object() {nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart, dteEnd}, Me.getAFPFiscal2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAFPFiscal2OperationCompleted(ByVal arg As Object)
            ' Error and Cancelled are passed as received, so handlers must check them before
            ' reading the result.
            If (Not (Me.getAFPFiscal2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAFPFiscal2Completed(Me, New getAFPFiscal2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
