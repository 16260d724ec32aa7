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
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFiscalData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveFiscalData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' The string must equal this method's name, because Invoke finds the SOAP action, the
            ' namespaces and the credentials header through the attributes on the method of that
            ' name. Renaming one without the other compiles but fails at run time. The array order
            ' must follow the parameter order, since the wrapped request writes its elements by
            ' position.
            Dim results() As Object = Me.Invoke("SaveFiscalData", New Object() {bData, bDeletedData})
            ' Both arrays are ByRef and are replaced with what the service sends back, in response
            ' order: results(0) becomes bData and results(1) becomes bDeletedData. Any other
            ' variable still holding the old array keeps the old bytes.
            bData = CType(results(0),Byte())
            ' If the response sends this element as nil or leaves it out, bDeletedData becomes
            ' Nothing, so check for Nothing before reading its Length.
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveFiscalData(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef parameters of the synchronous form are ByVal here. The updated arrays are
            ' only available from EndSaveFiscalData.
            Return Me.BeginInvoke("SaveFiscalData", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveFiscalData(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            ' The asyncResult must come from BeginSaveFiscalData on this same proxy. If the
            ' response has not arrived yet, EndInvoke blocks until it does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke throws here any fault or transport error from the call, so the ByRef
            ' values are only assigned when the call succeeds.
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalDataAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            ' A Nothing userState means this call cannot be told apart in the completed event from
            ' other calls started the same way.
            Me.SaveFiscalDataAsync(bData, bDeletedData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalDataAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so every later
            ' call reuses the same delegate.
            If (Me.SaveFiscalDataOperationCompleted Is Nothing) Then
                Me.SaveFiscalDataOperationCompleted = AddressOf Me.OnSaveFiscalDataOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback runs later on the
            ' synchronization context that was current when this was called, for example the UI
            ' thread in a forms client. userState comes back in the event args and is the key that
            ' CancelAsync uses for this call.
            Me.InvokeAsync("SaveFiscalData", New Object() {bData, bDeletedData}, Me.SaveFiscalDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFiscalDataOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to the event, the finished call is dropped here, error
            ' included, so a failed save goes unnoticed. Subscribe before calling
            ' SaveFiscalDataAsync.
            If (Not (Me.SaveFiscalDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The updated arrays arrive only inside invokeArgs.Results, in the same order as
                ' in the synchronous call. The arrays the caller passed to SaveFiscalDataAsync are
                ' ByVal and are not updated.
                RaiseEvent SaveFiscalDataCompleted(Me, New SaveFiscalDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getFiscalCountyBudget", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getFiscalCountyBudget(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The five keys are matched to the request elements by position. Swapping two Integer
            ' arguments still compiles and is sent without any error.
            Dim results() As Object = Me.Invoke("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive})
            ' The bytes travel base64-encoded, about four characters for every three bytes, so
            ' 3000 bytes travel as 4000 characters. They are decoded back to bytes before this
            ' cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetFiscalCountyBudget(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetFiscalCountyBudget(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFiscalCountyBudgetAsync(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean)
            Me.getFiscalCountyBudgetAsync(nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFiscalCountyBudgetAsync(ByVal nEAPAFPFCBKey As Integer, ByVal nEAPAFPFiscalKey As Integer, ByVal nEAPAFPKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal userState As Object)
            If (Me.getFiscalCountyBudgetOperationCompleted Is Nothing) Then
                Me.getFiscalCountyBudgetOperationCompleted = AddressOf Me.OngetFiscalCountyBudgetOperationCompleted
            End If
            Me.InvokeAsync("getFiscalCountyBudget", New Object() {nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive}, Me.getFiscalCountyBudgetOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFiscalCountyBudgetOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFiscalCountyBudgetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run for every getFiscalCountyBudgetAsync call on this proxy. When
                ' several calls are in flight, handlers tell them apart by UserState.
                RaiseEvent getFiscalCountyBudgetCompleted(Me, New getFiscalCountyBudgetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveFiscalCountyBudget", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveFiscalCountyBudget(ByVal oDS As System.Data.DataSet)
            ' Nothing is returned, so a failure on the service side shows up only as an exception
            ' thrown from Invoke.
            Me.Invoke("SaveFiscalCountyBudget", New Object() {oDS})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveFiscalCountyBudget(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveFiscalCountyBudget", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveFiscalCountyBudget(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still needed even though nothing is returned, because it is where a
            ' fault from the save is thrown. Skipping it hides failures.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalCountyBudgetAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveFiscalCountyBudgetAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFiscalCountyBudgetAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveFiscalCountyBudgetOperationCompleted Is Nothing) Then
                Me.SaveFiscalCountyBudgetOperationCompleted = AddressOf Me.OnSaveFiscalCountyBudgetOperationCompleted
            End If
            Me.InvokeAsync("SaveFiscalCountyBudget", New Object() {oDS}, Me.SaveFiscalCountyBudgetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFiscalCountyBudgetOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveFiscalCountyBudgetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This save has no return value, so plain AsyncCompletedEventArgs is raised and
                ' there are no Results to read. Success means Error is Nothing and Cancelled is
                ' False.
                RaiseEvent SaveFiscalCountyBudgetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getVendor", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getVendor(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendor(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendor(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorAsync(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String)
            Me.getVendorAsync(nAgencyKey, nEAPVendorKey, sVendorCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorAsync(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String, ByVal userState As Object)
            If (Me.getVendorOperationCompleted Is Nothing) Then
                Me.getVendorOperationCompleted = AddressOf Me.OngetVendorOperationCompleted
            End If
            Me.InvokeAsync("getVendor", New Object() {nAgencyKey, nEAPVendorKey, sVendorCode}, Me.getVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OngetVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.getVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorCompleted(Me, New getVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getZipCodes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getZipCodes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array because its upper bound is -1, so the request
            ' carries no parameters, only the credentials header.
            Dim results() As Object = Me.Invoke("getZipCodes", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetZipCodes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getZipCodes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetZipCodes(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getZipCodesAsync()
            Me.getZipCodesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getZipCodesAsync(ByVal userState As Object)
            If (Me.getZipCodesOperationCompleted Is Nothing) Then
                Me.getZipCodesOperationCompleted = AddressOf Me.OngetZipCodesOperationCompleted
            End If
            Me.InvokeAsync("getZipCodes", New Object(-1) {}, Me.getZipCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetZipCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getZipCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getZipCodesCompleted(Me, New getZipCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getTaxRates", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getTaxRates() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getTaxRates", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetTaxRates(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTaxRates", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTaxRates(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTaxRatesAsync()
            Me.getTaxRatesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTaxRatesAsync(ByVal userState As Object)
            If (Me.getTaxRatesOperationCompleted Is Nothing) Then
                Me.getTaxRatesOperationCompleted = AddressOf Me.OngetTaxRatesOperationCompleted
            End If
            Me.InvokeAsync("getTaxRates", New Object(-1) {}, Me.getTaxRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTaxRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTaxRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTaxRatesCompleted(Me, New getTaxRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getProgramYears", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getProgramYears() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getProgramYears", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetProgramYears(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getProgramYears", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetProgramYears(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProgramYearsAsync()
            Me.getProgramYearsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProgramYearsAsync(ByVal userState As Object)
            If (Me.getProgramYearsOperationCompleted Is Nothing) Then
                Me.getProgramYearsOperationCompleted = AddressOf Me.OngetProgramYearsOperationCompleted
            End If
            Me.InvokeAsync("getProgramYears", New Object(-1) {}, Me.getProgramYearsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProgramYearsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProgramYearsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProgramYearsCompleted(Me, New getProgramYearsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getCalculationMethods", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function getCalculationMethods() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("getCalculationMethods", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetCalculationMethods(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCalculationMethods", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetCalculationMethods(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCalculationMethodsAsync()
            Me.getCalculationMethodsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCalculationMethodsAsync(ByVal userState As Object)
            If (Me.getCalculationMethodsOperationCompleted Is Nothing) Then
                Me.getCalculationMethodsOperationCompleted = AddressOf Me.OngetCalculationMethodsOperationCompleted
            End If
            Me.InvokeAsync("getCalculationMethods", New Object(-1) {}, Me.getCalculationMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCalculationMethodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCalculationMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCalculationMethodsCompleted(Me, New getCalculationMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveVendor", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveVendor(ByVal oDS As System.Data.DataSet) As Byte
            Dim results() As Object = Me.Invoke("SaveVendor", New Object() {oDS})
            ' The service returns a single Byte, not a byte array. If results(0) is Nothing, CType
            ' yields 0 under Option Strict Off, so a missing value reads as 0.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveVendor(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveVendor", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveVendor(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveVendorAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveVendorAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveVendorAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveVendorOperationCompleted Is Nothing) Then
                Me.SaveVendorOperationCompleted = AddressOf Me.OnSaveVendorOperationCompleted
            End If
            Me.InvokeAsync("SaveVendor", New Object() {oDS}, Me.SaveVendorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveVendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveVendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveVendorCompleted(Me, New SaveVendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMasterVendors", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function GetMasterVendors() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetMasterVendors", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMasterVendors(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMasterVendors", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMasterVendors(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorsAsync()
            Me.GetMasterVendorsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorsAsync(ByVal userState As Object)
            If (Me.GetMasterVendorsOperationCompleted Is Nothing) Then
                Me.GetMasterVendorsOperationCompleted = AddressOf Me.OnGetMasterVendorsOperationCompleted
            End If
            Me.InvokeAsync("GetMasterVendors", New Object(-1) {}, Me.GetMasterVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMasterVendorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMasterVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMasterVendorsCompleted(Me, New GetMasterVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMasterVendorDatePull", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")> _
        Public Function GetMasterVendorDatePull(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetMasterVendorDatePull", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMasterVendorDatePull(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMasterVendorDatePull", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMasterVendorDatePull(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorDatePullAsync(ByVal nAgencyKey As Integer)
            Me.GetMasterVendorDatePullAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMasterVendorDatePullAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            If (Me.GetMasterVendorDatePullOperationCompleted Is Nothing) Then
                Me.GetMasterVendorDatePullOperationCompleted = AddressOf Me.OnGetMasterVendorDatePullOperationCompleted
            End If
            Me.InvokeAsync("GetMasterVendorDatePull", New Object() {nAgencyKey}, Me.GetMasterVendorDatePullOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMasterVendorDatePullOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMasterVendorDatePullCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMasterVendorDatePullCompleted(Me, New GetMasterVendorDatePullCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetApplicationData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationData(ByVal nApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetApplicationData", New Object() {nApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetApplicationData(ByVal nApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetApplicationData", New Object() {nApplicationKey}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
