' Loads one agency's session headers and lookup tables from the service as one DataSet, and
' prepares the header table so new rows get negative keys and defaults. Each load also refreshes a
' Shared empty-session template that Session copies when building a new session. GetSession finds
' a header row by key for Monitor.SessionKey. PullCurrentSession sends the shared current
' session's header values and criteria selections to the service, and SaveCurrentSession passes to
' Session.Save.
Partial Public Class Monitor
    Inherits DrateRex.BL.WelleFen.Base
    Public Class Sessions
        Inherits DrateRex.BL.WelleFen.Base
#Region " Persistent Fields"
        Private _AgencyKey As Integer
        Private _SessionsData As DataSet
        Private WithEvents _SessionsHeader As DataTable
        Private _SeverityTypes, _Users, _Categories, _InterviewQuestions As DataTable
        ''' <summary>
        ''' Replaced by every LoadSessions; GetEmptySession hands out copies, so edits to a new
        ''' session never reach the template.
        ''' </summary>
        Private Shared _EmptySession As DataSet
#End Region
#Region " Non-Persistent fields"
#End Region

#Region " Properties"
        Private _NeedsSaved As Boolean = False
#Region " Public Properties"
#Region " List of non-active values"
        Public ReadOnly Property SeverityValues() As DataTable
            Get
                Return _SeverityTypes
            End Get
        End Property
        Public ReadOnly Property CategoryValues() As DataTable
            Get
                Return _Categories
            End Get
        End Property
#End Region
#Region " Header Info "
        Public ReadOnly Property SessionsList() As DataTable
            Get
                Return _SessionsHeader
            End Get
        End Property
#End Region
#Region " List of Users(UserKey and UserID)"
        Public ReadOnly Property Users() As DataTable
            Get
                Return _Users
            End Get
        End Property
#End Region
        Public ReadOnly Property InterviewQuestions() As DataTable
            Get
                Return _InterviewQuestions
            End Get
        End Property
        Public Overloads Property NeedsSaved() As Boolean
            Get
                Return _NeedsSaved
            End Get
            Set(ByVal Value As Boolean)
                _NeedsSaved = Value
            End Set
        End Property
#End Region
#End Region

#Region " Constructor"
        Sub New(ByVal AgencyKey As Integer)
            _AgencyKey = AgencyKey
            LoadSessions()
        End Sub
#End Region

#Region " Private Methods"
        Private Sub LoadSessions()
            ' The agency's list comes from key zero with the agency key; its five tables are taken
            ' by position.
            _SessionsData = Normetra.Utils.Compression.DecompressDataSet(DrateRex.BL.CymeNia.RIAAWServiceProxy.GetMonitorSession(0, _AgencyKey))
            _SessionsHeader = _SessionsData.Tables(0)
            _SeverityTypes = _SessionsData.Tables(1)
            _Categories = _SessionsData.Tables(2)
            _Users = _SessionsData.Tables(3)
            _InterviewQuestions = _SessionsData.Tables(4)
            SetupDataset()
            ' The template is fetched with key -1 after the list, so it exists only once a
            ' Sessions has been built.
            _EmptySession = Normetra.Utils.Compression.DecompressDataSet(DrateRex.BL.CymeNia.RIAAWServiceProxy.GetMonitorSession(-1, 0))
        End Sub
        ''' <summary>
        ''' New header rows get keys -1, -2 and so on, which Session.IsNew treats as new. The
        ''' DatePulled default is evaluated once here, so every row added later gets this load time
        ''' rather than its own.
        ''' </summary>
        Private Sub SetupDataset()
            Dim pk(0) As DataColumn
            pk(0) = _SessionsHeader.Columns("SessionKey")
            _SessionsHeader.PrimaryKey = pk
            pk(0).AutoIncrement = True
            pk(0).AutoIncrementSeed = -1
            pk(0).AutoIncrementStep = -1
            _SessionsHeader.Columns("AgencyKey").DefaultValue = _AgencyKey
            _SessionsHeader.Columns("UserKey").DefaultValue = oUser.UserKey
            _SessionsHeader.Columns("DatePulled").DefaultValue = Date.Now
        End Sub
#End Region

#Region " Public Methods"
        Public Function GetSession(ByVal SessionKey As Integer) As DataRow
            Dim kv(0) As Object
            kv(0) = SessionKey
            ' Rows.Find on the single-column key returns Nothing when no row has the key; Monitor
            ' passes the result straight to the Session constructor.
            Return _SessionsHeader.Rows.Find(kv)
        End Function
        ''' <summary>
        ''' Reads the Shared current session and criteria lists, so Monitor must already have a
        ''' current session with a header row. The Combined values of all selected possible values
        ''' are joined with '|', so x, y and z become x|y|z. Empty header dates and title are
        ''' replaced by fixed dates or an empty string before the call.
        ''' </summary>
        Public Function PullCurrentSession() As Integer
            Dim CriteriaValues As String = ""
            Dim dr As DataRowView
            Dim dv As New DataView(_Criteria.PossibleValues)
            Dim SessionKey As Integer = _CurrentSession.SessionKey
            Dim kv(0) As Object
            kv(0) = SessionKey
            Dim hdr As DataRow = _SessionsHeader.Rows.Find(kv)
            dv.RowFilter = "IsSelected"
            For Each dr In dv
                ' Length converts to True when nonzero, so the separator goes before every value
                ' except the first.
                If CriteriaValues.Length Then CriteriaValues &= "|"
                CriteriaValues += dr("Combined")
            Next

            DrateRex.BL.CymeNia.RIAAWServiceProxy.oSupp.PullSession(_AgencyKey, oUser.UserKey, _
                        IIf(IsDBNull(hdr("DateOnSite")), #1/1/1900#, hdr("DateOnSite")), _
                        IIf(IsDBNull(hdr("SessionTitle")), "", hdr("SessionTitle")), _
                        CriteriaValues, hdr("AppCount"), _
                        IIf(IsDBNull(hdr("AppStartDate")), #1/1/1900#, hdr("AppStartDate")), _
                        IIf(IsDBNull(hdr("AppEndDate")), #6/6/2079#, hdr("AppEndDate")), _
                        SessionKey)
            Return SessionKey
        End Function

        Public Sub SaveCurrentSession()
            _CurrentSession.Save()
        End Sub
#Region " Local Events"
        Public Shared Function GetEmptySession() As DataSet
            Return _EmptySession.Copy
        End Function
        ''' <summary>
        ''' Any header edit flags the list, which Monitor.NeedsSaved combines with the current
        ''' session's flag.
        ''' </summary>
        Private Sub _SessionsHeader_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionsHeader.ColumnChanged
            _NeedsSaved = True
        End Sub
#End Region
#End Region

    End Class
End Class
