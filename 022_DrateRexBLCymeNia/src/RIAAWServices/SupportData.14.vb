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
        ''' Runs on the synchronization context captured when the event-based call started, so a
        ''' call begun on a UI thread completes there. A failed or cancelled call still arrives
        ''' here, with Error or Cancelled set.
        ''' </summary>
        Private Sub OnGetRIAALicenseDataOperationCompleted(ByVal arg As Object)
            ' GetRIAALicenseDataCompletedEvent is the backing delegate that VB creates for the
            ' event. With no subscriber, the completion is dropped and no event args are built.
            If (Not (Me.GetRIAALicenseDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRIAALicenseDataCompleted(Me, New GetRIAALicenseDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SaveTransmittalClaimUpdates", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTransmittalClaimUpdates(ByVal oDS As DataSet)
            ' The first argument must match this method's name exactly, because the base class
            ' finds the SOAP attributes and parameter list under that name. Renaming one without
            ' the other breaks the call. The array must list arguments in declared order. A server
            ' fault is thrown here as an exception, and the empty result array is ignored because
            ' the operation returns nothing.
            Me.Invoke("SaveTransmittalClaimUpdates", New Object() {oDS})
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveTransmittalClaimUpdates(ByVal oDS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each Begin call must be paired with the matching End call, which is passed the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("SaveTransmittalClaimUpdates", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveTransmittalClaimUpdates(ByVal asyncResult As System.IAsyncResult)
            ' Errors from the exchange are rethrown here, not when the call began.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTransmittalClaimUpdatesAsync(ByVal oDS As DataSet)
            ' Passes Nothing as userState, so this call cannot be singled out later by
            ' CancelAsync.
            Me.SaveTransmittalClaimUpdatesAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTransmittalClaimUpdatesAsync(ByVal oDS As DataSet, ByVal userState As Object)
            ' The completion delegate is bound on first use and then kept for every later call.
            If (Me.SaveTransmittalClaimUpdatesOperationCompleted Is Nothing) Then
                Me.SaveTransmittalClaimUpdatesOperationCompleted = AddressOf Me.OnSaveTransmittalClaimUpdatesOperationCompleted
            End If
            ' A non-Nothing userState must be unique among calls still pending on this instance,
            ' since it is the key CancelAsync uses. Reusing one while its call is outstanding
            ' throws.
            Me.InvokeAsync("SaveTransmittalClaimUpdates", New Object() {oDS}, Me.SaveTransmittalClaimUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveTransmittalClaimUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveTransmittalClaimUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation has no return value, so plain AsyncCompletedEventArgs is enough.
                ' Handlers should check Error before treating the update as stored.
                RaiseEvent SaveTransmittalClaimUpdatesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/RetractTransmittal", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RetractTransmittal(ByVal TransmittalKey As Integer)
            ' The key is sent as is with no range check, so zero or negative keys reach the
            ' service unchanged.
            Me.Invoke("RetractTransmittal", New Object() {TransmittalKey})
        End Sub
        
        '''<remarks/>
        Public Function BeginRetractTransmittal(ByVal TransmittalKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RetractTransmittal", New Object() {TransmittalKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRetractTransmittal(ByVal asyncResult As System.IAsyncResult)
            ' Rethrows any failure of the retraction, so an End call that returns normally means
            ' the service reported no fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetractTransmittalAsync(ByVal TransmittalKey As Integer)
            Me.RetractTransmittalAsync(TransmittalKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetractTransmittalAsync(ByVal TransmittalKey As Integer, ByVal userState As Object)
            If (Me.RetractTransmittalOperationCompleted Is Nothing) Then
                Me.RetractTransmittalOperationCompleted = AddressOf Me.OnRetractTransmittalOperationCompleted
            End If
            ' Same uniqueness rule for userState as for the other event-based calls on this
            ' instance.
            Me.InvokeAsync("RetractTransmittal", New Object() {TransmittalKey}, Me.RetractTransmittalOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetractTransmittalOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetractTransmittalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised even when the call failed, so Error must be checked before assuming the
                ' transmittal was retracted.
                RaiseEvent RetractTransmittalCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetQualifiedClaimsList", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQualifiedClaimsList(ByVal oDS As DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' results(0) holds the deserialized return element. The array has a single entry
            ' because the method returns one value.
            Dim results() As Object = Me.Invoke("GetQualifiedClaimsList", New Object() {oDS})
            ' The bytes arrive already base64-decoded and are returned uninterpreted. If
            ' results(0) is Nothing, CType yields Nothing instead of throwing, so callers must
            ' test for Nothing before reading.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetQualifiedClaimsList(ByVal oDS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetQualifiedClaimsList", New Object() {oDS}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetQualifiedClaimsList(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Nothing handling as the blocking call; the bytes are passed through unread.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQualifiedClaimsListAsync(ByVal oDS As DataSet)
            Me.GetQualifiedClaimsListAsync(oDS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQualifiedClaimsListAsync(ByVal oDS As DataSet, ByVal userState As Object)
            If (Me.GetQualifiedClaimsListOperationCompleted Is Nothing) Then
                Me.GetQualifiedClaimsListOperationCompleted = AddressOf Me.OnGetQualifiedClaimsListOperationCompleted
            End If
            Me.InvokeAsync("GetQualifiedClaimsList", New Object() {oDS}, Me.GetQualifiedClaimsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQualifiedClaimsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQualifiedClaimsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array and read the byte value from it.
                RaiseEvent GetQualifiedClaimsListCompleted(Me, New GetQualifiedClaimsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/ChkBatchClaimID", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChkBatchClaimID(ByVal BatchClaimID As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' An empty BatchClaimID is passed through unchanged, with no check on this side.
            Dim results() As Object = Me.Invoke("ChkBatchClaimID", New Object() {BatchClaimID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginChkBatchClaimID(ByVal BatchClaimID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChkBatchClaimID", New Object() {BatchClaimID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndChkBatchClaimID(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form, so a Nothing result reaches the caller as
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChkBatchClaimIDAsync(ByVal BatchClaimID As String)
            Me.ChkBatchClaimIDAsync(BatchClaimID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChkBatchClaimIDAsync(ByVal BatchClaimID As String, ByVal userState As Object)
            If (Me.ChkBatchClaimIDOperationCompleted Is Nothing) Then
                Me.ChkBatchClaimIDOperationCompleted = AddressOf Me.OnChkBatchClaimIDOperationCompleted
            End If
            Me.InvokeAsync("ChkBatchClaimID", New Object() {BatchClaimID}, Me.ChkBatchClaimIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnChkBatchClaimIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChkBatchClaimIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before the result is used, because the event
                ' fires on every outcome.
                RaiseEvent ChkBatchClaimIDCompleted(Me, New ChkBatchClaimIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/ChkPreviousParticipationVendorSponsoredProgram", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ApplicationID is sent as a plain Integer, and any value, including zero, goes to the
            ' service unchanged.
            Dim results() As Object = Me.Invoke("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndChkPreviousParticipationVendorSponsoredProgram(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is returned as raw bytes and is not interpreted here.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChkPreviousParticipationVendorSponsoredProgramAsync(ByVal ApplicationID As Integer)
            Me.ChkPreviousParticipationVendorSponsoredProgramAsync(ApplicationID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChkPreviousParticipationVendorSponsoredProgramAsync(ByVal ApplicationID As Integer, ByVal userState As Object)
            If (Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted Is Nothing) Then
                Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted = AddressOf Me.OnChkPreviousParticipationVendorSponsoredProgramOperationCompleted
            End If
            Me.InvokeAsync("ChkPreviousParticipationVendorSponsoredProgram", New Object() {ApplicationID}, Me.ChkPreviousParticipationVendorSponsoredProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnChkPreviousParticipationVendorSponsoredProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChkPreviousParticipationVendorSponsoredProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike, with the outcome carried in
                ' the args.
                RaiseEvent ChkPreviousParticipationVendorSponsoredProgramCompleted(Me, New ChkPreviousParticipationVendorSponsoredProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/CreateBatchClaims", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function CreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal) As Double()
            ' TtlAllocatedAmt is sent as xs:decimal, so it leaves unrounded. The reply is
            ' Double(), which cannot hold most cent values exactly; for example, 0.1 is stored as
            ' 0.1000000000000000055. Nothing here compares TtlClaims with the rows in oDS.
            Dim results() As Object = Me.Invoke("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt})
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Function BeginCreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Arguments are listed in the same order as in the blocking call, because the base
            ' class maps them by position.
            Return Me.BeginInvoke("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCreateBatchClaims(ByVal asyncResult As System.IAsyncResult) As Double()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing reply stays Nothing here as well.
            Return CType(results(0),Double())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateBatchClaimsAsync(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal)
            Me.CreateBatchClaimsAsync(oDS, TtlClaims, TtlAllocatedAmt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateBatchClaimsAsync(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal, ByVal userState As Object)
            If (Me.CreateBatchClaimsOperationCompleted Is Nothing) Then
                Me.CreateBatchClaimsOperationCompleted = AddressOf Me.OnCreateBatchClaimsOperationCompleted
            End If
            ' The three values are captured at call time. Changes made to oDS before the request
            ' is serialized may still be sent, because the array holds the same DataSet reference.
            Me.InvokeAsync("CreateBatchClaims", New Object() {oDS, TtlClaims, TtlAllocatedAmt}, Me.CreateBatchClaimsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateBatchClaimsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateBatchClaimsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is read through the typed args, which must be checked for Error first.
                RaiseEvent CreateBatchClaimsCompleted(Me, New CreateBatchClaimsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetBatchClaimsByBatchId", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBatchClaimsByBatchId(ByVal BatchClaimID As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' BatchClaimID is sent as given, and empty or unknown IDs are left for the service to
            ' handle.
            Dim results() As Object = Me.Invoke("GetBatchClaimsByBatchId", New Object() {BatchClaimID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetBatchClaimsByBatchId(ByVal BatchClaimID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBatchClaimsByBatchId", New Object() {BatchClaimID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBatchClaimsByBatchId(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The bytes are passed through unread, and Nothing when absent.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBatchClaimsByBatchIdAsync(ByVal BatchClaimID As String)
            Me.GetBatchClaimsByBatchIdAsync(BatchClaimID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBatchClaimsByBatchIdAsync(ByVal BatchClaimID As String, ByVal userState As Object)
            If (Me.GetBatchClaimsByBatchIdOperationCompleted Is Nothing) Then
                Me.GetBatchClaimsByBatchIdOperationCompleted = AddressOf Me.OnGetBatchClaimsByBatchIdOperationCompleted
            End If
            Me.InvokeAsync("GetBatchClaimsByBatchId", New Object() {BatchClaimID}, Me.GetBatchClaimsByBatchIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBatchClaimsByBatchIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBatchClaimsByBatchIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBatchClaimsByBatchIdCompleted(Me, New GetBatchClaimsByBatchIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/GetVendorSponsoredPrograms", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue")>  _
        Public Function GetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' EAPVendorKey and ProgramYear go in that order, with no range check on ProgramYear.
            Dim results() As Object = Me.Invoke("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginGetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVendorSponsoredPrograms(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVendorSponsoredProgramsAsync(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer)
            Me.GetVendorSponsoredProgramsAsync(EAPVendorKey, ProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVendorSponsoredProgramsAsync(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer, ByVal userState As Object)
            If (Me.GetVendorSponsoredProgramsOperationCompleted Is Nothing) Then
                Me.GetVendorSponsoredProgramsOperationCompleted = AddressOf Me.OnGetVendorSponsoredProgramsOperationCompleted
            End If
            ' Same userState rule as the other event-based calls on this instance.
            Me.InvokeAsync("GetVendorSponsoredPrograms", New Object() {EAPVendorKey, ProgramYear}, Me.GetVendorSponsoredProgramsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorSponsoredProgramsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVendorSponsoredProgramsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVendorSponsoredProgramsCompleted(Me, New GetVendorSponsoredProgramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SendAMessage", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String) As Boolean
            ' dteSent and dteExpire are serialized as xs:dateTime, and the output depends on each
            ' Date's Kind. Nothing here checks that dteExpire falls after dteSent.
            Dim results() As Object = Me.Invoke("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText})
            ' CType of Nothing to Boolean gives False, so a missing result reads the same as a
            ' False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All six arguments go in declared order, and the Date values are serialized as in the
            ' blocking form.
            Return Me.BeginInvoke("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendAMessage(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, a missing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendAMessageAsync(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String)
            Me.SendAMessageAsync(ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendAMessageAsync(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String, ByVal userState As Object)
            If (Me.SendAMessageOperationCompleted Is Nothing) Then
                Me.SendAMessageOperationCompleted = AddressOf Me.OnSendAMessageOperationCompleted
            End If
            Me.InvokeAsync("SendAMessage", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, Me.SendAMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendAMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendAMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is read through the typed args after Error has been checked.
                RaiseEvent SendAMessageCompleted(Me, New SendAMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("RIAACredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/SupportData/SendAMessage2", RequestNamespace:="http://tempuri.org/RIAAWService/SupportData", ResponseNamespace:="http://tempuri.org/RIAAWService/SupportData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendAMessage2(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String) As Boolean
            ' Both dates travel as strings exactly as given, with no parsing or format check on
            ' this side. The service decides how to read them.
            Dim results() As Object = Me.Invoke("SendAMessage2", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginSendAMessage2(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendAMessage2", New Object() {ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendAMessage2(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean reply is converted the same way as in SendAMessage.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendAMessage2Async(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As String, ByVal dteExpire As String, ByVal Subject As String, ByVal MessageText As String)
            ' Passes Nothing as userState, so this call cannot be cancelled individually.
            Me.SendAMessage2Async(ToAgencyKey, FromUserKey, dteSent, dteExpire, Subject, MessageText, Nothing)
        End Sub
        
    End Class
    
End Namespace
