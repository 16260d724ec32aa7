' Represents one user record as a DataRow from a table loaded from a local file, exposing its
' columns as typed properties whose setters write straight into the row and mark the object dirty.
' LoadExisting fills the base class's oMyData from the file named by the current identity's
' "usersdata" setting, and a second call with a key selects the row the properties use. Save turns
' that row into a DataSet, attempts a users download that may fail while offline, and writes the
' DataSet back to the same file through the base class. The constructor requires the thread's
' identity to be an RIAAIdentity.
Imports DrateRex.BL.Security
Imports DrateRex.BL.WelleFen

''' <summary>
''' Provides data access to the Users, part of EVDELIN business object
''' </summary>
''' <remarks></remarks>
Public Class User
	Inherits BL.WelleFen.Base

    ''' <summary>
    ''' Holds the single row the properties read and write; it stays Nothing until LoadExisting
    ''' finds a row by key, and any property used before that throws NullReferenceException.
    ''' </summary>
    Private oDR As DataRow
    ''' <summary>
    ''' Set in the constructor; its ApplicationSettings("usersdata") supplies the file name that
    ''' both Save and LoadExisting use.
    ''' </summary>
    Private _oUser As RIAAIdentity

    Public Property AgencyKey() As Integer
        Get
            ' Convert.ToInt32 throws InvalidCastException when the column holds DBNull, so a null
            ' key surfaces when the property is read, not when the row is loaded.
            Return Convert.ToInt32(oDR("AgencyKey"))
        End Get
        Set(ByVal value As Integer)
            oDR("AgencyKey") = value
            ' Each setter in this class calls MarkDirty after writing the row, except an Email
            ' value that is rejected.
            MarkDirty()
        End Set
    End Property
    Public Property UserKey() As Integer
        Get
            Return Convert.ToInt32(oDR("UserKey"))
        End Get
        Set(ByVal value As Integer)
            oDR("UserKey") = value
            MarkDirty()
        End Set
    End Property
    Public Property DefaultLocationKey() As Integer
        Get
            Return Convert.ToInt32(oDR("DefaultLocationKey"))
        End Get
        Set(ByVal value As Integer)
            oDR("DefaultLocationKey") = value
            MarkDirty()
        End Set
    End Property
    Public Property ProgramCK() As Integer
        Get
            Return Convert.ToInt32(oDR("ProgramCK"))
        End Get
        Set(ByVal value As Integer)
            oDR("ProgramCK") = value
            MarkDirty()
        End Set
    End Property

    Public Property StatusCategoryKey() As Integer
        Get
            Return Convert.ToInt32(oDR("StatusCategoryKey"))
        End Get
        Set(ByVal value As Integer)
            oDR("StatusCategoryKey") = value
            MarkDirty()
        End Set
    End Property

    Public Property IsState() As Boolean
        Get
            Return Convert.ToBoolean(oDR("IsState"))
        End Get
        Set(ByVal value As Boolean)
            oDR("IsState") = value
            MarkDirty()
        End Set
    End Property

    Public Property Active() As Boolean
        Get
            Return Convert.ToBoolean(oDR("Active"))
        End Get
        Set(ByVal value As Boolean)
            oDR("Active") = value
            MarkDirty()
        End Set
    End Property
    Public Property OnlySingleLocation() As Boolean
        Get
            Return Convert.ToBoolean(oDR("OnlySingleLocation"))
        End Get
        Set(ByVal value As Boolean)
            oDR("OnlySingleLocation") = value
            MarkDirty()
        End Set
    End Property

    Public Property AAANmbr() As String
        Get
            Return oDR("AAANmbr")
        End Get
        Set(ByVal value As String)
            oDR("AAANmbr") = value
            MarkDirty()
        End Set
    End Property
    Public Property AgencyName() As String
        Get
            Return oDR("AgencyName")
        End Get
        Set(ByVal value As String)
            oDR("AgencyName") = value
            MarkDirty()
        End Set
    End Property
    Public Property FirstName() As String
        Get
            Return oDR("FirstName")
        End Get
        Set(ByVal value As String)
            oDR("FirstName") = value
            MarkDirty()
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return oDR("LastName")
        End Get
        Set(ByVal value As String)
            oDR("LastName") = value
            MarkDirty()
        End Set
    End Property

    Public Property Login() As String
        Get
            Return oDR("Login")
        End Get
        Set(ByVal value As String)
            oDR("Login") = value
            MarkDirty()
        End Set
    End Property

    Public Property Email() As String
        Get
            Return oDR("Email")
        End Get
        Set(ByVal value As String)
            ' Only the presence of "@" is checked: "abc" records a rule through AssertRule and
            ' returns, leaving the row unchanged and not dirty, while "a@b" is stored. A Nothing
            ' value throws on IndexOf.
            If value.IndexOf("@") = -1 Then
                AssertRule("Incorrectly formatted email address", True, False, False, "", "")
                Return
            End If
            oDR("Email") = value
            MarkDirty()
        End Set
    End Property

    Public Property FullName() As String
        Get
            Return oDR("FullName")
        End Get
        Set(ByVal value As String)
            oDR("FullName") = value
            MarkDirty()
        End Set
    End Property

    Public Property FullNameReversed() As String
        Get
            Return oDR("FullNameReversed")
        End Get
        Set(ByVal value As String)
            oDR("FullNameReversed") = value
            MarkDirty()
        End Set
    End Property

    Public Property Roles() As String
        Get
            Return oDR("Roles")
        End Get
        Set(ByVal value As String)
            oDR("Roles") = value
            MarkDirty()
        End Set
    End Property

    Public Property ElectricAdder() As Decimal
        Get
            Return oDR("ElectricAdder")
        End Get
        Set(ByVal value As Decimal)
            oDR("ElectricAdder") = value
            MarkDirty()
        End Set
    End Property

    Public Sub Save()
        ' Built from AppPath plus the "usersdata" setting, the same path LoadExisting reads, so
        ' the save goes to the file the table came from.
        Dim FileName As String = AppPath & _oUser.ApplicationSettings("usersdata")
        Dim ds As DataSet = CloneRow(oDR)
        Try
            ' An IsNotOnlineException from the download is swallowed so saving still works
            ' offline, and the Finally writes the DataSet even when another exception then
            ' propagates to the caller.
            Call DrateRexData.DataDownload.UsersData(False)
        Catch exOaNO As IsNotOnlineException
        Finally
            MyBase.Save(ds, FileName)
        End Try
    End Sub

    ''' <summary>
    ''' Call with bLoadAllUsers True first to fill oMyData, then with False and a key to select the
    ''' row. The default key of -1 skips the lookup and leaves oDR as it was.
    ''' </summary>
    Public Sub LoadExisting(Optional ByVal bLoadAllUsers As Boolean = True, Optional ByVal nUserKey As Integer = -1)
        Dim PK(0) As DataColumn
        Try
            Dim FilePathAndName As String = AppPath & _oUser.ApplicationSettings("usersdata")
            If bLoadAllUsers Then
                oMyData = GetDT(FilePathAndName, "")
            Else
                If nUserKey <> -1 Then
                    ' The first column becomes the primary key so Rows.Find can match nUserKey.
                    ' Find returns Nothing for an unknown key, leaving oDR Nothing, and if oMyData
                    ' was never loaded this line throws, which is shown and then rethrown.
                    PK(0) = oMyData.Columns(0)
                    oMyData.PrimaryKey = PK
                    oDR = oMyData.Rows.Find(nUserKey)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Throw
        End Try
    End Sub

    Public Sub New()
        MyBase.New()

        ' CType throws InvalidCastException unless the thread's current identity is a
        ' RIAAIdentity. A matching principal must therefore be set before a User is created.
        _oUser = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    End Sub
End Class
