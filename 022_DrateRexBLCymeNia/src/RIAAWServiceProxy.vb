' Wraps one shared SupportData SOAP client behind mostly shared methods. The static constructor
' points the client at a configured URL and fills its RIAACredentials header from the thread's
' RIAAIdentity. Later, that identity's MsgReceived messages refresh the header keys, the URL and
' the ADMS claims client. Each wrapper forwards its arguments, maps WebException and an
' SQL-unreachable message to IsNotOnlineException, and passes other errors to
' RIAAConstants.ResolveError. Downloads that have a local file copy first put that file's checksum
' in the header, and their Finally blocks reset it to 0. A nested class drives the ADMS claims
' service and turns transmittals into draws.
Imports System.Web.Services.Protocols

Public Class RIAAWServiceProxy
    ''' <summary>
    ''' Declared WithEvents, so assigning it in the static constructor wires up oUser_MsgReceived.
    ''' The same identity supplies the header keys, the serialized UserData, the per-user URL and
    ''' the file names that GetFileCheckSum reads.
    ''' </summary>
    Private Shared WithEvents oUser As DrateRex.BL.Security.RIAAIdentity
    ''' <summary>
    ''' The single client that every wrapper calls, so its RIAACredentialsValue header is shared
    ''' state: a CheckSum or key set here goes out on the next request from any wrapper. Because it
    ''' is Public, code outside this class reaches the same instance.
    ''' </summary>
    Public Shared oSupp As New RIAAWServices.SupportData
    ''' <summary>
    ''' Stays Nothing until the first MsgUserLoggedIn message. The ADMS_ wrappers dereference it
    ''' without a check, so a login has to happen before any of them is called.
    ''' </summary>
    Private Shared ADMSClaims As ClaimsWServiceProxy        'Modeled after the SupportData Service but only used to access the ADMS claims service.


