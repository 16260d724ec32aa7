''' <summary>
''' The plain layout of the reports that have no designed layout of their own (application,
''' transmittal and payment, list and label reports): a page header with the title, the agency and
''' criteria lines when they are set, captioned header fields and one caption per detail column; a
''' group header per value of one column (a transmittal, a batch, a vendor) with that group's fields;
''' a detail line with one text box per column, bound by DataField to a column of the data the report
''' is given; where the report has groups or totals, the totals of the amount columns with the count
''' of lines, per group and for the report; and a report footer with captioned fields.
''' A report that binds none of its own fields to the data lists the columns of its data, read from
''' DataSource (a DataTable, a DataView, or a DataSet with DataMember) when the report runs, so it
''' lists whatever columns the web method returns.
''' </summary>
Public Class PlainReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Protected Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Protected Friend WithEvents Detail As DataDynamics.ActiveReports.Detail
    Protected Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Protected Friend WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter
    Friend lblTitle As DataDynamics.ActiveReports.Label
    Friend lblAgency As DataDynamics.ActiveReports.Label
    Friend lblCriteria As DataDynamics.ActiveReports.Label
    Private _bIsLabels As Boolean
    Private _bBound As Boolean
    Private _bColumnsBuilt As Boolean
    Private _nGroupTop As Single = 0.0!
    Private _nDetailLeft As Single = 0.0!
    Private _oHeaderRows As New List(Of DataDynamics.ActiveReports.ARControl)
    Private _oCaptions As New List(Of DataDynamics.ActiveReports.Label)
    Private _sTotalFields As New List(Of String)
    Private _sTotalFormats As New List(Of String)
    Private _oGroupTotals As New List(Of DataDynamics.ActiveReports.TextBox)
    Private _oReportTotals As New List(Of DataDynamics.ActiveReports.TextBox)
    Private _nGroupSums() As Decimal = New Decimal() {}
    Private _nReportSums() As Decimal = New Decimal() {}
    Private _nGroupCount As Integer
    Private _nReportCount As Integer
    Private _txtGroupCount As DataDynamics.ActiveReports.TextBox
    Private _txtReportCount As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Labels print no column captions, only the values of each record, one a line.
    ''' </summary>
    Public Sub New(ByVal sTitle As String, Optional ByVal bIsLabels As Boolean = False)
        MyBase.New()
        _bIsLabels = bIsLabels
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.ReportFooter = New DataDynamics.ActiveReports.ReportFooter
        Me.lblTitle = NewLabel("lblTitle", sTitle, 0.0!, 0.0!, 7.5!)
        Me.lblAgency = NewLabel("lblAgency", "", 0.0!, 0.2!, 7.5!)
        Me.lblCriteria = NewLabel("lblCriteria", "", 0.0!, 0.4!, 7.5!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblAgency, Me.lblCriteria})
        Me.PageHeader.Name = "PageHeader"
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.Detail.Name = "Detail"
        Me.Detail.Height = 0.2!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.ReportFooter.Name = "ReportFooter"
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
    End Sub

    Public Property Title() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal Value As String)
            lblTitle.Text = Value
        End Set
    End Property

    Public Property AgencyName() As String
        Get
            Return lblAgency.Text
        End Get
        Set(ByVal Value As String)
            lblAgency.Text = Value
        End Set
    End Property

    Public Property Criteria() As String
        Get
            Return lblCriteria.Text
        End Get
        Set(ByVal Value As String)
            lblCriteria.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' A captioned text box on its own line of the page header. It is bound to sDataField when one
    ''' is given; otherwise the caller fills in its text before Run.
    ''' </summary>
    Protected Function HeaderField(ByVal sName As String, ByVal sCaption As String, Optional ByVal sDataField As String = "") As DataDynamics.ActiveReports.TextBox
        Dim oCaption As DataDynamics.ActiveReports.Label = NewLabel("lbl" & sName, sCaption, 0.0!, 0.0!, 2.0!)
        HeaderField = NewTextBox(sName, sDataField, 2.0!, 0.0!, 5.5!)
        If sDataField <> "" Then _bBound = True
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {oCaption, HeaderField})
        _oHeaderRows.Add(oCaption)
        _oHeaderRows.Add(HeaderField)
    End Function

    ''' <summary>
    ''' A captioned text box on its own line of the report footer.
    ''' </summary>
    Protected Function FooterField(ByVal sName As String, ByVal sCaption As String, Optional ByVal sDataField As String = "") As DataDynamics.ActiveReports.TextBox
        FooterField = NewField(Me.ReportFooter, sName, sCaption, Me.ReportFooter.Height, sDataField)
        Me.ReportFooter.Height += 0.2!
    End Function

    ''' <summary>
    ''' Starts a new group whenever the value of sDataField changes; the group header shows the
    ''' given fields of the group's first line, and the group footer its totals and count.
    ''' </summary>
    Protected Sub GroupBy(ByVal sDataField As String, ByVal ParamArray sFieldsAndCaptions() As String)
        _bBound = True
        Me.GroupHeader1.DataField = sDataField
        For i As Integer = 0 To sFieldsAndCaptions.Length - 2 Step 2
            Dim oField As DataDynamics.ActiveReports.TextBox = NewField(Me.GroupHeader1, "txt" & sFieldsAndCaptions(i), sFieldsAndCaptions(i + 1), _nGroupTop, sFieldsAndCaptions(i))
            If sFieldsAndCaptions(i).StartsWith("dte") OrElse sFieldsAndCaptions(i).EndsWith("Date") Then oField.OutputFormat = "d"
            _nGroupTop += 0.2!
        Next
        Me.GroupHeader1.Height = _nGroupTop
        _txtGroupCount = NewTotal(Me.GroupFooter1, "txtGroupCount", "Count")
        If _txtReportCount Is Nothing Then _txtReportCount = NewTotal(Me.ReportFooter, "txtReportCount", "Count")
    End Sub

    ''' <summary>
    ''' A detail column: a text box bound to sDataField, with its caption in the page header's
    ''' caption line. A total column is summed per group and for the report, in its own format.
    ''' </summary>
    Protected Function DetailField(ByVal sDataField As String, ByVal sCaption As String, ByVal nWidth As Single, Optional ByVal sOutputFormat As String = "", Optional ByVal bTotal As Boolean = False) As DataDynamics.ActiveReports.TextBox
        Dim oCaption As DataDynamics.ActiveReports.Label = NewLabel("lbl" & sDataField, sCaption, _nDetailLeft, 0.0!, nWidth)
        Dim oField As DataDynamics.ActiveReports.TextBox = NewTextBox("txt" & sDataField, sDataField, _nDetailLeft, 0.0!, nWidth)
        _bBound = True
        _oCaptions.Add(oCaption)
        Me.PageHeader.Controls.Add(oCaption)
        oField.OutputFormat = sOutputFormat
        Me.Detail.Controls.Add(oField)
        _nDetailLeft += nWidth
        If bTotal Then
            If _txtReportCount Is Nothing Then _txtReportCount = NewTotal(Me.ReportFooter, "txtReportCount", "Count")
            _sTotalFields.Add(sDataField)
            _sTotalFormats.Add(sOutputFormat)
            If Not _txtGroupCount Is Nothing Then _oGroupTotals.Add(NewTotal(Me.GroupFooter1, "txtGroup" & sDataField, sCaption))
            _oReportTotals.Add(NewTotal(Me.ReportFooter, "txtTotal" & sDataField, sCaption))
            ReDim Preserve _nGroupSums(_sTotalFields.Count - 1)
            ReDim Preserve _nReportSums(_sTotalFields.Count - 1)
        End If
        Return oField
    End Function

    ''' <summary>
    ''' A line of text at the end of each group (a signature line).
    ''' </summary>
    Protected Sub SignatureLine(ByVal sText As String)
        Me.GroupFooter1.Height += 0.2!
        Me.GroupFooter1.Controls.Add(NewLabel("lblLine" & Me.GroupFooter1.Controls.Count, sText, 0.0!, Me.GroupFooter1.Height, 7.5!))
        Me.GroupFooter1.Height += 0.2!
    End Sub

    ''' <summary>
    ''' A one-row table of the given columns and values, for reports whose data is one record
    ''' (a letter, a voucher).
    ''' </summary>
    Protected Shared Function OneRow(ByVal sColumns() As String, ByVal oValues() As Object) As DataTable
        Dim dt As New DataTable("Report")
        For i As Integer = 0 To sColumns.Length - 1
            dt.Columns.Add(sColumns(i), If(oValues(i) Is Nothing, GetType(String), oValues(i).GetType))
        Next
        dt.Rows.Add(oValues)
        Return dt
    End Function

    ''' <summary>
    ''' The table behind a DataTable, a DataView, or a DataSet's DataMember (its first table when
    ''' DataMember names none of them); Nothing for any other source.
    ''' </summary>
    Friend Shared Function DataTableOf(ByVal oSource As Object, ByVal sMember As String) As DataTable
        If TypeOf oSource Is DataTable Then Return CType(oSource, DataTable)
        If TypeOf oSource Is DataView Then Return CType(oSource, DataView).Table
        If TypeOf oSource Is DataSet Then
            Dim oDS As DataSet = CType(oSource, DataSet)
            If oDS.Tables.Count = 0 Then Return Nothing
            If Not String.IsNullOrEmpty(sMember) AndAlso oDS.Tables.Contains(sMember) Then Return oDS.Tables(sMember)
            Return oDS.Tables(0)
        End If
        Return Nothing
    End Function

    Private Function NewTotal(ByVal oSection As DataDynamics.ActiveReports.Section, ByVal sName As String, ByVal sCaption As String) As DataDynamics.ActiveReports.TextBox
        NewTotal = NewField(oSection, sName, IIf(sName.EndsWith("Count"), sCaption & ":", "Total " & sCaption & ":"), oSection.Height, "")
        oSection.Height += 0.2!
    End Function

    Private Function NewField(ByVal oSection As DataDynamics.ActiveReports.Section, ByVal sName As String, ByVal sCaption As String, ByVal nTop As Single, ByVal sDataField As String) As DataDynamics.ActiveReports.TextBox
        Dim oField As DataDynamics.ActiveReports.TextBox = NewTextBox(sName, sDataField, 2.0!, nTop, 5.5!)
        If sDataField <> "" Then _bBound = True
        oSection.Controls.Add(NewLabel("lbl" & sName, sCaption, 0.0!, nTop, 2.0!))
        oSection.Controls.Add(oField)
        Return oField
    End Function

    Private Shared Function NewTextBox(ByVal sName As String, ByVal sDataField As String, ByVal nLeft As Single, ByVal nTop As Single, ByVal nWidth As Single) As DataDynamics.ActiveReports.TextBox
        Dim oField As New DataDynamics.ActiveReports.TextBox
        oField.Name = sName
        oField.DataField = sDataField
        oField.Left = nLeft
        oField.Top = nTop
        oField.Width = nWidth
        oField.Height = 0.2!
        Return oField
    End Function

    Private Shared Function NewLabel(ByVal sName As String, ByVal sText As String, ByVal nLeft As Single, ByVal nTop As Single, ByVal nWidth As Single) As DataDynamics.ActiveReports.Label
        Dim oLabel As New DataDynamics.ActiveReports.Label
        oLabel.Name = sName
        oLabel.Text = sText
        oLabel.Left = nLeft
        oLabel.Top = nTop
        oLabel.Width = nWidth
        oLabel.Height = 0.2!
        Return oLabel
    End Function

    Private Sub PlainReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        _nReportCount = 0
        ReDim _nReportSums(_sTotalFields.Count - 1)
    End Sub

    ''' <summary>
    ''' A report that binds none of its own fields gets its columns from the data (once): lists one
    ''' captioned column per data column, labels one line per data column. Then the page header is
    ''' laid out: the agency and criteria lines when set, the header fields, which the derived report
    ''' may add after its columns, and the column captions below them; a report that prints no detail
    ''' lines prints no captions.
    ''' </summary>
    Private Sub PlainReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Dim oTable As DataTable = DataTableOf(Me.DataSource, Me.DataMember)
        Dim nTop As Single = 0.2!

        If Not _bBound AndAlso Not _bColumnsBuilt AndAlso Not oTable Is Nothing AndAlso oTable.Columns.Count > 0 Then
            _bColumnsBuilt = True
            For nCol As Integer = 0 To oTable.Columns.Count - 1
                If _bIsLabels Then
                    Me.Detail.Controls.Add(NewTextBox("txt" & oTable.Columns(nCol).ColumnName, oTable.Columns(nCol).ColumnName, 0.0!, nCol * 0.2!, Me.PrintWidth))
                Else
                    ' An amount (money, read with four decimals) shows two.
                    DetailField(oTable.Columns(nCol).ColumnName, oTable.Columns(nCol).ColumnName, Me.PrintWidth / oTable.Columns.Count, If(oTable.Columns(nCol).DataType Is GetType(Decimal), "#,##0.00", ""))
                End If
            Next
            If _bIsLabels Then Me.Detail.Height = (oTable.Columns.Count + 1) * 0.2!
        End If

        For Each oLabel As DataDynamics.ActiveReports.Label In New DataDynamics.ActiveReports.Label() {Me.lblAgency, Me.lblCriteria}
            oLabel.Top = nTop
            If oLabel.Text <> "" Then nTop += 0.2!
        Next
        For i As Integer = 0 To _oHeaderRows.Count - 1 Step 2
            _oHeaderRows(i).Top = nTop
            _oHeaderRows(i + 1).Top = nTop
            nTop += 0.2!
        Next
        For Each oCaption As DataDynamics.ActiveReports.Label In _oCaptions
            oCaption.Top = nTop
            oCaption.Visible = Me.Detail.Visible
        Next
        Me.PageHeader.Height = nTop + CSng(IIf(_oCaptions.Count > 0, 0.2!, 0.0!))
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        _nGroupCount = 0
        ReDim _nGroupSums(_sTotalFields.Count - 1)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim oValue As Object
        _nGroupCount += 1
        _nReportCount += 1
        For i As Integer = 0 To _sTotalFields.Count - 1
            oValue = Me.Fields(_sTotalFields(i)).Value
            If Not oValue Is Nothing AndAlso Not IsDBNull(oValue) AndAlso IsNumeric(oValue) Then
                _nGroupSums(i) += CDec(oValue)
                _nReportSums(i) += CDec(oValue)
            End If
        Next
    End Sub

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        If _txtGroupCount Is Nothing Then Exit Sub
        _txtGroupCount.Text = CStr(_nGroupCount)
        For i As Integer = 0 To _oGroupTotals.Count - 1
            _oGroupTotals(i).Text = Format(_nGroupSums(i), _sTotalFormats(i))
        Next
    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        If _txtReportCount Is Nothing Then Exit Sub
        _txtReportCount.Text = CStr(_nReportCount)
        For i As Integer = 0 To _oReportTotals.Count - 1
            _oReportTotals(i).Text = Format(_nReportSums(i), _sTotalFormats(i))
        Next
    End Sub

End Class
