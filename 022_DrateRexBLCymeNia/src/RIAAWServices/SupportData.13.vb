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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getRestrictedSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRestrictedSSN() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string passed to Invoke must be the name of a method on this class that carries
            ' the SoapDocumentMethodAttribute. The base class uses that method's attributes for
            ' the SOAP action, namespaces and the RIAACredentialsValue header, so renaming this
            ' method without changing the string breaks every variant of the call. New Object(-1)
            ' {} is an empty array, so the request has no parameters.
            Dim results() As Object = Me.Invoke("getRestrictedSSN", New Object(-1) {})
            ' With the wrapped style the return value is the first element of results. The
            ' base64Binary element is decoded to a byte array before it gets here, and an empty or
            ' absent element stays Nothing after the cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetRestrictedSSN(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This reuses the same operation name, so the Begin/End pair sends the same action and
            ' header as the blocking call. The callback and asyncState are passed through
            ' unchanged.
            Return Me.BeginInvoke("getRestrictedSSN", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetRestrictedSSN(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EndInvoke needs the IAsyncResult returned by the matching Begin call. A fault or
            ' transport failure from the request is thrown here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRestrictedSSNAsync()
            ' Passing Nothing as userState means the caller cannot tell this call apart from
            ' others in the completion event.
            Me.getRestrictedSSNAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRestrictedSSNAsync(ByVal userState As Object)
            ' The delegate is bound only once, so any later edit to the completion handler applies
            ' to every call made through this instance.
            If (Me.getRestrictedSSNOperationCompleted Is Nothing) Then
                Me.getRestrictedSSNOperationCompleted = AddressOf Me.OngetRestrictedSSNOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context. When it is called from the
            ' Windows Forms UI thread, the completion handler runs back on that thread.
            ' Overlapping calls need distinct userState objects, because the base class rejects a
            ' state that is still in use.
            Me.InvokeAsync("getRestrictedSSN", New Object(-1) {}, Me.getRestrictedSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRestrictedSSNOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is checked first, so the cast and the event-args
            ' allocation are skipped when nobody has subscribed.
            If (Not (Me.getRestrictedSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are passed to handlers through invokeArgs rather than
                ' thrown here. Handlers must check Error and Cancelled before they use Results.
                RaiseEvent getRestrictedSSNCompleted(Me, New getRestrictedSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveRestrictedSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveRestrictedSSN(ByVal oDS As System.Data.DataSet) As Byte
            ' New Object(0) {oDS} is a one-element array, because the bound in VB is the last
            ' index, not the count. The DataSet is serialized into the request body as it is when
            ' the call is made.
            Dim results() As Object = Me.Invoke("SaveRestrictedSSN", New Object(0) {oDS})
            ' Under Option Strict Off, CType of Nothing to Byte gives 0. A missing return element
            ' therefore looks the same as a real 0 result.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveRestrictedSSN(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This builds the same one-element array as the blocking call. Here the element count
            ' comes from the initializer instead of an explicit bound.
            Return Me.BeginInvoke("SaveRestrictedSSN", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveRestrictedSSN(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveRestrictedSSNAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveRestrictedSSNAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveRestrictedSSNAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveRestrictedSSNOperationCompleted Is Nothing) Then
                Me.SaveRestrictedSSNOperationCompleted = AddressOf Me.OnSaveRestrictedSSNOperationCompleted
            End If
            ' The oDS reference is held until the request is sent, so changing the DataSet before
            ' completion may change what is sent.
            Me.InvokeAsync("SaveRestrictedSSN", New Object() {oDS}, Me.SaveRestrictedSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveRestrictedSSNOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveRestrictedSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveRestrictedSSNCompleted(Me, New SaveRestrictedSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RemoveRestrictedSSNFromList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer) As Boolean
            ' The key is sent as a single integer parameter. The order and count of the array must
            ' match the parameters of the method named in the string.
            Dim results() As Object = Me.Invoke("RemoveRestrictedSSNFromList", New Object(0) {RestrictedSSNKey})
            ' CType of Nothing to Boolean gives False. A missing return element therefore reads
            ' the same as an unsuccessful removal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginRemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RemoveRestrictedSSNFromList", New Object() {RestrictedSSNKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRemoveRestrictedSSNFromList(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveRestrictedSSNFromListAsync(ByVal RestrictedSSNKey As Integer)
            Me.RemoveRestrictedSSNFromListAsync(RestrictedSSNKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveRestrictedSSNFromListAsync(ByVal RestrictedSSNKey As Integer, ByVal userState As Object)
            If (Me.RemoveRestrictedSSNFromListOperationCompleted Is Nothing) Then
                Me.RemoveRestrictedSSNFromListOperationCompleted = AddressOf Me.OnRemoveRestrictedSSNFromListOperationCompleted
            End If
            Me.InvokeAsync("RemoveRestrictedSSNFromList", New Object() {RestrictedSSNKey}, Me.RemoveRestrictedSSNFromListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveRestrictedSSNFromListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveRestrictedSSNFromListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveRestrictedSSNFromListCompleted(Me, New RemoveRestrictedSSNFromListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RunNotifyLtrUtil", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RunNotifyLtrUtil()
            ' There is no return value, so the result array from Invoke is discarded. Faults are
            ' still thrown from this call.
            Me.Invoke("RunNotifyLtrUtil", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function BeginRunNotifyLtrUtil(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RunNotifyLtrUtil", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRunNotifyLtrUtil(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required for a Sub, because it completes the call and rethrows
            ' any fault from the request.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RunNotifyLtrUtilAsync()
            Me.RunNotifyLtrUtilAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RunNotifyLtrUtilAsync(ByVal userState As Object)
            If (Me.RunNotifyLtrUtilOperationCompleted Is Nothing) Then
                Me.RunNotifyLtrUtilOperationCompleted = AddressOf Me.OnRunNotifyLtrUtilOperationCompleted
            End If
            Me.InvokeAsync("RunNotifyLtrUtil", New Object(-1) {}, Me.RunNotifyLtrUtilOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunNotifyLtrUtilOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunNotifyLtrUtilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns nothing, so it raises the base AsyncCompletedEventArgs
                ' with no Results. Only Error, Cancelled and UserState reach handlers.
                RaiseEvent RunNotifyLtrUtilCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SavePoverty", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePoverty(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SavePoverty", New Object(0) {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSavePoverty(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SavePoverty", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSavePoverty(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SavePovertyAsync(ByVal oDS As System.Data.DataSet)
            Me.SavePovertyAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SavePovertyAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SavePovertyOperationCompleted Is Nothing) Then
                Me.SavePovertyOperationCompleted = AddressOf Me.OnSavePovertyOperationCompleted
            End If
            Me.InvokeAsync("SavePoverty", New Object() {oDS}, Me.SavePovertyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSavePovertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SavePovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SavePovertyCompleted(Me, New SavePovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFundClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFundClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order must follow the parameter order of this method: agency key,
            ' nEFPCTKey, nEAPFPKey, then the two flags. Two Integers or two Booleans swapped in
            ' the array would still serialize, but under the wrong element names.
            Dim results() As Object = Me.Invoke("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFundClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical in order to the one in getFundClaimTypes. The
            ' Begin call does not define its own parameter list for the request.
            Return Me.BeginInvoke("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFundClaimTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFundClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getFundClaimTypesAsync(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFundClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getFundClaimTypesOperationCompleted Is Nothing) Then
                Me.getFundClaimTypesOperationCompleted = AddressOf Me.OngetFundClaimTypesOperationCompleted
            End If
            ' This is the same five-element ordering as the blocking call. userState is kept out
            ' of the array and goes only to the completion event.
            Me.InvokeAsync("getFundClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, Me.getFundClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFundClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFundClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFundClaimTypesCompleted(Me, New getFundClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFundClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveFundClaimTypes(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SaveFundClaimTypes", New Object(0) {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveFundClaimTypes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveFundClaimTypes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveFundClaimTypes(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveFundClaimTypesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveFundClaimTypesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFundClaimTypesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveFundClaimTypesOperationCompleted Is Nothing) Then
                Me.SaveFundClaimTypesOperationCompleted = AddressOf Me.OnSaveFundClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("SaveFundClaimTypes", New Object() {oDS}, Me.SaveFundClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFundClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveFundClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveFundClaimTypesCompleted(Me, New SaveFundClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This call shares the parameter list and order of getFundClaimTypes but sends a
            ' different operation name. Copying one call into the other needs the string and the
            ' attribute on the method changed together.
            Dim results() As Object = Me.Invoke("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyClaimTypes(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyClaimTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
            Me.getAgencyClaimTypesAsync(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyClaimTypesAsync(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean, ByVal userState As Object)
            If (Me.getAgencyClaimTypesOperationCompleted Is Nothing) Then
                Me.getAgencyClaimTypesOperationCompleted = AddressOf Me.OngetAgencyClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("getAgencyClaimTypes", New Object() {nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency}, Me.getAgencyClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAgencyClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyClaimTypesCompleted(Me, New getAgencyClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyClaimTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveAgencyClaimTypes(ByVal oDS As System.Data.DataSet) As Integer()
            Dim results() As Object = Me.Invoke("SaveAgencyClaimTypes", New Object(0) {oDS})
            ' The result is cast to an Integer array instead of the Byte status the other save
            ' calls return. An absent element leaves the array as Nothing, not empty, so callers
            ' must check for Nothing before reading Length.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyClaimTypes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveAgencyClaimTypes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyClaimTypes(ByVal asyncResult As System.IAsyncResult) As Integer()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing case applies here as in SaveAgencyClaimTypes.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyClaimTypesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyClaimTypesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyClaimTypesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveAgencyClaimTypesOperationCompleted Is Nothing) Then
                Me.SaveAgencyClaimTypesOperationCompleted = AddressOf Me.OnSaveAgencyClaimTypesOperationCompleted
            End If
            Me.InvokeAsync("SaveAgencyClaimTypes", New Object() {oDS}, Me.SaveAgencyClaimTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyClaimTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveAgencyClaimTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyClaimTypesCompleted(Me, New SaveAgencyClaimTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMessages", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMessages(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key is the only parameter. This uses New Object() {nAgencyKey}, so the
            ' one-element size comes from the initializer.
            Dim results() As Object = Me.Invoke("getMessages", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMessages(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMessages", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMessages(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMessagesAsync(ByVal nAgencyKey As Integer)
            Me.getMessagesAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMessagesAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.getMessagesOperationCompleted Is Nothing) Then
                Me.getMessagesOperationCompleted = AddressOf Me.OngetMessagesOperationCompleted
            End If
            Me.InvokeAsync("getMessages", New Object() {nAgencyKey}, Me.getMessagesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMessagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMessagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMessagesCompleted(Me, New getMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetRIAALicenseData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetRIAALicenseData() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The SOAP header comes from the attribute on this method. The order in which its two
            ' attributes are listed does not matter.
            Dim results() As Object = Me.Invoke("GetRIAALicenseData", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetRIAALicenseData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRIAALicenseData", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRIAALicenseData(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRIAALicenseDataAsync()
            Me.GetRIAALicenseDataAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRIAALicenseDataAsync(ByVal userState As Object)
            ' The delegate is stored in GetRIAALicenseDataOperationCompleted and reused like the
            ' others. The field name and the handler it is bound to must stay in step with the
            ' names used here.
            If (Me.GetRIAALicenseDataOperationCompleted Is Nothing) Then
                Me.GetRIAALicenseDataOperationCompleted = AddressOf Me.OnGetRIAALicenseDataOperationCompleted
            End If
            ' The call carries no parameters and passes userState through to the completion event
            ' unchanged.
            Me.InvokeAsync("GetRIAALicenseData", New Object(-1) {}, Me.GetRIAALicenseDataOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
