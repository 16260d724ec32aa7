' Wraps a report service client in shared methods that fetch report data for the signed-in user.
' The shared constructor points the single oReports client at the configured URL, sets its timeout
' and fills its credentials from the thread's current identity. The MsgReceived handler then keeps
' those credentials in step when the user logs in or changes agency or location. Each public
' method forwards its arguments, sometimes reordered or with the identity's acting agency key
' added, and returns raw bytes, a Boolean, or a decompressed DataTable or DataSet. Every public
' method maps failures the same way: a WebException, or a message holding the SQL Server "does not
' exist or access denied" text after its first character, becomes IsNotOnlineException, and any
' other exception goes to RIAAConstants.ResolveError.
Imports DrateRex.BL.Security

Public Class RIAAReportProxy
    ''' <summary>
    ''' Identity whose keys feed both the credentials and several calls. It is declared WithEvents,
    ''' so assigning it in the shared constructor hooks oUser_MsgReceived. It is private and
    ''' assigned only in that constructor, so every caller in the process uses the identity captured
    ''' when the class was first touched, not whatever principal a later thread carries.
    ''' </summary>
    Private Shared WithEvents oUser As RIAAIdentity
    ''' <summary>
    ''' One client instance shared by all methods, so its Url, Timeout and credentials are
    ''' process-wide state. A change made by any method, such as the timeout raised in
    ''' getStatisticsReport, carries over to every later call.
    ''' </summary>
    Private Shared oReports As New RIAAReports.Reports

    ''' <summary>
    ''' Runs once, before the first use of any shared member. An exception thrown here reaches
    ''' callers wrapped in a TypeInitializationException, and the class stays unusable for the rest
    ''' of the process.
    ''' </summary>
    Shared Sub New()
        ' The credentials object must exist before the With block below writes into it.
        oReports.RIAACredentialsValue = New RIAAReports.RIAACredentials()
        ' Read as milliseconds, the same scale that getStatisticsReport's 5 * 60 * 1000 uses, this
        ' is 200 seconds.
        oReports.Timeout = 200000
        ' The service address comes from the appSettings key shown. If that key is absent,
        ' AppSettings returns Nothing and ToString throws here, outside the Try, so class
        ' initialization fails.
        oReports.Url = System.Configuration.ConfigurationManager.AppSettings( _
   "CymeNia.RIAAReports.Reports").ToString()
        Try
            ' The principal's identity is converted implicitly to RIAAIdentity, and an identity of
            ' any other type throws InvalidCastException. The assignment also attaches the
            ' MsgReceived handler, because oUser is a WithEvents field.
            oUser = System.Threading.Thread.CurrentPrincipal.Identity

            ' Seeds the three identity keys and the serialized snapshot once. Later changes arrive
            ' only through oUser_MsgReceived.
            With oReports.RIAACredentialsValue
                .AgencyKey = oUser.ActAsAgencyKey
                .LocationKey = oUser.DefaultLocationKey
                .UserKey = oUser.UserKey
                ' A fixed GUID string stored in the credentials. No other code in this class
                ' changes it, unlike the identity-derived fields.
                .RIAAGUID = "{APP-GUID-PLACEHOLDER}"
                ' Must come after oUser is assigned, because GetUserData serializes that object.
                .UserData = GetUserData()
            End With


        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the credentials in step with the identity. Select Case True runs only the first Case
    ''' whose TypeOf test holds, so a message matching several tests would take only the first
    ''' branch. A login refreshes all three keys, while an agency or location change refreshes only
    ''' its own key. Each branch re-serializes UserData so the snapshot matches the keys, and any
    ''' other message type changes nothing.
    ''' </summary>
    Private Shared Sub oUser_MsgReceived(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived

        Select Case True
            Case TypeOf oMsg Is MsgUserLoggedIn
                oReports.RIAACredentialsValue.UserKey = oUser.UserKey ' ADDED For UserKey
                oReports.RIAACredentialsValue.AgencyKey = oUser.ActAsAgencyKey
                oReports.RIAACredentialsValue.LocationKey = oUser.DefaultLocationKey
                oReports.RIAACredentialsValue.UserData = GetUserData()
            ' The user key and location key are left as they were; only the acting agency and the
            ' snapshot change.
            Case TypeOf oMsg Is MsgUserChangedAgency
                oReports.RIAACredentialsValue.AgencyKey = oUser.ActAsAgencyKey
                oReports.RIAACredentialsValue.UserData = GetUserData()
            ' Only the default location and the snapshot change; the user and agency keys keep
            ' their current values.
            Case TypeOf oMsg Is MsgUserChangedLocation
                oReports.RIAACredentialsValue.LocationKey = oUser.DefaultLocationKey
                oReports.RIAACredentialsValue.UserData = GetUserData()
        End Select

    End Sub

    ''' <summary>
    ''' Returns a BinaryFormatter snapshot of the whole identity object as a byte array. Because of
    ''' this, oUser's type and everything it references must be serializable, or Serialize throws.
    ''' ToArray copies the written bytes out, so the returned array does not depend on the stream
    ''' afterwards.
    ''' </summary>
    Private Shared Function GetUserData() As Byte()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        ' A MemoryStream is used to hold the serialized data.
        Dim stream As New System.IO.MemoryStream()

        formatter.Serialize(stream, oUser)

        Return stream.ToArray

    End Function

    ''' <summary>
    ''' The agency key is read from the identity at call time, not taken from the caller. The sort
    ''' order defaults to "Name" and the batch number to 0, and both are passed through unchanged.
    ''' </summary>
    Public Shared Function getMoratoriumVendorList(ByVal bGetList As Boolean, Optional ByVal sSortOrder As String = "Name", Optional ByVal nBatchNumber As Integer = 0) As Byte()
        Try
            Return oReports.getMoratoriumVendorList(bGetList, oUser.ActAsAgencyKey, sSortOrder, nBatchNumber)
        Catch e As System.Net.WebException
            ' Any transport-level failure is reported as IsNotOnlineException.
            Throw New IsNotOnlineException
        Catch ex As Exception
            ' Database unavailability reported by the service is treated like a network outage.
            ' IndexOf here is case-sensitive and must return above zero, so the phrase has to
            ' appear after the message's first character.
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            ' Every other exception goes to ResolveError. If ResolveError returns instead of
            ' throwing, control reaches End Function and the caller receives Nothing.
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The acting agency key from the identity is inserted between bGetList and the vendor filters.
    ''' nVendorTypeCK defaults to -1 and nFuelType to 0, and both are forwarded exactly as given.
    ''' </summary>
    Public Shared Function getVendorList(ByVal bGetList As Boolean, Optional ByVal nVendorTypeCK As Int32 = -1, Optional ByVal nFuelType As Int32 = 0, Optional ByVal sSortOrder As String = "Name", Optional ByVal nBatchNumber As Integer = 0) As Byte()
        Try
            Return oReports.getVendorList(bGetList, oUser.ActAsAgencyKey, nVendorTypeCK, nFuelType, sSortOrder, nBatchNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Unlike most methods here, this one decompresses the service's bytes into a DataTable before
    ''' returning. The Date parameters reach the service as Date values, not strings, and the agency
    ''' key is read from the identity. A decompression failure falls into the general catch below.
    ''' </summary>
    Public Shared Function getVendorSponsoredProgramReport(EAPVendorMasterKey As Integer, PullDate As Date, EndDate As Date) As Data.DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oReports.getVendorSponsoredProgramReport(EAPVendorMasterKey, PullDate, EndDate, oUser.ActAsAgencyKey), "")
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' No agency key is added. The vendor key, the two date strings and the program year are
    ''' forwarded without parsing or checking.
    ''' </summary>
    Public Shared Function getApplicantBalanceList(ByVal nEAPVendorKey As Int32, ByVal sStartDate As String, ByVal sEndDate As String, ByVal nProgramYear As Integer) As Byte()
        Try
            Return oReports.getApplicantBalanceList(nEAPVendorKey, sStartDate, sEndDate, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

   
    ''' <summary>
    ''' The date strings default to empty, and the program year and agency key default to 0. The
    ''' agency key comes from the caller here, not from the identity.
    ''' </summary>
    Public Shared Function getApplicantListByReferral(ByVal nEAPReferralKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nProgramYear As Int32 = 0, Optional nAgencyKey As Integer = 0) As Byte()
        Try
            Return oReports.getApplicantListByReferral(nEAPReferralKey, dteStart, dteEnd, nProgramYear, nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Arguments go through in the service's own order, and the identity is not consulted.
    ''' </summary>
    Public Shared Function getApplicantListByVendor(ByVal nEAPVendorKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nProgramYear As Int32 = 0) As Byte()
        Try
            Return oReports.getApplicantListByVendor(nEAPVendorKey, dteStart, dteEnd, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' UtilCompanyKeys and AppStatusKeys are single strings, so any set of keys must already be
    ''' joined by the caller in the form the service reads.
    ''' </summary>
    Public Shared Function getApplicantProviderList(AgencyKey As Int32, UtilCompanyKeys As String, AppStatusKeys As String, ProgramYear As Int32) As Byte()
        Try
            Return oReports.getApplicantProviderList(AgencyKey, UtilCompanyKeys, AppStatusKeys, ProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Seven values are forwarded in their declared order. The status and location strings default
    ''' to empty, the program year to 0, and bSpecialReview to False.
    ''' </summary>
    Public Shared Function getApplicationDateReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nProgramYear As Int32 = 0, Optional ByVal sEAPStati As String = "", Optional ByVal sAgencyLoci As String = "", Optional ByVal bSpecialReview As Boolean = False) As Byte()
        Try
            Return oReports.getApplicationDateReport(nAgencyKey, dteStart, dteEnd, nProgramYear, sEAPStati, sAgencyLoci, bSpecialReview)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls the service's getClaimsByDateReport, whose name differs from this wrapper's.
    ''' LocationKeys defaults to the text "-1", which is passed as a string, not a number.
    ''' </summary>
    Public Shared Function getClaimsByDateRangeReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal LocationKeys As String = "-1") As Byte()
        Try
            Return oReports.getClaimsByDateReport(nAgencyKey, dteStart, dteEnd, LocationKeys)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Both the agency and the program year are required; nothing is defaulted or taken from the
    ''' identity.
    ''' </summary>
    Public Shared Function getPaymentProcessReport(nAgencyKey As Int32, nProgramYear As Int32) As Byte()
        Try
            Return oReports.getPaymentProcessReport(nAgencyKey, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the caller's agency key is sent.
    ''' </summary>
    Public Shared Function getTransmittalsAgingReport(nAgencyKey As Int32) As Byte()
        Try
            Return oReports.getTransmittalsAgingReport(nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the caller's agency key is sent; apart from the service method called, this mirrors
    ''' getTransmittalsAgingReport.
    ''' </summary>
    Public Shared Function getClaimsAgingReport(nAgencyKey As Int32) As Byte()
        Try
            Return oReports.getClaimsAgingReport(nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date range is optional, and both ends default to empty strings that are sent as is.
    ''' </summary>
    Public Shared Function getClientUnpaidClaimsReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getClientUnpaidClaimsReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' VB requires Optional parameters to follow required ones, which puts nApplicationKey after
    ''' nPrintNmbr in this signature. The call below passes nApplicationKey second and nPrintNmbr
    ''' third, matching the service's order, and any signature change must keep that swap.
    ''' </summary>
    Public Shared Function getApplicantNotificationReport(nAgencyKey As Int32, nPrintNmbr As Int32, Optional ByVal nApplicationKey As Int32 = -1) As Byte()
        Try
            Return oReports.getApplicantNotificationReport(nAgencyKey, nApplicationKey, nPrintNmbr)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns the service's Boolean, and when ResolveError returns normally the caller gets False.
    ''' The same parameter swap as getApplicantNotificationReport applies here, with nBatchNmbr
    ''' (default 0) added last.
    ''' </summary>
    Public Shared Function UpdateApplicantNotificationReport(nAgencyKey As Int32, nPrintNmbr As Int32, Optional ByVal nApplicationKey As Int32 = -1, Optional ByVal nBatchNmbr As Int32 = 0) As Boolean
        Try
            Return oReports.UpdateApplicantNotificationReport(nAgencyKey, nApplicationKey, nPrintNmbr, nBatchNmbr)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' sFundingSources is a single string for the whole set of funding sources. bGroupByLocation
    ''' defaults to False, and the argument order matches the service's.
    ''' </summary>
    Public Shared Function getApplicantNotificationByFSReport(nAgencyKey As Int32, sFundingSources As String, nPrintNmbr As Int32, Optional ByVal bGroupByLocation As Boolean = False) As Byte()
        Try
            Return oReports.getApplicantNotificationByFSReport(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The update counterpart of getApplicantNotificationByFSReport takes identical arguments and
    ''' returns the service's Boolean; a ResolveError that returns yields False.
    ''' </summary>
    Public Shared Function UpdateApplicantNotificationByFSReport(nAgencyKey As Int32, sFundingSources As String, nPrintNmbr As Int32, Optional ByVal bGroupByLocation As Boolean = False) As Boolean
        Try
            Return oReports.UpdateApplicantNotificationByFSReport(nAgencyKey, sFundingSources, nPrintNmbr, bGroupByLocation)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' All three values are required, and they are forwarded in the same order they are declared.
    ''' </summary>
    Public Shared Function getApplicantNotificationReportByBatch(nAgencyKey As Int32, BatchNmbr As Int32, nPrintNmbr As Int32) As Byte()
        Try
            Return oReports.getApplicantNotificationReportByBatch(nAgencyKey, BatchNmbr, nPrintNmbr)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date strings default to empty and nApplicationKey to 0, and all are passed through
    ''' unchanged.
    ''' </summary>
    Public Shared Function getEAPClaimsAuditTrailReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nApplicationKey As Integer = 0) As Byte()
        Try
            Return oReports.getEAPClaimsAuditTrailReport(nAgencyKey, dteStart, dteEnd, nApplicationKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' nApplicationKey defaults to 0, and only the caller's agency key is sent with it.
    ''' </summary>
    Public Shared Function getEAPMatrixAuditTrailReport(nAgencyKey As Int32, Optional ByVal nApplicationKey As Integer = 0) As Byte()
        Try
            Return oReports.getEAPMatrixAuditTrailReport(nAgencyKey, nApplicationKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date range is optional, and empty strings reach the service as is.
    ''' </summary>
    Public Shared Function getClaimBreakdownReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getClaimBreakdownReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' nFilter is a Boolean despite its prefix. It defaults to False and is sent last, after the
    ''' program year.
    ''' </summary>
    Public Shared Function getUnobligatedBalanceReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nProgramYear As Int32 = 0, Optional ByVal nFilter As Boolean = False) As Byte()
        Try
            Return oReports.getUnobligatedBalanceReport(nAgencyKey, dteStart, dteEnd, nProgramYear, nFilter)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls getAppActions2 with a different order from this signature. The location keys and
    ''' agency key move ahead of the two date strings, and an empty sLocationKeys and agency 0 are
    ''' forwarded unchanged.
    ''' </summary>
    Public Shared Function getAppActions(nActionKey As Int32, ProgramYear As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal sLocationKeys As String = "", Optional ByVal nAgencyKey As Int32 = 0) As Byte()
        Try
            Return oReports.getAppActions2(nActionKey, ProgramYear, sLocationKeys, nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date range is optional, and both strings default to empty.
    ''' </summary>
    Public Shared Function getEAPTrashBagsReport(ByVal nAgencyKey As Integer, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getEAPTrashBagsReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The arguments and defaults match getEAPTrashBagsReport; only the service method differs.
    ''' </summary>
    Public Shared Function getEAPTrashStickersReport(ByVal nAgencyKey As Integer, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getEAPTrashStickersReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date range is optional, and empty strings are forwarded unchanged.
    ''' </summary>
    Public Shared Function getEAPWaterProgramReport(ByVal nAgencyKey As Integer, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getEAPWaterProgramReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The arguments and defaults match getEAPWaterProgramReport; only the service method differs.
    ''' </summary>
    Public Shared Function getEAPWaterProgramSummaryReport(ByVal nAgencyKey As Integer, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getEAPWaterProgramSummaryReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The arguments and defaults match the other water program reports, with the agency key first.
    ''' </summary>
    Public Shared Function getEAPWaterProgramTotalsReport(ByVal nAgencyKey As Integer, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getEAPWaterProgramTotalsReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The Date values go to the service as Date. The agency key comes last here, unlike most
    ''' methods, which put it first.
    ''' </summary>
    Public Shared Function getApplicantionExceptions(StartDate As Date, EndDate As Date, AgencyKey As Int32) As Byte()
        Try
            Return oReports.getApplicantionExceptions(StartDate, EndDate, AgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The service's bytes are decompressed into a DataTable. EAPFPKey and EAPFPKeyNE are both
    ''' required, and the three trailing integers default to 0.
    ''' </summary>
    Public Shared Function getMissingClaimByType(AgencyKey As Int32, ProgramYear As Int32, EAPFPKey As Int32, EAPFPKeyNE As Int32, Optional ClaimType As Integer = 0, Optional Ownership As Integer = 0, Optional Subsidized As Integer = 0) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oReports.getMissingClaimByType(AgencyKey, ProgramYear, EAPFPKey, EAPFPKeyNE, ClaimType, Ownership, Subsidized), "")
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Decompresses into a whole DataSet, with no second argument, unlike the DataTable methods.
    ''' EAPFPKey is a String here, while other methods take it as Int32.
    ''' </summary>
    Public Shared Function getStatewideHouseholdReport(AgencyKey As Int32, EAPFPKey As String, ProgramYear As Int32, StartDate As String, EndDate As String) As DataSet
        Try
            Return Normetra.Utils.Compression.DecompressDataSet(oReports.getStatewideHouseholdReport(AgencyKey, EAPFPKey, ProgramYear, StartDate, EndDate))
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The result is decompressed into a DataTable. PovertyPercentage is passed as a whole number,
    ''' and the Date values are passed without conversion.
    ''' </summary>
    Public Shared Function getBenefitsByPoverty(AgencyKey As Int32, EAPFPKey As Int32, PovertyPercentage As Int32, StartDate As Date, EndDate As Date) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oReports.getBenefitsByPoverty(AgencyKey, EAPFPKey, PovertyPercentage, StartDate, EndDate), "")
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The result is decompressed into a DataTable. DateDifference is forwarded as an integer
    ''' between the funding key and the date range.
    ''' </summary>
    Public Shared Function getSecondaryBenefit(AgencyKey As Int32, EAPFPKey As Int32, DateDifference As Int32, StartDate As Date, EndDate As Date) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oReports.getSecondaryBenefit(AgencyKey, EAPFPKey, DateDifference, StartDate, EndDate), "")
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the application key is sent, with no agency scoping added here.
    ''' </summary>
    Public Shared Function getApplicationValidationHistoryReport(AppKey As Int32) As Byte()
        Try
            Return oReports.getApplicationValidationHistoryReport(AppKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls the service's getAllClientsLabels. The report type and location keys are plain strings
    ''' passed as given.
    ''' </summary>
    Public Shared Function getClientLabels(ByVal nAgencyKey As Int32, sReportType As String, sLocationKeys As String) As Byte()
        Try
            Return oReports.getAllClientsLabels(nAgencyKey, sReportType, sLocationKeys)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Takes the agency keys as a string, so several agencies can go in one request. The date
    ''' strings are required here, unlike in most other methods.
    ''' </summary>
    Public Shared Function getClientsByCountyReport(sAgencyKeys As String, sCountyKeys As String, dteStart As String, dteEnd As String, nProgramYear As Integer) As Byte()
        Try
            Return oReports.getClientsByCountyReport(sAgencyKeys, sCountyKeys, dteStart, dteEnd, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' All three values are required, and the dates are sent as the caller's strings.
    ''' </summary>
    Public Shared Function getClientsReceivingACReport(nAgencyKey As Int32, dteStart As String, dteEnd As String) As Byte()
        Try
            Return oReports.getClientsReceivingACReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The location keys are one string, forwarded with the caller's agency key.
    ''' </summary>
    Public Shared Function getBulkFuelCustomersReport(ByVal nAgencyKey As Integer, sLocationKeys As String) As Byte()
        Try
            Return oReports.getBulkFuelCustomersReport(nAgencyKey, sLocationKeys)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the caller's agency key is sent.
    ''' </summary>
    Public Shared Function getRemotePaymentSummaryReport(ByVal nAgencyKey As Integer) As Byte()
        Try
            Return oReports.getRemotePaymentSummaryReport(nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' sBasedOn is passed as text, and its allowed values are left to the service.
    ''' </summary>
    Public Shared Function getPossibleDuplicateClientsReport(nAgencyKey As Int32, sBasedOn As String) As Byte()
        Try
            Return oReports.getPossibleDuplicateClientsReport(nAgencyKey, sBasedOn)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The dates are turned into strings with ToShortDateString, which follows the current thread
    ''' culture, so day and month order depends on the client's regional settings. The eight
    ''' inventory counts go to getStatisticsReport2 in their declared order, and nEAPFPKey defaults
    ''' to -1.
    ''' </summary>
    Public Shared Function getStatisticsReport(nAgencyKey As Int32, dStartDt As Date, dEndDt As Date, nProgramYear As Int32, nDistributeAC As Int32, nDistributeFan As Int32, nDonateAC As Int32, nDonateFan As Int32, nInvRemainAC As Int32, nInvRemainFan As Int32, nPurchAC As Int32, nPurchFan As Int32, Optional ByVal nEAPFPKey As Integer = -1) As Byte()
        Try
            ' 5 * 60 * 1000 = 300000 ms, which is five minutes. The shared client keeps this value
            ' after the call, so every later call in the process can also wait up to five minutes
            ' instead of 200 seconds.
            oReports.Timeout = 5 * 60 * 1000
            Return oReports.getStatisticsReport2(nAgencyKey, dStartDt.ToShortDateString(), dEndDt.ToShortDateString(), nProgramYear, nDistributeAC, nDistributeFan, nDonateAC, nDonateFan, nInvRemainAC, nInvRemainFan, nPurchAC, nPurchFan, nEAPFPKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The date range is optional, and empty strings are forwarded unchanged.
    ''' </summary>
    Public Shared Function getClientProgramsReport(nAgencyKey As Int32, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "") As Byte()
        Try
            Return oReports.getClientProgramsReport(nAgencyKey, dteStart, dteEnd)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The result is decompressed into a DataTable, and FundingSources is one string carrying the
    ''' whole set.
    ''' </summary>
    Public Shared Function GetHomeownersByFS(AgencyKey As Integer, FundingSources As String, ProgramYear As Integer) As Data.DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oReports.GetHomeownersByFS(AgencyKey, FundingSources, ProgramYear), "")
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The Date values go through as Date. The four Boolean filters and the location string follow
    ''' the program year in declared order.
    ''' </summary>
    Public Shared Function getEDRiskReport(nAgencyKey As Int32, dStartDate As Date, dEndDate As Date, nProgramYear As Int32, bElderly As Boolean, bDisabled As Boolean, bAtRisk As Boolean, bAllRecords As Boolean, sLocations As String) As Byte()
        Try
            Return oReports.getEDRiskReport(nAgencyKey, dStartDate, dEndDate, nProgramYear, bElderly, bDisabled, bAtRisk, bAllRecords, sLocations)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The location keys are one string, forwarded with the caller's agency key.
    ''' </summary>
    Public Shared Function getEDElectricCustomersReport(ByVal nAgencyKey As Integer, sLocationKeys As String) As Byte()
        Try
            Return oReports.getEDElectricCustomersReport(nAgencyKey, sLocationKeys)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Mirrors getEDElectricCustomersReport with a different service method.
    ''' </summary>
    Public Shared Function getEDHomeownersReport(ByVal nAgencyKey As Integer, sLocationKeys As String) As Byte()
        Try
            Return oReports.getEDHomeownersReport(nAgencyKey, sLocationKeys)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls the service's getRunMoratorium. With no arguments it sends agency -1, bSelectAll
    ''' False, an empty selection, sort 0, bIsReprint True, batch 0, vendor 0 and an empty end claim
    ''' date.
    ''' </summary>
    Public Shared Function getRunMoratoriums(Optional ByVal nAgencyKey As Int32 = -1, Optional ByVal bSelectAll As Boolean = False, Optional ByVal sSelected As String = "", Optional ByVal iSortOrder As Integer = 0, Optional ByVal bIsReprint As Boolean = True, Optional ByVal nBatchNumber As Integer = 0, Optional nEAPVendorKey As Integer = 0, Optional ByVal sEndClaimDate As String = "") As Byte()
        Try
            Return oReports.getRunMoratorium(nAgencyKey, bSelectAll, sSelected, iSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            ElseIf ex.Message.ToLower.Contains("feature not yet implemented") Then
                Throw New NotImplementedException("Feature not yet implemented.")
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The agency key comes from the identity, and nBatchNumber defaults to 0.
    ''' </summary>
    Public Shared Function getMoratoriumSummary(Optional ByVal nBatchNumber As Integer = 0) As Byte()
        Try
            Return oReports.getMoratoriumSummary(oUser.ActAsAgencyKey, nBatchNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Takes the same parameters and defaults as getRunMoratoriums but calls getRunTransmittals2.
    ''' It has no special mapping for the not-implemented message.
    ''' </summary>
    Public Shared Function getRunTransmittals(Optional ByVal nAgencyKey As Int32 = -1, Optional ByVal bSelectAll As Boolean = False, Optional ByVal sSelected As String = "", Optional ByVal iSortOrder As Integer = 0, Optional ByVal bIsReprint As Boolean = True, Optional ByVal nBatchNumber As Integer = 0, Optional nEAPVendorKey As Integer = 0, Optional ByVal sEndClaimDate As String = "") As Byte()
        Try
            Return oReports.getRunTransmittals2(nAgencyKey, bSelectAll, sSelected, iSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The agency key is read from the identity. The sort order defaults to 0 and the transmittal
    ''' number to an empty string.
    ''' </summary>
    Public Shared Function getTransmittalReportByTransNumber(Optional ByVal iSortOrder As Integer = 0, Optional ByVal sTransNumber As String = "") As Byte()
        Try
            Return oReports.getTransmittalReportByTransNumber(oUser.ActAsAgencyKey, iSortOrder, sTransNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The agency key comes from the identity, and the batch defaults to 0.
    ''' </summary>
    Public Shared Function getTransmittalSummary(Optional ByVal nBatchNumber As Integer = 0) As Byte()
        Try
            Return oReports.getTransmittalSummary(oUser.ActAsAgencyKey, nBatchNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The identity's agency key is followed by the batch and transmittal number, which default to
    ''' 0 and empty.
    ''' </summary>
    Public Shared Function getTransmittalBreakdownDetail(Optional ByVal nBatchNumber As Integer = 0, Optional ByVal sTransNumber As String = "") As Byte()
        Try
            Return oReports.getTransmittalBreakdownDetail(oUser.ActAsAgencyKey, nBatchNumber, sTransNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Takes the same arguments as getTransmittalBreakdownDetail and calls the summary service
    ''' method.
    ''' </summary>
    Public Shared Function getTransmittalBreakdownSummary(Optional ByVal nBatchNumber As Integer = 0, Optional ByVal sTransNumber As String = "") As Byte()
        Try
            Return oReports.getTransmittalBreakdownSummary(oUser.ActAsAgencyKey, nBatchNumber, sTransNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameters; the only value sent is the identity's acting agency key.
    ''' </summary>
    Public Shared Function getUnpaidTransmittals() As Byte()
        Try
            Return oReports.getUnpaidTransmittals(oUser.ActAsAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The agency key comes from the identity, and the batch defaults to 0.
    ''' </summary>
    Public Shared Function getTransmittalsByCounty(Optional ByVal nBatchNumber As Integer = 0) As Byte()
        Try
            Return oReports.getTransmittalsByCounty(oUser.ActAsAgencyKey, nBatchNumber)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' sAccountNmbrs carries all account numbers in one string, sent with the batch and agency.
    ''' </summary>
    Public Shared Function getTransmittalEDIResponseLookup(nAgencyKey As Integer, nBatchNmbr As Integer, sAccountNmbrs As String) As Byte()
        Try
            Return oReports.getTransmittalEDIResponseLookup(nAgencyKey, nBatchNmbr, sAccountNmbrs)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The Date is sent as a short date string in the current culture.
    ''' </summary>
    Public Shared Function getFiscalSummary(nAgencyKey As Integer, dDate As Date) As Byte()
        Try
            Return oReports.getFiscalSummary(nAgencyKey, dDate.ToShortDateString())
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The flag defaults to False, and no agency or identity value is sent.
    ''' </summary>
    Public Shared Function getSendToFiscalList(Optional ByVal bSendToFiscal As Boolean = False) As Byte()
        Try
            Return oReports.getSendToFiscalList(bSendToFiscal)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls getVendorMarkedPaidList2 with the paid date as a short date string in the current
    ''' culture.
    ''' </summary>
    Public Shared Function getVendorMarkedPaidList(dPaid As Date) As Byte()
        Try
            Return oReports.getVendorMarkedPaidList2(dPaid.ToShortDateString())
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameters and adds none.
    ''' </summary>
    Public Shared Function getMarkedPaidDateList() As Byte()
        Try
            Return oReports.getMarkedPaidDateList()
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Optionally generates claims for one transmittal, then marks the transmittals as sent to
    ''' fiscal unless blocking messages came back. It returns the collected messages, where an empty
    ''' string means none. DrawKey is ByRef, so a caller passing a variable receives the generated
    ''' draw key. With ClaimAmount 0, no claims are generated, the message stays empty, and the keys
    ''' are marked directly.
    ''' </summary>
    Public Shared Function setTransSentToFiscal(Optional ByVal sTransmittalKeys As String = "", Optional ByRef DrawKey As Integer = -1, Optional ByVal Batch As String = "", Optional ByVal ClaimAmount As Double = 0) As String
        Try
            Dim ds As DataSet = Nothing
            Dim sErrorMsg As String = ""
            Try
                ' 10/19/2012 warning message - letting in anyway implementing without warning message
                If ClaimAmount <> 0 Then
                    ' When ClaimAmount is nonzero, CInt requires sTransmittalKeys to hold a single
                    ' number. Any other text throws InvalidCastException, which this inner Catch
                    ' does not take; it reaches the outer handler, and nothing is marked.
                    ds = RIAAWServiceProxy.ADMS_GenerateClaimsFromTransmittal(CInt(sTransmittalKeys), Batch)
                End If
            Catch ex As System.Web.Services.Protocols.SoapException
                ' A SOAP fault becomes this fixed message and leaves ds as Nothing. The condition
                ' below then fails, so nothing is marked and the message is returned.
                sErrorMsg = "Unauthorized credentials."
            End Try
            Dim bWarning As Boolean = False
            Dim dr As DataRow
            ' Messages are gathered only when table 0 has rows. Each row of table 3 adds its
            ' ErrorMessage, joined to the previous one by CR LF, and any row flagged IsWarning
            ' sets bWarning.
            If Not ds Is Nothing Then
                If ds.Tables(0).Rows.Count > 0 Then
                    For Each dr In ds.Tables(3).Rows
                        If dr("IsWarning") = True Then bWarning = True
                        If sErrorMsg.Length <> 0 Then sErrorMsg &= Chr(13) & Chr(10)
                        sErrorMsg &= dr("ErrorMessage")
                    Next
                End If
            End If

            ' The marking proceeds when there are no messages, or when table 3 has exactly one row
            ' and that row is a warning. With one warning row, the warning text is returned and
            ' the transmittals are still marked. With two rows, one a warning, nothing is marked
            ' and both messages come back joined.
            If sErrorMsg.Length = 0 OrElse (ds IsNot Nothing AndAlso ds.Tables(3).Rows.Count = 1 AndAlso bWarning <> False) Then

                ' DrawKey is set only when claims were requested and table 0 has a row, taking
                ' ADMS_DrawKey from its first row. Otherwise the caller's value, -1 by default, is
                ' kept.
                If ClaimAmount <> 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    DrawKey = ds.Tables(0).Rows(0)("ADMS_DrawKey")
                End If


                ' The whole key string is sent unchanged here, even though the claim step above
                ' read it as a single integer.
                oReports.setTransSentToFiscal(sTransmittalKeys)

            End If

            ' A non-empty result does not by itself mean failure: a single warning is returned
            ' after a successful marking.
            Return sErrorMsg

        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If

            RIAAConstants.ResolveError(ex)
        End Try

    End Function

    ''' <summary>
    ''' The returned date is sent as a short date string in the current culture, and nothing comes
    ''' back.
    ''' </summary>
    Public Shared Sub SetDateReturnedFromVendor(nTransmittalKey As Integer, dteReturned As Date)
        Try
            oReports.SetDateReturnedFromVendor(nTransmittalKey, dteReturned.ToShortDateString)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The service takes the keys first and the date second, the reverse of this signature. The
    ''' date is sent as a short date string in the current culture, and sTransmittalKeys defaults to
    ''' empty.
    ''' </summary>
    Public Shared Sub setTransDatePaid(dPaid As Date, Optional ByVal sTransmittalKeys As String = "")
        Try
            oReports.setTransDatePaid2(sTransmittalKeys, dPaid.ToShortDateString())
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Calls getTransSentToFiscalReport2 with the fiscal date as a short date string in the current
    ''' culture.
    ''' </summary>
    Public Shared Function getSendToFiscalReport(dFiscal As Date) As Byte()
        Try
            Return oReports.getTransSentToFiscalReport2(dFiscal.ToShortDateString)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls getTransPaySummary2 with the paid date as a culture-dependent short date string. The
    ''' vendor keys string and the attachment flag are forwarded as given.
    ''' </summary>
    Public Shared Function getTransPaySummary(dPaid As Date, sVendorKeys As String, bGenerateAttach As Boolean) As Byte()
        Try
            Return oReports.getTransPaySummary2(dPaid.ToShortDateString(), sVendorKeys, bGenerateAttach)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The agency keys are one string, and the optional dates and program year default to empty and
    ''' 0.
    ''' </summary>
    Public Shared Function getEAPCountyClaimsReport(sAgencyKeys As String, Optional ByVal dteStart As String = "", Optional ByVal dteEnd As String = "", Optional ByVal nProgramYear As Int32 = 0) As Byte()
        Try
            Return oReports.getEAPCountyClaimsReport(sAgencyKeys, dteStart, dteEnd, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' All four values are required, with the dates as caller-supplied strings.
    ''' </summary>
    Public Shared Function getWeeklyCallInReport(nAgencyKey As Int32, dteStart As String, dteEnd As String, nProgramYear As Integer) As Byte()
        Try
            Return oReports.getWeeklyCallInReport(nAgencyKey, dteStart, dteEnd, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Mirrors getWeeklyCallInReport with a different service method.
    ''' </summary>
    Public Shared Function getWeeklyPerformanceReport(nAgencyKey As Int32, dteStart As String, dteEnd As String, nProgramYear As Integer) As Byte()
        Try
            Return oReports.getWeeklyPerformanceReport(nAgencyKey, dteStart, dteEnd, nProgramYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' sWhichReport must exactly equal "rptTANFSummer" or "rptTANFWinter", matched
    ''' case-sensitively. Any other value matches no Case, calls no service, and returns Nothing
    ''' without an exception.
    ''' </summary>
    Public Shared Function getTANFWinterOrSummerReport(nAgencyKey As Int32, dteStart As String, dteEnd As String, sWhichReport As String) As Byte()
        Try
            Select Case sWhichReport
                Case "rptTANFSummer"
                    Return oReports.getEAPTANFSummerReport(nAgencyKey, dteStart, dteEnd)
                Case "rptTANFWinter"
                    Return oReports.getEAPTANFWinterReport(nAgencyKey, dteStart, dteEnd)
            End Select
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' The fiscal year is forwarded as a string, not an integer.
    ''' </summary>
    Public Shared Function getBudgetReport(nAgencyKey As Int32, sFiscalYear As String) As Byte()
        Try
            Return oReports.getBudgetReport(nAgencyKey, sFiscalYear)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the caller's agency key is sent.
    ''' </summary>
    Public Shared Function getFundingBreakdownReport(nAgencyKey As Int32) As Byte()
        Try
            Return oReports.getFundingBreakdownReport(nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' bEAPOnly is forwarded last, after the dates and program year.
    ''' </summary>
    Public Shared Function getEAPCSBGAnnualReport(nAgencyKey As Int32, dteStart As String, dteEnd As String, nProgramYear As Int32, bEAPOnly As Boolean) As Byte()
        Try
            Return oReports.getEAPCSBGAnnualReport(nAgencyKey, dteStart, dteEnd, nProgramYear, bEAPOnly)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Only the caller's agency key is sent.
    ''' </summary>
    Public Shared Function getEAPStatsByCountyReport(nAgencyKey As Int32) As Byte()
        Try
            Return oReports.getEAPStatsByCountyReport(nAgencyKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function


    ''' <summary>
    ''' Exactly four assessment keys are forwarded in order, and none is optional.
    ''' </summary>
    Public Shared Function GetFamilyMatrixScoreSheet(MatrixAssessmentKey1 As Integer, MatrixAssessmentKey2 As Integer, MatrixAssessmentKey3 As Integer, MatrixAssessmentKey4 As Integer) As Byte()
        Try
            Return oReports.GetFamilyMatrixScoreSheet(MatrixAssessmentKey1, MatrixAssessmentKey2, MatrixAssessmentKey3, MatrixAssessmentKey4)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Calls the service's GetFDActionPlanReport, whose name differs from this wrapper's.
    ''' </summary>
    Public Shared Function GetActionPlanReport(ActionPlanKey As Integer) As Byte()
        Try
            Return oReports.GetFDActionPlanReport(ActionPlanKey)
        Catch e As System.Net.WebException
            Throw New IsNotOnlineException
        Catch ex As Exception
            If ex.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(ex)
            ' An explicit Nothing after ResolveError; the other methods in this class reach the
            ' same result by falling off the end.
            Return Nothing
        End Try
    End Function


End Class