#Region "QueryPerformanceCounter"
    ''' <summary>
    ''' These return a raw tick count and the number of ticks per second. TransactionTrace divides
    ''' one by the other to get seconds. Read through Stopwatch, which gives the same counter on
    ''' Windows and under Mono (no Kernel32).
    ''' </summary>
    Public Shared Function QueryPerformanceCounter(ByRef X As Long) As Short
        ' The Short result is always 1 and TransactionTrace ignores it; only the ByRef value
        ' carries data.
        X = System.Diagnostics.Stopwatch.GetTimestamp() : Return 1
    End Function
    Public Shared Function QueryPerformanceFrequency(ByRef X As Long) As Short
        X = System.Diagnostics.Stopwatch.Frequency : Return 1
    End Function
#End Region
    ''' <summary>
    ''' Runs once, before the first use of any shared member. The appSettings lookup sits outside
    ''' the Try. If the CymeNia.RIAAWServices.SupportData key is missing, ToString throws, the type
    ''' fails to initialize, and every later shared call throws TypeInitializationException.
    ''' </summary>
    Shared Sub New()
        ' SoapHttpClientProtocol.Timeout is in milliseconds, so a call may run for 200 seconds
        ' before it fails with a WebException, which the wrappers report as IsNotOnlineException.
        oSupp.Timeout = 200000
        ' The header object is created before the Try, so it exists even when the identity cannot
        ' be read. Requests then go out with zero keys and no UserData.
        oSupp.RIAACredentialsValue = New RIAAWServices.RIAACredentials
        oSupp.Url = System.Configuration.ConfigurationManager.AppSettings("CymeNia.RIAAWServices.SupportData").ToString()

        ' Any failure from here down is swallowed. The client keeps the configured URL and
        ' whatever header fields were set before the failing line.
        Try
            ' Assigning the WithEvents field is what attaches the message handler. If this
            ' conversion fails, no login, agency or location message is ever handled.
            oUser = System.Threading.Thread.CurrentPrincipal.Identity

            ' This code block enables returning data from different data sources depending on
            ' what web service urls are set for a particular user.

            If Not oUser.CymeNia_RIAAWServices_SupportData_URL.Length = 0 Then
                ' A non-empty per-user URL replaces the configured one; an empty string keeps the
                ' configured URL. The property must not be Nothing, since Length is read on it
                ' directly.
                oSupp.Url = oUser.CymeNia_RIAAWServices_SupportData_URL
            End If

            ' These three keys are the same ones oUser_MsgReceived refreshes later; nothing else
            ' in this class changes them.
            With oSupp.RIAACredentialsValue
                .AgencyKey = oUser.ActAsAgencyKey
                .LocationKey = oUser.DefaultLocationKey
                .UserKey = oUser.UserKey
                ' A fixed application identifier sent in every request header; nothing in this
                ' class changes it after this point.
                .RIAAGUID = "{RIAA-APPLICATION-GUID-PLACEHOLDER}"
                ' A snapshot of the whole identity as BinaryFormatter bytes, taken now. It stays
                ' as is until the message handler rebuilds it after a login or an agency or
                ' location change.
                .UserData = GetUserData()
                ' Starts at 0. The cached-download wrappers set it just before their call, and
                ' their Finally blocks put it back to 0.
                .CheckSum = 0
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Raised by the identity for its own messages. Select Case True runs only the first Case whose
    ''' TypeOf test holds, so any other message type changes nothing. Both parameters are ByRef to
    ''' match the event's signature.
    ''' </summary>
    Private Shared Sub oUser_MsgReceived(ByRef oSender As Object, ByRef oMsg As Object) _
        Handles oUser.MsgReceived
        Select Case True


            ' On login all three keys are copied again, because a different user may now be in the
            ' identity.
            Case TypeOf oMsg Is DrateRex.BL.Security.MsgUserLoggedIn
                oSupp.RIAACredentialsValue.UserKey = oUser.UserKey
                oSupp.RIAACredentialsValue.AgencyKey = oUser.ActAsAgencyKey
                oSupp.RIAACredentialsValue.LocationKey = oUser.DefaultLocationKey

                ' Re-serialized after the keys so the header's identity snapshot reflects the user
                ' who just logged in.
                oSupp.RIAACredentialsValue.UserData = GetUserData()
                ' A fresh ADMS client reads the ADMS URL and tokens from the identity at this
                ' moment. The previous instance, with its log buffer and error flag, is dropped.
                ADMSClaims = New ClaimsWServiceProxy(oUser)
                ' Re-checked on login because the per-user URL can differ from one user to the
                ' next.
                SetServiceURL()

            ' On an agency switch only the agency key and the snapshot change; the user and
            ' location keys stay as they were.
            Case TypeOf oMsg Is DrateRex.BL.Security.MsgUserChangedAgency
                oSupp.RIAACredentialsValue.AgencyKey = oUser.ActAsAgencyKey
                oSupp.RIAACredentialsValue.UserData = GetUserData()
                SetServiceURL()

            ' On a location switch, unlike the other two cases, the service URL is not re-checked.
            Case TypeOf oMsg Is DrateRex.BL.Security.MsgUserChangedLocation
                oSupp.RIAACredentialsValue.LocationKey = oUser.DefaultLocationKey
                oSupp.RIAACredentialsValue.UserData = GetUserData()

        End Select
    End Sub

    ''' <summary>
    ''' Applies the identity's per-user URL to the shared client. An empty value leaves the last URL
    ''' in place, which can be an earlier override rather than the configured one. There is no Try
    ''' here, so a Nothing URL property throws NullReferenceException back to whoever raised the
    ''' message.
    ''' </summary>
    Private Shared Sub SetServiceURL()


        If Not oUser.CymeNia_RIAAWServices_SupportData_URL.Length = 0 Then
            oSupp.Url = oUser.CymeNia_RIAAWServices_SupportData_URL
        End If


    End Sub

    ''' <summary>
    ''' Serializes the current identity with BinaryFormatter into a MemoryStream and returns the
    ''' bytes for RIAACredentials.UserData. The identity type has to be serializable. Otherwise
    ''' Serialize throws, which the static constructor swallows but the message handler passes back
    ''' to the raiser.
    ''' </summary>
    Private Shared Function GetUserData() As Byte()
        Dim oFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim oStream As New System.IO.MemoryStream

        oFormatter.Serialize(oStream, oUser)
        ' ToArray copies the whole stream content whatever the current position, so no rewind is
        ' needed after Serialize.
        Return oStream.ToArray()
    End Function

    ''' <summary>
    ''' Returns the checksum of the locally cached file for sFileCode. It returns -1 when the
    ''' setting or file is missing, decompression fails, the table (table 0, or the one named
    ''' sTableName) is missing or has no CheckSum extended property, or that value is not numeric.
    ''' Every exception is swallowed.
    ''' </summary>
    Private Shared Function GetFileCheckSum( _
            ByVal sFileCode As String, _
            Optional ByVal sTableName As String = Nothing _
            ) As Integer
        Dim nCheckSum As Integer = -1

        Try
            ' The setting maps the file code to a file name, and plain concatenation appends it to
            ' the application folder, so any subfolder or separator has to be part of the setting
            ' value. An unknown code makes the lookup fail inside the Try.
            Dim p As String = Normetra.Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings(sFileCode)
            Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(p)
            ' With no table name the first table is used. getFamilyDevelopmentMatrix passes a name
            ' so it can read a different table from the same file.
            Dim dt As DataTable = If(sTableName Is Nothing, ds.Tables(0), ds.Tables(sTableName))
            If dt.ExtendedProperties.ContainsKey("CheckSum") Then
                ' The stored value is converted implicitly to Integer, so a numeric string such as
                ' "4821" becomes 4821.
                nCheckSum = dt.ExtendedProperties("CheckSum")
            End If
        Catch ex As Exception

        End Try

        Return nCheckSum
    End Function

    ''' <summary>
    ''' One of only two instance members in this class, so callers need a RIAAWServiceProxy object
    ''' for it. Only WebException is translated here; any other exception reaches the caller
    ''' unchanged instead of going to ResolveError.
    ''' </summary>
    Public Function GetUserSystemVersions(ByVal nUserKey As Integer) As DataTable
        Try
            ' The service returns a compressed table, and an empty table name is passed to
            ' DecompressDataTable.
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetUserSystemVersions(nUserKey), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' An instance member like GetUserSystemVersions. The two version strings go to the service as
    ''' given, and non-network errors propagate unchanged.
    ''' </summary>
    Public Sub UpdateUserSystemVersions(ByVal nUserKey As Integer, ByVal WindowsVersion As String, ByVal FrameworkVersions As String)
        Try
            oSupp.UpdateUserSystemVersions(nUserKey, WindowsVersion, FrameworkVersions)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException()
        End Try
    End Sub

    ''' <summary>
    ''' Cached download of user data. With ForceUpdate the header CheckSum is 0; otherwise it is the
    ''' CheckSum property of the local usersdata file, or -1 when that file cannot be read. The
    ''' compressed bytes are returned raw for the caller to unpack.
    ''' </summary>
    Shared Function getUser(Optional ByVal nAgencyKey As Integer = -1, _
            Optional ByVal nUserKey As Integer = -1, _
            Optional ByVal ForceUpdate As Boolean = False) As Byte()
        Try
            If ForceUpdate Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("usersdata")
            End If
            ' The -1 defaults are passed through untouched for the service to interpret.
            Return oSupp.getUser(nAgencyKey, nUserKey)
        Catch ex As System.Net.WebException
            ' WebException covers hosts that cannot be reached and the 200-second timeout set in
            ' the static constructor.
            Throw New IsNotOnlineException
        Catch exi As Exception
            ' IndexOf returns 0 when the message starts with the phrase, so only a match after the
            ' first character counts as being offline here. Anything else goes to ResolveError.
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            ' If ResolveError returns instead of throwing, execution falls out of the Try and the
            ' method returns Nothing.
            RIAAConstants.ResolveError(exi)
        Finally
            ' Finally runs on success and on every exception path, so the next request starts with
            ' CheckSum 0 however this one ended.
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads the DataSet as is. No CheckSum is set, so the header carries its resting value, 0
    ''' after any finished cached download.
    ''' </summary>
    Shared Sub SaveUser(ByVal oDS As DataSet)
        Try
            oSupp.SaveUser(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Same cached-download pattern as getUser, keyed by the securityroles file. The service call
    ''' takes no arguments, so the header CheckSum is the only thing sent besides the credentials.
    ''' </summary>
    Shared Function getSecurityRoles(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("securityroles")
            End If
            Return oSupp.getSecurityRoles
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by the agenciesdata file; a -1 agency key is passed on unchanged.
    ''' </summary>
    Shared Function getAgency(Optional ByVal nAgencyKey As Integer = -1, _
         Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agenciesdata")
            End If
            Return oSupp.getAgency(nAgencyKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by agencylocationsdata; the service receives nAgencyKey and
    ''' nAgencyLocationKey.
    ''' </summary>
    Shared Function getAgencyLocations(Optional ByVal nAgencyKey As Integer = -1, Optional ByVal nAgencyLocationKey As Integer = -1, Optional ByVal nLocationKey As Integer = -1, Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agencylocationsdata")
            End If
            Return oSupp.getAgencyLocations(nAgencyKey, nAgencyLocationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' No CheckSum handling and no separate WebException branch. A network failure falls into the
    ''' general handler, becomes IsNotOnlineException only if its message contains the SQL phrase,
    ''' and otherwise goes to ResolveError.
    ''' </summary>
    Shared Function getAgencyEAPVendorSponsoredPrograms(ByVal nAgencyKey As Integer) As Byte()
        Try
            Return oSupp.getAgencyEAPVendorSponsoredPrograms(nAgencyKey)
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Uploads agency changes, with the same error mapping as SaveUser.
    ''' </summary>
    Shared Sub SaveAgency(ByVal oDS As DataSet)
        Try
            oSupp.SaveAgency(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Cached download keyed by agencycountiesdata; the empty state string and the -1 agency
    ''' default are forwarded as they are.
    ''' </summary>
    Shared Function getAgencyCounties(Optional ByVal sCountyState As String = "", _
            Optional ByVal nAgencyKey As Integer = -1, _
            Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agencycountiesdata")
            End If
            Return oSupp.getAgencyCounties(sCountyState, nAgencyKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by agencyactions. The defaults send action key 0, bJustAgency False
    ''' and bJustActive True.
    ''' </summary>
    Shared Function getAgencyActions(Optional ByVal nActionKey As Integer = 0, _
            Optional ByVal bJustAgency As Boolean = False, _
            Optional ByVal bJustActive As Boolean = True, _
            Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agencyactions")
            End If
            Return oSupp.getAgencyActions(nActionKey, bJustAgency, bJustActive)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads agency action changes with the shared error mapping.
    ''' </summary>
    Shared Sub SaveAgencyActions(ByVal oDS As DataSet)
        Try
            oSupp.SaveAgencyActions(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

#Region "EAP Vendors"
    ''' <summary>
    ''' Cached download keyed by VendorsData, forwarding the agency key, vendor key and vendor code
    ''' as given.
    ''' </summary>
    Shared Function getVendor(Optional ByVal nAgencyKey As Integer = -1, _
        Optional ByVal nEAPVendorKey As Integer = -1, _
        Optional ByVal sVendorCode As String = "", Optional ByVal ForceDownload As Boolean = False) As Byte()

        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("VendorsData")
            End If
            Return oSupp.getVendor(nAgencyKey, nEAPVendorKey, sVendorCode)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    Shared Sub SaveVendor(ByVal oDS As DataSet)
        Try
            oSupp.SaveVendor(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the byte-returning getters, this one unpacks the compressed reply into a DataTable
    ''' itself and sends no CheckSum.
    ''' </summary>
    Shared Function GetMasterVendors() As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetMasterVendors, "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Forwards to the service operation GetMasterVendorDatePull and unpacks its compressed reply
    ''' into a DataTable.
    ''' </summary>
    Shared Function GetMasterVendorsDatePull(ByVal nAgencyKey As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetMasterVendorDatePull(nAgencyKey), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    Shared Sub SaveAgencyLocations(ByVal oDS As DataSet)
        Try
            oSupp.SaveAgencyLocations(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Cached download keyed by fundprogramdata. All three filters are required here; only
    ''' ForceDownload is optional.
    ''' </summary>
    Shared Function getFundPrograms(ByVal nEAPFPKey As Integer, _
    ByVal bJustActive As Boolean, _
    ByVal bJustAgency As Boolean, _
    Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("fundprogramdata")
            End If
            Return oSupp.getFundPrograms(nEAPFPKey, bJustActive, bJustAgency)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by agencyfundprogramdata. It goes through the 2 variant of the service
    ''' call, which takes its dates as text.
    ''' </summary>
    Shared Function getAgencyFundPrograms(Optional ByVal nAgencyKey As Integer = 0, Optional ByVal nEAPAFPKey As Integer = 0, Optional ByVal nEAPFPKey As Integer = 0, Optional ByVal bJustActive As Boolean = False, Optional ByVal bJustAgency As Boolean = False, Optional ByVal dteStart As Date = #1/1/1900#, Optional ByVal dteEnd As Date = #6/6/2079#, Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agencyfundprogramdata")
            End If
            ' The argument order differs from this method's: the service gets nEAPAFPKey before
            ' nAgencyKey. Dates go as ToShortDateString text in the current culture, so under
            ' en-US the defaults become "1/1/1900" and "6/6/2079".
            Return oSupp.getAgencyFundPrograms2(nEAPAFPKey, nAgencyKey, nEAPFPKey, bJustActive, bJustAgency, dteStart.ToShortDateString, dteEnd.ToShortDateString)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

#Region "Fiscal Functions"
    ''' <summary>
    ''' Cached download keyed by afpfiscaldata through the 2 variant, again with the dates turned
    ''' into short date text. Here the argument order matches this method's.
    ''' </summary>
    Shared Function getAFPFiscal(Optional ByVal nEAPAFPFiscalKey As Integer = 0, Optional ByVal nEAPAFPKey As Integer = 0, Optional ByVal nEAPFPKey As Integer = 0, Optional ByVal bJustActive As Boolean = False, Optional ByVal dteStart As Date = #1/1/1900#, Optional ByVal dteEnd As Date = #6/6/2079#, Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("afpfiscaldata")
            End If
            Return oSupp.getAFPFiscal2(nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive, dteStart.ToShortDateString, dteEnd.ToShortDateString)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends two byte payloads, the data and the deleted data, in one call.
    ''' </summary>
    Shared Sub SaveFiscalData(ByVal bData As Byte(), ByVal bDeletedData As Byte())
        Try
            oSupp.SaveFiscalData(bData, bDeletedData)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Cached download keyed by FiscalCountyBudgetData; all five filters default to 0 or False.
    ''' </summary>
    Public Shared Function getFiscalCountyBudget(Optional ByVal nEAPAFPFCBKey As Integer = 0, _
        Optional ByVal nEAPAFPFiscalKey As Integer = 0, _
        Optional ByVal nEAPAFPKey As Integer = 0, _
        Optional ByVal nEAPFPKey As Integer = 0, _
        Optional ByVal bJustActive As Boolean = False, _
        Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("FiscalCountyBudgetData")
            End If
            Return oSupp.getFiscalCountyBudget(nEAPAFPFCBKey, nEAPAFPFiscalKey, nEAPAFPKey, nEAPFPKey, bJustActive)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Unpacks the compressed reply into a DataTable; no CheckSum is involved.
    ''' </summary>
    Public Shared Function GetMasterFundingPrograms() As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.getMasterFundingPrograms, "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' No CheckSum is set before this call, yet Finally still writes 0, which leaves the header in
    ''' its resting state.
    ''' </summary>
    Public Shared Function GetObligatedAmountsByFundingProgram(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetObligatedFundsByFundingProgram(AgencyKey, ProgramYear), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as GetObligatedAmountsByFundingProgram: an unpacked DataTable and a Finally that
    ''' writes CheckSum 0.
    ''' </summary>
    Public Shared Function GetCurrentBudgetAmounts(ByVal AgencyKey As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetCurrentBudgetAmounts(AgencyKey), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by agencyclaimsdata; every filter is required.
    ''' </summary>
    Shared Function getAgencyClaimTypes(ByVal nAgencyKey As Integer, _
            ByVal nEFPCTKey As Integer, _
            ByVal nEAPFPKey As Integer, _
            ByVal bJustActive As Boolean, _
            ByVal bJustAgency As Boolean, _
            Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("agencyclaimsdata")
            End If
            Return oSupp.getAgencyClaimTypes(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the integer array the service sends back for the saved claim types, or Nothing when
    ''' ResolveError returns.
    ''' </summary>
    Shared Function SaveAgencyClaimTypes(ByVal oDS As DataSet) As Integer()
        Try
            Return oSupp.SaveAgencyClaimTypes(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by fundclaimsdata, with the same filter set as getAgencyClaimTypes.
    ''' </summary>
    Shared Function getFundClaimTypes(ByVal nAgencyKey As Integer, _
            ByVal nEFPCTKey As Integer, _
            ByVal nEAPFPKey As Integer, _
            ByVal bJustActive As Boolean, _
            ByVal bJustAgency As Boolean, _
            Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("fundclaimsdata")
            End If
            Return oSupp.getFundClaimTypes(nAgencyKey, nEFPCTKey, nEAPFPKey, bJustActive, bJustAgency)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads fund claim type changes with the shared error mapping.
    ''' </summary>
    Shared Sub SaveFundClaimTypes(ByVal oDS As DataSet)

        Try
            oSupp.SaveFundClaimTypes(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Cached download keyed by codesdata; the service call itself takes no arguments.
    ''' </summary>
    Shared Function getCodes(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("codesdata")
            End If
            Return oSupp.getCodes
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The wrapper name is singular, but it calls the service's SaveCodes.
    ''' </summary>
    Shared Sub SaveCode(ByVal oDS As DataSet)
        Try
            oSupp.SaveCodes(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Cached download keyed by CountiesData; an empty state string is forwarded as is.
    ''' </summary>
    Shared Function getCounties(Optional ByVal sCountyState As String = "", Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("CountiesData")
            End If
            Return oSupp.getCounties(sCountyState)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by matrixdata, using the first table of that file for the CheckSum.
    ''' </summary>
    Shared Function getMatrix(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("matrixdata")
            End If
            Return oSupp.getMatrix
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same matrixdata file as getMatrix, but takes the CheckSum from its
    ''' FamilyDevelopmentSupportMatrix table and fetches through FamilyDevelopmentSupportingData.
    ''' </summary>
    Shared Function getFamilyDevelopmentMatrix(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("matrixdata", "FamilyDevelopmentSupportMatrix")
            End If
            Return oSupp.FamilyDevelopmentSupportingData
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by fuelmatrixdata.
    ''' </summary>
    Shared Function getFuelMatrix(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("fuelmatrixdata")
            End If
            Return oSupp.getFuelMatrix
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0

        End Try
        Return Nothing
    End Function

#Region "Poverty"
    ''' <summary>
    ''' Cached download keyed by povertydata. The effective date goes to the service as a Date
    ''' value, not as text like the 2-variant calls.
    ''' </summary>
    Shared Function getPoverty(Optional ByVal nPovertyKey As Integer = 0, Optional ByVal dteEffective As Date = #1/1/1900#, Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("povertydata")
            End If
            Return oSupp.getPoverty(nPovertyKey, dteEffective)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads poverty data changes with the shared error mapping.
    ''' </summary>
    Shared Sub SavePoverty(ByVal oDS As DataSet)
        Try
            oSupp.SavePoverty(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub


#End Region

#Region "ZipCodes"
    ''' <summary>
    ''' Cached download keyed by ZipCodes.
    ''' </summary>
    Shared Function getZipCodes(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("ZipCodes")
            End If
            Return oSupp.getZipCodes
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0

        End Try
        Return Nothing
    End Function


#End Region

    ''' <summary>
    ''' Cached download keyed by TaxRates.
    ''' </summary>
    Shared Function getTaxRates(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("TaxRates")
            End If
            Return oSupp.getTaxRates
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0

        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Cached download keyed by ProgramYears.
    ''' </summary>
    Shared Function getProgramYears(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("ProgramYears")
            End If
            Return oSupp.getProgramYears
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by CalculationMethods.
    ''' </summary>
    Shared Function getCalculationMethods(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("CalculationMethods")
            End If
            Return oSupp.getCalculationMethods
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
        Return Nothing
    End Function

#Region "Messages"
    ''' <summary>
    ''' Cached download keyed by Messages. The agency key goes to the service, while the CheckSum
    ''' comes from the single local Messages file.
    ''' </summary>
    Shared Function getMessages(ByVal nAgencyKey As Integer, Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("Messages")
            End If
            Return oSupp.getMessages(nAgencyKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends through SendAMessage2 with both dates as short date text. There is no Return after the
    ''' Try, so if ResolveError returns, the result is False, the Boolean default.
    ''' </summary>
    Shared Function SendAMessage(ByVal ToAgencyKey As Integer, ByVal FromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal Subject As String, ByVal MessageText As String) As Boolean
        Try
            Return oSupp.SendAMessage2(ToAgencyKey, FromUserKey, dteSent.ToShortDateString, dteExpire.ToShortDateString, Subject, MessageText)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            ' CheckSum is reset here although this method never sets it.
            oSupp.RIAACredentialsValue.CheckSum = 0
        End Try
    End Function
#End Region

    ''' <summary>
    ''' No Return follows the Try, so the result is Nothing if ResolveError returns.
    ''' </summary>
    Shared Function GetRIAALicenseData() As Byte()
        Try
            Return oSupp.GetRIAALicenseData
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
    End Function

#Region "Qualify Transmittal Claims"
    ''' <summary>
    ''' Uploads transmittal claim updates with the shared error mapping.
    ''' </summary>
    Shared Sub SaveTransmittalClaimUpdates(ByVal oDS As DataSet)
        Try
            oSupp.SaveTransmittalClaimUpdates(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a DataSet and unpacks the compressed reply into a DataTable.
    ''' </summary>
    Shared Function GetQualifiedClaimsList(ByVal oDS As DataSet) As DataTable
        Try
            Dim bTemp As Byte() = oSupp.GetQualifiedClaimsList(oDS)
            Return Normetra.Utils.Compression.DecompressDataTable(bTemp, "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks a batch claim ID and returns the unpacked result table.
    ''' </summary>
    Shared Function ChkBatchClaimID(ByVal BatchClaimID As String) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.ChkBatchClaimID(BatchClaimID), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the unpacked result table for the given application ID.
    ''' </summary>
    Shared Function ChkPreviousParticipationVendorSponsoredProgram(ByVal ApplicationID As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.ChkPreviousParticipationVendorSponsoredProgram(ApplicationID), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the service's Double array, or Nothing if ResolveError returns.
    ''' </summary>
    Shared Function CreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal) As Double()
        Try
            Return oSupp.CreateBatchClaims(oDS, TtlClaims, TtlAllocatedAmt)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' No WebException branch, so a network failure goes through the SQL-phrase check and then to
    ''' ResolveError.
    ''' </summary>
    Shared Function GetBatchClaimsByBatchId(ByVal BatchClaimID As String) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetBatchClaimsByBatchId(BatchClaimID), "")
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Same error handling as GetBatchClaimsByBatchId: there is no WebException branch.
    ''' </summary>
    Shared Function GetVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetVendorSponsoredPrograms(EAPVendorKey, ProgramYear), "")
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

#End Region


#Region "Applications"

    ''' <summary>
    ''' Returns the application's data as the raw bytes from the service.
    ''' </summary>
    Shared Function GetApplicationData(ByVal nApplicationKey As Integer) As Byte()
        Try
            Return oSupp.GetApplicationData(nApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the raw bytes from the service.
    ''' </summary>
    Shared Function GetBlankApplicationDataSet() As Byte()
        Try
            Return oSupp.GetBlankApplicationDataSet
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Every search field defaults to an empty string; bOnlyCurrentFiscalYear defaults to True and
    ''' bOnlyHOH to False.
    ''' </summary>
    Shared Function getClientSearch(Optional ByVal sSSN As String = "", Optional ByVal sFirstName As String = "", Optional ByVal sLastName As String = "", Optional ByVal sHouseNmbr As String = "", Optional ByVal sStreetAddress As String = "", Optional ByVal bOnlyCurrentFiscalYear As Boolean = True, Optional ByVal bOnlyHOH As Boolean = False) As Byte()
        Try
            Return oSupp.getClientSearch(sSSN, sFirstName, sLastName, sHouseNmbr, sStreetAddress, bOnlyCurrentFiscalYear, bOnlyHOH)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached download keyed by restrictedssn.
    ''' </summary>
    Shared Function getRestrictedSSN(Optional ByVal ForceDownload As Boolean = False) As Byte()
        Try
            If ForceDownload Then
                oSupp.RIAACredentialsValue.CheckSum = 0
            Else
                oSupp.RIAACredentialsValue.CheckSum = GetFileCheckSum("restrictedssn")
            End If
            Return oSupp.getRestrictedSSN
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        Finally
            oSupp.RIAACredentialsValue.CheckSum = 0

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads restricted SSN changes with the shared error mapping.
    ''' </summary>
    Shared Sub SaveRestrictedSSN(ByVal oDS As DataSet)
        Try
            oSupp.SaveRestrictedSSN(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the service's Boolean. With no Return after the Try, the result is False if
    ''' ResolveError returns.
    ''' </summary>
    Shared Function RemoveRestrictedSSNFromList(ByVal RestrictedSSNKey As Integer) As Boolean
        Try
            Return oSupp.RemoveRestrictedSSNFromList(RestrictedSSNKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Triggers the service operation; it sends no arguments and returns nothing.
    ''' </summary>
    Public Shared Sub RunNotifyLtrUtil()
        Try
            oSupp.RunNotifyLtrUtil()
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Always passes True as the second service argument.
    ''' </summary>
    Shared Function SaveApplication(ByVal bData As Byte()) As Byte()
        Try
            Return oSupp.SaveApplication(bData, True)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            Else
                ' Contains needs the exact phrase, including its double space. A match is rethrown
                ' as RIAAException with the same text, so it does not reach ResolveError.
                If exi.Message.Contains("Saving this claim will cause the budget to be exceeded.  Unable to save.") Then
                    Throw New RIAAException("Saving this claim will cause the budget to be exceeded.  Unable to save.")
                End If
            End If
            RIAAConstants.ResolveError(exi)

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by application key with the shared error mapping.
    ''' </summary>
    Shared Sub DeleteApplication(ByVal nApplicationKey As Integer)
        Try
            oSupp.DeleteApplication(nApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Passes True as the second argument, as SaveApplication does.
    ''' </summary>
    Shared Sub SaveSSNViewingInfo(ByVal bData As Byte())
        Try
            oSupp.SaveSSNViewingInfo(bData, True)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub


    ''' <summary>
    ''' Unpacks the compressed reply into a DataTable.
    ''' </summary>
    Shared Function GetApplicationExceptions() As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetApplicationExceptions, "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Wraps the service's AddApplicationException and rewrites failures that mention a duplicate.
    ''' </summary>
    Shared Sub SaveApplicationException(ByVal ApplicationKey As Integer, ByVal ExceptionCode As String, ByVal UserKey As Integer, ByVal AgencyKey As Integer, ByVal ExceptionReason As String)
        Try
            oSupp.AddApplicationException(ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            Else
                ' Contains is case-sensitive, so only a lowercase "duplicate" in the message
                ' triggers the rewrite. For ApplicationKey 1042, ResolveError then gets "There
                ' already exists an Application Exception for ApplicationKey: 1042".
                If exi.Message.Contains("duplicate") Then
                    Dim ex2 As New Exception("There already exists an Application Exception for ApplicationKey: " + ApplicationKey.ToString)
                    RIAAConstants.ResolveError(ex2)
                Else
                    RIAAConstants.ResolveError(exi)
                End If
            End If
        End Try
    End Sub

    Shared Function GetIneligibleClients() As DataTable
        Try
            Dim dt As DataTable = Normetra.Utils.Compression.DecompressDataTable(oSupp.GetIneligibleClients, "")
            ' The table is renamed IneligibleClients whatever name came in the payload, so callers
            ' can rely on that name.
            dt.TableName = "IneligibleClients"

            Return dt
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    Shared Sub SaveIneligibleClients(ByVal IneligibleClients As DataTable)
        Try
            ' Compresses the table before upload, the reverse of what GetIneligibleClients does on
            ' download.
            oSupp.SaveIneligibleClients(Normetra.Utils.Compression.CompressDataTable(IneligibleClients))
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one ineligible client by key with the shared error mapping.
    ''' </summary>
    Shared Sub DeleteIneligibleClient(ByVal IneligibleClientKey As Integer)
        Try
            oSupp.DeleteIneligibleClient(IneligibleClientKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the service's Double. Because there is no Return after the Try, the result is 0 if
    ''' ResolveError returns.
    ''' </summary>
    Public Shared Function GetPreviousSummerFill(ByVal HOHSSN As String, ByVal MemberSSNs As String, ByVal ProgramYear As Integer) As Double
        Try
            Return oSupp.GetPreviousSummerFill(HOHSSN, MemberSSNs, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Falls back to the Date default, midnight of 1/1/0001, if ResolveError returns.
    ''' </summary>
    Public Shared Function GetPreviousAirConditioner(ByVal ApplicationKey As Integer, ByVal SSN As String) As Date
        Try
            Return oSupp.GetPreviousAirConditioner(ApplicationKey, SSN)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' String form of GetPreviousAirConditioner; the result is Nothing if ResolveError returns.
    ''' </summary>
    Public Shared Function GetPreviousAirConditioner2(ByVal ApplicationKey As Integer, ByVal SSN As String) As String
        Try
            Return oSupp.GetPreviousAirConditioner2(ApplicationKey, SSN)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Calls the 2 variant, with the application date as short date text.
    ''' </summary>
    Shared Function GetPreviousClaimAccountNmbr(ByVal ApplicationKey As Integer, ByVal dteApplication As Date, ByVal AccountNmbr As String, ByVal AppProgramYear As Integer) As String
        Try
            Return oSupp.GetPreviousClaimAccountNmbr2(ApplicationKey, dteApplication.ToShortDateString, AccountNmbr, AppProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Forwards all five filters and returns the raw reply bytes.
    ''' </summary>
    Shared Function GetHOHByName(ByVal FirstName As String, ByVal LastName As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetHOHByName(FirstName, LastName, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as GetHOHByName, searching by SSN instead of name.
    ''' </summary>
    Shared Function GetHOHBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetHOHBySSN(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    Shared Function GetMembersBySSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetMembersBySSN(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the service's Boolean, or False if ResolveError returns.
    ''' </summary>
    Public Shared Function SSNOnRestrictedList(ByVal SSN As String) As Boolean
        Try
            Return oSupp.SSNOnRestrictedList(SSN)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function


    ''' <summary>
    ''' Forwards house number, address and city together with the shared filters, and returns raw
    ''' bytes.
    ''' </summary>
    Shared Function GetHOHByAddress(ByVal HouseNmbr As String, ByVal Address As String, ByVal City As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetHOHByAddress(HouseNmbr, Address, City, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Calls the 2 variant, with DOB as short date text.
    ''' </summary>
    Shared Function GetHOHByDemographics(ByVal FirstName As String, ByVal LastName As String, ByVal DOB As Date, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetHOHByDemographics2(FirstName, LastName, DOB.ToShortDateString, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    Shared Function GetHOHByMembersSSN(ByVal SSN As String, ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetHOHByMembersSSN(SSN, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the raw bytes for the given SSN and program year.
    ''' </summary>
    Shared Function GetApplicationByHOH(ByVal SSN As String, ByVal ProgramYear As Integer) As Byte()
        Try
            Return oSupp.GetApplicationByHOH(SSN, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload without a program year. Nothing is passed, and VB turns it into the parameter
    ''' type's default, 0 for a numeric parameter.
    ''' </summary>
    Shared Function GetApplicationByHOH(ByVal SSN As String) As Byte()
        Try
            Return oSupp.GetApplicationByHOH(SSN, Nothing)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function
#End Region


    ''' <summary>
    ''' Times one SampleDataCall round trip with the Stopwatch-backed counters and appends the
    ''' elapsed seconds to the trace text that is returned.
    ''' </summary>
    Shared Function TransactionTrace() As String
        Dim iStart As Long
        Dim iStop As Long
        Dim iFreq As Long
        Dim sTrace As String = ""

        Try
            ' Start is read right before the call and stop right after it, so the figure covers
            ' the whole request, serialization included.
            QueryPerformanceCounter(iStart)

            sTrace = oSupp.SampleDataCall()

            QueryPerformanceCounter(iStop)
            QueryPerformanceFrequency(iFreq)

            ' Ticks divided by frequency gives seconds: a gap of 2,500,000 ticks at a frequency of
            ' 10,000,000 reports 0.25 seconds.
            sTrace = sTrace & vbCrLf & "RIAAWServiceProxy.TransactionTrace::Time to call web service from WServiceProxy: " & _
                ((iStop - iStart) / iFreq).ToString & " seconds."
        Catch exi As Exception
            ' If SampleDataCall throws, sTrace is still empty, so the result is a line break
            ' followed by the error line.
            sTrace = sTrace & vbCrLf & "Error """ & exi.Message & """ has occurred"
        End Try

        Return sTrace
    End Function

    ''' <summary>
    ''' Returns raw bytes for the given agency with the shared error mapping.
    ''' </summary>
    Shared Function GetMonitorCriteria(ByVal AgencyKeyFor As Integer) As Byte()
        Try
            Return oSupp.getMonitorCriteria(AgencyKeyFor)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns raw bytes for one session of the given agency.
    ''' </summary>
    Shared Function GetMonitorSession(ByVal SessionKey As Integer, ByVal AgencyKey As Integer) As Byte()
        Try
            Return oSupp.getMonitorSession(SessionKey, AgencyKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function
    'Report
    Shared Function GetMonitorSessionListofApplicationsRpt(ByVal SessionKey As Integer) As Byte()
        ' Returns the session's application listing as raw bytes.
        Try
            Return oSupp.getMonitorSessionListofApplications(SessionKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function


    'Report
    Shared Function GetMonitorSessionListofTransmittalsRpt(ByVal SessionKey As Integer) As Byte()
        ' Returns the session's transmittal listing as raw bytes.
        Try
            Return oSupp.getMonitorSessionListofTransmittals(SessionKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    'Report
    Shared Function GetMonitorSessionSummaryLetterRpt(ByVal SessionKey As Integer) As Byte()
        ' Returns the session's summary letter as raw bytes.
        Try
            Return oSupp.getMonitorSessionSummaryLetter(SessionKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the completed and state flags with the user key; nothing is returned.
    ''' </summary>
    Shared Sub UpdApplicationCompleted(ByVal ApplicationKey As Integer, ByVal IsComplete As Boolean, ByVal IsState As Boolean, ByVal UserKey As Integer)
        Try
            oSupp.UpdApplicationCompleted(ApplicationKey, IsComplete, IsState, UserKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the application and agency keys; nothing is returned.
    ''' </summary>
    Shared Sub UnPullApplication(ByVal ApplicationKey As Integer, ByVal AgencyKey As Integer)
        Try
            oSupp.UnPullApplication(ApplicationKey, AgencyKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Returns raw bytes for the given agency.
    ''' </summary>
    Shared Function GetCountyLocationStatus(ByVal AgencyKey As Integer) As Byte()
        Try
            Return oSupp.GetCountyLocationStatus(AgencyKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Unpacks the compressed reply into a DataTable.
    ''' </summary>
    Shared Function GetEapFundPrograms() As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetEAPFundPrograms, "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' ProgramLineItemKey arrives as a String, while the service call takes an Integer, so it is
    ''' converted implicitly. "57" becomes 57, and non-numeric text throws InvalidCastException,
    ''' which lands in the general branch.
    ''' </summary>
    Shared Sub UpdEAPAgencyFundPrograms(ByVal ProgramYear As String, ByVal EAPFPKey As Integer, ByVal ProgramLineItemKey As String)
        Try
            oSupp.UpdEAPAgencyFundPrograms(ProgramYear, EAPFPKey, ProgramLineItemKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Unpacks the reply for one fund program key into a DataTable.
    ''' </summary>
    Shared Function GetEapAgencyFundPrograms(ByVal EAPFPKey As Integer) As DataTable
        Try
            Return Normetra.Utils.Compression.DecompressDataTable(oSupp.GetEAPAgencyFundPrograms(EAPFPKey), "")
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uploads county budget changes with the shared error mapping.
    ''' </summary>
    Shared Sub SaveFiscalCountyBudget(ByVal oDS As DataSet)
        Try
            oSupp.SaveFiscalCountyBudget(oDS)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Both dates go out as short date text; the other filters are forwarded unchanged.
    ''' </summary>
    Shared Function PullMultiApplications(ByVal AgencyKey As Integer, ByVal ProgramYear As Integer, ByVal IsState As Boolean, ByVal AppsToReturn As Integer, ByVal ApplicationKey As Integer, ByVal CountyKey As Integer, ByVal LocationKey As Integer, ByVal AppStatusKey As Integer, ByVal dteStart As Date, ByVal dteEnd As Date, ByVal IntakeUserKey As Integer, ByVal IncomeCode As String) As Byte()
        Try
            Return oSupp.PullMultiApplications(AgencyKey, ProgramYear, IsState, AppsToReturn, ApplicationKey, CountyKey, LocationKey, AppStatusKey, dteStart.ToShortDateString, dteEnd.ToShortDateString, IntakeUserKey, IncomeCode)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

#Region "Application Notifications"

    ''' <summary>
    ''' Every parameter is ByRef and optional, and each default, MessageTypeCK included, is sent as
    ''' is.
    ''' </summary>
    Shared Sub InsertNotifications(Optional ByRef ADMS_DrawKey As Integer = 0, _
            Optional ByRef TransmittalKeylist As String = Nothing, _
            Optional ByRef ApplicationKeyList As String = Nothing, _
            Optional ByRef MessageTypeCK As Integer = 412, _
            Optional ByRef AgencyKey As Integer = 0, Optional ByRef ProgramYear As Integer = 0)
        Try
            oSupp.NotificationsInsert(ADMS_DrawKey, TransmittalKeylist, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one application key; nothing is returned.
    ''' </summary>
    Shared Sub InsertIncompleteApplicationNotfication(ByVal ApplicationKey As Integer)
        Try
            oSupp.IncompleteApplicationNotificationInsert(ApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one application key; nothing is returned.
    ''' </summary>
    Shared Sub UnsubscribeFromNotifications(ByVal ApplicationKey As Integer)
        Try
            oSupp.UnsubscribeFromNotifications(ApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

#End Region
#Region "Audits"

    Shared Sub DelAuditQuestionAnswers(ByVal QuestionAnswerKey As Integer)
        Try
            oSupp.DelAuditQuestionAnswers(QuestionAnswerKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    Shared Sub DelAuditQuestions(ByVal QuestionKey As Integer)
        Try
            oSupp.DelAuditQuestions(QuestionKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the key sent back by the service, or 0 if ResolveError returns.
    ''' </summary>
    Shared Function AddAuditQuestions(ByVal QuestionCategoryKey As Integer, ByVal QuestionText As String, ByVal AgencyKey As Integer, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer) As Integer
        Try
            Return oSupp.AddAuditQuestions(QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    Shared Sub UpdAuditQuestions(ByVal QuestionKey As Integer, ByVal QuestionText As String, ByVal StateOnly As Boolean, ByVal IsActive As Boolean, ByVal ListOrder As Integer)
        Try
            oSupp.UpdAuditQuestions(QuestionKey, QuestionText, StateOnly, IsActive, ListOrder)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

#End Region

#Region "ADMS Claims"

    ''' <summary>
    ''' Gets a user token from the ADMS service, then records it on the SupportData service.
    ''' </summary>
    Shared Sub ADMS_AuthorizeUser(ByVal Login As String, ByVal Password As String)
        ' This call is outside the Try. InvalidCredentialsException, IsNotOnlineException, or a
        ' NullReferenceException while ADMSClaims is still Nothing reaches the caller directly,
        ' and SetADMSUserAuthToken is not called.
        Dim UserToken As System.Guid = ADMSClaims.AuthorizeUser(Login, Password)
        Try
            oSupp.SetADMSUserAuthToken(UserToken)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions from the nested client, including its own IsNotOnlineException and
    ''' InvalidCredentialsException, are not WebExceptions, so they land in the general branch here.
    ''' </summary>
    Shared Function ADMS_GenerateClaimsFromTransmittals(ByVal TransmittalKeys() As Integer, Optional ByVal Batch As String = "") As DataSet
        Try
            Return ADMSClaims.GenerateClaimsFromTransmittals(TransmittalKeys, Batch)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
        Return Nothing
    End Function

    Shared Function ADMS_GenerateClaimsFromTransmittal(ByVal TransmittalKey As Integer, Optional ByVal Batch As String = "") As DataSet
        ' Dim with upper bound 0 makes a one-element array, so a single key goes through the same
        ' path as a batch.
        Dim TransmittalKeys(0) As Integer
        TransmittalKeys(0) = TransmittalKey
        Return ADMS_GenerateClaimsFromTransmittals(TransmittalKeys, Batch)
    End Function

    Shared Sub ADMS_RetractTransmittal(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
        Try
            ' ADMS is retracted first. If that fails, the SupportData retraction on the next line
            ' is not attempted.
            ADMSClaims.RetractTransmittal(ADMS_DrawKey)
            oSupp.RetractTransmittal(TransmittalKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' A direct pass-through with no Try: errors mapped inside the nested client reach the caller
    ''' unchanged.
    ''' </summary>
    Shared Function ADMS_GetAwardInfo(ByVal FundingProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.AwardInfoDataTable
        Return ADMSClaims.GetAwardInfo(FundingProgramKey)
    End Function

    ''' <summary>
    ''' A direct pass-through; the nested client joins the keys with commas before the call.
    ''' </summary>
    Shared Function ADMS_GetAwardList(ByVal DistinctDevelopmentProgramKeys As List(Of String)) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.AwardListDataTable
        Return ADMSClaims.GetAwardsList(DistinctDevelopmentProgramKeys)
    End Function

    ''' <summary>
    ''' A direct pass-through returning the line items table for one program key.
    ''' </summary>
    Shared Function ADMS_GetLineItems(ByVal ProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAALineItemMaintenanceData.LineItemsByProgramDataTable
        Return ADMSClaims.GetLineItemsByProgramKey(ProgramKey)
    End Function

    ''' <summary>
    ''' A direct pass-through returning the line items and budget details table.
    ''' </summary>
    Shared Function ADMS_GetLineItemsAndBudgetDetails(ByVal DevelopmentProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.LineItemsDataTable
        Return ADMSClaims.GetLineItemsAndBudgetDetails(DevelopmentProgramKey)
    End Function

    ''' <summary>
    ''' The nested call returns the whole awards DataSet, and only its AvailableEAPAwards table is
    ''' handed back.
    ''' </summary>
    Shared Function ADMS_GetAvailableRIAAEAPAwards(ByVal ProgramKeys As List(Of String), ByVal ADMSOrganizationKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.AvailableEAPAwardsDataTable
        Return ADMSClaims.GetAvailableRIAAEAPAwards(ProgramKeys, ADMSOrganizationKey).AvailableEAPAwards
    End Function

#End Region

    ''' <summary>
    ''' Client for the ADMS claims service. It is nested so it can use the outer class's shared
    ''' oSupp for the SupportData side of claim generation. It keeps its own authorization token,
    ''' error flag and log buffer for as long as one login lasts.
    ''' </summary>
    Private Class ClaimsWServiceProxy
        ''' <summary>
        ''' Created in the constructor, with the ADMS URL taken from the identity.
        ''' </summary>
        Private ClaimsService As DrateRex.BL.CymeNia.ADMS.Claims.RIAAClaimsProcessingService
        Private oUser As DrateRex.BL.Security.RIAAIdentity
        ''' <summary>
        ''' Carries the application and user tokens on every ADMS call; AuthorizeUser replaces it
        ''' with the service's reply.
        ''' </summary>
        Private AuthToken As New DrateRex.BL.CymeNia.ADMS.Claims.AuthorizationToken
        ''' <summary>
        ''' Set on the first failure in GenerateClaimsFromTransmittals and never cleared. From then
        ''' on, LogAction writes every message to the file immediately.
        ''' </summary>
        Private ErrorOccurred As Boolean = False
        Private ErrorLogMsgs As New List(Of String)               'Holds error TraceMessages until an error occurs. This list is written to the logfile. The logfile may be viewed using a standard TextReader.

        ''' <summary>
        ''' Shared by all instances; the log file lives in the application folder.
        ''' </summary>
        Private Shared sLogfilePath As String = Normetra.Utils.FileSystem.ApplicationPath & "DataServiceProxyLog.txt"

        Private ClaimsAsyncStack As New System.Collections.Stack

        ''' <summary>
        ''' The service refused the login with HTTP 401. Mono's message leaves the status out, so
        ''' the response's status code is read as well.
        ''' </summary>
        Private Shared Function IsStatus401(ByVal ex As System.Net.WebException) As Boolean
            ' TryCast yields Nothing when there is no response or it is not an HTTP response, and
            ' then only the message text decides.
            Dim oResponse As System.Net.HttpWebResponse = TryCast(ex.Response, System.Net.HttpWebResponse)
            Return ex.Message.ToLower.IndexOf("status 401") > 0 OrElse (oResponse IsNot Nothing AndAlso oResponse.StatusCode = System.Net.HttpStatusCode.Unauthorized)
        End Function

        ''' <summary>
        ''' Tokens are read from the identity only once, here. A later change to the identity's
        ''' tokens reaches this client only through AuthorizeUser.
        ''' </summary>
        Sub New(ByRef User As DrateRex.BL.Security.RIAAIdentity)
            oUser = User
            ClaimsService = New DrateRex.BL.CymeNia.ADMS.Claims.RIAAClaimsProcessingService
            ClaimsService.Url = oUser.ADMS_WebServiceURL

            AuthToken.ApplicationToken = oUser.ADMS_WebServiceAuthToken.ToString
            AuthToken.UserToken = oUser.ADMS_UserToken.ToString
        End Sub


        Friend Function AuthorizeUser(ByVal Login As String, ByVal Password As String) As System.Guid
            Try
                ' The current token is sent with the login and the reply replaces it, so later
                ' calls use whatever token the service returned.
                AuthToken = ClaimsService.AuthorizeUser(AuthToken, Login, Password)

                ' The returned user token is parsed back into a Guid and stored on the shared
                ' identity. A malformed value throws FormatException, which the general branch
                ' catches.
                oUser.ADMS_UserToken = New Guid(AuthToken.UserToken)
                Return oUser.ADMS_UserToken
            Catch ex As System.Net.WebException
                ' A 401 means the login was refused and becomes InvalidCredentialsException; every
                ' other WebException is treated as being offline.
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                ' If ResolveError returns, the function ends without a Return and yields
                ' Guid.Empty.
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
        End Function

        ''' <summary>
        ''' Builds one ADMS draw per claim row returned for the given transmittals, submits each,
        ''' and records draw keys and service errors in the DataSet it returns. Tables used: 0 holds
        ''' claim rows, 1 line items by TransmittalKey, 2 vendors by EAPVendorKey, and 3 the errors
        ''' and warnings added here.
        ''' </summary>
        Friend Function GenerateClaimsFromTransmittals(ByVal TransmittalKeys() As Integer, Optional ByVal Batch As String = "") As DataSet
            Dim bTemp As Byte()
            Dim NewDraw As New DrateRex.BL.CymeNia.ADMS.Claims.Draw
            Dim ServiceError As DrateRex.BL.CymeNia.ADMS.Claims.ServiceError
            Dim ClaimDataRow As DataRow
            Dim strList As String = ""

            Dim NewLineItem As New DrateRex.BL.CymeNia.ADMS.Claims.LineItem

            Try

                'Get the data for the service claim
                For Each i As Integer In TransmittalKeys
                    ' Joins the keys with a leading comma each, so {5, 9, 12} builds ",5,9,12".
                    strList = strList & "," & i.ToString
                Next
                ' Drops the leading comma, giving "5,9,12". An empty key array leaves the string
                ' empty, Substring(1, -1) throws, and the general catch handles it.
                strList = strList.Substring(1, strList.Length - 1)

                ' Only buffered; nothing is written unless an error has been flagged.
                LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: GetClaimsDataFromTransmittals Web Service Call Pre")

                ' Claim data comes from SupportData through the outer class's shared client and
                ' its current header.
                bTemp = oSupp.GetClaimsDataFromTransmittals(strList)

                LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: GetClaimsDataFromTransmittals Web Service Call Post")
                Dim ds As DataSet = Normetra.Utils.Compression.DecompressDataSet(bTemp)

                LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration Pre")

                ' One draw is built and submitted per row of table 0. A failure on any row leaves
                ' the loop through the catch, and draws submitted for earlier rows stay submitted.
                For Each ClaimDataRow In ds.Tables(0).Rows

                    ' A fresh Draw and Award for each row, so nothing carries over from the
                    ' previous claim.
                    NewDraw = New DrateRex.BL.CymeNia.ADMS.Claims.Draw
                    NewDraw.Award = New DrateRex.BL.CymeNia.ADMS.Claims.Award

                    ' This sets the PI account line where we draw funds from
                    NewDraw.Award.Key = ClaimDataRow("ADMS_DevelopmentProgramKey")

                    NewDraw.Comment = ""
                    ' Without a batch, the transmittal number alone is the reference. With one,
                    ' transmittal 3301 in batch B7 gives "3301 Batch B7".
                    If Batch = "" Then
                        NewDraw.ReferenceNumber = CType(ClaimDataRow("TransmittalNmbr"), String)    'Make sure that this is not passed as an integer. The webservice will handle it correctly as a string
                    Else
                        'Update reference number when posting claim for a batch claim where there can be more than one claim per transmittal in one draw
                        'Pass in BatchId for this claim to keep track of which batch the claim is a part of. This is passed back and forth by ADMS/RIAA each time a 
                        'draw or claim is updated.
                        NewDraw.ReferenceNumber = ClaimDataRow("TransmittalNmbr").ToString & " Batch " & Batch
                    End If
                    NewDraw.TransmittalKey = CType(ClaimDataRow("TransmittalKey"), Integer)


                    ' Looks up the vendor by key and uses the first match; no match throws
                    ' IndexOutOfRangeException on (0).
                    Dim VendorRow As DataRow = ds.Tables(2).Select("EAPVendorKey = " & ClaimDataRow("EAPVendorKey"))(0)

                    NewDraw.Vendor = New DrateRex.BL.CymeNia.ADMS.Claims.Vendor
                    NewDraw.Vendor.City = CType(VendorRow("VendorCity"), String)
                    NewDraw.Vendor.ContactName = CType(VendorRow("VendorContactName"), String)
                    NewDraw.Vendor.EmailAddress = CType(VendorRow("VendorEmailAddress"), String)
                    NewDraw.Vendor.Key = CType(VendorRow("EAPVendorKey"), Integer)
                    NewDraw.Vendor.Name = CType(VendorRow("VendorName"), String)
                    NewDraw.Vendor.PhoneNumber = CType(VendorRow("VendorPhoneNumber"), String)
                    NewDraw.Vendor.State = CType(VendorRow("VendorState"), String)
                    NewDraw.Vendor.Street = CType(VendorRow("VendorStreet"), String)
                    NewDraw.Vendor.Zipcode = CType(VendorRow("VendorZipCode"), String)

                    ' Collects every line-item row for this transmittal from table 1, filtered by
                    ' key.
                    Dim LineItemList() As DataRow = ds.Tables(1).Select("TransmittalKey = " & ClaimDataRow("TransmittalKey"))

                    ' A placeholder size; the array is rebuilt below from the collected items.
                    ReDim NewDraw.LineItems(0)
                    Dim i As Integer = 0
                    Dim LineItemArrayList As ArrayList = New ArrayList
                    Dim liRow As DataRow
                    For Each liRow In LineItemList
                        Dim bLineItemMerged As Boolean = False
                        ' Compares the row with each line item already collected for this draw.
                        ' The loop does not stop at the first match, so a row adds into every
                        ' collected item whose key equals one of its keys.
                        For Each li As DrateRex.BL.CymeNia.ADMS.Claims.LineItem In LineItemArrayList
                            If Not li Is Nothing Then

                                ' A key column that is DBNull never matches, and the Else branch
                                ' skips any item whose key equals neither column.
                                If Not IsDBNull(liRow("ADMS_PI_ProgramLineItemKey")) AndAlso li.LineItemKey = liRow("ADMS_PI_ProgramLineItemKey") Then
                                    'Merge into the PI line item
                                ElseIf Not IsDBNull(liRow("ADMS_ProgramLineItemKey")) AndAlso li.LineItemKey = liRow("ADMS_ProgramLineItemKey") Then
                                    'Merge into the service line item
                                Else
                                    'if statement will skip merging. 
                                    Continue For
                                End If

                                ' Merging sums the amounts: two rows of 100 and 50 on service line
                                ' item 7 end as one item of 150.
                                li.Amount += liRow("LineItemAmount")
                                bLineItemMerged = True

                            End If
                        Next

                        ' A row that matched nothing becomes a new line item.
                        If bLineItemMerged = False Then
                            'create a new LineItem object and set the key; service or PI bucket accordingly
                            NewLineItem = New DrateRex.BL.CymeNia.ADMS.Claims.LineItem
                            NewLineItem.Amount = liRow("LineItemAmount")
                            ' A negative amount goes to the PI line item and also switches the
                            ' draw's award to the PI development program. The award belongs to the
                            ' whole draw, so one negative row changes it for every line item. Rows
                            ' of +100 on item 7 and -30 on PI item 9 give items 7:100 and 9:-30
                            ' under the PI award.
                            If NewLineItem.Amount < 0 Then
                                NewLineItem.LineItemKey = liRow("ADMS_PI_ProgramLineItemKey")

                                ' SET THE PI LINE ITEM FOR WHERE WE DRAW THE FUNDS TO ADMS_PI_DevelopmentProgramKey
                                NewDraw.Award.Key = ClaimDataRow("ADMS_PI_DevelopmentProgramKey")

                            Else
                                NewLineItem.LineItemKey = liRow("ADMS_ProgramLineItemKey")
                            End If
                            LineItemArrayList.Add(NewLineItem)
                            i += 1

                        End If

                    Next

                    ' Sizes the array to the collected count; with no line items, ReDim to -1
                    ' gives an empty array.
                    ReDim NewDraw.LineItems(LineItemArrayList.Count - 1)
                    For ctr As Integer = 0 To LineItemArrayList.Count - 1
                        NewDraw.LineItems(ctr) = LineItemArrayList(ctr)
                    Next

                    LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: SubmitClaim Web Service Call Pre")

                    ' The service returns the submitted draw, now carrying its DrawKey and Errors,
                    ' and it replaces the local one.
                    NewDraw = ClaimsService.SubmitClaim(AuthToken, NewDraw)

                    LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: SubmitClaim Web Service Call Post")

                    'associate Draw with the Transmittals 
                    ClaimDataRow("ADMS_DrawKey") = NewDraw.DrawKey

                    'Error handling if Draw has an error return, TraceMessages added to the error table.
                    Dim bWarning As Boolean = False
                    ' Every returned error or warning becomes a row in table 3 tied to this
                    ' transmittal, and bWarning records whether any of them was a warning.
                    For Each ServiceError In NewDraw.Errors
                        Dim dr3 As DataRow = ds.Tables(3).NewRow
                        dr3("TransmittalKey") = ClaimDataRow("TransmittalKey")
                        dr3("ErrorCode") = ServiceError.ErrorCode
                        dr3("ErrorDetails") = ServiceError.ErrorDetails
                        dr3("ErrorMessage") = ServiceError.ErrorMessage
                        dr3("IsWarning") = ServiceError.IsWarning()

                        If ServiceError.IsWarning Then
                            bWarning = True
                        End If

                        ds.Tables(3).Rows.Add(dr3)                          'Holds Error and Warning TraceMessages, returned with the primary dataset at the end of this function.
                    Next

                    'if the claim was in fact created, populate the database with the drawkey, by updating the transmittal
                    If (NewDraw.Errors.Length = 0 OrElse (NewDraw.Errors.Length = 1 AndAlso bWarning = True)) And NewDraw.DrawKey > 0 Then
                        ' Reached when there were no errors, or exactly one error that was a
                        ' warning, and the draw key is positive; the key is then saved against the
                        ' transmittal on SupportData. One warning with DrawKey 345 saves 345,
                        ' while two warnings save nothing and add no extra row.
                        oSupp.SetDrawKeyForTransmittal(ClaimDataRow("TransmittalKey"), NewDraw.DrawKey)
                    ElseIf NewDraw.Errors.Length = 0 And NewDraw.DrawKey = 0 Then
                        Dim dr3 As DataRow = ds.Tables(3).NewRow
                        dr3("TransmittalKey") = ClaimDataRow("TransmittalKey")
                        dr3("ErrorMessage") = "An error occurred on during send, please resend"
                        dr3("ErrorDetails") = "Drawkey value of 0 returned"
                        ds.Tables(3).Rows.Add(dr3)
                    End If

                Next

                LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration Post")

                ' The DataSet comes back with ADMS_DrawKey filled in table 0 and the error rows in
                ' table 3.
                Return ds

            Catch ex As System.Net.WebException
                ' The flag is set before logging so that LogAction flushes the whole buffered
                ' trace, this line included, to the file.
                ErrorOccurred = True
                If IsStatus401(ex) Then
                    LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration WebException 401")
                    Throw New InvalidCredentialsException
                Else
                    LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration WebException:" & ex.Message)
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                ' Set before the logging below for the same reason as in the WebException branch.
                ErrorOccurred = True
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration Exception Access Denied")
                    Throw New IsNotOnlineException
                End If

                LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration Exception:" & exi.Message)
                ' If ResolveError returns, execution continues after the Try, logs once more and
                ' returns Nothing.
                RIAAConstants.ResolveError(exi)
            Finally
            End Try

            LogAction(sLogfilePath, "GenerateClaimsFromTransmittals: Claim Iteration Post(Error Occurred)")
            Return Nothing

        End Function

        Friend Sub RetractTransmittal(ByVal ADMS_DrawKey As Integer)
            Try
                ' Retracts by ADMS draw key, using the current authorization token.
                ClaimsService.RetractTransmittal(AuthToken, ADMS_DrawKey)
            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try

        End Sub

        'Tracelogging for Transaction Performance Analysis
        Private Sub LogAction(ByVal sLogFilePath As String, ByVal sMessage As String)

            'The following code adds timestamps to the logfile
            ErrorLogMsgs.Add(Now.ToString & ":" & sMessage)
            ' Each message is stamped with Now and buffered, and while no error has occurred
            ' nothing reaches the disk. Once ErrorOccurred is set, the buffer is appended to the
            ' log and cleared, so a failed run writes its whole trace from the first Pre line on.
            If ErrorOccurred Then

                Dim sWriter As System.IO.StreamWriter
                ' Creates the file on first use and otherwise opens it for appending.
                If System.IO.File.Exists(sLogFilePath) = False Then
                    sWriter = System.IO.File.CreateText(sLogFilePath)
                Else
                    sWriter = New System.IO.StreamWriter(sLogFilePath, True)
                End If

                For Each s As String In ErrorLogMsgs
                    sWriter.WriteLine(s)
                Next
                ' Cleared after writing so that no line is written twice.
                ErrorLogMsgs.Clear()
                sWriter.Close()
            End If
        End Sub

        Friend Function GetAwardInfo(ByVal FundingProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.AwardInfoDataTable
            Try
                ' Returns only the AwardInfo table of the reply.
                Return ClaimsService.GetAwardInfoForRIAA(AuthToken, FundingProgramKey).AwardInfo

            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
            Return Nothing
        End Function

        Friend Function GetAwardsList(ByVal DevelopmentProgramKeys As List(Of String)) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.AwardListDataTable
            Try
                ' Keys are joined with commas, so ["12", "40"] becomes "12,40".
                Dim tempRIAAAwardsData As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData = ClaimsService.GetAwardListForRIAA(AuthToken, String.Join(",", DevelopmentProgramKeys.ToArray))
                Return tempRIAAAwardsData.AwardList

            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
            Return Nothing
        End Function

        Friend Function GetLineItemsByProgramKey(ByVal ProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAALineItemMaintenanceData.LineItemsByProgramDataTable
            Try
                ' Returns only the LineItemsByProgram table of the reply.
                Return ClaimsService.GetLineItemsByProgramKeyForRIAA(AuthToken, ProgramKey).LineItemsByProgram

            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
            Return Nothing
        End Function

        Friend Function GetLineItemsAndBudgetDetails(ByVal DevelopmentProgramKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData.LineItemsDataTable
            Try
                ' Returns only the LineItems table of the reply.
                Return ClaimsService.GetLineItemsAndBudgetDetailsForRIAA(AuthToken, DevelopmentProgramKey).LineItems

            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
            Return Nothing
        End Function

        Friend Function GetAvailableRIAAEAPAwards(ByVal ProgramKeys As List(Of String), ByVal ADMSOrganizationKey As Integer) As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData
            Try
                ' Keys are comma-joined as in GetAwardsList, and the whole reply DataSet is
                ' returned.
                Return ClaimsService.GetAvailableRiaaEapAwards(AuthToken, String.Join(",", ProgramKeys.ToArray), ADMSOrganizationKey)

            Catch ex As System.Net.WebException
                If IsStatus401(ex) Then
                    Throw New InvalidCredentialsException
                Else
                    Throw New IsNotOnlineException()
                End If
            Catch exi As Exception
                If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                    Throw New IsNotOnlineException
                End If
                RIAAConstants.ResolveError(exi)
            Finally
            End Try
            Return Nothing
        End Function
    End Class

    Shared Sub DeleteFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer)
        Try
            ' Deletes one assessment by key with the shared error mapping.
            oSupp.DeleteFDMatrixAssessment(FDMatrixAssessmentKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    Shared Function UpdateFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal FDMatrixThresholdKey As Integer, ByVal Points As Integer, ByVal Note As String, ByVal ApplicationKey As Integer, ByVal AssessmentDate As Date, ByVal Score As Integer, ByVal Description As String, ByVal AssessmentTypeKey As Integer) As Integer
        Try
            ' The parameter is reused to hold the key the service returns, and that key is then
            ' returned.
            FDMatrixAssessmentKey = oSupp.UpdateMatrixAssessment(FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey)

            Return FDMatrixAssessmentKey

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Only WebException is mapped. Every other exception is swallowed and Nothing is returned, so
    ''' callers cannot tell a failure from an empty reply.
    ''' </summary>
    Shared Function GetFDMatrixAssessment(ByVal FDMatrixAssessmentKey As Integer) As Byte()
        Try
            Return oSupp.GetFDMatrixAssessment(FDMatrixAssessmentKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub DeleteFDActionPlan(ByVal FDActionPlanKey As Integer)
        Try
            ' Deletes one action plan by key with the shared error mapping.
            oSupp.DeleteFDActionPlan(FDActionPlanKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the swallowing pattern of GetFDMatrixAssessment: only network errors surface, and
    ''' anything else yields Nothing.
    ''' </summary>
    Shared Function GetMatrixAssessmentList(ByVal nApplicationKey As Integer) As Byte()
        Try
            Return oSupp.GetMatrixAssessmentList(nApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same swallowing pattern, for the application's action plan list.
    ''' </summary>
    Shared Function GetActionPlanList(ByVal nApplicationKey As Integer) As Byte()
        Try
            Return oSupp.GetActionPlanList(nApplicationKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same swallowing pattern; it calls the service's GetActionPlan.
    ''' </summary>
    Shared Function GetFDActionPlan(ByVal FDActionPlanKey As Integer) As Byte()
        Try
            Return oSupp.GetActionPlan(FDActionPlanKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same swallowing pattern; it calls GetActionPlanGoals.
    ''' </summary>
    Shared Function GetFDActionPlanGoals(ByVal FDActionPlanKey As Integer) As Byte()
        Try
            Return oSupp.GetActionPlanGoals(FDActionPlanKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Follows the same swallowing pattern; it calls GetActionPlanNotes.
    ''' </summary>
    Shared Function GetFDActionPlanNotes(ByVal FDActionPlanKey As Integer) As Byte()
        Try
            Return oSupp.GetActionPlanNotes(FDActionPlanKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub DeleteFDActionPlanNotes(ByVal FDActionPlanNoteKey As Integer)
        Try
            oSupp.DeleteActionPlanNotes(FDActionPlanNoteKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    Shared Sub DeleteFDActionPlanGoals(ByVal FDActionPlanGoalKey As Integer)
        Try
            oSupp.DeleteActionPlanGoals(FDActionPlanGoalKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' The result is assigned through the function name; if ResolveError returns, the function
    ''' yields 0.
    ''' </summary>
    Shared Function SaveFDActionPlan(ByVal FDActionPlanKey As Integer, ByVal Applicationkey As Integer, ByVal ActionPlanDate As Date, ByVal GoalNumber As Integer, ByVal RevisionNumber As Integer, ByVal FDMatrixLifeAreaKey As Integer, ByVal GoalThresholdNumber As Integer, ByVal InitialThresholdNumber As Integer) As Integer
        Dim iResult As Integer
        Try
            iResult = oSupp.SaveActionPlan(FDActionPlanKey, Applicationkey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey, GoalThresholdNumber, InitialThresholdNumber)

            SaveFDActionPlan = iResult

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    Shared Sub SaveFDActionPlanNotes(ByVal FDActionPlanKey As Integer, ByVal NoteDate As Date, ByVal UserKey As Integer, ByVal Narrative As String, ByVal FDActionPlanNoteKey As Integer)
        Try
            ' The service takes the note key third and the user key last, an order that differs
            ' from this method's parameters.
            oSupp.SaveActionPlanNotes(FDActionPlanKey, NoteDate, FDActionPlanNoteKey, Narrative, UserKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    Shared Sub SaveFDActionPlanGoals(ByVal FDActionPlanKey As Integer, ByVal GoalDurationNumber As Integer, ByVal GoalLetter As String, ByVal Narrative As String, ByVal TargetDate As Date, ByVal CompletedDate As Date, ByVal FDActionPlanGoalKey As Integer)
        Try
            ' Arguments go in this method's own order, with the goal key last.
            oSupp.SaveActionPlanGoals(FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate, FDActionPlanGoalKey)

        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub
    ''' <summary>
    ''' Swallows every non-network exception and returns Nothing.
    ''' </summary>
    Shared Function GetDocumentTypes() As Byte()
        Try
            Return oSupp.GetDocumentTypes()
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub SaveDocumentTypes(ByVal bData As Byte(), ByVal bDeletedData As Byte())
        Try
            ' Sends the data and the deleted data together in one call.
            oSupp.SaveDocumentTypes(bData, bDeletedData)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the key sent back by the service, or 0 if ResolveError returns.
    ''' </summary>
    Shared Function CopyDocumentType(ByVal DocumentTypeKey As Integer, ByVal DocumentTypeName As String) As Integer
        Try
            Return oSupp.CopyDocumentType(DocumentTypeKey, DocumentTypeName)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Swallows every non-network exception and returns Nothing.
    ''' </summary>
    Shared Function GetDocumentTypeEntityTypes(ByVal DocumentTypeKey As Integer) As Byte()
        Try
            Return oSupp.GetDocumentTypeEntityTypes(DocumentTypeKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub SaveDocumentTypeEntityTypes(ByVal bData As Byte(), ByVal bDeletedData As Byte())
        Try
            oSupp.SaveDocumentTypeEntityTypes(bData, bDeletedData)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' No WebException branch and no Return after the Try. A network failure goes to the SQL check
    ''' and ResolveError, and the result is Nothing if ResolveError returns.
    ''' </summary>
    Shared Function GetEntityTypes() As Byte()
        Try
            Return oSupp.GetEntityTypes()
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Same handling as GetEntityTypes, for one document type key.
    ''' </summary>
    Shared Function GetSupportedEntityTypes(ByVal DocumentTypeKey As Integer) As Byte()
        Try
            Return oSupp.GetSupportedEntityTypes(DocumentTypeKey)
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Function

    ''' <summary>
    ''' Swallows every non-network exception and returns Nothing.
    ''' </summary>
    Shared Function GetDocumentList(ByVal EntityKey As Integer) As Byte()
        Try
            Return oSupp.GetDocumentList(EntityKey)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub SaveDocuments(ByVal bData As Byte())
        Try
            oSupp.SaveDocuments(bData)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub
    ''' <summary>
    ''' Swallows every non-network exception and returns Nothing.
    ''' </summary>
    Shared Function GetDocumentEntities() As Byte()
        Try
            Return oSupp.GetDocumentEntities()
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function


    Shared Sub SaveDocumentEntities(ByVal bData As Byte())
        Try
            oSupp.SaveDocumentEntities(bData)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            If exi.Message.IndexOf("SQL Server does not exist or access denied.") > 0 Then
                Throw New IsNotOnlineException
            End If
            RIAAConstants.ResolveError(exi)
        End Try
    End Sub

    ''' <summary>
    ''' Swallows every non-network exception, so a document that cannot be fetched comes back as
    ''' Nothing.
    ''' </summary>
    Shared Function GetDocument(ByVal RelativeStoragePath As String, ByVal FileName As String, ByVal DocumentName As String) As Byte()
        Try
            Return oSupp.GetDocument(RelativeStoragePath, FileName, DocumentName)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' AppSetting defaults to Nothing and is passed through as is; non-network errors yield
    ''' Nothing.
    ''' </summary>
    Shared Function GetValueFromSettings(ByVal SettingKey As Integer, Optional ByVal AppSetting As String = Nothing) As String
        Try
            Return oSupp.GetValueFromSettings(SettingKey, AppSetting)
        Catch ex As System.Net.WebException
            Throw New IsNotOnlineException
        Catch exi As Exception
            Return Nothing
        End Try
    End Function
End Class
