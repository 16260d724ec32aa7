Imports Normetra.Utils
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Holds the signed-in user's identity, roles and per-user program values, and implements IIdentity
''' so it can back a principal. Change notifications go out through the messaging inherited from
''' SecurityBase.Base. Most fields are filled by LoginUser from the row the login form returns, and
''' read-only properties have no other writer in this class.
''' </summary>
<Serializable()> _
Public Class RIAAIdentity
    Inherits SecurityBase.Base
    Implements System.Security.Principal.IIdentity

    ''' <summary>
    ''' Relative path, under the application folder, that the indexer writes as the "messages"
    ''' setting when that key is read and the store has no value for it.
    ''' </summary>
    Public Const MessagesLocalDataLocation As String = "suppdata\rmessdat.riaa"

#Region " Class Member Declarations "
    ''' <summary>
    ''' Settings store opened from the application path plus the file name held under the
    ''' "riaaappsettings" configuration key. The indexer, ApplicationSettingsExists and
    ''' RemoveApplicationSetting all work through it. Being NonSerialized, it is left out of
    ''' serialized data, and field initializers do not run on deserialization, so a deserialized
    ''' copy holds Nothing here.
    ''' </summary>
    <NonSerialized()> Private _oAppSettings As New Normetra.Utils.AppSettings(Normetra.Utils.FileSystem.ApplicationPath() & System.Configuration.ConfigurationSettings.AppSettings.Get("riaaappsettings"))
    Private _bForceOffLine As Boolean = False


    Private _nUserKey As Integer = 0
    ''' <summary>
    ''' -1 means no agency has been loaded yet; LoginUser and the AgencyKey setter write both agency
    ''' keys together.
    ''' </summary>
    Private _nAgencyKey As Integer = -1
    Private _nActAsAgencyKey As Integer = -1
    Private _sActAsAgencyName As String = ""
    Private _sAgencyName As String = ""
    Private _sAAANumber As String = ""
    Private _sFirstName As String = ""
    Private _sLastName As String = ""
    Private _sLogin As String = ""
    Private _sPWD As String = ""
    Private _sInitials As String = ""
    Private _bActive As Boolean = True
    Private _sEmail As String = ""
    Private _sFullName As String = ""
    Private _sFullNameReversed As String = ""
    Private _sRoles As String = ""
    Private _bIsState As Boolean = False
    ''' <summary>
    ''' The default location comes from the user row, while the current one is what LoginUser
    ''' settles on, either chosen in a dialog or taken from the data.
    ''' </summary>
    Private _nDefaultLocationKey As Integer = 0
    Private _nCurrentLocationKey As Integer = 0
    Private _sCurrentLocationName As String = ""
    Private _bOnlySingleLocation As Boolean = False
    Private _bIsOnClient As Boolean = True

    Private _nProgramElectricAdder As Double = 0.0
    Private _nProgramCK As Integer = 0
    Private _nProgramApplicationStatusCategoryKey As Integer = 0
    Private _nCentralAppCK As Integer = 0
    Private _nSummerCoolCK As Integer = 0
    Private _nSummerFillCK As Integer = 0
    Private _sDefaultStateAbbrev As String = ""
    Private sDefaultStateName As String = ""
    Private _bIsLoggedOn As Boolean = False
    Private _nMatrixAdder As Double = 0.0
    Private _nMatrixAmountPer As Double = 0.0

    Private _dActAsAgencyDteFiscalStart As Date

    Private _dEAPMessagesViewedDate As Date

    Private _sLicense As String = ""
    Private _sCountyLabel As String = ""

    Private _sActiveUsersAllowed As Integer = 0
    Private _sTotalActiveUserCount As Integer = 0

    Private _nADMS_OrganizationKey As Integer = 0
    Private _gADMS_UserToken As Guid
    Private _sADMS_WebServiceURL As String = ""
    Private _gADMS_WebServiceAuthToken As Guid
    Private _CymeNia_RIAAWServices_SupportData_URL As String = ""
    Private _EnableDocuments As Boolean = False

#End Region

#Region " Class Property Definitions "
    Public Property ForceOffLine() As Boolean
        Get
            Return _bForceOffLine
        End Get
        Set(ByVal Value As Boolean)
            ' Every assignment broadcasts MsgForceOfflineStatusChanged, even when the value is
            ' unchanged. The field is stored first, so handlers that read ForceOffLine see the new
            ' value.
            _bForceOffLine = Value
            SendAMessage(Me, New MsgForceOfflineStatusChanged)
        End Set
    End Property

    Public Property UserKey() As Integer
        Get
            Return _nUserKey
        End Get
        Set(ByVal Value As Integer)
            _nUserKey = Value
        End Set
    End Property

    Public Property AgencyKey() As Integer
        Get
            Return _nAgencyKey
        End Get
        Set(ByVal Value As Integer)
            ' Setting the home agency also resets the acting agency to it. Unlike the
            ' ActAsAgencyKey setter, this broadcasts no MsgUserChangedAgency message.
            _nAgencyKey = Value
            _nActAsAgencyKey = Value
        End Set
    End Property

    Public Property ActAsAgencyKey() As Integer
        Get
            Return _nActAsAgencyKey
        End Get
        Set(ByVal Value As Integer)
            ' The key is stored before the message goes out, so handlers of MsgUserChangedAgency
            ' read the new acting agency. ActAsAgencyName is not changed here.
            _nActAsAgencyKey = Value
            SendMessage(Me, New MsgUserChangedAgency)
        End Set
    End Property

    Public Property ActAsAgencyName() As String
        Get
            Return _sActAsAgencyName
        End Get
        Set(ByVal Value As String)
            _sActAsAgencyName = Value
        End Set
    End Property

    Public Property AgencyName() As String
        Get
            Return _sAgencyName
        End Get
        Set(ByVal Value As String)
            _sAgencyName = Value
        End Set
    End Property

    Public Property AAANumber() As String
        Get
            Return _sAAANumber
        End Get
        Set(ByVal Value As String)
            _sAAANumber = Value
        End Set
    End Property

    Public Property FirstName() As String
        Get
            Return _sFirstName
        End Get
        Set(ByVal Value As String)
            _sFirstName = Value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return _sLastName
        End Get
        Set(ByVal Value As String)
            _sLastName = Value
        End Set
    End Property

    Public Property Login() As String
        Get
            Return _sLogin
        End Get
        Set(ByVal Value As String)
            _sLogin = Value
        End Set
    End Property

    Public Property PWD() As String
        Get
            Return _sPWD
        End Get
        Set(ByVal Value As String)
            _sPWD = Value
        End Set
    End Property

    Public Property Initials() As String
        Get
            Return _sInitials
        End Get
        Set(ByVal Value As String)
            _sInitials = Value
        End Set
    End Property

    Public Property Active() As Boolean
        Get
            Return _bActive
        End Get
        Set(ByVal Value As Boolean)
            _bActive = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _sEmail
        End Get
        Set(ByVal Value As String)
            _sEmail = Value
        End Set
    End Property

    Public Property FullName() As String
        Get
            Return _sFullName
        End Get
        Set(ByVal Value As String)
            _sFullName = Value
        End Set
    End Property

    Public Property FullNameReversed() As String
        Get
            Return _sFullNameReversed
        End Get
        Set(ByVal Value As String)
            _sFullNameReversed = Value
        End Set
    End Property

    ''' <summary>
    ''' Comma-separated role codes from the user row, assigned only by LoginUser; IsInRole searches
    ''' this string.
    ''' </summary>
    ReadOnly Property Roles() As String
        Get
            Return _sRoles
        End Get
    End Property

    Public Property IsState() As Boolean
        Get
            Return _bIsState
        End Get
        Set(ByVal Value As Boolean)
            _bIsState = Value
        End Set
    End Property

    Public Property DefaultLocationKey() As Integer
        Get
            Return _nDefaultLocationKey
        End Get
        Set(ByVal Value As Integer)
            _nDefaultLocationKey = Value
            ' Changing the default location broadcasts MsgUserChangedLocation, whereas the
            ' CurrentLocationKey setter sends nothing.
            SendMessage(Me, New MsgUserChangedLocation)
        End Set
    End Property

    Public Property CurrentLocationKey() As Integer
        Get
            Return _nCurrentLocationKey
        End Get
        Set(ByVal Value As Integer)
            _nCurrentLocationKey = Value
        End Set
    End Property

    Public Property CurrentLocationName() As String
        Get
            Return _sCurrentLocationName
        End Get
        Set(ByVal Value As String)
            _sCurrentLocationName = Value
        End Set
    End Property

    Public Property OnlySingleLocation() As Boolean
        Get
            Return _bOnlySingleLocation
        End Get
        Set(ByVal Value As Boolean)
            _bOnlySingleLocation = Value
        End Set
    End Property

    Public Property IsOnClient() As Boolean
        Get
            Return _bIsOnClient
        End Get
        Set(ByVal Value As Boolean)
            _bIsOnClient = Value
        End Set
    End Property

    ReadOnly Property ProgramElectricAdder() As Double
        Get
            Return _nProgramElectricAdder
        End Get
    End Property

    ReadOnly Property ProgramCK() As Integer
        Get
            Return _nProgramCK
        End Get
    End Property

    ReadOnly Property ProgramApplicationStatusCategoryKey() As Integer
        Get
            Return _nProgramApplicationStatusCategoryKey
        End Get
    End Property

    ReadOnly Property CentralAppCK() As Integer
        Get
            Return _nCentralAppCK
        End Get
    End Property

    ReadOnly Property SummerCoolCK() As Integer
        Get
            Return _nSummerCoolCK
        End Get
    End Property

    ReadOnly Property SummerFillCK() As Integer
        Get
            Return _nSummerFillCK
        End Get
    End Property

    Public Property DefaultStateAbbrev() As String
        Get
            Return _sDefaultStateAbbrev
        End Get
        Set(ByVal Value As String)
            _sDefaultStateAbbrev = Value
        End Set
    End Property
    Public Property DefaultStateName() As String
        Get
            Return sDefaultStateName
        End Get
        Set(ByVal Value As String)
            sDefaultStateName = Value
        End Set
    End Property

    ''' <summary>
    ''' Becomes True only inside LoginUser; nothing in this class sets it back to False.
    ''' </summary>
    ReadOnly Property IsLoggedOn() As Boolean
        Get
            Return _bIsLoggedOn
        End Get
    End Property

    Public Property MatrixAdder() As Double
        Get
            Return _nMatrixAdder
        End Get
        Set(ByVal Value As Double)
            _nMatrixAdder = Value
        End Set
    End Property

    ReadOnly Property MatrixAmountPer() As Double
        Get
            Return _nMatrixAmountPer
        End Get
    End Property

    ''' <summary>
    ''' Default indexer over the settings store, so identity("UsersData") reads a setting. When
    ''' "messages" is read in any letter case and the store has no value for it,
    ''' MessagesLocalDataLocation is written first, so the read returns that path. The And operator
    ''' does not short-circuit, so ApplicationSettingsExists runs for every key; a Nothing key
    ''' throws at ToLower.
    ''' </summary>
    Default Public Property ApplicationSettings(ByVal sKey As String) As String
        Get
            If sKey.ToLower = "messages" And Not Me.ApplicationSettingsExists(sKey) Then
                _oAppSettings.SetValue(sKey, MessagesLocalDataLocation)
            End If

            Return _oAppSettings.GetValue(sKey)
        End Get
        Set(ByVal Value As String)
            _oAppSettings.SetValue(sKey, Value)
        End Set
    End Property

    ''' <summary>
    ''' A key counts as present whenever GetValue returns anything other than Nothing.
    ''' </summary>
    ReadOnly Property ApplicationSettingsExists(ByVal sKey As String) As Boolean
        Get
            Dim bExists As Boolean = False

            If _oAppSettings.GetValue(sKey) Is Nothing Then
                bExists = False
            Else
                bExists = True
            End If

            Return bExists
        End Get
    End Property

    Public Property ActAsAgencyDteFiscalStart() As Date
        Get
            Return _dActAsAgencyDteFiscalStart
        End Get
        Set(ByVal Value As Date)
            _dActAsAgencyDteFiscalStart = Value
        End Set
    End Property
    Public ReadOnly Property EAPMessagesViewedDate() As Date
        Get
            Return _dEAPMessagesViewedDate
        End Get
    End Property

    ''' <summary>
    ''' The fiscal end is one year after the start, less one day. A start on the first of a month
    ''' ends on the last day of the previous month a year later. A start on the leap day becomes the
    ''' 28th after AddYears, then the 27th.
    ''' </summary>
    ReadOnly Property ActAsAgencyDteFiscalEnd() As Date
        Get
            Return _dActAsAgencyDteFiscalStart.AddYears(1).AddDays(-1)
        End Get
    End Property

    ''' <summary>
    ''' "RSU" is the same code that CanDoThis treats as granting every function.
    ''' </summary>
    ReadOnly Property IsSuperUser() As Boolean
        Get
            Return Me.IsInRole("RSU")
        End Get
    End Property

    ReadOnly Property IsSupervisor() As Boolean
        Get
            Return Me.IsInRole("RSA")
        End Get
    End Property

    Public Property UserLicense() As String
        Get
            Return _sLicense
        End Get
        Set(ByVal Value As String)
            _sLicense = Value
        End Set
    End Property

    Public Property UserCountyLabel() As String
        Get
            Return _sCountyLabel
        End Get
        Set(ByVal Value As String)
            _sCountyLabel = Value
        End Set
    End Property

    Public Property ActiveUsersAllowed() As Integer
        Get
            Return _sActiveUsersAllowed
        End Get
        Set(ByVal Value As Integer)
            _sActiveUsersAllowed = Value
        End Set
    End Property

    Public Property TotalActiveUserCount() As Integer
        Get
            Return _sTotalActiveUserCount
        End Get
        Set(ByVal Value As Integer)
            _sTotalActiveUserCount = Value
        End Set
    End Property

    Public Property ADMS_OrganizationKey() As Integer
        Get
            Return _nADMS_OrganizationKey
        End Get
        Set(ByVal Value As Integer)
            _nADMS_OrganizationKey = Value
        End Set
    End Property

    Public Property ADMS_UserToken() As Guid
        Get
            ' Returns the stored token, which is Guid.Empty until set. LoginUser also stores
            ' Guid.Empty for a DBNull column, because Nothing converts to an empty Guid.
            ADMS_UserToken = New System.Guid()
            If Not IsDBNull(_gADMS_UserToken) Then
                ADMS_UserToken = _gADMS_UserToken
            End If
        End Get
        Set(ByVal Value As Guid)
            _gADMS_UserToken = Value
        End Set
    End Property

    Public Property ADMS_WebServiceURL() As String
        Get
            Return _sADMS_WebServiceURL
        End Get
        Set(ByVal Value As String)
            _sADMS_WebServiceURL = Value
        End Set
    End Property

    Public Property ADMS_WebServiceAuthToken() As Guid
        Get
            ' Same pattern as ADMS_UserToken: Guid.Empty unless a token has been stored.
            ADMS_WebServiceAuthToken = New System.Guid()
            If Not IsDBNull(_gADMS_WebServiceAuthToken) Then
                ADMS_WebServiceAuthToken = _gADMS_WebServiceAuthToken
            End If
        End Get
        Set(ByVal Value As Guid)
            _gADMS_WebServiceAuthToken = Value
        End Set
    End Property

    ReadOnly Property CymeNia_RIAAWServices_SupportData_URL() As String
        Get
            ' Filled only when the login row carries this column; otherwise it keeps its earlier
            ' value, "" on a new instance.
            Return _CymeNia_RIAAWServices_SupportData_URL
        End Get
    End Property

    Public Property EnableDocuments() As Boolean
        Get
            Return _EnableDocuments
        End Get
        Set(ByVal Value As Boolean)
            _EnableDocuments = Value
        End Set
    End Property
