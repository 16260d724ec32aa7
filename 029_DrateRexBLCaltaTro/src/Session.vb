' Loads one monitoring session's data as a ten-table DataSet. A positive key fetches it from the
' service; otherwise it copies the shared empty template. It then names the tables by position,
' sets keys, negative auto-increment seeds, default SessionKey values and one relation, and marks
' the session's saved criteria selections in the shared criteria lists. Indexed properties hand
' out filtered DataViews and set column defaults, so rows added through a view land under the
' right parent. Column-change handlers set NeedsSaved. Save strips a copy down to flat tables and
' columns, adds the header row, compresses it and sends it to the service.
Partial Public Class Monitor
    Inherits DrateRex.BL.WelleFen.Base
    Public Class Session
        Inherits DrateRex.BL.WelleFen.Base
#Region " Persistent properties(Include in Dataset)"
        Private _SessionKey As Integer = 0
        ''' <summary>
        ''' Holds all ten tables; the table fields below point into it, and Save works on a copy of
        ''' it.
        ''' </summary>
        Private _SessionData As DataSet
        Private _SessionHeader As DataRow
        Private WithEvents _SessionApplications As DataTable
        Private WithEvents _SessionCriteria As DataTable
        Private WithEvents _SessionTransmittals As DataTable
        Private WithEvents _SessionApplicationComments As DataTable
        Private WithEvents _SessionTransmittalComments As DataTable
        Private WithEvents _SessionRequiredActions As DataTable
        Private WithEvents _SessionFindings As DataTable
        Private WithEvents _SessionComments As DataTable
        Private WithEvents _SessionResponses As DataTable
#End Region
#Region " Non-persistent properties()"
        ''' <summary>
        ''' Each indexer call builds a fresh view and stores it here, replacing the one from the
        ''' previous call.
        ''' </summary>
        Private _SingleCriteriaValues, _SingleApplicationComments As DataView
        Private _SingleTransmittalComments, _SingleQuestionResponses As DataView
#End Region
#Region " Properties"
        Private _NeedsSaved As Boolean
