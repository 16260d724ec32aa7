Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Property RIAACredentialsValue() As RIAACredentials
        
        '''<remarks/>
        Public Function EndGetHOHByAddress(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' asyncResult must come from a BeginInvoke of "GetHOHByAddress". Errors from the call
            ' surface here as exceptions, not in the return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByAddressAsync(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            ' The short overload passes Nothing as userState, so the completed event carries no
            ' caller state for telling calls apart.
            Me.GetHOHByAddressAsync(HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByAddressAsync(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByAddressOperationCompleted Is Nothing) Then
                ' The completion delegate is created on the first asynchronous call and cached in
                ' the field, so later calls reuse the same callback instead of allocating a new
                ' one.
                Me.GetHOHByAddressOperationCompleted = AddressOf Me.OnGetHOHByAddressOperationCompleted
            End If
            ' InvokeAsync raises the completed event through the cached callback on the
            ' synchronization context captured at this call, so a handler wired from a UI thread
            ' runs back on that thread. userState comes back unchanged as UserState in the event
            ' arguments, which lets a handler tell overlapping calls apart.
            Me.InvokeAsync("GetHOHByAddress", New Object() {HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByAddressOperationCompleted(ByVal arg As Object)
            ' The event's backing field is checked so that a completion with no handler subscribed
            ' ends here. In that case the result, any error and the cancelled flag are discarded,
            ' and nothing else reports them.
            If (Not (Me.GetHOHByAddressCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the base class built for this call.
                ' Handlers should check Error and Cancelled before using the result it carries.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByAddressCompleted(Me, New GetHOHByAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByDemographics", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The name passed to Invoke must equal this method's own name, because the base class
            ' looks up the SOAP attributes by that name. The array must list the arguments in
            ' declared parameter order, since they are written positionally into the wrapped
            ' request element.
            Dim results() As Object = Me.Invoke("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            ' The single return value is always at index 0. The response element is declared
            ' base64Binary, so the bytes arrive already decoded from base64, and their content
            ' format is set by the service.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request runs without blocking the caller. callback is invoked on a worker
            ' thread, not on the caller's context, unlike the Async overloads whose events are
            ' marshaled back.
            Return Me.BeginInvoke("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByDemographics(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke rethrows here any exception from the call, including a SOAP fault.
            ' asyncResult must be the one returned by the matching BeginGetHOHByDemographics.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographicsAsync(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByDemographicsAsync(FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographicsAsync(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByDemographicsOperationCompleted Is Nothing) Then
                Me.GetHOHByDemographicsOperationCompleted = AddressOf Me.OnGetHOHByDemographicsOperationCompleted
            End If
            Me.InvokeAsync("GetHOHByDemographics", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByDemographicsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByDemographicsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByDemographicsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByDemographicsCompleted(Me, New GetHOHByDemographicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByDemographics2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByDemographics2(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' DOB is sent as a string exactly as given, so matching the date format the service
            ' expects is up to the caller. GetHOHByDemographics takes a Date instead, which the
            ' serializer writes as an XML dateTime.
            Dim results() As Object = Me.Invoke("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByDemographics2(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByDemographics2(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographics2Async(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByDemographics2Async(FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByDemographics2Async(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByDemographics2OperationCompleted Is Nothing) Then
                Me.GetHOHByDemographics2OperationCompleted = AddressOf Me.OnGetHOHByDemographics2OperationCompleted
            End If
            Me.InvokeAsync("GetHOHByDemographics2", New Object() {FirstName, LastName, DOB, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByDemographics2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByDemographics2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByDemographics2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByDemographics2Completed(Me, New GetHOHByDemographics2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetHOHByMembersSSN", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header is taken from RIAACredentialsValue when the request is
            ' serialized. Set that property before the call; changing it afterwards affects only
            ' later requests.
            Dim results() As Object = Me.Invoke("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHOHByMembersSSN(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetHOHByMembersSSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer)
            Me.GetHOHByMembersSSNAsync(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetHOHByMembersSSNAsync(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetHOHByMembersSSNOperationCompleted Is Nothing) Then
                Me.GetHOHByMembersSSNOperationCompleted = AddressOf Me.OnGetHOHByMembersSSNOperationCompleted
            End If
            Me.InvokeAsync("GetHOHByMembersSSN", New Object() {SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear}, Me.GetHOHByMembersSSNOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHOHByMembersSSNOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHOHByMembersSSNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHOHByMembersSSNCompleted(Me, New GetHOHByMembersSSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationByHOH", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' SSN is sent as given, so any formatting the service requires must already be
            ' applied.
            Dim results() As Object = Me.Invoke("GetApplicationByHOH", New Object() {SSN, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationByHOH", New Object() {SSN, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetApplicationByHOH(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationByHOHAsync(ByVal SSN As String, ByVal ProgramYear As Integer)
            Me.GetApplicationByHOHAsync(SSN, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationByHOHAsync(ByVal SSN As String, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetApplicationByHOHOperationCompleted Is Nothing) Then
                Me.GetApplicationByHOHOperationCompleted = AddressOf Me.OnGetApplicationByHOHOperationCompleted
            End If
            Me.InvokeAsync("GetApplicationByHOH", New Object() {SSN, ProgramYear}, Me.GetApplicationByHOHOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationByHOHOperationCompleted(ByVal arg As Object)
            ' Same rule as the other completion handlers: with no GetApplicationByHOHCompleted
            ' subscriber, the fetched application and any error are dropped.
            If (Not (Me.GetApplicationByHOHCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicationByHOHCompleted(Me, New GetApplicationByHOHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCodes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, the form Invoke takes for an operation
            ' without parameters.
            Dim results() As Object = Me.Invoke("getCodes", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCodes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCodes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCodes(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodesAsync()
            Me.getCodesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodesAsync(ByVal userState As Object)
            If (Me.getCodesOperationCompleted Is Nothing) Then
                Me.getCodesOperationCompleted = AddressOf Me.OngetCodesOperationCompleted
            End If
            Me.InvokeAsync("getCodes", New Object(-1) {}, Me.getCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodesCompleted(Me, New getCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveCodes(ByVal oDS As System.Data.DataSet) As Byte
            ' The DataSet is serialized into the request as XML when the call is made, so changes
            ' to oDS after the call returns are not sent.
            Dim results() As Object = Me.Invoke("SaveCodes", New Object() {oDS})
            ' CType turns a Nothing result into 0 for a Byte, while the Byte() methods return
            ' Nothing in that case. Callers of SaveCodes cannot tell an absent value from zero.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveCodes(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveCodes", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveCodes(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveCodesAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveCodesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveCodesAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveCodesOperationCompleted Is Nothing) Then
                Me.SaveCodesOperationCompleted = AddressOf Me.OnSaveCodesOperationCompleted
            End If
            ' The DataSet reference is held until the request is serialized on the background
            ' path. Changing oDS before the call completes may affect what is sent.
            Me.InvokeAsync("SaveCodes", New Object() {oDS}, Me.SaveCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCodesOperationCompleted(ByVal arg As Object)
            ' A SaveCodes completion with no SaveCodesCompleted subscriber is dropped here, so
            ' neither the returned byte nor a failed save reaches the caller.
            If (Not (Me.SaveCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCodesCompleted(Me, New SaveCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCounties", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getCounties(ByVal sCountyState As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getCounties", New Object() {sCountyState})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCounties(ByVal sCountyState As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCounties", New Object() {sCountyState}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCounties(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCountiesAsync(ByVal sCountyState As String)
            Me.getCountiesAsync(sCountyState, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCountiesAsync(ByVal sCountyState As String, ByVal userState As Object)
            If (Me.getCountiesOperationCompleted Is Nothing) Then
                Me.getCountiesOperationCompleted = AddressOf Me.OngetCountiesOperationCompleted
            End If
            Me.InvokeAsync("getCounties", New Object() {sCountyState}, Me.getCountiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCountiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCountiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCountiesCompleted(Me, New getCountiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getMatrix", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getMatrix() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getMatrix", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMatrix(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMatrix", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMatrix(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMatrixAsync()
            Me.getMatrixAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMatrixAsync(ByVal userState As Object)
            If (Me.getMatrixOperationCompleted Is Nothing) Then
                Me.getMatrixOperationCompleted = AddressOf Me.OngetMatrixOperationCompleted
            End If
            Me.InvokeAsync("getMatrix", New Object(-1) {}, Me.getMatrixOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMatrixOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMatrixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMatrixCompleted(Me, New getMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFuelMatrix", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getFuelMatrix() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getFuelMatrix", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFuelMatrix(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFuelMatrix", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFuelMatrix(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFuelMatrixAsync()
            Me.getFuelMatrixAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFuelMatrixAsync(ByVal userState As Object)
            If (Me.getFuelMatrixOperationCompleted Is Nothing) Then
                Me.getFuelMatrixOperationCompleted = AddressOf Me.OngetFuelMatrixOperationCompleted
            End If
            Me.InvokeAsync("getFuelMatrix", New Object(-1) {}, Me.getFuelMatrixOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFuelMatrixOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFuelMatrixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFuelMatrixCompleted(Me, New getFuelMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getPoverty", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getPoverty(ByVal nPovertyKey As Integer, ByVal dteEffective As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dteEffective is written as an XML dateTime. Its Kind decides whether a time-zone
            ' offset is sent: a UTC value gets "Z", a Local one an offset, and an Unspecified one
            ' none.
            Dim results() As Object = Me.Invoke("getPoverty", New Object() {nPovertyKey, dteEffective})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetPoverty(ByVal nPovertyKey As Integer, ByVal dteEffective As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPoverty", New Object() {nPovertyKey, dteEffective}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPoverty(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPovertyAsync(ByVal nPovertyKey As Integer, ByVal dteEffective As Date)
            Me.getPovertyAsync(nPovertyKey, dteEffective, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPovertyAsync(ByVal nPovertyKey As Integer, ByVal dteEffective As Date, ByVal userState As Object)
            If (Me.getPovertyOperationCompleted Is Nothing) Then
                Me.getPovertyOperationCompleted = AddressOf Me.OngetPovertyOperationCompleted
            End If
            ' The key and date are boxed into the parameter array here. Their order must match
            ' getPoverty's parameter list, as in the synchronous call.
            Me.InvokeAsync("getPoverty", New Object() {nPovertyKey, dteEffective}, Me.getPovertyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPovertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPovertyCompleted(Me, New getPovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
