Option Strict On
Option Explicit On


Namespace EVDELINReports
    
    Partial Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one cached completion delegate. Its Async method creates it on first
        ''' use, and every later call of that operation reuses it.
        ''' </summary>
        Private getVendorListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMissingClaimByTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatewideHouseholdReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecondaryBenefitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBenefitsByPovertyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVendorSponsoredProgramReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantBalanceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantListByReferralOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getApplicantListByVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event getVendorListCompleted As getVendorListCompletedEventHandler
        
        '''<remarks/>
        Public Event getMissingClaimByTypeCompleted As getMissingClaimByTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatewideHouseholdReportCompleted As getStatewideHouseholdReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecondaryBenefitCompleted As getSecondaryBenefitCompletedEventHandler
        
        '''<remarks/>
        Public Event getBenefitsByPovertyCompleted As getBenefitsByPovertyCompletedEventHandler
        
        '''<remarks/>
        Public Event getVendorSponsoredProgramReportCompleted As getVendorSponsoredProgramReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantBalanceListCompleted As getApplicantBalanceListCompletedEventHandler
        
        '''<remarks/>
        Public Event getApplicantListByReferralCompleted As getApplicantListByReferralCompletedEventHandler
        
        '''<remarks/>
        Public Function BegingetVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The first argument must be the name of a method on this class, because the SOAP
            ' action, namespaces and header settings are read from that method's attributes. The
            ' array must list the arguments in the same order as that method's parameters, since
            ' values are matched to element names by position.
            Return Me.BeginInvoke("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' EndInvoke blocks until the call finishes and rethrows any SoapException or transport
            ' error the call raised. Call it once, with the IAsyncResult returned by
            ' BegingetVendorList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the decoded return value. A base64Binary element arrives as a Byte
            ' array, and an empty or nil element gives an empty array or Nothing rather than an
            ' error.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer)
            ' With a Nothing userState, the completed event cannot tell this call from others, and
            ' CancelAsync cannot single it out.
            Me.getVendorListAsync(bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorListAsync(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer, ByVal userState As Object)
            ' The delegate is created only once per instance and shared by all later
            ' getVendorListAsync calls.
            If (Me.getVendorListOperationCompleted Is Nothing) Then
                Me.getVendorListOperationCompleted = AddressOf Me.OngetVendorListOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the stored delegate through the
            ' SynchronizationContext captured at this call, so on a UI thread or page context the
            ' completed event is raised on that context. The userState given here comes back
            ' unchanged in the event args and is the key CancelAsync uses to cancel this call.
            Me.InvokeAsync("getVendorList", New Object() {bGetList, nAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber}, Me.getVendorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a call started by getVendorListAsync ends, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OngetVendorListOperationCompleted(ByVal arg As Object)
            ' A VB event with no handlers already ignores RaiseEvent, so this check only skips the
            ' cast and the event args when nobody listens. In that case the outcome of the call,
            ' including any error, is dropped.
            If (Not (Me.getVendorListCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync passes back. When Error is
                ' set or Cancelled is True, Results should not be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorListCompleted(Me, New getVendorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getMissingClaimByType", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The SoapHeaderAttribute above sends the RIAACredentialsValue member as a header
            ' on this call. When that member is Nothing no header is written, so set it before
            ' calling.
            Dim results() As Object = Me.Invoke("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy})
            ' Any failure throws from Invoke, so reaching this line means a response was parsed.
            ' The element can still be Nothing if the service sent no data.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetMissingClaimByType(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay the same as in getMissingClaimByType. Reordering one
            ' list without the other sends the values under the wrong element names.
            Return Me.BeginInvoke("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMissingClaimByType(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any error from the call. Use only the IAsyncResult returned by
            ' BegingetMissingClaimByType.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMissingClaimByTypeAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer)
            ' Same as the overload below, with no userState to match the completed event against.
            Me.getMissingClaimByTypeAsync(nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMissingClaimByTypeAsync(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer, ByVal nEAPFPKey As Integer, ByVal sEAPFPKeyNE As Integer, ByVal nClaimType As Integer, ByVal nOwnership As Integer, ByVal nSubsidy As Integer, ByVal userState As Object)
            ' The callback delegate is cached after the first call.
            If (Me.getMissingClaimByTypeOperationCompleted Is Nothing) Then
                Me.getMissingClaimByTypeOperationCompleted = AddressOf Me.OngetMissingClaimByTypeOperationCompleted
            End If
            ' The completed event is raised later on the context captured here. userState is the
            ' handle for CancelAsync.
            Me.InvokeAsync("getMissingClaimByType", New Object() {nAgencyKey, nProgramYear, nEAPFPKey, sEAPFPKeyNE, nClaimType, nOwnership, nSubsidy}, Me.getMissingClaimByTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles success, failure and cancellation alike. Callers must check Error and Cancelled
        ''' in the event args.
        ''' </summary>
        Private Sub OngetMissingClaimByTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMissingClaimByTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMissingClaimByTypeCompleted(Me, New getMissingClaimByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getStatewideHouseholdReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStatewideHouseholdReport(ByVal AgencyKey As Integer, ByVal EAPFPKey As String, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This blocking form takes EAPFPKey as a String, while the Begin and Async forms take
            ' an Integer. Each form serializes the value from the type it is given, so here the
            ' caller supplies the exact text.
            Dim results() As Object = Me.Invoke("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetStatewideHouseholdReport(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' EAPFPKey is an Integer in this form and goes out as its decimal text.
            Return Me.BeginInvoke("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetStatewideHouseholdReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any error from the call started by BegingetStatewideHouseholdReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatewideHouseholdReportAsync(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String)
            Me.getStatewideHouseholdReportAsync(AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatewideHouseholdReportAsync(ByVal AgencyKey As Integer, ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for every later call of this
            ' operation.
            If (Me.getStatewideHouseholdReportOperationCompleted Is Nothing) Then
                Me.getStatewideHouseholdReportOperationCompleted = AddressOf Me.OngetStatewideHouseholdReportOperationCompleted
            End If
            ' StartDate and EndDate are sent as plain text without conversion. The service decides
            ' which format they must follow.
            Me.InvokeAsync("getStatewideHouseholdReport", New Object() {AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate}, Me.getStatewideHouseholdReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised for every outcome of getStatewideHouseholdReportAsync, so handlers check Error
        ''' and Cancelled first.
        ''' </summary>
        Private Sub OngetStatewideHouseholdReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStatewideHouseholdReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStatewideHouseholdReportCompleted(Me, New getStatewideHouseholdReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getSecondaryBenefit", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' StartDate and EndDate are sent as xs:dateTime, so their time of day goes with them,
            ' and local values also carry the UTC offset. DateDifference is sent exactly as given.
            Dim results() As Object = Me.Invoke("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetSecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keep this order in step with getSecondaryBenefit. The Date values are serialized the
            ' same way as in the blocking call.
            Return Me.BeginInvoke("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetSecondaryBenefit(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any fault from the call, so a returned array means the service answered.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSecondaryBenefitAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
            Me.getSecondaryBenefitAsync(nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSecondaryBenefitAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            ' The completion delegate is built only once per instance.
            If (Me.getSecondaryBenefitOperationCompleted Is Nothing) Then
                Me.getSecondaryBenefitOperationCompleted = AddressOf Me.OngetSecondaryBenefitOperationCompleted
            End If
            Me.InvokeAsync("getSecondaryBenefit", New Object() {nAgencyKey, nEAPFPKey, DateDifference, StartDate, EndDate}, Me.getSecondaryBenefitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers must check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub OngetSecondaryBenefitOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSecondaryBenefitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSecondaryBenefitCompleted(Me, New getSecondaryBenefitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getBenefitsByPoverty", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' PovertyPercentage is sent as a whole Integer with no scaling here. Any fraction must
            ' be handled before the call.
            Dim results() As Object = Me.Invoke("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetBenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches getBenefitsByPoverty, and the Date values keep their time
            ' part on the wire.
            Return Me.BeginInvoke("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetBenefitsByPoverty(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBenefitsByPovertyAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date)
            Me.getBenefitsByPovertyAsync(nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBenefitsByPovertyAsync(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.getBenefitsByPovertyOperationCompleted Is Nothing) Then
                Me.getBenefitsByPovertyOperationCompleted = AddressOf Me.OngetBenefitsByPovertyOperationCompleted
            End If
            Me.InvokeAsync("getBenefitsByPoverty", New Object() {nAgencyKey, nEAPFPKey, PovertyPercentage, StartDate, EndDate}, Me.getBenefitsByPovertyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for success, failure and cancellation alike.
        ''' </summary>
        Private Sub OngetBenefitsByPovertyOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBenefitsByPovertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBenefitsByPovertyCompleted(Me, New getBenefitsByPovertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getVendorSponsoredProgramReport", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getVendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' PullDate and EndDate are sent as xs:dateTime, including their time of day. AgencyKey
            ' comes last here, unlike most operations in this class, so keep the array order in
            ' step with the signature.
            Dim results() As Object = Me.Invoke("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetVendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay the same as in getVendorSponsoredProgramReport.
            Return Me.BeginInvoke("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetVendorSponsoredProgramReport(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getVendorSponsoredProgramReportAsync(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer)
            ' With no userState, this call cannot be singled out by CancelAsync.
            Me.getVendorSponsoredProgramReportAsync(EAPVendorMasterKey, PullDate, EndDate, AgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getVendorSponsoredProgramReportAsync(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.getVendorSponsoredProgramReportOperationCompleted Is Nothing) Then
                Me.getVendorSponsoredProgramReportOperationCompleted = AddressOf Me.OngetVendorSponsoredProgramReportOperationCompleted
            End If
            Me.InvokeAsync("getVendorSponsoredProgramReport", New Object() {EAPVendorMasterKey, PullDate, EndDate, AgencyKey}, Me.getVendorSponsoredProgramReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers must check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub OngetVendorSponsoredProgramReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getVendorSponsoredProgramReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getVendorSponsoredProgramReportCompleted(Me, New getVendorSponsoredProgramReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantBalanceList", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Function getApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The attribute order above makes no difference, so this method still sends the
            ' credentials header. sStartDate and sEndDate are passed as text without conversion.
            Dim results() As Object = Me.Invoke("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantBalanceList(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay the same as in getApplicantBalanceList.
            Return Me.BeginInvoke("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantBalanceList(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any error from the call. Call it only once for each IAsyncResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantBalanceListAsync(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer)
            Me.getApplicantBalanceListAsync(nEAPVendorKey, sStartDate, sEndDate, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantBalanceListAsync(ByVal nEAPVendorKey As Integer, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.getApplicantBalanceListOperationCompleted Is Nothing) Then
                Me.getApplicantBalanceListOperationCompleted = AddressOf Me.OngetApplicantBalanceListOperationCompleted
            End If
            Me.InvokeAsync("getApplicantBalanceList", New Object() {nEAPVendorKey, sStartDate, sEndDate, nProgramYear}, Me.getApplicantBalanceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised for every outcome, so check Error and Cancelled first.
        ''' </summary>
        Private Sub OngetApplicantBalanceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantBalanceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantBalanceListCompleted(Me, New getApplicantBalanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantListByReferral", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue")>  _
        Public Function getApplicantListByReferral(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dteStart and dteEnd are Strings and are sent unchanged. No date parsing or
            ' formatting happens on this side.
            Dim results() As Object = Me.Invoke("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantListByReferral(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay the same as in getApplicantListByReferral, with
            ' nAgencyKey last.
            Return Me.BeginInvoke("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantListByReferral(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any SoapException or transport error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByReferralAsync(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer)
            Me.getApplicantListByReferralAsync(nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByReferralAsync(ByVal nEAPReferralKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal nAgencyKey As Integer, ByVal userState As Object)
            ' The delegate is cached after the first call.
            If (Me.getApplicantListByReferralOperationCompleted Is Nothing) Then
                Me.getApplicantListByReferralOperationCompleted = AddressOf Me.OngetApplicantListByReferralOperationCompleted
            End If
            Me.InvokeAsync("getApplicantListByReferral", New Object() {nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey}, Me.getApplicantListByReferralOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for success, failure and cancellation, so handlers check Error and Cancelled first.
        ''' </summary>
        Private Sub OngetApplicantListByReferralOperationCompleted(ByVal arg As Object)
            If (Not (Me.getApplicantListByReferralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getApplicantListByReferralCompleted(Me, New getApplicantListByReferralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("EVDELINCredentialsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RIAAWService/Reports/getApplicantListByVendor", RequestNamespace:="http://tempuri.org/RIAAWService/Reports", ResponseNamespace:="http://tempuri.org/RIAAWService/Reports", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getApplicantListByVendor(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The credentials header comes from the RIAACredentialsValue member, as in the
            ' other operations. dteStart and dteEnd go out as text without conversion.
            Dim results() As Object = Me.Invoke("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BegingetApplicantListByVendor(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay the same as in getApplicantListByVendor.
            Return Me.BeginInvoke("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetApplicantListByVendor(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any error from the call started by BegingetApplicantListByVendor.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByVendorAsync(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer)
            ' With no userState, the completed event cannot tell this call from others.
            Me.getApplicantListByVendorAsync(nEAPVendorKey, dteStart, dteEnd, nProgramYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getApplicantListByVendorAsync(ByVal nEAPVendorKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first call and reused after that.
            If (Me.getApplicantListByVendorOperationCompleted Is Nothing) Then
                Me.getApplicantListByVendorOperationCompleted = AddressOf Me.OngetApplicantListByVendorOperationCompleted
            End If
            ' This returns at once, and the completion delegate later runs on the context captured
            ' here.
            Me.InvokeAsync("getApplicantListByVendor", New Object() {nEAPVendorKey, dteStart, dteEnd, nProgramYear}, Me.getApplicantListByVendorOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
