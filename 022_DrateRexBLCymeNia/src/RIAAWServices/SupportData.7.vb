Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdateUserSystemVersions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
            ' Invoke finds the web method by this name, so the string must match the method that
            ' carries the SoapDocumentMethod attribute. The array must list the arguments in the
            ' same order as the signature. Because of the SoapHeader attribute, each call sends
            ' whatever the RIAACredentialsValue member holds at the moment of the call. The
            ' operation has no return value, so the result array is ignored.
            Me.Invoke("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions})
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must later be passed to EndUpdateUserSystemVersions, which
            ' completes the call and surfaces any error.
            Return Me.BeginInvoke("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdateUserSystemVersions(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke blocks until the call finishes. It rethrows any fault or transport error
            ' from the request, so an error is only seen if this is called.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
            ' A Nothing userState is not tracked, so several of these calls may be pending at
            ' once.
            Me.UpdateUserSystemVersionsAsync(nUserKey, WindowsVersion, FrameworkVersions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSystemVersionsAsync(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String, ByVal userState As Object)
            ' The delegate is built once and kept, so repeated calls do not allocate a new one
            ' each time.
            If (Me.UpdateUserSystemVersionsOperationCompleted Is Nothing) Then
                Me.UpdateUserSystemVersionsOperationCompleted = AddressOf Me.OnUpdateUserSystemVersionsOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is posted back through the synchronization
            ' context of the calling thread, such as a UI thread. A non-Nothing userState must
            ' differ from that of every call still pending on this instance, and CancelAsync uses
            ' it to find the call.
            Me.InvokeAsync("UpdateUserSystemVersions", New Object() {nUserKey, WindowsVersion, FrameworkVersions}, Me.UpdateUserSystemVersionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the context captured when the call started, so handlers may update UI
        ''' objects from that thread.
        ''' </summary>
        Private Sub OnUpdateUserSystemVersionsOperationCompleted(ByVal arg As Object)
            ' UpdateUserSystemVersionsCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event. When it is Nothing, the outcome of the call, including any
            ' error, is discarded without notice.
            If (Not (Me.UpdateUserSystemVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs is enough. A
                ' failure arrives in Error and is not thrown here.
                RaiseEvent UpdateUserSystemVersionsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getUser", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getUser(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' With the wrapped literal style, the single return value is element 0 of the results.
            ' The base64Binary element is decoded into the byte array the caller receives.
            Dim results() As Object = Me.Invoke("getUser", New Object() {nAgencyKey, nUserKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetUser(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult must be handed to EndgetUser to obtain the bytes or the error.
            Return Me.BeginInvoke("getUser", New Object() {nAgencyKey, nUserKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetUser(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks until the response arrives and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer)
            ' Passing Nothing as userState lets several getUser calls be pending at once.
            Me.getUserAsync(nAgencyKey, nUserKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal nAgencyKey As Integer, ByVal nUserKey As Integer, ByVal userState As Object)
            ' The callback is created on first use and reused afterwards.
            If (Me.getUserOperationCompleted Is Nothing) Then
                Me.getUserOperationCompleted = AddressOf Me.OngetUserOperationCompleted
            End If
            ' The completion event fires on the caller's synchronization context. A non-Nothing
            ' userState must be unique among pending calls on this instance.
            Me.InvokeAsync("getUser", New Object() {nAgencyKey, nUserKey}, Me.getUserOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserOperationCompleted(ByVal arg As Object)
            ' With no subscriber to getUserCompleted, the returned bytes and any error are
            ' dropped.
            If (Not (Me.getUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole results array is passed on, and the event args read the payload from
                ' it.
                RaiseEvent getUserCompleted(Me, New getUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getSecurityRoles", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSecurityRoles() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array, because getSecurityRoles takes no
            ' parameters. Nothing cannot be used in its place.
            Dim results() As Object = Me.Invoke("getSecurityRoles", New Object(-1) {})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSecurityRoles(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The matching EndgetSecurityRoles call is required to obtain the result or the error.
            Return Me.BeginInvoke("getSecurityRoles", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSecurityRoles(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Element 0 holds the decoded base64 payload. This call blocks until the request
            ' completes and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSecurityRolesAsync()
            ' Nothing as userState allows overlapping calls.
            Me.getSecurityRolesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSecurityRolesAsync(ByVal userState As Object)
            ' The delegate is created lazily and reused.
            If (Me.getSecurityRolesOperationCompleted Is Nothing) Then
                Me.getSecurityRolesOperationCompleted = AddressOf Me.OngetSecurityRolesOperationCompleted
            End If
            ' The zero-length array means no parameters. A non-Nothing userState must not match
            ' that of another pending call.
            Me.InvokeAsync("getSecurityRoles", New Object(-1) {}, Me.getSecurityRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSecurityRolesOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to getSecurityRolesCompleted, the result and any error are
            ' lost.
            If (Not (Me.getSecurityRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSecurityRolesCompleted(Me, New getSecurityRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveUser", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveUser(ByVal oDS As System.Data.DataSet) As Byte
            ' The result is a single Byte, not a byte array like the get operations. Its values
            ' have meaning only to the service. The DataSet is sent as XML in the request body.
            Dim results() As Object = Me.Invoke("SaveUser", New Object() {oDS})
            ' Element 0 is the only return value. CType unboxes it to Byte.
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveUser(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveUser, or a failed save is never reported.
            Return Me.BeginInvoke("SaveUser", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveUser(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks until the save finishes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveUserAsync(ByVal oDS As System.Data.DataSet)
            ' The overload with no userState passes Nothing, which is not tracked for uniqueness.
            Me.SaveUserAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveUserAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created on first use.
            If (Me.SaveUserOperationCompleted Is Nothing) Then
                Me.SaveUserOperationCompleted = AddressOf Me.OnSaveUserOperationCompleted
            End If
            ' A non-Nothing userState must differ from that of every SaveUser or other call still
            ' pending on this instance.
            Me.InvokeAsync("SaveUser", New Object() {oDS}, Me.SaveUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveUserOperationCompleted(ByVal arg As Object)
            ' Without a SaveUserCompleted subscriber, a failed save goes unnoticed.
            If (Not (Me.SaveUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveUserCompleted(Me, New SaveUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgency", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgency(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The single key is wrapped in an array, because Invoke always takes an Object array.
            Dim results() As Object = Me.Invoke("getAgency", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgency(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgency.
            Return Me.BeginInvoke("getAgency", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgency(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyAsync(ByVal nAgencyKey As Integer)
            Me.getAgencyAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyOperationCompleted Is Nothing) Then
                Me.getAgencyOperationCompleted = AddressOf Me.OngetAgencyOperationCompleted
            End If
            ' Completion is posted to the caller's synchronization context.
            Me.InvokeAsync("getAgency", New Object() {nAgencyKey}, Me.getAgencyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the agency bytes and any error are discarded.
            If (Not (Me.getAgencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyCompleted(Me, New getAgencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyLocations", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyLocations(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The agency key comes first and the location key second. This order must match the
            ' signature.
            Dim results() As Object = Me.Invoke("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyLocations(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyLocations.
            Return Me.BeginInvoke("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyLocations(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyLocationsAsync(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer)
            Me.getAgencyLocationsAsync(nAgencyKey, nAgencyLocationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyLocationsAsync(ByVal nAgencyKey As Integer, ByVal nAgencyLocationKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyLocationsOperationCompleted Is Nothing) Then
                Me.getAgencyLocationsOperationCompleted = AddressOf Me.OngetAgencyLocationsOperationCompleted
            End If
            ' A non-Nothing userState must be unique among pending calls.
            Me.InvokeAsync("getAgencyLocations", New Object() {nAgencyKey, nAgencyLocationKey}, Me.getAgencyLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyLocationsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are lost.
            If (Not (Me.getAgencyLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyLocationsCompleted(Me, New getAgencyLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyEAPVendorSponsoredPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function getAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order of the two attributes above has no effect. The header is sent here exactly
            ' as for the other operations.
            Dim results() As Object = Me.Invoke("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyEAPVendorSponsoredPrograms.
            Return Me.BeginInvoke("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyEAPVendorSponsoredPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyEAPVendorSponsoredProgramsAsync(ByVal nAgencyKey As Integer)
            Me.getAgencyEAPVendorSponsoredProgramsAsync(nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyEAPVendorSponsoredProgramsAsync(ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted Is Nothing) Then
                Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted = AddressOf Me.OngetAgencyEAPVendorSponsoredProgramsOperationCompleted
            End If
            ' Completion is posted back on the caller's synchronization context.
            Me.InvokeAsync("getAgencyEAPVendorSponsoredPrograms", New Object() {nAgencyKey}, Me.getAgencyEAPVendorSponsoredProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyEAPVendorSponsoredProgramsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are dropped.
            If (Not (Me.getAgencyEAPVendorSponsoredProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyEAPVendorSponsoredProgramsCompleted(Me, New getAgencyEAPVendorSponsoredProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgency", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgency(ByVal oDS As System.Data.DataSet) As Byte
            ' Like SaveUser, this returns one Byte, and the DataSet travels as XML.
            Dim results() As Object = Me.Invoke("SaveAgency", New Object() {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgency(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveAgency, or failures stay hidden.
            Return Me.BeginInvoke("SaveAgency", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgency(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks and rethrows any failure from the save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.SaveAgencyOperationCompleted Is Nothing) Then
                Me.SaveAgencyOperationCompleted = AddressOf Me.OnSaveAgencyOperationCompleted
            End If
            ' A non-Nothing userState must not match that of another pending call.
            Me.InvokeAsync("SaveAgency", New Object() {oDS}, Me.SaveAgencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyOperationCompleted(ByVal arg As Object)
            ' Without a SaveAgencyCompleted subscriber, a failed save is silent.
            If (Not (Me.SaveAgencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyCompleted(Me, New SaveAgencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveAgencyLocations", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function SaveAgencyLocations(ByVal oDS As System.Data.DataSet) As Byte
            ' This returns one Byte, and the whole DataSet is sent in a single request.
            Dim results() As Object = Me.Invoke("SaveAgencyLocations", New Object() {oDS})
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Function BeginSaveAgencyLocations(ByVal oDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndSaveAgencyLocations.
            Return Me.BeginInvoke("SaveAgencyLocations", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSaveAgencyLocations(ByVal asyncResult As System.IAsyncResult) As Byte
            ' This blocks and rethrows any failure from the save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyLocationsAsync(ByVal oDS As System.Data.DataSet)
            Me.SaveAgencyLocationsAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAgencyLocationsAsync(ByVal oDS As System.Data.DataSet, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.SaveAgencyLocationsOperationCompleted Is Nothing) Then
                Me.SaveAgencyLocationsOperationCompleted = AddressOf Me.OnSaveAgencyLocationsOperationCompleted
            End If
            ' A non-Nothing userState must be unique among pending calls.
            Me.InvokeAsync("SaveAgencyLocations", New Object() {oDS}, Me.SaveAgencyLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAgencyLocationsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed save is not reported.
            If (Not (Me.SaveAgencyLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAgencyLocationsCompleted(Me, New SaveAgencyLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyCounties", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyCounties(ByVal sCountyState As String, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string comes before the key here, unlike the other operations. Swapping them
            ' would send the values under the wrong parameter names.
            Dim results() As Object = Me.Invoke("getAgencyCounties", New Object() {sCountyState, nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyCounties(ByVal sCountyState As String, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyCounties.
            Return Me.BeginInvoke("getAgencyCounties", New Object() {sCountyState, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyCounties(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyCountiesAsync(ByVal sCountyState As String, ByVal nAgencyKey As Integer)
            Me.getAgencyCountiesAsync(sCountyState, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyCountiesAsync(ByVal sCountyState As String, ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyCountiesOperationCompleted Is Nothing) Then
                Me.getAgencyCountiesOperationCompleted = AddressOf Me.OngetAgencyCountiesOperationCompleted
            End If
            ' Completion is posted to the caller's synchronization context.
            Me.InvokeAsync("getAgencyCounties", New Object() {sCountyState, nAgencyKey}, Me.getAgencyCountiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAgencyCountiesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the counties payload and any error are lost.
            If (Not (Me.getAgencyCountiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAgencyCountiesCompleted(Me, New getAgencyCountiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/getAgencyActions", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAgencyActions(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both flags are sent in signature order after the key. Swapping bJustAgency and
            ' bJustActive would not be caught at compile time, since both are Boolean.
            Dim results() As Object = Me.Invoke("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetAgencyActions(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This must be paired with EndgetAgencyActions.
            Return Me.BeginInvoke("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetAgencyActions(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' This blocks and rethrows any failure of the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAgencyActionsAsync(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean)
            Me.getAgencyActionsAsync(nActionKey, bJustAgency, bJustActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAgencyActionsAsync(ByVal nActionKey As Integer, ByVal bJustAgency As Boolean, ByVal bJustActive As Boolean, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.getAgencyActionsOperationCompleted Is Nothing) Then
                Me.getAgencyActionsOperationCompleted = AddressOf Me.OngetAgencyActionsOperationCompleted
            End If
            ' A non-Nothing userState must differ from that of every pending call on this
            ' instance.
            Me.InvokeAsync("getAgencyActions", New Object() {nActionKey, bJustAgency, bJustActive}, Me.getAgencyActionsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
