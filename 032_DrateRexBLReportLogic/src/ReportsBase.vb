''' <summary>
''' What the report logic classes share: the date range and program year the option screens bind
''' to, and the one way every report is produced. The data is fetched from the report service,
''' handed to the report class, run, and shown in the report viewer as an MDI child of oParent.
''' </summary>
Public MustInherit Class ReportsBase
    Inherits Base

    Private _dFromDate As Date
    Private _dToDate As Date
    Private _nProgramYear As Integer

    Public Property FromDate() As Date
        Get
            Return _dFromDate
        End Get
        Set(ByVal Value As Date)
            _dFromDate = Value
        End Set
    End Property

    Public Property ToDate() As Date
        Get
            Return _dToDate
        End Get
        Set(ByVal Value As Date)
            _dToDate = Value
        End Set
    End Property

    Public Property ProgramYear() As Integer
        Get
            Return _nProgramYear
        End Get
        Set(ByVal Value As Integer)
            _nProgramYear = Value
        End Set
    End Property

    ''' <summary>
    ''' The date as the report service takes it; a date never set is sent as "", which the service
    ''' reads as no limit.
    ''' </summary>
    Protected Shared Function DateText(ByVal dDate As Date) As String
        If dDate = Date.MinValue Then Return ""
        Return Format(dDate, "MM/dd/yyyy")
    End Function

    Protected ReadOnly Property DateRange() As String
        Get
            Return "From " & DateText(_dFromDate) & " To " & DateText(_dToDate)
        End Get
    End Property

    ''' <summary>
    ''' Fetches the data, binds it to oReport (sorted by sSort when given), runs the report and
    ''' shows it. Without a parent the viewer opens as a dialog.
    ''' </summary>
    Protected Sub ShowReport(ByRef oParent As System.Windows.Forms.Form, ByVal oReport As PlainReport, ByVal oFetch As Func(Of DataTable), Optional ByVal sCriteria As String = "", Optional ByVal sSort As String = "")
        Dim oData As DataTable
        Dim oView As DataView
        Try
            oUser.ChangeAppStatus(Me, "Generating " & oReport.Title)
            oData = oFetch()
            oView = New DataView(oData)
            oView.Sort = SortColumns(oData, sSort)

            oReport.AgencyName = oUser.ActAsAgencyName
            oReport.Criteria = sCriteria
            oReport.DataSource = oView
            oReport.Run()

            If oParent Is Nothing Then
                ReportViewer.ViewReport(oReport.Document)
            Else
                ReportViewer.ViewReport(oParent, oReport.Document)
            End If
        Finally
            oUser.ChangeAppStatus(Me, "")
        End Try
    End Sub

    ''' <summary>
    ''' The sort keys the option screens use, as the report columns they name: "location",
    ''' "date", "name", "address" and "matrix"; any other key is taken as a column name. Keys
    ''' whose column the data does not hold are left out, so the rows keep the service's order.
    ''' </summary>
    Private Shared Function SortColumns(ByVal oData As DataTable, ByVal sSort As String) As String
        Dim aColumns As New List(Of String)
        Dim sColumn As String
        If String.IsNullOrEmpty(sSort) Then Return ""
        For Each sKey As String In sSort.Split(","c)
            sColumn = sKey.Trim
            Select Case sColumn.ToLower
                Case "location"
                    sColumn = "LocationDesc"
                Case "date"
                    sColumn = "ApplicationDate"
                Case "name"
                    sColumn = "HOHName"
                Case "address"
                    sColumn = "Address1"
                Case "matrix"
                    sColumn = "MatrixScore"
            End Select
            If oData.Columns.Contains(sColumn) Then aColumns.Add(sColumn)
        Next
        Return String.Join(", ", aColumns.ToArray)
    End Function

End Class
