' Defines the application's exception types. RIAALogInfoException and RIAAException report
' themselves as they are built. Their constructors fill a one-row DataSet with the error text and
' the current user's agency details. That DataSet goes to the setEDCErr service through
' BeginsetEDCErr, and the constructor does not wait for an answer. RIAAInformationException
' carries display hints for a message box instead. The remaining types only supply fixed default
' messages or a concurrency flag.
Imports DrateRex
Imports DrateRex.BL.Security
Imports RIAAsecurity
Imports System.Data
Imports System.Collections
Imports System.web
Imports System.Web.Security

''' <summary>
''' Does no logging. Header, Icon and Halt are hints for whoever shows the message, with Information
''' and False as defaults.
''' </summary>
Public Class RIAAInformationException
    Inherits ApplicationException
    Private _sHeader As String = ""
    Private _oIcon As System.Windows.Forms.MessageBoxIcon
    Private _bStop As Boolean
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal Message As String, Optional ByVal Header As String = "", Optional ByVal Icon As System.Windows.Forms.MessageBoxIcon = Windows.Forms.MessageBoxIcon.Information, Optional ByVal Halt As Boolean = False)
        MyBase.New(Message)
        _sHeader = Header
        _oIcon = Icon
        _bStop = Halt
    End Sub
    Public Sub New(ByVal ex As Exception, Optional ByVal Header As String = "", Optional ByVal Icon As System.Windows.Forms.MessageBoxIcon = Windows.Forms.MessageBoxIcon.Information, Optional ByVal Halt As Boolean = False)
        ' ex must not be Nothing, because ex.Message is read before anything else.
        MyBase.New(ex.Message, ex)
        _sHeader = Header
        _oIcon = Icon
        _bStop = Halt
    End Sub
    Public Property Header() As String
        Get
            Return _sHeader
        End Get
        Set(ByVal value As String)
            _sHeader = value
        End Set
    End Property
    Public Property Icon() As System.Windows.Forms.MessageBoxIcon
        Get
            Return _oIcon
        End Get
        Set(ByVal value As System.Windows.Forms.MessageBoxIcon)
            _oIcon = value
        End Set
    End Property
    Public Property Halt() As Boolean
        Get
            Return _bStop
        End Get
        Set(ByVal value As Boolean)
            _bStop = value
        End Set
    End Property
