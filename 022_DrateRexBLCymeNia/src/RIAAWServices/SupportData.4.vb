Option Strict On
Option Explicit On


Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub UnsubscribeFromNotificationsAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            ' The check is not locked, so two threads making the first call together may each
            ' create a delegate. Both target the same method, so either one serves.
            If (Me.UnsubscribeFromNotificationsOperationCompleted Is Nothing) Then
                Me.UnsubscribeFromNotificationsOperationCompleted = AddressOf Me.OnUnsubscribeFromNotificationsOperationCompleted
            End If
            ' Completion is posted through the synchronization context that was current when
            ' InvokeAsync ran, so a call started on a UI thread raises its event on that thread. A
            ' non-Nothing userState identifies the call and must not be reused while an earlier
            ' call with it is still pending.
            Me.InvokeAsync("UnsubscribeFromNotifications", New Object() {ApplicationKey}, Me.UnsubscribeFromNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnsubscribeFromNotificationsOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. In that case no
            ' event args are built, and the outcome of the call, including any error, is dropped.
            ' A handler attached after the call completes never sees it.
            If (Not (Me.UnsubscribeFromNotificationsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for calls started there. Any other argument would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns no value, so only the error, the cancel flag and the user
                ' state are passed on. Results is not forwarded.
                RaiseEvent UnsubscribeFromNotificationsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/FamilyDevelopmentSupportingData", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FamilyDevelopmentSupportingData() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array: an upper bound of -1 gives no elements,
            ' which matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("FamilyDevelopmentSupportingData", New Object(-1) {})
            ' The single return value is results(0). The XmlElement attribute declares it
            ' base64Binary, so the serializer decodes it to bytes before this cast, and callers
            ' receive raw bytes rather than base64 text.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginFamilyDevelopmentSupportingData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. The result is read by passing the returned IAsyncResult to
            ' EndFamilyDevelopmentSupportingData, either in the callback or after waiting on it.
            Return Me.BeginInvoke("FamilyDevelopmentSupportingData", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFamilyDevelopmentSupportingData(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Blocks until the call finishes if it has not yet. A SOAP fault or transport error is
            ' thrown here rather than from Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FamilyDevelopmentSupportingDataAsync()
            ' Passes Nothing as userState, so calls started through this overload cannot be told
            ' apart by UserState in the completed event.
            Me.FamilyDevelopmentSupportingDataAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FamilyDevelopmentSupportingDataAsync(ByVal userState As Object)
            If (Me.FamilyDevelopmentSupportingDataOperationCompleted Is Nothing) Then
                Me.FamilyDevelopmentSupportingDataOperationCompleted = AddressOf Me.OnFamilyDevelopmentSupportingDataOperationCompleted
            End If
            Me.InvokeAsync("FamilyDevelopmentSupportingData", New Object(-1) {}, Me.FamilyDevelopmentSupportingDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnFamilyDevelopmentSupportingDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.FamilyDevelopmentSupportingDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed args, which pick out the return
                ' value. Handlers should check Error and Cancelled before reading the result.
                RaiseEvent FamilyDevelopmentSupportingDataCompleted(Me, New FamilyDevelopmentSupportingDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteFDActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteFDActionPlan(ByVal FDAssessmentPlanKey As Integer)
            ' The string passed to Invoke must equal the name of this method. The proxy finds the
            ' SOAP action, the request and response namespaces and the header binding on the
            ' method with that name, so renaming the method without changing the string breaks the
            ' call.
            Me.Invoke("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteFDActionPlan(ByVal FDAssessmentPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin, End and the Async overloads pass the name of the synchronous method. Its
            ' SoapDocumentMethod and SoapHeader attributes therefore also govern these variants,
            ' which carry no attributes of their own.
            Return Me.BeginInvoke("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteFDActionPlan(ByVal asyncResult As System.IAsyncResult)
            ' Must receive the IAsyncResult returned by BeginDeleteFDActionPlan. Errors from the
            ' delete surface here, since the operation has no result to carry them.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDActionPlanAsync(ByVal FDAssessmentPlanKey As Integer)
            Me.DeleteFDActionPlanAsync(FDAssessmentPlanKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDActionPlanAsync(ByVal FDAssessmentPlanKey As Integer, ByVal userState As Object)
            If (Me.DeleteFDActionPlanOperationCompleted Is Nothing) Then
                Me.DeleteFDActionPlanOperationCompleted = AddressOf Me.OnDeleteFDActionPlanOperationCompleted
            End If
            Me.InvokeAsync("DeleteFDActionPlan", New Object() {FDAssessmentPlanKey}, Me.DeleteFDActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFDActionPlanOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFDActionPlanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFDActionPlanCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteFDMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer)
            ' The SoapHeader attribute binds by member name: the header is read from the member of
            ' this class called RIAACredentialsValue. Renaming that member means changing every
            ' attribute that names it. The order of the two attributes in the list has no effect.
            Me.Invoke("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteFDMatrixAssessment(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer)
            Me.DeleteFDMatrixAssessmentAsync(FDMatrixAssessmentKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal userState As Object)
            If (Me.DeleteFDMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.DeleteFDMatrixAssessmentOperationCompleted = AddressOf Me.OnDeleteFDMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("DeleteFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, Me.DeleteFDMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFDMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFDMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFDMatrixAssessmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/UpdateMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function UpdateMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer) As Integer
            ' Values are serialized in array order against the parameters of this method, so the
            ' array must follow the signature exactly. Seven of the ten values are Integer, so
            ' swapping two keys here still compiles but sends each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey})
            ' results(0) holds the single Integer returned by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same ten values in the same order as UpdateMatrixAssessment. A change to the
            ' parameter list must be made in all three arrays built for this operation and in the
            ' forwarding overload.
            Return Me.BeginInvoke("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateMatrixAssessment(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer)
            ' Forwards with userState Nothing. Argument order must match the full overload,
            ' because the compiler cannot catch a swap between parameters of the same type.
            Me.UpdateMatrixAssessmentAsync(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer, ByVal userState As Object)
            If (Me.UpdateMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.UpdateMatrixAssessmentOperationCompleted = AddressOf Me.OnUpdateMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("UpdateMatrixAssessment", New Object() {FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey}, Me.UpdateMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the delete operations, this one has a result, so the typed
                ' UpdateMatrixAssessmentCompletedEventArgs receives the Results array.
                RaiseEvent UpdateMatrixAssessmentCompleted(Me, New UpdateMatrixAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetFDMatrixAssessment", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The key is sent as the only parameter. The reply arrives as base64Binary and is
            ' returned as a byte array whose layout the service defines.
            Dim results() As Object = Me.Invoke("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFDMatrixAssessment(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer)
            Me.GetFDMatrixAssessmentAsync(FDMatrixAssessmentKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFDMatrixAssessmentAsync(ByVal FDMatrixAssessmentKey As Integer, ByVal userState As Object)
            If (Me.GetFDMatrixAssessmentOperationCompleted Is Nothing) Then
                Me.GetFDMatrixAssessmentOperationCompleted = AddressOf Me.OnGetFDMatrixAssessmentOperationCompleted
            End If
            Me.InvokeAsync("GetFDMatrixAssessment", New Object() {FDMatrixAssessmentKey}, Me.GetFDMatrixAssessmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFDMatrixAssessmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFDMatrixAssessmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the full Results array. The byte array sits at index 0,
                ' as in the synchronous form.
                RaiseEvent GetFDMatrixAssessmentCompleted(Me, New GetFDMatrixAssessmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetMatrixAssessmentList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMatrixAssessmentList(ByVal ApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes ApplicationKey, not an assessment key, so it returns data for one application
            ' rather than one assessment.
            Dim results() As Object = Me.Invoke("GetMatrixAssessmentList", New Object() {ApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetMatrixAssessmentList(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMatrixAssessmentList", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMatrixAssessmentList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMatrixAssessmentListAsync(ByVal ApplicationKey As Integer)
            Me.GetMatrixAssessmentListAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMatrixAssessmentListAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.GetMatrixAssessmentListOperationCompleted Is Nothing) Then
                Me.GetMatrixAssessmentListOperationCompleted = AddressOf Me.OnGetMatrixAssessmentListOperationCompleted
            End If
            Me.InvokeAsync("GetMatrixAssessmentList", New Object() {ApplicationKey}, Me.GetMatrixAssessmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMatrixAssessmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMatrixAssessmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMatrixAssessmentListCompleted(Me, New GetMatrixAssessmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetActionPlanList(ByVal ApplicationKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Also keyed by ApplicationKey. The reply is the same base64Binary byte array form as
            ' the other list call.
            Dim results() As Object = Me.Invoke("GetActionPlanList", New Object() {ApplicationKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetActionPlanList(ByVal ApplicationKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanList", New Object() {ApplicationKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetActionPlanList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetActionPlanListAsync(ByVal ApplicationKey As Integer)
            Me.GetActionPlanListAsync(ApplicationKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetActionPlanListAsync(ByVal ApplicationKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanListOperationCompleted Is Nothing) Then
                Me.GetActionPlanListOperationCompleted = AddressOf Me.OnGetActionPlanListOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanList", New Object() {ApplicationKey}, Me.GetActionPlanListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanListCompleted(Me, New GetActionPlanListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteActionPlanNotes(ByVal FDActionPlanNoteKey As Integer)
            ' The key names a single note. The call returns nothing, so success is shown only by
            ' the absence of an exception.
            Me.Invoke("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteActionPlanNotes(ByVal FDActionPlanNoteKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteActionPlanNotes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanNotesAsync(ByVal FDActionPlanNoteKey As Integer)
            Me.DeleteActionPlanNotesAsync(FDActionPlanNoteKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanNotesAsync(ByVal FDActionPlanNoteKey As Integer, ByVal userState As Object)
            If (Me.DeleteActionPlanNotesOperationCompleted Is Nothing) Then
                Me.DeleteActionPlanNotesOperationCompleted = AddressOf Me.OnDeleteActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("DeleteActionPlanNotes", New Object() {FDActionPlanNoteKey}, Me.DeleteActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteActionPlanNotesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/DeleteActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub DeleteActionPlanGoals(ByVal FDActionPlanGoalKey As Integer)
            ' The key names a single goal. As with the note delete, a failure is reported only as
            ' an exception, from Invoke here or from EndDeleteActionPlanGoals.
            Me.Invoke("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteActionPlanGoals(ByVal FDActionPlanGoalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteActionPlanGoals(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanGoalsAsync(ByVal FDActionPlanGoalKey As Integer)
            Me.DeleteActionPlanGoalsAsync(FDActionPlanGoalKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteActionPlanGoalsAsync(ByVal FDActionPlanGoalKey As Integer, ByVal userState As Object)
            If (Me.DeleteActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.DeleteActionPlanGoalsOperationCompleted = AddressOf Me.OnDeleteActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("DeleteActionPlanGoals", New Object() {FDActionPlanGoalKey}, Me.DeleteActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteActionPlanGoalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveActionPlan(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer) As Integer
            ' The eight values must stay in signature order. Most are Integer, so a swap between
            ' the three numbering values or the two threshold values would still compile and would
            ' be sent under the wrong element names. This call blocks the calling thread until the
            ' service replies or the proxy's Timeout expires.
            Dim results() As Object = Me.Invoke("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber})
            ' The service's Integer result is the single element of results.
            Return CType(results(0),Integer)
        End Function
        
    End Class
    
End Namespace
