''' <summary>
''' The audit screen's data: ApplicationsMonitored, the applications pulled for audit with their
''' agency and state pull, completion, auditor and findings columns (GetApplicationsMonitored, and
''' the rows AuditingFrm adds for each application it pulls), and ApplicationStats, the statistics
''' of the program year (GetApplicationStats). Rows merged in from the server become typed rows.
''' </summary>
Public Class AuditingDS
    Inherits DataSet

    ''' <summary>
    ''' Holds the table built in the constructor. The ApplicationsMonitored property hands back this
    ''' same instance on every call and never recreates it.
    ''' </summary>
    Private _tableApplicationsMonitored As ApplicationsMonitoredDataTable
    Private _tableApplicationStats As ApplicationStatsDataTable

    ''' <summary>
    ''' Both tables are created and added to Tables here. A Merge matches tables by name, so rows
    ''' from the server land in these typed tables instead of new plain ones.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "AuditingDS"
        _tableApplicationsMonitored = New ApplicationsMonitoredDataTable
        _tableApplicationStats = New ApplicationStatsDataTable
        Me.Tables.Add(_tableApplicationsMonitored)
        Me.Tables.Add(_tableApplicationStats)
    End Sub

    ''' <summary>
    ''' Returns the table built in New, so every caller shares one table and sees the same rows.
    ''' </summary>
    Public ReadOnly Property ApplicationsMonitored() As ApplicationsMonitoredDataTable
        Get
            Return _tableApplicationsMonitored
        End Get
    End Property

    Public ReadOnly Property ApplicationStats() As ApplicationStatsDataTable
        Get
            Return _tableApplicationStats
        End Get
    End Property

    ''' <summary>
    ''' Handlers of ApplicationsMonitoredRowDeleted receive the row already cast to its typed class,
    ''' together with the DataRowAction taken from the base event.
    ''' </summary>
    Public Delegate Sub ApplicationsMonitoredRowChangeEventHandler(ByVal sender As Object, ByVal e As ApplicationsMonitoredRowChangeEvent)

    ''' <summary>
    ''' The columns are added in a fixed order. AddApplicationsMonitoredRow fills them by position
    ''' through ItemArray, so a column added, removed or moved here must be matched in that array.
    ''' </summary>
    Public Class ApplicationsMonitoredDataTable
        Inherits DataTable

        Public Event ApplicationsMonitoredRowDeleted As ApplicationsMonitoredRowChangeEventHandler

        ''' <summary>
        ''' The table declares no primary key, so two rows with the same ApplicationKey can coexist.
        ''' The positions run 0 to 21: ApplicationKey is 0, HOHName 13 and dteApplication 21.
        ''' </summary>
        Public Sub New()
            MyBase.New("ApplicationsMonitored")
            Me.Columns.Add("ApplicationKey", GetType(Integer))
            Me.Columns.Add("HOHFirstName", GetType(String))
            Me.Columns.Add("HOHLastName", GetType(String))
            Me.Columns.Add("HOHSSN", GetType(String))
            Me.Columns.Add("HOHDOB", GetType(Date))
            Me.Columns.Add("AgencyPulled", GetType(Boolean))
            Me.Columns.Add("StatePulled", GetType(Boolean))
            Me.Columns.Add("DateAgencyPulled", GetType(Date))
            Me.Columns.Add("DateStatePulled", GetType(Date))
            Me.Columns.Add("AgencyCompleted", GetType(Boolean))
            Me.Columns.Add("StateCompleted", GetType(Boolean))
            Me.Columns.Add("DateAgencyCompleted", GetType(Date))
            Me.Columns.Add("DateStateCompleted", GetType(Date))
            Me.Columns.Add("HOHName", GetType(String))
            Me.Columns.Add("AgencyUser", GetType(String))
            Me.Columns.Add("StateUser", GetType(String))
            Me.Columns.Add("AgencyAuditDate", GetType(Date))
            Me.Columns.Add("StateAuditDate", GetType(Date))
            Me.Columns.Add("AgencyFindingsCount", GetType(Integer))
            Me.Columns.Add("StateFindingsCount", GetType(Integer))
            Me.Columns.Add("CountyName", GetType(String))
            Me.Columns.Add("dteApplication", GetType(Date))
        End Sub

        ''' <summary>
        ''' Each accessor looks its column up by name on every call. If the name is not among the
        ''' columns added in New, the collection returns Nothing.
        ''' </summary>
        Public ReadOnly Property ApplicationKeyColumn() As DataColumn
            Get
                Return Me.Columns("ApplicationKey")
            End Get
        End Property

        Public ReadOnly Property AgencyPulledColumn() As DataColumn
            Get
                Return Me.Columns("AgencyPulled")
            End Get
        End Property

        Public ReadOnly Property StatePulledColumn() As DataColumn
            Get
                Return Me.Columns("StatePulled")
            End Get
        End Property

        Public ReadOnly Property AgencyCompletedColumn() As DataColumn
            Get
                Return Me.Columns("AgencyCompleted")
            End Get
        End Property

        Public ReadOnly Property StateCompletedColumn() As DataColumn
            Get
                Return Me.Columns("StateCompleted")
            End Get
        End Property

        Public ReadOnly Property HOHNameColumn() As DataColumn
            Get
                Return Me.Columns("HOHName")
            End Get
        End Property

        Public ReadOnly Property AgencyUserColumn() As DataColumn
            Get
                Return Me.Columns("AgencyUser")
            End Get
        End Property

        Public ReadOnly Property StateUserColumn() As DataColumn
            Get
                Return Me.Columns("StateUser")
            End Get
        End Property

        Public ReadOnly Property AgencyAuditDateColumn() As DataColumn
            Get
                Return Me.Columns("AgencyAuditDate")
            End Get
        End Property

        Public ReadOnly Property StateAuditDateColumn() As DataColumn
            Get
                Return Me.Columns("StateAuditDate")
            End Get
        End Property

        Public ReadOnly Property AgencyFindingsCountColumn() As DataColumn
            Get
                Return Me.Columns("AgencyFindingsCount")
            End Get
        End Property

        Public ReadOnly Property StateFindingsCountColumn() As DataColumn
            Get
                Return Me.Columns("StateFindingsCount")
            End Get
        End Property

        ''' <summary>
        ''' Adds a row with the values in column order. A date given as Nothing stays empty, but for the
        ''' audit dates, which the application form compares as dates.
        ''' </summary>
        Public Function AddApplicationsMonitoredRow(ByVal ApplicationKey As Integer, ByVal HOHFirstName As String, ByVal HOHLastName As String, ByVal HOHSSN As String, ByVal HOHDOB As Date, _
                                                    ByVal AgencyPulled As Boolean, ByVal StatePulled As Boolean, ByVal DateAgencyPulled As Object, ByVal DateStatePulled As Object, _
                                                    ByVal AgencyCompleted As Boolean, ByVal StateCompleted As Boolean, ByVal DateAgencyCompleted As Object, ByVal DateStateCompleted As Object, _
                                                    ByVal HOHName As String, ByVal AgencyUser As String, ByVal StateUser As String, ByVal AgencyAuditDate As Date, ByVal StateAuditDate As Date, _
                                                    ByVal AgencyFindingsCount As Integer, ByVal StateFindingsCount As Integer, ByVal CountyName As String, ByVal dteApplication As Object) As ApplicationsMonitoredRow
            ' NewRow builds the row through NewRowFromBuilder below, which is why this cast to the
            ' typed row succeeds.
            Dim oRow As ApplicationsMonitoredRow = CType(Me.NewRow, ApplicationsMonitoredRow)
            ' ItemArray assigns by position, so the nth value goes to the nth column. If a value
            ' cannot be stored in its column's type, the assignment throws while the row is still
            ' detached, and Rows.Add is never reached.
            oRow.ItemArray = New Object() {ApplicationKey, HOHFirstName, HOHLastName, HOHSSN, HOHDOB, AgencyPulled, StatePulled, DateAgencyPulled, DateStatePulled, _
                                           AgencyCompleted, StateCompleted, DateAgencyCompleted, DateStateCompleted, HOHName, AgencyUser, StateUser, AgencyAuditDate, StateAuditDate, _
                                           AgencyFindingsCount, StateFindingsCount, CountyName, dteApplication}
            ' Only here does the row join the table, in the Added state. A later AcceptChanges or
            ' a save is what turns it Unchanged.
            Me.Rows.Add(oRow)
            Return oRow
        End Function

        ''' <summary>
        ''' Clone and Copy create their new table through this method, so a copy is again an
        ''' ApplicationsMonitoredDataTable with the columns from New.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New ApplicationsMonitoredDataTable
        End Function

        ''' <summary>
        ''' Every row this table creates, including those brought in by Merge or Load, is an
        ''' ApplicationsMonitoredRow. The casts in AddApplicationsMonitoredRow and OnRowDeleted rely
        ''' on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ApplicationsMonitoredRow(builder)
        End Function

        ''' <summary>
        ''' Select and the row arrays of this table are typed rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ApplicationsMonitoredRow)
        End Function

        ''' <summary>
        ''' The base call raises the ordinary RowDeleted event first; the typed event follows with
        ''' the same row and action. By then the row is in the Deleted state, so a handler can read
        ''' its fields only through DataRowVersion.Original.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ApplicationsMonitoredRowDeleted(Me, New ApplicationsMonitoredRowChangeEvent(CType(e.Row, ApplicationsMonitoredRow), e.Action))
        End Sub

    End Class

    ''' <summary>
    ''' Only ApplicationKey and HOHName have typed properties. The other columns are read through
    ''' the row's indexer by column name.
    ''' </summary>
    Public Class ApplicationsMonitoredRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property ApplicationKey() As Integer
            Get
                ' CInt of a DBNull value throws InvalidCastException, so this getter needs the key
                ' to be set.
                Return CInt(Me("ApplicationKey"))
            End Get
            Set(ByVal Value As Integer)
                Me("ApplicationKey") = Value
            End Set
        End Property

        Public Property HOHName() As String
            Get
                ' CStr also throws on DBNull. An empty HOHName must therefore be tested with
                ' IsNull("HOHName") before this property is read.
                Return CStr(Me("HOHName"))
            End Get
            Set(ByVal Value As String)
                Me("HOHName") = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Carries the deleted row and its DataRowAction to handlers of
    ''' ApplicationsMonitoredRowDeleted. Both are fixed when the event is raised.
    ''' </summary>
    Public Class ApplicationsMonitoredRowChangeEvent
        Inherits EventArgs

        Private _oRow As ApplicationsMonitoredRow
        Private _eAction As DataRowAction

        Public Sub New(ByVal oRow As ApplicationsMonitoredRow, ByVal eAction As DataRowAction)
            _oRow = oRow
            _eAction = eAction
        End Sub

        Public ReadOnly Property Row() As ApplicationsMonitoredRow
            Get
                Return _oRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return _eAction
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The audit statistics of a program year, one line per statistic.
    ''' </summary>
    Public Class ApplicationStatsDataTable
        Inherits DataTable

        ''' <summary>
        ''' The ListOrder column gives the statistic lines their order. This table defines no typed
        ''' row, so its rows, including those merged from the server, are plain DataRows read by
        ''' column name.
        ''' </summary>
        Public Sub New()
            MyBase.New("ApplicationStats")
            Me.Columns.Add("ListOrder", GetType(Integer))
            Me.Columns.Add("Descr", GetType(String))
            Me.Columns.Add("LongDescr", GetType(String))
            Me.Columns.Add("AppCount", GetType(Integer))
            Me.Columns.Add("PercentEAP", GetType(Double))
            Me.Columns.Add("Show", GetType(Integer))
            ' Show and IsState are stored as Integer rather than Boolean, so a test on them
            ' compares numbers.
            Me.Columns.Add("IsState", GetType(Integer))
        End Sub

        ''' <summary>
        ''' Lets Clone and Copy produce an ApplicationStatsDataTable. Its constructor adds the seven
        ''' columns again.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New ApplicationStatsDataTable
        End Function

    End Class

End Class
