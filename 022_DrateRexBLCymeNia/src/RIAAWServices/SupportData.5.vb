Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAWServices
    
    Partial Public Class SupportData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The callback runs when the call finishes. asyncState is handed back as
        ''' IAsyncResult.AsyncState. End the call with EndSaveActionPlan to get the Integer result
        ''' or the call's exception.
        ''' </summary>
        Public Function BeginSaveActionPlan(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match a method of this class that carries the SOAP method
            ' attribute. That method's parameters and attributes decide how this array is
            ' serialized. Keep the array in the same order as those parameters.
            Return Me.BeginInvoke("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber}, callback, asyncState)
        End Function
        
        Public Function EndSaveActionPlan(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke throws the exception raised by the call, so a failed save surfaces here
            ' rather than in BeginSaveActionPlan.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Calls started through it cannot be told apart
        ''' in the completed event.
        ''' </summary>
        Public Overloads Sub SaveActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer)
            Me.SaveActionPlanAsync(FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal ApplicationKey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later
            ' SaveActionPlanAsync call on this instance. Concurrent calls are told apart only by
            ' userState.
            If (Me.SaveActionPlanOperationCompleted Is Nothing) Then
                Me.SaveActionPlanOperationCompleted = AddressOf Me.OnSaveActionPlanOperationCompleted
            End If
            ' The completed event is raised through the synchronization context captured here.
            ' Started on a UI thread, the handler runs on that thread.
            Me.InvokeAsync("SaveActionPlan", New Object() {FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber}, Me.SaveActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanOperationCompleted(ByVal arg As Object)
            ' SaveActionPlanCompletedEvent is the backing field Visual Basic creates for the
            ' SaveActionPlanCompleted event. It is Nothing when no handler is attached. In that
            ' case the result and any error of the call are dropped, and nothing reports a
            ' failure.
            If (Not (Me.SaveActionPlanCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for every completion routed here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveActionPlanCompleted(Me, New SaveActionPlanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Wrapped literal style, each parameter travels as a child element named after the
        ''' parameter. Renaming a parameter changes the element name on the wire, and the service
        ''' will then no longer match it. The action URI and namespaces must stay equal to the ones
        ''' the service declares.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
            ' The array is serialized against this method's parameter list. Its order must stay
            ' identical to the parameter order above, or values land in the wrong elements without
            ' any error.
            Me.Invoke("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey})
        End Sub
        
        Public Function BeginSaveActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, but EndSaveActionPlanGoals must still be called. It
        ''' is the only place a failure of the asynchronous call is thrown.
        ''' </summary>
        Public Sub EndSaveActionPlanGoals(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
            Me.SaveActionPlanGoalsAsync(FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer, ByVal userState As Object)
            If (Me.SaveActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.SaveActionPlanGoalsOperationCompleted = AddressOf Me.OnSaveActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("SaveActionPlanGoals", New Object() {FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey}, Me.SaveActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveActionPlanGoals returns no value, so plain AsyncCompletedEventArgs is
                ' enough. Handlers can only see Error, Cancelled and UserState.
                RaiseEvent SaveActionPlanGoalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer)
            ' NoteDate is a Date value type, so a value is always sent. Nothing becomes
            ' Date.MinValue.
            Me.Invoke("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey})
        End Sub
        
        Public Function BeginSaveActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, but this call is still needed. It is the only way to
        ''' observe an error from BeginSaveActionPlanNotes.
        ''' </summary>
        Public Sub EndSaveActionPlanNotes(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SaveActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer)
            Me.SaveActionPlanNotesAsync(FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey, Nothing)
        End Sub
        
        Public Overloads Sub SaveActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal FDActionPlanNoteKey As Integer, ByVal Narrative As String, ByVal UserKey As Integer, ByVal userState As Object)
            If (Me.SaveActionPlanNotesOperationCompleted Is Nothing) Then
                Me.SaveActionPlanNotesOperationCompleted = AddressOf Me.OnSaveActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("SaveActionPlanNotes", New Object() {FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey}, Me.SaveActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveActionPlanNotes returns no value, so handlers get only Error, Cancelled and
                ' UserState.
                RaiseEvent SaveActionPlanNotesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlan", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlan(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlan", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlan(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlan", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginGetActionPlan on this same instance. A
        ''' result from another operation would be read with the wrong return layout.
        ''' </summary>
        Public Function EndGetActionPlan(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as UserState in GetActionPlanCompletedEventArgs. Give
        ''' each outstanding call its own object when several run at once.
        ''' </summary>
        Public Overloads Sub GetActionPlanAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanOperationCompleted Is Nothing) Then
                Me.GetActionPlanOperationCompleted = AddressOf Me.OnGetActionPlanOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlan", New Object() {FDActionPlanKey}, Me.GetActionPlanOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanCompleted(Me, New GetActionPlanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanNotes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlanNotes(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlanNotes", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanNotes", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        Public Function EndGetActionPlanNotes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanNotesAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanNotesAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate check below makes the first call create the completion handler. Later calls
        ''' reuse it, so attaching GetActionPlanNotesCompleted at any time before completion is
        ''' enough.
        ''' </summary>
        Public Overloads Sub GetActionPlanNotesAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanNotesOperationCompleted Is Nothing) Then
                Me.GetActionPlanNotesOperationCompleted = AddressOf Me.OnGetActionPlanNotesOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanNotes", New Object() {FDActionPlanKey}, Me.GetActionPlanNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanNotesCompleted(Me, New GetActionPlanNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetActionPlanGoals", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActionPlanGoals(ByVal FDActionPlanKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetActionPlanGoals", New Object() {FDActionPlanKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetActionPlanGoals", New Object() {FDActionPlanKey}, callback, asyncState)
        End Function
        
        Public Function EndGetActionPlanGoals(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer)
            Me.GetActionPlanGoalsAsync(FDActionPlanKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Goals are returned as bytes like the plan and notes. Each of the three needs its own
        ''' call with the same FDActionPlanKey.
        ''' </summary>
        Public Overloads Sub GetActionPlanGoalsAsync(ByVal FDActionPlanKey As Integer, ByVal userState As Object)
            If (Me.GetActionPlanGoalsOperationCompleted Is Nothing) Then
                Me.GetActionPlanGoalsOperationCompleted = AddressOf Me.OnGetActionPlanGoalsOperationCompleted
            End If
            Me.InvokeAsync("GetActionPlanGoals", New Object() {FDActionPlanKey}, Me.GetActionPlanGoalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActionPlanGoalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActionPlanGoalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActionPlanGoalsCompleted(Me, New GetActionPlanGoalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute order differs from the other methods, but it has no effect. Both
        ''' attributes apply the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetDocumentTypes() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} is a zero-length array. The upper bound of -1 means no elements,
            ' which matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("GetDocumentTypes", New Object(-1) {})
            ' results(0) holds the single return value. An operation with output parameters adds
            ' further entries after it, in parameter order.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentTypes", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentTypesAsync()
            Me.GetDocumentTypesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentTypesAsync(ByVal userState As Object)
            If (Me.GetDocumentTypesOperationCompleted Is Nothing) Then
                Me.GetDocumentTypesOperationCompleted = AddressOf Me.OnGetDocumentTypesOperationCompleted
            End If
            Me.InvokeAsync("GetDocumentTypes", New Object(-1) {}, Me.GetDocumentTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentTypesCompleted(Me, New GetDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveDocumentTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Sub SaveDocumentTypes(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef bDeletedData() As Byte)
            ' The service sends both arrays back. The caller's variables are overwritten with the
            ' returned values, results(0) for bData and results(1) for bDeletedData. This follows
            ' the order in which the two arrays were placed in the request. A caller that still
            ' needs the arrays it sent must keep its own references before calling.
            Dim results() As Object = Me.Invoke("SaveDocumentTypes", New Object() {bData, bDeletedData})
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        Public Function BeginSaveDocumentTypes(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveDocumentTypes", New Object() {bData, bDeletedData}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned arrays come back only through these ByRef parameters. The arrays passed to
        ''' BeginSaveDocumentTypes are ByVal and are not replaced. Pass the IAsyncResult from the
        ''' matching BeginSaveDocumentTypes on this same instance.
        ''' </summary>
        Public Sub EndSaveDocumentTypes(ByVal asyncResult As System.IAsyncResult, ByRef bData() As Byte, ByRef bDeletedData() As Byte)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bData = CType(results(0),Byte())
            bDeletedData = CType(results(1),Byte())
        End Sub
        
        Public Overloads Sub SaveDocumentTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte)
            Me.SaveDocumentTypesAsync(bData, bDeletedData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other Async methods, the completion delegate is created once and reused, so
        ''' concurrent calls share it and are told apart only by userState.
        ''' </summary>
        Public Overloads Sub SaveDocumentTypesAsync(ByVal bData() As Byte, ByVal bDeletedData() As Byte, ByVal userState As Object)
            If (Me.SaveDocumentTypesOperationCompleted Is Nothing) Then
                Me.SaveDocumentTypesOperationCompleted = AddressOf Me.OnSaveDocumentTypesOperationCompleted
            End If
            ' The arrays passed here are not replaced. The values the service returns reach the
            ' caller only through SaveDocumentTypesCompletedEventArgs, and only when a handler is
            ' attached.
            Me.InvokeAsync("SaveDocumentTypes", New Object() {bData, bDeletedData}, Me.SaveDocumentTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDocumentTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDocumentTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDocumentTypesCompleted(Me, New SaveDocumentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/CopyDocumentType", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function CopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String) As Integer
            Dim results() As Object = Me.Invoke("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName})
            ' The Integer returned here comes from the service. This class does not check its
            ' value before returning it.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' DocumentTypeName travels as a String element. Its length and uniqueness rules are
        ''' enforced by the service, not here.
        ''' </summary>
        Public Function BeginCopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName}, callback, asyncState)
        End Function
        
        Public Function EndCopyDocumentType(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CopyDocumentTypeAsync(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String)
            Me.CopyDocumentTypeAsync(DocumentTypeKey, DocumentTypeName, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back as UserState in CopyDocumentTypeCompletedEventArgs. It is the only
        ''' way to match a completion to the copy that started it.
        ''' </summary>
        Public Overloads Sub CopyDocumentTypeAsync(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String, ByVal userState As Object)
            If (Me.CopyDocumentTypeOperationCompleted Is Nothing) Then
                Me.CopyDocumentTypeOperationCompleted = AddressOf Me.OnCopyDocumentTypeOperationCompleted
            End If
            Me.InvokeAsync("CopyDocumentType", New Object() {DocumentTypeKey, DocumentTypeName}, Me.CopyDocumentTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no handler attached to CopyDocumentTypeCompleted, the key returned by the copy and
        ''' any error are dropped.
        ''' </summary>
        Private Sub OnCopyDocumentTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CopyDocumentTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CopyDocumentTypeCompleted(Me, New CopyDocumentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetDocumentTypeEntityTypes", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey})
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey}, callback, asyncState)
        End Function
        
        Public Function EndGetDocumentTypeEntityTypes(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetDocumentTypeEntityTypesAsync(ByVal DocumentTypeKey As Integer)
            Me.GetDocumentTypeEntityTypesAsync(DocumentTypeKey, Nothing)
        End Sub
        
        Public Overloads Sub GetDocumentTypeEntityTypesAsync(ByVal DocumentTypeKey As Integer, ByVal userState As Object)
            If (Me.GetDocumentTypeEntityTypesOperationCompleted Is Nothing) Then
                Me.GetDocumentTypeEntityTypesOperationCompleted = AddressOf Me.OnGetDocumentTypeEntityTypesOperationCompleted
            End If
            ' DocumentTypeKey is sent as is. No check is made here that it refers to an existing
            ' document type.
            Me.InvokeAsync("GetDocumentTypeEntityTypes", New Object() {DocumentTypeKey}, Me.GetDocumentTypeEntityTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentTypeEntityTypesOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the entity types and any error returned by the service
            ' are dropped.
            If (Not (Me.GetDocumentTypeEntityTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentTypeEntityTypesCompleted(Me, New GetDocumentTypeEntityTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