#End Region

#Region " Private Methods "
    ''' <summary>
    ''' Builds the path from the application folder plus the "UsersData" setting, reads the file's
    ''' bytes, and decompresses them into a DataSet through Normetra.Utils.Compression. Read or
    ''' decompression errors are rethrown to the caller.
    ''' </summary>
    Public Function GetUserData() As DataSet
        Dim dsUsers As New DataSet
        Try
            Dim sFile As String = Normetra.Utils.FileSystem.ApplicationPath()
            sFile &= Me.ApplicationSettings("UsersData")
            Dim bData As Byte() = Normetra.Utils.FileSystem.GetFileData(sFile)
            dsUsers = Normetra.Utils.Compression.DecompressDataSet(bData)
            Return dsUsers

        Catch ex As Exception
            Throw ex
        Finally
            If Not dsUsers Is Nothing Then
                dsUsers.Dispose()
                dsUsers = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Same read-and-decompress path as GetUserData, using the "agencylocationsdata" setting.
    ''' LoginUser expects table 0 to carry AgencyLocationKey and LocationDesc columns.
    ''' </summary>
    Private Function GetLocationsData() As DataSet
        Dim dsData As New DataSet
        Try
            Dim sFile As String = Normetra.Utils.FileSystem.ApplicationPath()
            sFile &= Me.ApplicationSettings("agencylocationsdata")
            Dim bData As Byte() = Normetra.Utils.FileSystem.GetFileData(sFile)
            dsData = Normetra.Utils.Compression.DecompressDataSet(bData)
            Return dsData

        Catch ex As Exception
            Throw ex
        Finally
            If Not dsData Is Nothing Then
                dsData.Dispose()
                dsData = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Reads the file named by the "agencyvendorsponsoredprogramdata" setting and decompresses it
    ''' straight into a DataTable, passing "" as the second argument to DecompressDataTable.
    ''' </summary>
    Private Function GetAgencyVendorSponsoredProgramData() As DataTable
        Dim dtData As New DataTable

        Try
            Dim sFile As String = Normetra.Utils.FileSystem.ApplicationPath()
            sFile &= Me.ApplicationSettings("agencyvendorsponsoredprogramdata")
            Dim bData As Byte() = Normetra.Utils.FileSystem.GetFileData(sFile)
            dtData = Normetra.Utils.Compression.DecompressDataTable(bData, "")
            Return dtData

        Catch ex As Exception
            Throw ex
        Finally
            If Not dtData Is Nothing Then
                dtData.Dispose()
                dtData = Nothing
            End If
        End Try
    End Function
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Returns the SHA-1 digest of the text as 40 uppercase hex characters, two for each of the 20
    ''' digest bytes. The output is a one-way hash and cannot be turned back into the password.
    ''' </summary>
    Public Function EncryptPassword(ByVal sPlainTextPass As String) As String
        'Encrypt using SHA1 security from common framework
        Dim hasher As SHA1CryptoServiceProvider = New SHA1CryptoServiceProvider()
        Dim byteArrayData As Byte()
        Dim byteArrayTemp As Byte()
        Dim result As String = ""

        Try
            ' Encoding.ASCII turns each character outside 7-bit ASCII into '?', so such characters
            ' all hash alike. A Nothing argument makes GetBytes throw, and the Catch rethrows it.
            byteArrayData = Encoding.ASCII.GetBytes(sPlainTextPass)
            byteArrayTemp = hasher.ComputeHash(byteArrayData)
            ' Clear releases the provider's resources once the single hash is computed; the hasher
            ' is not used again.
            hasher.Clear()

            Dim i As Integer

            For i = 0 To byteArrayTemp.Length - 1
                ' X2 pads to two digits, so byte 10 becomes "0A" and 255 becomes "FF", keeping
                ' every byte exactly two characters wide.
                result += String.Format("{0,2:X2}", byteArrayTemp(i))
            Next
            EncryptPassword = result
        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#Region " IIdentity Members "

    ''' <summary>
    ''' A fixed label; it does not depend on how the user was checked.
    ''' </summary>
    ReadOnly Property AuthenticationType() As String Implements System.Security.Principal.IIdentity.AuthenticationType
        Get
            Return "Normetra"
        End Get
    End Property

    ''' <summary>
    ''' Authentication is judged only by a non-empty login. A fresh instance from LoadIdentity has
    ''' "" and reports False until LoginUser assigns one.
    ''' </summary>
    ReadOnly Property IsAuthenticated() As Boolean Implements System.Security.Principal.IIdentity.IsAuthenticated
        Get

            Return Len(_sLogin) > 0
        End Get
    End Property

    ReadOnly Property Name() As String Implements System.Security.Principal.IIdentity.Name
        Get

            ' Returns "" before login.
            Return _sLogin
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Returns a new, empty identity; LoginUser is what fills it.
    ''' </summary>
    Public Shared Function LoadIdentity() As RIAAIdentity
        Return New RIAAIdentity
    End Function

#Region " Role Security "

    ''' <summary>
    ''' CanDoThis maps each member to the role codes it requires.
    ''' </summary>
    Public Enum RIAAFunctions
        SampleFunction1
        SupportingData
        SuppDataActionsSetup
        SuppDataClaimTypeSetup
        SuppDataEAPSetup
        SuppDataFundingSourceSetup
        SuppDataMatrixSetup
        SuppDataPovertyGuidelinesSetup
        SuppDataRemoteLocationSetup
        SuppDataVariousCodesSetup
        SuppDataCountyBudgetsSetup
        SystemUtilities
        SysUtilsRestrictedAppSetup
        SysUtilsMaintainUsers
        SysUtilsRunNotifyFlagLtrUtil
        Transmittals
        RunTransmittals
        ViewReportsAgencyLevel
        ViewReportsStateLevel
        ReprintTransmittals
        TransmittalPayments
        EditApplications
        EditCIApplications
        ApplicationsClaimsMaxBenefitOverride
        ApplicationsClaimsEditOrRemoveWithTransmittal
        EditAppsWithRestrictedSSN
        ViewOnlyApplications
        ViewOnlyCIApplications
        VendorMaintenance
        DeleteCIApplications
        DeleteEAPApplications
        RunNotificationLetters
        Monitor
        AuditApplications
    End Enum

    ''' <summary>
    ''' Answers whether the user's roles unlock the given function. "RSU" grants everything before
    ''' the Select is reached; otherwise each case passes if IsInRole finds at least one listed
    ''' code. For example, roles "REEA" allow EditApplications and ViewOnlyApplications but not
    ''' EditCIApplications. A value with no matching Case falls out of the Select, and the function
    ''' returns False, the Boolean default.
    ''' </summary>
    Public Function CanDoThis(ByVal oFunction As RIAAFunctions) As Boolean
        If Me.IsInRole("RSU") Then 'SuperUser
            Return True
        End If

        Select Case oFunction
            Case RIAAFunctions.SampleFunction1
                Return Me.IsInRole("theroleforthisfunction")
            Case RIAAFunctions.SupportingData
                ' The supporting-data area also admits "REVM", which the individual setup cases
                ' below do not list; "REVM" appears again under VendorMaintenance.
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") AndAlso Not Me.IsInRole("REVM") Then Return False
                Return True

            Case RIAAFunctions.SuppDataActionsSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataClaimTypeSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataEAPSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataFundingSourceSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataMatrixSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataPovertyGuidelinesSetup
                ' Only "RSS", or "RSU" above, passes here; "RSA" does not, unlike the neighbouring
                ' setup cases.
                Return Me.IsInRole("RSS")

            Case RIAAFunctions.SuppDataVariousCodesSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataRemoteLocationSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

            Case RIAAFunctions.SuppDataCountyBudgetsSetup
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RESD") Then Return False
                Return True

                'System Utilities
            Case RIAAFunctions.SystemUtilities
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") Then Return False
                Return True

            Case RIAAFunctions.SysUtilsRestrictedAppSetup
                ' Only "RSA", besides "RSU", opens restricted application setup; "RSS" is not
                ' enough.
                Return Me.IsInRole("RSA")

            Case RIAAFunctions.SysUtilsMaintainUsers
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") Then Return False
                Return True

            Case RIAAFunctions.SysUtilsRunNotifyFlagLtrUtil
                Return Me.IsInRole("RSA")

                'Transmittal
            Case RIAAFunctions.Transmittals
                ' The transmittal functions here, running, reprinting and payments, all accept the
                ' same two codes.
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RETP") Then Return False
                Return True

            Case RIAAFunctions.RunTransmittals
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RETP") Then Return False
                Return True

            Case RIAAFunctions.ViewReportsAgencyLevel
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RECR") AndAlso Not Me.IsInRole("RESR") Then Return False
                Return True

            Case RIAAFunctions.RunNotificationLetters
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RECR") Then Return False
                Return True

            Case RIAAFunctions.ViewReportsStateLevel
                ' State-level reports accept every code the agency-level case accepts, plus "RSS".
                If Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RECR") AndAlso Not Me.IsInRole("RESR") Then Return False
                Return True

            Case RIAAFunctions.ReprintTransmittals
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RETP") Then Return False
                Return True

            Case RIAAFunctions.TransmittalPayments
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RETP") Then Return False
                Return True

            Case RIAAFunctions.EditApplications
                If Not Me.IsInRole("RSU") AndAlso Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("REEA") Then Return False
                Return True

            Case RIAAFunctions.EditCIApplications
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RCEA") Then Return False
                Return True

            Case RIAAFunctions.ApplicationsClaimsMaxBenefitOverride
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("REOC") Then Return False
                Return True

            Case RIAAFunctions.ApplicationsClaimsEditOrRemoveWithTransmittal
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("REOC") Then Return False
                Return True

            Case RIAAFunctions.EditAppsWithRestrictedSSN
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") Then Return False
                Return True

            Case RIAAFunctions.ViewOnlyApplications
                ' Holders of the editing code "REEA" also pass the view-only check, so an editor
                ' can always view.
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("REVA") AndAlso Not Me.IsInRole("REVS") AndAlso Not Me.IsInRole("REEA") AndAlso Not Me.IsInRole("RSS") Then Return False
                Return True

            Case RIAAFunctions.ViewOnlyCIApplications
                ' Likewise "RCEA" editors pass the view-only check for CI applications.
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RCVA") AndAlso Not Me.IsInRole("RCEA") Then Return False
                Return True

            Case RIAAFunctions.VendorMaintenance
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("REVM") Then Return False
                Return True

            Case RIAAFunctions.DeleteCIApplications
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RCDA") Then Return False
                Return True

            Case RIAAFunctions.DeleteEAPApplications
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("REDA") Then Return False
                Return True

            Case RIAAFunctions.Monitor
                ' Unlike most cases, "RSA" is not in this list; only "REMS" or "RSS" passes.
                If Not Me.IsInRole("REMS") AndAlso Not Me.IsInRole("RSS") Then Return False
                Return True

            Case RIAAFunctions.AuditApplications
                If Not Me.IsInRole("RSA") AndAlso Not Me.IsInRole("RSS") AndAlso Not Me.IsInRole("REAA") AndAlso Not Me.IsInRole("REAS") Then Return False
                Return True

        End Select

    End Function

    ''' <summary>
    ''' Wraps both the code and the role list in commas, so only whole codes match. With _sRoles
    ''' "RSA,REEA", asking for "REEA" searches ",REEA," in ",RSA,REEA," and finds it, while "RE"
    ''' becomes ",RE," and is not found. A list with spaces after its commas, such as "RSA, REEA",
    ''' does not match "REEA". A code already wrapped, like ",RSA,", is left as is.
    ''' </summary>
    Public Function IsInRole(ByVal sRole As String) As Boolean
        If Not sRole.StartsWith(",") Then sRole = "," & sRole
        If Not sRole.EndsWith(",") Then sRole &= ","
        Return ("," & _sRoles & ",").IndexOf(sRole) <> -1
    End Function

#End Region

#Region " Application Settings using registry "

    Public Sub RemoveApplicationSetting(ByVal sKey As String)
        ' Removes the key from the same store the indexer uses. A later read of "messages" will
        ' write the default path again.
        _oAppSettings.RemoveKey(sKey)
    End Sub

#End Region

    ''' <summary>
    ''' Runs the interactive login: shows RIAALoginForm modally for this identity, copies the
    ''' accepted user row into the fields, settles the current location, then broadcasts
    ''' MsgUserLoggedIn. Cancel is signalled by an exception with an empty message, and a failed
    ''' login by one carrying "Bad Password"; the Catch turns these into the errors callers see.
    ''' </summary>
    Public Sub LoginUser()
        Dim oLoginForm As New RIAALoginForm(Me)
        Try
            oLoginForm.ShowDialog()
            If oLoginForm.Cancel Then Throw New Exception("")
            If Not oLoginForm.Login Then Throw New Exception("Bad Password")
            Dim drUser As DataRow = oLoginForm.GoodDR
            With drUser
                ' Columns read without an IsDBNull test must hold values; these include Login,
                ' AgencyKey, IsState and the program, matrix and date values. A DBNull there fails
                ' the conversion, and the exception leaves through the plain rethrow branch.
                _sLogin = .Item("Login")
                _sPWD = .Item("PWD")
                _sRoles = IIf(IsDBNull(.Item("Roles")), "", .Item("Roles"))
                _nUserKey = .Item("UserKey")
                _nAgencyKey = .Item("AgencyKey")
                ' The acting agency starts equal to the home agency. Assigning the fields directly
                ' means no MsgUserChangedAgency or MsgUserChangedLocation message is raised while
                ' the row is copied.
                _nActAsAgencyKey = .Item("AgencyKey")
                _sAgencyName = .Item("AgencyName")
                _sActAsAgencyName = .Item("AgencyName")
                _sAAANumber = .Item("AAANmbr")
                _sFirstName = IIf(IsDBNull(.Item("FirstName")), "", .Item("FirstName"))
                _sLastName = IIf(IsDBNull(.Item("LastName")), "", .Item("LastName"))
                _sInitials = IIf(IsDBNull(.Item("Initials")), "", .Item("Initials"))
                ' A DBNull Active column defaults to True, matching the field's initial value.
                _bActive = IIf(IsDBNull(.Item("Active")), True, .Item("Active"))
                _sEmail = IIf(IsDBNull(.Item("Email")), "", .Item("Email"))
                _sFullName = IIf(IsDBNull(.Item("FullName")), "", .Item("FullName"))
                _sFullNameReversed = IIf(IsDBNull(.Item("FullNameReversed")), "", .Item("FullNameReversed"))
                _bIsState = .Item("IsState")
                _nDefaultLocationKey = .Item("DefaultLocationKey")
                _nCurrentLocationKey = .Item("DefaultLocationKey")
                _bOnlySingleLocation = .Item("OnlySingleLocation")

                _nProgramElectricAdder = .Item("ElectricAdder")
                _nProgramCK = .Item("ProgramCK")
                _nProgramApplicationStatusCategoryKey = .Item("StatusCategoryKey")
                _nSummerFillCK = .Item("SummerFillCK")
                _nSummerCoolCK = .Item("SummerCoolCK")
                _nCentralAppCK = .Item("CentralAppCK")

                _bIsLoggedOn = True
                _nMatrixAdder = .Item("MatrixAdder")
                _nMatrixAmountPer = .Item("MatrixAmountPer")
                _dActAsAgencyDteFiscalStart = .Item("dteFiscalStart")
                _dEAPMessagesViewedDate = .Item("EAPMessagesViewedDate")


                ' A missing organization is stored as -1, while a new instance starts at 0.
                _nADMS_OrganizationKey = IIf(IsDBNull(.Item("ADMS_OrganizationKey")), -1, .Item("ADMS_OrganizationKey"))
                ' A DBNull token converts from Nothing to Guid.Empty.
                _gADMS_UserToken = IIf(IsDBNull(.Item("ADMS_UserToken")), Nothing, .Item("ADMS_UserToken"))
                _sADMS_WebServiceURL = IIf(IsDBNull(.Item("ADMS_WebServiceURL")), "", .Item("ADMS_WebServiceURL"))
                _gADMS_WebServiceAuthToken = IIf(IsDBNull(.Item("ADMS_WebServiceAuthToken")), Nothing, .Item("ADMS_WebServiceAuthToken"))


                ' The column is optional; when the table lacks it, the field keeps its earlier
                ' value.
                If drUser.Table.Columns.Contains("CymeNia_RIAAWServices_SupportData_URL") Then
                    _CymeNia_RIAAWServices_SupportData_URL = IIf(IsDBNull(.Item("CymeNia_RIAAWServices_SupportData_URL")), "", .Item("CymeNia_RIAAWServices_SupportData_URL"))
                End If
                ' Document support is switched off at every login; only the EnableDocuments setter
                ' turns it on.
                _EnableDocuments = False

            End With
            Dim dsLocData As DataSet = Me.GetLocationsData()

            'Select Location
            If Not _bOnlySingleLocation Then
                ' When the user may use several locations, more than one row opens SelectLocation
                ' preset to the default and takes its choice. Exactly one row takes that row's
                ' key, and zero rows makes Rows(0) throw. When OnlySingleLocation is True, the
                ' default key copied from the row stays current.
                If dsLocData.Tables(0).Rows.Count > 1 Then
                    Dim oSelectLocation As New SelectLocation
                    oSelectLocation.AgencyLocationsData = dsLocData
                    oSelectLocation.DefaultLocationKey = _nDefaultLocationKey
                    oSelectLocation.ShowDialog()
                    _nCurrentLocationKey = oSelectLocation.SelectedAgencyLocationKey
                    oSelectLocation.Dispose()
                Else
                    _nCurrentLocationKey = dsLocData.Tables(0).Rows(0).Item("AgencyLocationKey")
                End If
            End If

            'Set the current location name
            Dim dvData As New DataView(dsLocData.Tables(0))
            ' Filters table 0 by the numeric key to find its description. If no row matches,
            ' CurrentLocationName keeps its earlier value.
            dvData.RowFilter = "AgencyLocationKey = " & _nCurrentLocationKey.ToString
            If dvData.Count > 0 Then _sCurrentLocationName = dvData.Item(0).Row.Item("LocationDesc")

            ' Sent last, so subscribers find every field, including the location, already filled.
            SendMessage(Me, New MsgUserLoggedIn)

        Catch ex As Exception
            ' An empty message marks a cancelled dialog and is rethrown unchanged. "Bad Password"
            ' is replaced by the message meant for the user. Any other error is rethrown with
            ' Throw, which keeps its original stack trace.
            If ex.Message = "" Then
                Throw ex
            ElseIf ex.Message = "Bad Password" Then
                Throw New Exception("Invalid User Name or Password.  RIAA will now close.")
            Else
                Throw
            End If
        Finally
            ' The login form is disposed on every path, success or failure.
            oLoginForm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Public wrapper over the base-class broadcast, used by the setters and LoginUser;
    ''' ForceOffLine calls SendAMessage directly to the same effect.
    ''' </summary>
    Public Sub SendMessage(ByRef oSender As Object, ByRef oMsg As Object)
        'Send the message to all the subscribers
        MyBase.SendAMessage(oSender, oMsg)
    End Sub

    ''' <summary>
    ''' Forwards a status change to the base class; the message is "" when omitted.
    ''' </summary>
    Public Sub ChangeAppStatus(ByRef oSender As Object, Optional ByVal oMsg As String = "")
        MyBase.ChangeTheAppStatus(oSender, oMsg)
    End Sub
End Class