End Class
''' <summary>
''' Each instance builds its own service client, DataSet, DataTable and header object, so instances
''' share no state.
''' </summary>
Public Class RIAALogInfoException
    Inherits ApplicationException
    ''' <summary>
    ''' Sent as the RIAAGUID header value on every log call from this class.
    ''' </summary>
    Private Const WEBSVCID As String = "{ERROR-SERVICE-ID-PLACEHOLDER}"
    Private edcsvc As New EDCService.EDCSvc
    Private oErrCredentials As New EDCService.ErrorCredentials
    Private oDS As New DataSet
    Private oDT As New DataTable
    Private oDR As DataRow
    ''' <summary>
    ''' Field initializers run before each constructor body. If the current principal's identity
    ''' is not an RIAAIdentity, this is Nothing and nothing is sent to the log service.
    ''' </summary>
    Private oUser As RIAAIdentity = TryCast(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
    ''' <summary>
    ''' Message becomes both the exception text and ErrDesc, and Details goes into ErrStack.
    ''' </summary>
    Public Sub New(ByVal Message As String, ByVal Details As String)
        MyBase.New(Message)
        ' Runs outside the Try. It must come first because the column assignments below only work
        ' once the row carries the schema.
        addNewRow()
        Try
            oDR.Item("ErrPrgName") = "RIAA"
            ' Any failure from here to the Begin call, such as an agency key that cannot convert
            ' to the Int32 column, skips the remaining steps. The exception is still created.
            oDR.Item("ErrAgencyName") = oUser.ActAsAgencyName
            oDR.Item("ErrUser") = oUser.Name
            oDR.Item("ErrAgencyKey") = oUser.ActAsAgencyKey
            oDR.Item("ErrNmbr") = ""
            oDR.Item("ErrDesc") = Message
            oDR.Item("ErrModule") = ""
            oDR.Item("ErrStack") = Details
            ' Local time formatted with the current culture.
            oDR.Item("ErrOther") = Date.Now.ToString
            ' The row must be in the table before the table joins the DataSet, so the service
            ' receives exactly one row.
            oDT.Rows.Add(oDR)
            oDS.Tables.Add(oDT)
            oErrCredentials.RIAAGUID = WEBSVCID
            edcsvc.ErrorCredentialsValue = oErrCredentials
            Dim callback As AsyncCallback = AddressOf CallbackFunction
            ' Returns as soon as the request starts. A failure after that point is not seen by
            ' this constructor.
            edcsvc.BeginsetEDCErr(oDS, callback, edcsvc)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the nine-column schema and a detached row. A second call on the same instance would
    ''' throw, because the column names already exist.
    ''' </summary>
    Private Sub addNewRow()
        oDT.Columns.Add("ErrPrgName", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrAgencyKey", System.Type.GetType("System.Int32"))
        oDT.Columns.Add("ErrAgencyName", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrUser", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrNmbr", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrDesc", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrModule", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrStack", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrOther", System.Type.GetType("System.String"))
        oDR = oDT.NewRow
    End Sub
    Friend Sub CallbackFunction(ByVal ar As IAsyncResult)
    End Sub
End Class
''' <summary>
''' Logs the same way as RIAALogInfoException, but only from its Message and Exception constructors.
''' </summary>
Public Class RIAAException
    Inherits ApplicationException
    Private Const WEBSVCID As String = "{ERROR-SERVICE-ID-PLACEHOLDER}"
    Private edcsvc As New EDCService.EDCSvc
    Private oErrCredentials As New EDCService.ErrorCredentials
    Private oDS As New DataSet
    Private oDT As New DataTable
    Private oDR As DataRow
    Private oUser As RIAAIdentity = TryCast(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
    ''' <summary>
    ''' Builds no row and makes no service call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
        addNewRow()
        Try
            oDR.Item("ErrPrgName") = "RIAA"
            oDR.Item("ErrAgencyName") = oUser.ActAsAgencyName
            oDR.Item("ErrUser") = oUser.Name
            oDR.Item("ErrAgencyKey") = oUser.ActAsAgencyKey
            oDR.Item("ErrNmbr") = ""
            oDR.Item("ErrDesc") = Message
            ' Fixed module text and an empty stack column distinguish message-only reports.
            oDR.Item("ErrModule") = "Somewhere in RIAA"
            oDR.Item("ErrStack") = ""
            oDR.Item("ErrOther") = Date.Now.ToString
            oDT.Rows.Add(oDR)
            oDS.Tables.Add(oDT)
            oErrCredentials.RIAAGUID = WEBSVCID
            edcsvc.ErrorCredentialsValue = oErrCredentials
            Dim callback As AsyncCallback = AddressOf CallbackFunction
            edcsvc.BeginsetEDCErr(oDS, callback, edcsvc)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the Message form, this reports the user's FullNameReversed and takes the module from
    ''' the exception's TargetSite.
    ''' </summary>
    Public Sub New(ByVal ex As Exception)
        MyBase.New(ex.Message, ex)
        addNewRow()
        Try
            oDR.Item("ErrPrgName") = "RIAA"
            oDR.Item("ErrAgencyName") = oUser.ActAsAgencyName
            oDR.Item("ErrUser") = oUser.FullNameReversed
            oDR.Item("ErrAgencyKey") = oUser.ActAsAgencyKey
            oDR.Item("ErrNmbr") = ""
            oDR.Item("ErrDesc") = ex.Message
            oDR.Item("ErrModule") = ex.TargetSite
            ' Holds the full formatted chain of messages and stack traces built by
            ' ProcessException.
            oDR.Item("ErrStack") = ProcessException(ex)
            oDR.Item("ErrOther") = Date.Now.ToString
            oDT.Rows.Add(oDR)
            oDS.Tables.Add(oDT)
            oErrCredentials.RIAAGUID = WEBSVCID
            edcsvc.ErrorCredentialsValue = oErrCredentials
            Dim callback As AsyncCallback = AddressOf CallbackFunction
            edcsvc.BeginsetEDCErr(oDS, callback, edcsvc)
        Catch ex2 As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Recurses once per InnerException. For a message "Boom" the text starts "Exception Message:",
    ''' a newline, "Boom" and two newlines, followed by a "Stack Trace:" block. Each inner level is
    ''' appended with the prefix "Inner ", so it reads "Inner Exception Message:".
    ''' </summary>
    Private Function ProcessException(ByRef ex As Exception) As String
        Dim sErr As String = ""
        ' Each section has its own Try, so a failure in one still leaves the other section and the
        ' inner chain in the result.
        Try
            sErr = String.Format("Exception Message:{1}{0}{1}{1}", ex.Message, ControlChars.NewLine)
        Catch

        End Try
        Try
            sErr &= String.Format("Stack Trace:{0}{0}{1}{0}{0}{0}", ControlChars.NewLine, ex.StackTrace)
        Catch

        End Try
        If Not ex.InnerException Is Nothing Then
            sErr &= String.Format("Inner {0}", ProcessException(ex.InnerException))
        End If
        Return sErr
    End Function
    Private Sub addNewRow()
        oDT.Columns.Add("ErrPrgName", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrAgencyKey", System.Type.GetType("System.Int32"))
        oDT.Columns.Add("ErrAgencyName", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrUser", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrNmbr", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrDesc", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrModule", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrStack", System.Type.GetType("System.String"))
        oDT.Columns.Add("ErrOther", System.Type.GetType("System.String"))
        oDR = oDT.NewRow
    End Sub
    Friend Sub CallbackFunction(ByVal ar As IAsyncResult)
    End Sub
End Class
''' <summary>
''' Default message asks the user to reconnect to the central server.
''' </summary>
Public Class IsNotOnlineException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New("Unable to connect to the central server.  Please connect to the internet and try again.")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
Public Class InvalidCredentialsException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New("You do not have permissions to access this functionality.  Contact your system administrator.")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
''' <summary>
''' IsDeleted is True only when the Boolean constructor is given True. The Message constructor
''' leaves it False.
''' </summary>
Public Class ConcurrencyException
    Inherits ApplicationException
    Private _IsDeleted As Boolean = False
    Public ReadOnly Property IsDeleted() As Boolean
        Get
            Return _IsDeleted
        End Get
    End Property
    Public Sub New(ByVal IsDeleted As Boolean)
        MyBase.New("This application has been changed since you have started making your changes.")
        _IsDeleted = IsDeleted
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
Public Class BadLocalDataException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New("The local version of the data requested does not exist or is corrupt.  Please connect to the internet and attempt this function again.")
    End Sub
    ''' <summary>
    ''' Appends ex.Message in parentheses to the default text but does not keep ex as
    ''' InnerException.
    ''' </summary>
    Public Sub New(ByVal ex As Exception)
        MyBase.New("The local version of the data requested does not exist or is corrupt.  Please connect to the internet and attempt this function again. -- (" & ex.Message & ")")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
''' <summary>
''' Default message "No data was found." unless a Message is given.
''' </summary>
Public Class NoDataException
    Inherits ApplicationException
    Public Sub New()
        MyBase.New("No data was found.")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
