''' <summary>
''' The plain layout of the application's reports that have no designed layout of their own: a page
''' header with the title, captioned header fields and one caption per detail column; a detail line
''' with one text box per column, bound by DataField to a column of the data the report is given;
''' and a report footer with captioned fields (totals).
''' </summary>
Public Class PlainAppReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter
    Friend lblTitle As DataDynamics.ActiveReports.Label
    Private _nHeaderTop As Single = 0.3!
    Private _nFooterTop As Single = 0.0!
    Private _nDetailLeft As Single = 0.0!
    Private _oCaptions As New List(Of DataDynamics.ActiveReports.Label)

    Public Sub New(ByVal sTitle As String)
        MyBase.New()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ReportFooter = New DataDynamics.ActiveReports.ReportFooter
        Me.lblTitle = NewLabel("lblTitle", sTitle, 0.0!, 0.0!, 7.5!)
        Me.PageHeader.Controls.Add(Me.lblTitle)
        Me.PageHeader.Name = "PageHeader"
        Me.Detail.Name = "Detail"
        Me.Detail.Height = 0.2!
        Me.ReportFooter.Name = "ReportFooter"
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
    End Sub

    ''' <summary>
    ''' A captioned text box on its own line of the page header. It is bound to sDataField when one
    ''' is given; otherwise the caller fills in its text before Run.
    ''' </summary>
    Protected Function HeaderField(ByVal sName As String, ByVal sCaption As String, Optional ByVal sDataField As String = "") As DataDynamics.ActiveReports.TextBox
        HeaderField = NewField(Me.PageHeader, sName, sCaption, _nHeaderTop, sDataField)
        _nHeaderTop += 0.2!
    End Function

    ''' <summary>
    ''' A captioned text box on its own line of the report footer.
    ''' </summary>
    Protected Function FooterField(ByVal sName As String, ByVal sCaption As String, Optional ByVal sDataField As String = "") As DataDynamics.ActiveReports.TextBox
        FooterField = NewField(Me.ReportFooter, sName, sCaption, _nFooterTop, sDataField)
        _nFooterTop += 0.2!
    End Function

    ''' <summary>
    ''' A detail column: a text box bound to sDataField, with its caption in the page header's
    ''' caption line.
    ''' </summary>
    Protected Function DetailField(ByVal sDataField As String, ByVal sCaption As String, ByVal nWidth As Single, Optional ByVal sOutputFormat As String = "") As DataDynamics.ActiveReports.TextBox
        Dim oCaption As DataDynamics.ActiveReports.Label = NewLabel("lbl" & sDataField, sCaption, _nDetailLeft, 0.0!, nWidth)
        Dim oField As New DataDynamics.ActiveReports.TextBox
        _oCaptions.Add(oCaption)
        Me.PageHeader.Controls.Add(oCaption)
        oField.Name = "txt" & sDataField
        oField.DataField = sDataField
        oField.OutputFormat = sOutputFormat
        oField.Left = _nDetailLeft
        oField.Width = nWidth
        oField.Height = 0.2!
        Me.Detail.Controls.Add(oField)
        _nDetailLeft += nWidth
        Return oField
    End Function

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

    Private Function NewField(ByVal oSection As DataDynamics.ActiveReports.Section, ByVal sName As String, ByVal sCaption As String, ByVal nTop As Single, ByVal sDataField As String) As DataDynamics.ActiveReports.TextBox
        Dim oField As New DataDynamics.ActiveReports.TextBox
        oSection.Controls.Add(NewLabel("lbl" & sName, sCaption, 0.0!, nTop, 2.0!))
        oField.Name = sName
        oField.DataField = sDataField
        oField.Left = 2.0!
        oField.Top = nTop
        oField.Width = 5.5!
        oField.Height = 0.2!
        oSection.Controls.Add(oField)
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

    ''' <summary>
    ''' The column captions go below the header fields, which the derived report may add after its
    ''' columns.
    ''' </summary>
    Private Sub PlainAppReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        For Each oCaption As DataDynamics.ActiveReports.Label In _oCaptions
            oCaption.Top = _nHeaderTop
        Next
        Me.PageHeader.Height = _nHeaderTop + CSng(IIf(_oCaptions.Count > 0, 0.2!, 0.0!))
        Me.ReportFooter.Height = _nFooterTop
    End Sub

End Class
