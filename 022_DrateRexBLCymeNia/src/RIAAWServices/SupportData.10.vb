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
        Public Function EndGetApplicationData(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke must receive the IAsyncResult from the matching BeginGetApplicationData
            ' call. An exception raised by the call surfaces here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's single value is at index 0. The array can be Nothing when the reply
            ' holds no element, so check before reading it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationDataAsync(ByVal nApplicationKey As Integer)
            ' Passing Nothing leaves no userState, so the completed event cannot tell this call
            ' apart from others started the same way.
            Me.GetApplicationDataAsync(nApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationDataAsync(ByVal nApplicationKey As Integer, ByVal userState As Object)
            ' The callback delegate is made on first use and kept. Later calls reuse it instead of
            ' building a new delegate each time.
            If (Me.GetApplicationDataOperationCompleted Is Nothing) Then
                Me.GetApplicationDataOperationCompleted = AddressOf Me.OnGetApplicationDataOperationCompleted
            End If
            ' The userState given here comes back unchanged in the completed event. CancelAsync
            ' also takes it to pick out this call when several are running.
            Me.InvokeAsync("GetApplicationData", New Object() {nApplicationKey}, Me.GetApplicationDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion is posted to the synchronization context captured when InvokeAsync started.
        ''' In a Windows Forms app, handlers therefore run on the thread that began the call.
        ''' </summary>
        Private Sub OnGetApplicationDataOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to GetApplicationDataCompleted, the reply and any error
            ' are dropped here. A failed asynchronous call goes unnoticed unless a handler is
            ' attached before the call starts.
            If (Not (Me.GetApplicationDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call failed, Error is set; when CancelAsync stopped it, Cancelled is
                ' set. Reading the result from the event args in either case throws instead of
                ' returning bytes.
                RaiseEvent GetApplicationDataCompleted(Me, New GetApplicationDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getClientSearch", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header is taken from RIAACredentialsValue as it stands when this
            ' line runs, so set it before calling. The seven values must follow the parameter
            ' order, with the two flags last.
            Dim results() As Object = Me.Invoke("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End calls borrow the SOAP action, namespaces and header settings from
            ' getClientSearch by name. Renaming or removing the synchronous method breaks every
            ' variant that passes this string.
            Return Me.BeginInvoke("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetClientSearch(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' An exception from the search is raised here, so wrap this call rather than
            ' BegingetClientSearch when handling failures.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result can be Nothing when the reply holds no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientSearchAsync(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean)
            ' Without a userState, overlapping searches cannot be told apart in
            ' getClientSearchCompleted.
            Me.getClientSearchAsync(sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientSearchAsync(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean, ByVal userState As Object)
            If (Me.getClientSearchOperationCompleted Is Nothing) Then
                Me.getClientSearchOperationCompleted = AddressOf Me.OngetClientSearchOperationCompleted
            End If
            ' This is the same argument array as the synchronous and Begin calls. If a parameter
            ' is added or moved, all three copies must change together, or the values land in the
            ' wrong message parts.
            Me.InvokeAsync("getClientSearch", New Object() {sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH}, Me.getClientSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientSearchOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, search results and errors from asynchronous searches are
            ' dropped.
            If (Not (Me.getClientSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientSearchCompleted(Me, New getClientSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetBlankApplicationDataSet", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetBlankApplicationDataSet() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array. In VB the bound is the upper index, so -1 gives
            ' zero elements, which matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("GetBlankApplicationDataSet", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetBlankApplicationDataSet(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Even with no arguments, the empty array is still required, because BeginInvoke reads
            ' parameters positionally from it.
            Return Me.BeginInvoke("GetBlankApplicationDataSet", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBlankApplicationDataSet(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As with the synchronous call, the returned array can be Nothing when the reply
            ' carries no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBlankApplicationDataSetAsync()
            Me.GetBlankApplicationDataSetAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBlankApplicationDataSetAsync(ByVal userState As Object)
            If (Me.GetBlankApplicationDataSetOperationCompleted Is Nothing) Then
                Me.GetBlankApplicationDataSetOperationCompleted = AddressOf Me.OnGetBlankApplicationDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetBlankApplicationDataSet", New Object(-1) {}, Me.GetBlankApplicationDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBlankApplicationDataSetOperationCompleted(ByVal arg As Object)
            ' Without a handler on GetBlankApplicationDataSetCompleted, the reply and any error
            ' are dropped.
            If (Not (Me.GetBlankApplicationDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBlankApplicationDataSetCompleted(Me, New GetBlankApplicationDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveApplication", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveApplication(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bData() As Byte, ByVal SkipWarnings As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' bData travels as base64 text, about four characters for every three bytes. For
            ' example, a 3,000-byte payload becomes 4,000 characters in the request, and the
            ' returned bytes grow the same way on the way back.
            Dim results() As Object = Me.Invoke("SaveApplication", New Object() {bData, SkipWarnings})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginSaveApplication(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The results of this call are read only through EndSaveApplication, with the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("SaveApplication", New Object() {bData, SkipWarnings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveApplication(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveApplicationAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            Me.SaveApplicationAsync(bData, SkipWarnings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveApplicationAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal userState As Object)
            If (Me.SaveApplicationOperationCompleted Is Nothing) Then
                Me.SaveApplicationOperationCompleted = AddressOf Me.OnSaveApplicationOperationCompleted
            End If
            ' bData is sent as it is when the request is built. Changing the array after this line
            ' and before the call completes can change what is sent.
            Me.InvokeAsync("SaveApplication", New Object() {bData, SkipWarnings}, Me.SaveApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveApplicationOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveApplicationCompleted, the returned bytes and any error from
            ' the save are dropped.
            If (Not (Me.SaveApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveApplicationCompleted(Me, New SaveApplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteApplication", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteApplication(ByVal nApplicationKey As Integer)
            ' This operation returns no value, so the array from Invoke is ignored. A SOAP fault
            ' from the service is thrown here as a SoapException.
            Me.Invoke("DeleteApplication", New Object() {nApplicationKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteApplication(ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteApplication", New Object() {nApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteApplication(ByVal asyncResult As System.IAsyncResult)
            ' Calling EndDeleteApplication still matters even though it returns nothing. A fault
            ' from the delete is thrown here, and skipping this call hides it.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteApplicationAsync(ByVal nApplicationKey As Integer)
            Me.DeleteApplicationAsync(nApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteApplicationAsync(ByVal nApplicationKey As Integer, ByVal userState As Object)
            If (Me.DeleteApplicationOperationCompleted Is Nothing) Then
                Me.DeleteApplicationOperationCompleted = AddressOf Me.OnDeleteApplicationOperationCompleted
            End If
            Me.InvokeAsync("DeleteApplication", New Object() {nApplicationKey}, Me.DeleteApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteApplicationOperationCompleted(ByVal arg As Object)
            ' Without a handler on DeleteApplicationCompleted, a failed asynchronous delete goes
            ' unreported.
            If (Not (Me.DeleteApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations with no return value raise plain AsyncCompletedEventArgs, which carry
                ' only Error, Cancelled and UserState.
                RaiseEvent DeleteApplicationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveSSNViewingInfo", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveSSNViewingInfo(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            ' bData and SkipWarnings are sent exactly as given. Nothing here checks or reads them.
            Me.Invoke("SaveSSNViewingInfo", New Object() {bData, SkipWarnings})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveSSNViewingInfo(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveSSNViewingInfo", New Object() {bData, SkipWarnings}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveSSNViewingInfo(ByVal asyncResult As System.IAsyncResult)
            ' A fault from recording the SSN view is raised here, so callers that need the record
            ' to exist must call this and handle its exception.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSSNViewingInfoAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean)
            Me.SaveSSNViewingInfoAsync(bData, SkipWarnings, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSSNViewingInfoAsync(ByVal bData() As Byte, ByVal SkipWarnings As Boolean, ByVal userState As Object)
            If (Me.SaveSSNViewingInfoOperationCompleted Is Nothing) Then
                Me.SaveSSNViewingInfoOperationCompleted = AddressOf Me.OnSaveSSNViewingInfoOperationCompleted
            End If
            Me.InvokeAsync("SaveSSNViewingInfo", New Object() {bData, SkipWarnings}, Me.SaveSSNViewingInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveSSNViewingInfoOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveSSNViewingInfoCompleted, a failure to record the view goes
            ' unreported.
            If (Not (Me.SaveSSNViewingInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveSSNViewingInfoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationExceptions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetApplicationExceptions() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same credentials header applies even though this operation takes no arguments.
            Dim results() As Object = Me.Invoke("GetApplicationExceptions", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationExceptions(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationExceptions", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetApplicationExceptions(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result can be Nothing when the reply holds no element, as with the other
            ' byte-array operations.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationExceptionsAsync()
            Me.GetApplicationExceptionsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationExceptionsAsync(ByVal userState As Object)
            If (Me.GetApplicationExceptionsOperationCompleted Is Nothing) Then
                Me.GetApplicationExceptionsOperationCompleted = AddressOf Me.OnGetApplicationExceptionsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationExceptions", New Object(-1) {}, Me.GetApplicationExceptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationExceptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicationExceptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationExceptionsCompleted(Me, New GetApplicationExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/AddApplicationException", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub AddApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
            ' The three integer keys and two strings must stay in this order, because they are
            ' matched to the parameters of AddApplicationException by position.
            Me.Invoke("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason})
        End Sub
        
        '''<remarks/>
        Public Function BeginAddApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAddApplicationException(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddApplicationExceptionAsync(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
            Me.AddApplicationExceptionAsync(ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddApplicationExceptionAsync(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String, ByVal userState As Object)
            If (Me.AddApplicationExceptionOperationCompleted Is Nothing) Then
                Me.AddApplicationExceptionOperationCompleted = AddressOf Me.OnAddApplicationExceptionOperationCompleted
            End If
            ' The argument array here must match the synchronous and Begin calls parameter for
            ' parameter.
            Me.InvokeAsync("AddApplicationException", New Object() {ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason}, Me.AddApplicationExceptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddApplicationExceptionOperationCompleted(ByVal arg As Object)
            ' Without a handler on AddApplicationExceptionCompleted, a failure to add the
            ' exception goes unreported.
            If (Not (Me.AddApplicationExceptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddApplicationExceptionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetIneligibleClients", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetIneligibleClients() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetIneligibleClients", New Object(-1) {})
            ' The result can be Nothing when the reply holds no element, so callers check before
            ' reading it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetIneligibleClients(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIneligibleClients", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIneligibleClients(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIneligibleClientsAsync()
            Me.GetIneligibleClientsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIneligibleClientsAsync(ByVal userState As Object)
            If (Me.GetIneligibleClientsOperationCompleted Is Nothing) Then
                Me.GetIneligibleClientsOperationCompleted = AddressOf Me.OnGetIneligibleClientsOperationCompleted
            End If
            Me.InvokeAsync("GetIneligibleClients", New Object(-1) {}, Me.GetIneligibleClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIneligibleClientsOperationCompleted(ByVal arg As Object)
            ' Without a handler on GetIneligibleClientsCompleted, the reply and any error are
            ' dropped.
            If (Not (Me.GetIneligibleClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIneligibleClientsCompleted(Me, New GetIneligibleClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveIneligibleClients", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveIneligibleClients(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal IneligibleClients() As Byte)
            ' The whole IneligibleClients array goes in one request as base64 text, so request
            ' size grows with it at about four characters per three bytes.
            Me.Invoke("SaveIneligibleClients", New Object() {IneligibleClients})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveIneligibleClients(ByVal IneligibleClients() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveIneligibleClients", New Object() {IneligibleClients}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveIneligibleClients(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveIneligibleClientsAsync(ByVal IneligibleClients() As Byte)
            Me.SaveIneligibleClientsAsync(IneligibleClients, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveIneligibleClientsAsync(ByVal IneligibleClients() As Byte, ByVal userState As Object)
            If (Me.SaveIneligibleClientsOperationCompleted Is Nothing) Then
                Me.SaveIneligibleClientsOperationCompleted = AddressOf Me.OnSaveIneligibleClientsOperationCompleted
            End If
            Me.InvokeAsync("SaveIneligibleClients", New Object() {IneligibleClients}, Me.SaveIneligibleClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveIneligibleClientsOperationCompleted(ByVal arg As Object)
            ' Without a handler on SaveIneligibleClientsCompleted, a failed save goes unreported.
            If (Not (Me.SaveIneligibleClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveIneligibleClientsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteIneligibleClient", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteIneligibleClient(ByVal IneligibleClientKey As Integer)
            ' IneligibleClientKey is an Integer, so it is always sent and can never be Nothing. A
            ' key the service does not accept surfaces as a SoapException here.
            Me.Invoke("DeleteIneligibleClient", New Object() {IneligibleClientKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteIneligibleClient(ByVal IneligibleClientKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteIneligibleClient", New Object() {IneligibleClientKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteIneligibleClient(ByVal asyncResult As System.IAsyncResult)
            ' A fault from the delete is raised here, not in the Begin call.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIneligibleClientAsync(ByVal IneligibleClientKey As Integer)
            Me.DeleteIneligibleClientAsync(IneligibleClientKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIneligibleClientAsync(ByVal IneligibleClientKey As Integer, ByVal userState As Object)
            If (Me.DeleteIneligibleClientOperationCompleted Is Nothing) Then
                Me.DeleteIneligibleClientOperationCompleted = AddressOf Me.OnDeleteIneligibleClientOperationCompleted
            End If
            Me.InvokeAsync("DeleteIneligibleClient", New Object() {IneligibleClientKey}, Me.DeleteIneligibleClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteIneligibleClientOperationCompleted(ByVal arg As Object)
            ' Without a handler on DeleteIneligibleClientCompleted, a failed delete goes
            ' unreported.
            If (Not (Me.DeleteIneligibleClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteIneligibleClientCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetPreviousSummerFill", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer) As Double
            ' The first string must match this method's name. Invoke looks up the SOAP action,
            ' namespaces and credentials header from the method of that name. The three values
            ' must stay in the same order as the parameters above, because they are matched by
            ' position.
            Dim results() As Object = Me.Invoke("GetPreviousSummerFill", New Object() {HOHSSN, MemberSSNs, ProgramYear})
            ' A missing result element comes back as Nothing, and CType turns Nothing into 0 for a
            ' Double. A reply with no value therefore reads the same as a real previous summer
            ' fill of 0.
            Return CType(results(0),Double)
        End Function
        
    End Class
    
End Namespace