#Region "Public Properties"
        Public ReadOnly Property Header() As DataRow
            Get
                Return _SessionHeader
            End Get
        End Property
        Public ReadOnly Property Applications() As DataTable
            Get
                Return _SessionApplications
            End Get
        End Property
        ''' <summary>
        ''' Returns the shared criteria list rather than the session's own Criteria table, which
        ''' only supplies saved selections to SetupCriteria.
        ''' </summary>
        Public ReadOnly Property Criteria() As DataTable
            Get
                Return _Criteria.CriteriaList
            End Get
        End Property
        Public ReadOnly Property Transmittals() As DataTable
            Get
                Return _SessionTransmittals
            End Get
        End Property
        Public ReadOnly Property RequiredActions() As DataTable
            Get
                Return _SessionRequiredActions
            End Get
        End Property
        Public ReadOnly Property Findings() As DataTable
            Get
                Return _SessionFindings
            End Get
        End Property
        Public ReadOnly Property Comments() As DataTable
            Get
                Return _SessionComments
            End Get
        End Property
        ''' <summary>
        ''' Filters the shared possible values on this session's key and one code. SetupCriteria
        ''' stamps every possible-value row with the key, so for session 12 and code 3 the filter is
        ''' (SessionKey = 12) AND (CriteriaCodeKey = 3).
        ''' </summary>
        Default Public ReadOnly Property CriteriaValues(ByVal CriteriaCodeKey As Integer) As DataView
            Get
                _SingleCriteriaValues = New DataView(_Criteria.PossibleValues)
                _SingleCriteriaValues.RowFilter = "(SessionKey = " & _SessionKey.ToString & ") AND (CriteriaCodeKey = " & _
                                                   CriteriaCodeKey.ToString & ")"
                Return _SingleCriteriaValues
            End Get
        End Property
        Public ReadOnly Property ApplicationComments(ByVal ApplicationKey As Integer) As DataView
            Get
                _SingleApplicationComments = New DataView(_SessionApplicationComments)
                _SingleApplicationComments.RowFilter = "ApplicationKey = " & ApplicationKey.ToString
                ' The table-wide default means any comment row added after this call, through this
                ' view or not, gets this ApplicationKey until another key is asked for; the two
                ' indexers below follow the same pattern.
                _SessionApplicationComments.Columns("ApplicationKey").DefaultValue = ApplicationKey
                Return _SingleApplicationComments
            End Get
        End Property
        Public ReadOnly Property TransmittalComments(ByVal TransmittalKey As Integer) As DataView
            Get
                _SingleTransmittalComments = New DataView(_SessionTransmittalComments)
                _SingleTransmittalComments.RowFilter = "TransmittalKey = " & TransmittalKey.ToString
                _SessionTransmittalComments.Columns("TransmittalKey").DefaultValue = TransmittalKey
                Return _SingleTransmittalComments
            End Get
        End Property
        Public ReadOnly Property QuestionResponses(ByVal InterviewQuestionKey As Integer) As DataView
            Get
                _SingleQuestionResponses = New DataView(_SessionResponses)
                _SingleQuestionResponses.RowFilter = "InterviewQuestionKey = " & InterviewQuestionKey.ToString
                _SessionResponses.Columns("InterviewQuestionKey").DefaultValue = InterviewQuestionKey
                Return _SingleQuestionResponses
            End Get
        End Property
        Public ReadOnly Property SessionKey() As Integer
            Get
                Return _SessionKey
            End Get
        End Property
        Public ReadOnly Property IsNew() As Boolean
            Get
                ' A key of zero is new by this test, as LoadSessionData builds it from the
                ' template like a negative key.
                Return (_SessionKey <= 0)
            End Get
        End Property
        Public ReadOnly Property IsExisting() As Boolean
            Get
                Return Not (IsNew)
            End Get
        End Property
        ''' <summary>
        ''' Set by the column-change handlers and cleared at the end of LoadSession, so a freshly
        ''' loaded session starts unflagged.
        ''' </summary>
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
        ''' <summary>
        ''' The header row is kept as given; Save clones its table and imports it, so a session that
        ''' will be saved needs a header row here.
        ''' </summary>
        Public Sub New(ByVal SessionKey As Integer, ByRef SessionHeader As DataRow)
            _SessionKey = SessionKey
            _SessionHeader = SessionHeader
            LoadSession()
        End Sub
        Public Sub New()
            _SessionKey = 0
            LoadSession()
        End Sub
#End Region

#Region " Private Methods"
        Private Sub LoadSession()
            ' The criteria lists are shared, so selections left by the previous session are
            ' cleared before this one marks its own.
            _Criteria.ClearSelections()
            LoadSessionData()
            _NeedsSaved = False
        End Sub
        Private Sub LoadSessionData()
            ' Both paths run SetupSessionTables afterward, which expects the same ten-table layout
            ' from the service and from the template.
            If (_SessionKey > 0) Then
                'Has Existing Data
                LoadExistingSession()
            Else
                CreateNewSession()
            End If
            SetupSessionTables()
        End Sub
        Private Sub LoadExistingSession()
            ' The same service call serves three shapes: a session key with agency zero returns
            ' one session, as here, while Sessions uses key zero with an agency key for the list
            ' and key -1 for the template.
            _SessionData = Normetra.Utils.Compression.DecompressDataSet(DrateRex.BL.CymeNia.RIAAWServiceProxy.GetMonitorSession(_SessionKey, 0))
        End Sub
        Private Sub SetupSessionTables()
            ' Tables are picked by position and renamed; Save looks them up by these names, so the
            ' order returned by the service must match.
            _SessionData.Tables(0).TableName = "Session"
            _SessionApplications = _SessionData.Tables(1)
            _SessionApplications.TableName = "Applications"
            _SessionApplicationComments = _SessionData.Tables(2)
            _SessionApplicationComments.TableName = "ApplicationComments"
            _SessionTransmittals = _SessionData.Tables(3)
            _SessionTransmittals.TableName = "Transmittals"
            _SessionTransmittalComments = _SessionData.Tables(4)
            _SessionTransmittalComments.TableName = "TransmittalComments"
            _SessionCriteria = _SessionData.Tables(5)
            _SessionCriteria.TableName = "Criteria"
            _SessionRequiredActions = _SessionData.Tables(6)
            _SessionRequiredActions.TableName = "RequiredActions"
            _SessionFindings = _SessionData.Tables(7)
            _SessionFindings.TableName = "Findings"
            _SessionComments = _SessionData.Tables(8)
            _SessionComments.TableName = "Comments"
            _SessionResponses = _SessionData.Tables(9)
            _SessionResponses.TableName = "Responses"
            SetupCriteria()
            SetupApplications()
            SetupTransmittals()
            SetupRequiredActions()
            SetupComments()
            SetupResponses()
        End Sub
        Private Sub CreateNewSession()
            _SessionData = Sessions.GetEmptySession
        End Sub
        ''' <summary>
        ''' Pass one marks every possible value unselected and stamps it with this session's key.
        ''' Pass two looks up each saved (CriteriaCodeKey, SelectedValue) pair in the possible
        ''' values and marks the match, skipping pairs with no match. For example, saved rows for
        ''' code 3 with values A and B select those two rows, while a code with no saved rows falls
        ''' back to its default row below.
        ''' </summary>
        Private Sub SetupCriteria()
            Dim cvl As DataTable = _Criteria.PossibleValues
            Dim cl As DataTable = _Criteria.CriteriaList
            Dim dr, drSel As DataRow
            Dim kv(1) As Object
            _Criteria.Initializing = True
            'Set all as not selected
            For Each dr In cvl.Rows
                dr("IsSelected") = False
                dr("SessionKey") = _SessionKey
            Next
            'Mark as selected the  ones saved earlier
            For Each dr In _SessionCriteria.Rows
                kv(0) = dr("CriteriaCodeKey")
                kv(1) = dr("SelectedValue")
                drSel = cvl.Rows.Find(kv)
                If (Not drSel Is Nothing) Then
                    drSel("IsSelected") = True
                End If
            Next
            ' Committing both lists makes the marks above their unchanged baseline rather than
            ' pending edits.
            cvl.AcceptChanges()
            cl.AcceptChanges()
            For Each dr In cl.Rows
                ' Runs after the saved selections are applied, so a default is chosen only for a
                ' criterion left with nothing selected.
                If (dr("SelectedCount") = 0) Then
                    _Criteria.DefaultRow(dr("CriteriaCodeKey"))("IsSelected") = True
                End If
            Next
            _Criteria.Initializing = False
            _Criteria.SetAllDesctriptions()
        End Sub
        Private Sub SetupApplications()
            Dim kv(1) As DataColumn
            ' An expression column that reads 'View' in every row; the Contains check avoids a
            ' duplicate-column error when the data already has it.
            If Not _SessionApplications.Columns.Contains("ViewButton") Then _SessionApplications.Columns.Add("ViewButton", GetType(String), "'View'")
            kv(0) = _SessionApplications.Columns("SessionKey")
            kv(1) = _SessionApplications.Columns("ApplicationKey")
            ' The composite key is the parent side of the relation built at the end of this
            ' method.
            _SessionApplications.PrimaryKey = kv
            ReDim kv(0)
            kv(0) = _SessionApplicationComments.Columns("ApplicationCommentKey")
            ' Negative seed and step make locally added comments take keys -1, -2, -3 and so on.
            kv(0).AutoIncrement = True
            kv(0).AutoIncrementSeed = -1
            kv(0).AutoIncrementStep = -1
            _SessionApplicationComments.PrimaryKey = kv
            ' ReDim without Preserve gives two empty slots for the child columns, listed in the
            ' same order as the parent key. The SessionKey default lets a new comment match its
            ' application row, and Relations.Add also creates a foreign-key constraint, so a
            ' comment whose pair matches no application is rejected.
            ReDim kv(1)
            kv(0) = _SessionApplicationComments.Columns("SessionKey")
            kv(0).DefaultValue = _SessionKey
            kv(1) = _SessionApplicationComments.Columns("ApplicationKey")
            _SessionData.Relations.Add("ApplicationComments_rel", _
                _SessionApplications.PrimaryKey, kv)
        End Sub
        Private Sub SetupTransmittals()
            Dim kv(1) As DataColumn
            kv(0) = _SessionTransmittals.Columns("SessionKey")
            kv(1) = _SessionTransmittals.Columns("TransmittalKey")
            _SessionTransmittals.PrimaryKey = kv
            ReDim kv(0)
            ' Transmittal comments get the same negative keys, but no relation ties TransmittalKey
            ' to Transmittals, so it is not checked against them.
            kv(0) = _SessionTransmittalComments.Columns("TransmittalCommentKey")
            _SessionTransmittalComments.PrimaryKey = kv
            kv(0).AutoIncrement = True
            kv(0).AutoIncrementSeed = -1
            kv(0).AutoIncrementStep = -1
            _SessionTransmittalComments.Columns("SessionKey").DefaultValue = _SessionKey
        End Sub
        Private Sub SetupRequiredActions()
            Dim c(0) As DataColumn
            ' Required actions, comments and responses below follow the same pattern: keys
            ' counting down from -1 and this session's key as the default SessionKey.
            c(0) = _SessionRequiredActions.Columns("RequiredActionKey")
            c(0).AutoIncrement = True
            c(0).AutoIncrementSeed = -1
            c(0).AutoIncrementStep = -1
            _SessionRequiredActions.PrimaryKey = c
            _SessionRequiredActions.Columns("SessionKey").DefaultValue = _SessionKey
        End Sub
        Private Sub SetupComments()
            _SessionComments.Columns("SessionCommentKey").AutoIncrement = True
            _SessionComments.Columns("SessionCommentKey").AutoIncrementSeed = -1
            _SessionComments.Columns("SessionCommentKey").AutoIncrementStep = -1
            _SessionComments.Columns("SessionKey").DefaultValue = _SessionKey
        End Sub
        Private Sub SetupResponses()
            _SessionResponses.Columns("InterviewResponseKey").AutoIncrement = True
            _SessionResponses.Columns("InterviewResponseKey").AutoIncrementSeed = -1
            _SessionResponses.Columns("InterviewResponseKey").AutoIncrementStep = -1
            _SessionResponses.Columns("SessionKey").DefaultValue = _SessionKey
        End Sub
