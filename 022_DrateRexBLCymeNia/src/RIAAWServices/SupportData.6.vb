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
        
        ''' <summary>
        ''' The SOAPAction URI and both namespaces must match what the service publishes, character
        ''' for character. With Literal use and Wrapped style, each call goes out as one element
        ''' named after the operation, and each parameter name becomes a child element name.
        ''' Renaming bData or bDeletedData therefore changes the message the service reads. The
        ''' SoapHeader attribute makes the framework read the member named RIAACredentialsValue
        ''' on this class and send it as a header with the request. That member and this string must
        ''' be renamed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentTypeEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Sub SaveDocumentTypeEntityTypes(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' Invoke finds this method's SOAP attributes through the name string, so the string
            ' must stay equal to the method's own name. The argument array must list values in the
            ' same order as the method's parameters.
            Dim results() As Object = Me.Invoke("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData})
            ' For a Sub, the results array holds only the ByRef values in parameter order, so
            ' index 0 is bData and index 1 is bDeletedData. After the call, the caller's variables
            ' hold the arrays from the reply, not the ones that were sent.
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        ''' <summary>
        ''' Only the outgoing arrays are sent here. The updated arrays come back through
        ''' EndSaveDocumentTypeEntityTypes, called with the IAsyncResult returned here.
        ''' </summary>
        Public Function BeginSaveDocumentTypeEntityTypes(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveDocumentTypeEntityTypes(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            ' EndInvoke waits for the reply if it has not yet arrived. Any SOAP fault or transport
            ' failure is thrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
            ' As in the synchronous call, index 1 of the results is the returned bDeletedData.
            ' Swapping these indexes would exchange the saved data and the deleted data.
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so only one such call may be in flight at a
        ''' time if callers rely on telling completions apart.
        ''' </summary>
        Public Overloads Sub SaveDocumentTypeEntityTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            Me.SaveDocumentTypeEntityTypesAsync(bData, bDeletedData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentTypeEntityTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            ' The delegate is created on first use and kept. Every later asynchronous call of this
            ' operation on the same proxy shares this one completion handler.
            If (Me.SaveDocumentTypeEntityTypesOperationCompleted Is Nothing) Then
                Me.SaveDocumentTypeEntityTypesOperationCompleted = AddressOf Me.OnSaveDocumentTypeEntityTypesOperationCompleted
            End If
            ' InvokeAsync posts the completion through the synchronization context that is current
            ' when this line runs. A call started on a forms UI thread therefore raises its event
            ' on that thread. When two calls are outstanding at the same time, they need different
            ' userState values; reusing a state object still in flight is rejected with an
            ' ArgumentException.
            Me.InvokeAsync("SaveDocumentTypeEntityTypes", New Object() {bData, bDeletedData}, Me.SaveDocumentTypeEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentTypeEntityTypesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply is dropped without notice, and so is any Error
            ' it carries.
            If (Not (Me.SaveDocumentTypeEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentTypeEntityTypesCompleted(Me, New SaveDocumentTypeEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The order of the two attributes has no effect. Only their arguments shape the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEntityTypes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is an empty array, because this operation takes no arguments. The
            ' credentials header is still sent with it.
            Dim results() As Object = Me.Invoke("GetEntityTypes", New Object(-1) {})
            ' An absent return element gives Nothing here, not an empty array, so callers have to
            ' test for Nothing before reading a length.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetEntityTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEntityTypes", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetEntityTypesAsync()
            Me.GetEntityTypesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetEntityTypesAsync(ByVal userState As Object)
            If (Me.GetEntityTypesOperationCompleted Is Nothing) Then
                Me.GetEntityTypesOperationCompleted = AddressOf Me.OnGetEntityTypesOperationCompleted
            End If
            Me.InvokeAsync("GetEntityTypes", New Object(-1) {}, Me.GetEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEntityTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEntityTypesCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands this handler an
                ' InvokeCompletedEventArgs. Results, Error, Cancelled and UserState are passed on
                ' unchanged to the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEntityTypesCompleted(Me, New GetEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetSupportedEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupportedEntityTypes(ByVal DocumentTypeKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetSupportedEntityTypes", New Object() {DocumentTypeKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetSupportedEntityTypes(ByVal DocumentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSupportedEntityTypes", New Object() {DocumentTypeKey}, callback, asyncState)
        End Function
        
        Public Function EndGetSupportedEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This must be called once for each BeginGetSupportedEntityTypes, with the same
            ' IAsyncResult, on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetSupportedEntityTypesAsync(ByVal DocumentTypeKey As Integer)
            Me.GetSupportedEntityTypesAsync(DocumentTypeKey, Nothing)
        End Sub
        
        Public Overloads Sub GetSupportedEntityTypesAsync(ByVal DocumentTypeKey As Integer, ByVal userState As Object)
            If (Me.GetSupportedEntityTypesOperationCompleted Is Nothing) Then
                Me.GetSupportedEntityTypesOperationCompleted = AddressOf Me.OnGetSupportedEntityTypesOperationCompleted
            End If
            Me.InvokeAsync("GetSupportedEntityTypes", New Object() {DocumentTypeKey}, Me.GetSupportedEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSupportedEntityTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSupportedEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSupportedEntityTypesCompleted(Me, New GetSupportedEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Function GetDocumentList(ByVal EntityKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentList", New Object() {EntityKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentList(ByVal EntityKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentList", New Object() {EntityKey}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentListAsync(ByVal EntityKey As Integer)
            Me.GetDocumentListAsync(EntityKey, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentListAsync(ByVal EntityKey As Integer, ByVal userState As Object)
            If (Me.GetDocumentListOperationCompleted Is Nothing) Then
                Me.GetDocumentListOperationCompleted = AddressOf Me.OnGetDocumentListOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentList", New Object() {EntityKey}, Me.GetDocumentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentListCompleted(Me, New GetDocumentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocument", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName}, callback, asyncState)
        End Function
        
        Public Function EndGetDocument(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentAsync(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String)
            Me.GetDocumentAsync(RelativeStoragePath, FileName, DocumentName, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentAsync(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String, ByVal userState As Object)
            If (Me.GetDocumentOperationCompleted Is Nothing) Then
                Me.GetDocumentOperationCompleted = AddressOf Me.OnGetDocumentOperationCompleted
            End If
            Me.InvokeAsync("GetDocument", New Object() {RelativeStoragePath, FileName, DocumentName}, Me.GetDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentCompleted(Me, New GetDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocuments", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Sub SaveDocuments(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte)
            Dim results() As Object = Me.Invoke("SaveDocuments", New Object() {bData})
            ' The caller's array is replaced by the server's reply. If the reply has no bData
            ' element, the variable is set to Nothing.
            bData = CType(results(0),Byte())
        End Sub
        
        ''' <summary>
        ''' BeginSaveDocuments returns as soon as the request is queued. The reply bytes are only
        ''' available through EndSaveDocuments.
        ''' </summary>
        Public Function BeginSaveDocuments(ByVal bData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocuments", New Object() {bData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndSaveDocuments assigns the reply to bData, the same way the synchronous call does.
        ''' </summary>
        Public Sub EndSaveDocuments(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentsAsync(ByVal bData() As Byte)
            Me.SaveDocumentsAsync(bData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentsAsync(ByVal bData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentsOperationCompleted Is Nothing) Then
                Me.SaveDocumentsOperationCompleted = AddressOf Me.OnSaveDocumentsOperationCompleted
            End If
            ' Here bData is passed ByVal. The server's reply reaches the caller only through
            ' SaveDocumentsCompletedEventArgs, and the array the caller holds is left unchanged.
            Me.InvokeAsync("SaveDocuments", New Object() {bData}, Me.SaveDocumentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentsCompleted(Me, New SaveDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentEntities", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocumentEntities() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentEntities", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentEntities(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentEntities", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentEntities(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentEntitiesAsync()
            Me.GetDocumentEntitiesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentEntitiesAsync(ByVal userState As Object)
            If (Me.GetDocumentEntitiesOperationCompleted Is Nothing) Then
                Me.GetDocumentEntitiesOperationCompleted = AddressOf Me.OnGetDocumentEntitiesOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentEntities", New Object(-1) {}, Me.GetDocumentEntitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentEntitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentEntitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentEntitiesCompleted(Me, New GetDocumentEntitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentEntities", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Sub SaveDocumentEntities(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte)
            Dim results() As Object = Me.Invoke("SaveDocumentEntities", New Object() {bData})
            ' As with SaveDocuments, the reply replaces the caller's array instead of being merged
            ' into it.
            bData = CType(results(0),Byte())
        End Sub
        
        Public Function BeginSaveDocumentEntities(ByVal bData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentEntities", New Object() {bData}, callback, asyncState)
        End Function
        
        Public Sub EndSaveDocumentEntities(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentEntitiesAsync(ByVal bData() As Byte)
            Me.SaveDocumentEntitiesAsync(bData, Nothing)
        End Sub
        
        Public Overloads Sub SaveDocumentEntitiesAsync(ByVal bData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentEntitiesOperationCompleted Is Nothing) Then
                Me.SaveDocumentEntitiesOperationCompleted = AddressOf Me.OnSaveDocumentEntitiesOperationCompleted
            End If
            Me.InvokeAsync("SaveDocumentEntities", New Object() {bData}, Me.SaveDocumentEntitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentEntitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentEntitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentEntitiesCompleted(Me, New SaveDocumentEntitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetValueFromSettings", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Function GetValueFromSettings(ByVal SettingKey As Integer, ByVal AppSetting As String) As String
            Dim results() As Object = Me.Invoke("GetValueFromSettings", New Object() {SettingKey, AppSetting})
            ' The setting value is returned as the service sent it, with no conversion. A missing
            ' value arrives as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetValueFromSettings(ByVal SettingKey As Integer, ByVal AppSetting As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetValueFromSettings", New Object() {SettingKey, AppSetting}, callback, asyncState)
        End Function
        
        Public Function EndGetValueFromSettings(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetValueFromSettingsAsync(ByVal SettingKey As Integer, ByVal AppSetting As String)
            Me.GetValueFromSettingsAsync(SettingKey, AppSetting, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both arguments are sent in this order, and the service reads them by the element names
        ''' SettingKey and AppSetting.
        ''' </summary>
        Public Overloads Sub GetValueFromSettingsAsync(ByVal SettingKey As Integer, ByVal AppSetting As String, ByVal userState As Object)
            If (Me.GetValueFromSettingsOperationCompleted Is Nothing) Then
                Me.GetValueFromSettingsOperationCompleted = AddressOf Me.OnGetValueFromSettingsOperationCompleted
            End If
            Me.InvokeAsync("GetValueFromSettings", New Object() {SettingKey, AppSetting}, Me.GetValueFromSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetValueFromSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetValueFromSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetValueFromSettingsCompleted(Me, New GetValueFromSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDMSSettingsLineItemData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDMSSettingsLineItemData(ByVal ProgramYear As Integer) As LineItemMappingData2
            Dim results() As Object = Me.Invoke("GetDMSSettingsLineItemData", New Object() {ProgramYear})
            ' The cast expects exactly a LineItemMappingData2 instance. A reply without that
            ' element leaves Nothing here.
            Return CType(results(0),LineItemMappingData2)
        End Function
        
        Public Function BeginGetDMSSettingsLineItemData(ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDMSSettingsLineItemData", New Object() {ProgramYear}, callback, asyncState)
        End Function
        
        Public Function EndGetDMSSettingsLineItemData(ByVal asyncResult As System.IAsyncResult) As LineItemMappingData2
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),LineItemMappingData2)
        End Function
        
        Public Overloads Sub GetDMSSettingsLineItemDataAsync(ByVal ProgramYear As Integer)
            Me.GetDMSSettingsLineItemDataAsync(ProgramYear, Nothing)
        End Sub
        
        Public Overloads Sub GetDMSSettingsLineItemDataAsync(ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetDMSSettingsLineItemDataOperationCompleted Is Nothing) Then
                Me.GetDMSSettingsLineItemDataOperationCompleted = AddressOf Me.OnGetDMSSettingsLineItemDataOperationCompleted
            End If
            Me.InvokeAsync("GetDMSSettingsLineItemData", New Object() {ProgramYear}, Me.GetDMSSettingsLineItemDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDMSSettingsLineItemDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDMSSettingsLineItemDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDMSSettingsLineItemDataCompleted(Me, New GetDMSSettingsLineItemDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetUserSystemVersions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSystemVersions(ByVal nUserKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetUserSystemVersions", New Object() {nUserKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetUserSystemVersions(ByVal nUserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUserSystemVersions", New Object() {nUserKey}, callback, asyncState)
        End Function
        
        Public Function EndGetUserSystemVersions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetUserSystemVersionsAsync(ByVal nUserKey As Integer)
            Me.GetUserSystemVersionsAsync(nUserKey, Nothing)
        End Sub
        
        Public Overloads Sub GetUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal userState As Object)
            If (Me.GetUserSystemVersionsOperationCompleted Is Nothing) Then
                Me.GetUserSystemVersionsOperationCompleted = AddressOf Me.OnGetUserSystemVersionsOperationCompleted
            End If
            Me.InvokeAsync("GetUserSystemVersions", New Object() {nUserKey}, Me.GetUserSystemVersionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserSystemVersionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserSystemVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSystemVersionsCompleted(Me, New GetUserSystemVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