#End Region

#Region " Public Methods"
        Public Sub Save()
            ' Works on a copy so the live tables keep their keys, relations and pending changes
            ' while the copy is stripped.
            Dim ds As DataSet = _SessionData.Copy
            Dim ms As New System.IO.MemoryStream()
            Dim OutTable As DataTable = _SessionHeader.Table.Clone
            ds.Tables.Remove("Criteria")
            ' Relations go first, then each table's relations, constraints and key, because a
            ' column inside a key or constraint cannot be removed by RemoveUnusedColumns below.
            ds.Relations.Clear()
            ' AcceptChanges on the copy removes rows marked deleted and commits the rest, so only
            ' current rows are written.
            ds.AcceptChanges()
            Dim dt As DataTable
            For Each dt In ds.Tables
                ' Each clear is tried on its own so one that throws does not stop the others.
                Try
                    dt.ChildRelations.Clear()
                Catch ex As Exception

                End Try
                Try
                    dt.ParentRelations.Clear()
                Catch ex As Exception

                End Try
                Try
                    dt.Constraints.Clear()
                Catch ex As Exception

                End Try
                Try
                    dt.PrimaryKey = Nothing
                Catch ex As Exception

                End Try
            Next
            ds.Tables("Session").Constraints.Clear()
            ds.Tables("Applications").Constraints.Clear()
            ds.Tables("ApplicationComments").Constraints.Clear()
            ds.Tables("Transmittals").Constraints.Clear()
            ds.Tables("TransmittalComments").Constraints.Clear()
            ds.Tables("RequiredActions").Constraints.Clear()
            ds.Tables("Findings").Constraints.Clear()
            ds.Tables("Comments").Constraints.Clear()
            ' The Session table is not sent; the live header row goes instead as SessionHeader.
            ds.Tables.Remove("Session")
            ' Each table keeps only the listed columns. SessionKey is dropped from every child
            ' table, so the session is identified only by the SessionHeader row.
            RemoveUnusedColumns(ds.Tables("Applications"), "ApplicationKey,Income,MatrixPoints")
            RemoveUnusedColumns(ds.Tables("ApplicationComments"), "ApplicationCommentKey,ApplicationKey,Comment,SeverityKey")
            RemoveUnusedColumns(ds.Tables("Transmittals"), "TransmittalKey,VendorPaidOnTime")
            RemoveUnusedColumns(ds.Tables("TransmittalComments"), "TransmittalCommentKey,TransmittalKey,Comment,SeverityKey")
            RemoveUnusedColumns(ds.Tables("RequiredActions"), "RequiredActionKey,CategoryKey,ActionText")
            RemoveUnusedColumns(ds.Tables("Findings"), "CategoryKey,SeverityKey")
            RemoveUnusedColumns(ds.Tables("Comments"), "SessionCommentKey,Comment,SeverityKey")
            RemoveUnusedColumns(ds.Tables("Responses"), "InterviewResponseKey,InterviewQuestionKey,RespondentFirstName,RespondentLastName,ResponseText")
            OutTable.TableName = "SessionHeader"
            ' Committing the live header row before ImportRow also clears its pending state in the
            ' Sessions header table, not just in the copy.
            _SessionHeader.AcceptChanges()
            OutTable.ImportRow(_SessionHeader)
            ' An empty DateOnSite is replaced by a fixed early date before sending.
            If (IsDBNull(OutTable.Rows(0)("DateOnSite"))) Then OutTable.Rows(0)("DateOnSite") = #1/1/1900#
            RemoveUnusedColumns(OutTable, "AgencyKey,UserKey,SessionTitle,SuggestedImprovements,ResponseRequiredBy,SessionKey,DateOnSite")
            ds.Tables.Add(OutTable)
            ' WriteSchema sends the column types along with the rows.
            DrateRex.BL.CymeNia.RIAAWServiceProxy.oSupp.SaveSession(Normetra.Utils.Compression.CompressDataSet(ds, XmlWriteMode.WriteSchema))
        End Sub
        ''' <summary>
        ''' The keep-list is padded to start and end with a comma, and each column is kept when its
        ''' name occurs in that padded text. Names are copied into an array first because removing
        ''' from Table.Columns while looping over it would fail. For example, 'Income,MatrixPoints'
        ''' becomes ',Income,MatrixPoints,', so an Income column stays and a SessionKey column is
        ''' removed.
        ''' </summary>
        Private Sub RemoveUnusedColumns(ByRef Table As DataTable, ByVal ColumnsToInclude As String)
            Dim column As String
            Dim ColumnNames() As String
            Dim i As Integer
                If Not ColumnsToInclude.EndsWith(",") Then ColumnsToInclude &= ","
                If Not ColumnsToInclude.StartsWith(",") Then ColumnsToInclude = "," & ColumnsToInclude
                ReDim ColumnNames(Table.Columns.Count - 1)
                For i = 0 To ColumnNames.Length - 1
                    ColumnNames(i) = Table.Columns(i).ColumnName
                Next
                For Each column In ColumnNames
                    If ("," & ColumnsToInclude & ",").IndexOf(column) = -1 Then Table.Columns.Remove(column)
                Next
        End Sub

#Region " Local Events"
        ''' <summary>
        ''' Besides flagging the session, a typed respondent name becomes that column's default, so
        ''' the next response row added starts with the last-entered name.
        ''' </summary>
        Private Sub _SessionResponses_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionResponses.ColumnChanged
            _NeedsSaved = True
            Select Case e.Column.ColumnName
                Case "RespondentFirstName", "RespondentLastName"
                    e.Column.DefaultValue = e.ProposedValue
            End Select
        End Sub
        Private Sub _SessionApplicationComments_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionApplicationComments.ColumnChanged
            _NeedsSaved = True
        End Sub
        Private Sub _SessionApplications_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionApplications.ColumnChanged
            _NeedsSaved = True
        End Sub
        Private Sub _SessionComments_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionComments.ColumnChanged
            _NeedsSaved = True
        End Sub
        Private Sub _SessionCriteria_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionCriteria.ColumnChanged
            _NeedsSaved = True
        End Sub
        Private Sub _SessionFindings_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionFindings.ColumnChanged
            _NeedsSaved = True
        End Sub
        ''' <summary>
        ''' Handles ColumnChanging, so the flag is set before the new value is applied.
        ''' </summary>
        Private Sub _SessionRequiredActions_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionRequiredActions.ColumnChanging
            _NeedsSaved = True
        End Sub
        Private Sub _SessionTransmittalComments_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionTransmittalComments.ColumnChanged
            _NeedsSaved = True
        End Sub
        Private Sub _SessionTransmittals_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _SessionTransmittals.ColumnChanged
            _NeedsSaved = True
        End Sub
#End Region
#End Region
    End Class
End Class
