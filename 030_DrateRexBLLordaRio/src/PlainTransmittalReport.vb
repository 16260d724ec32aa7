''' <summary>
''' The plain layout of the transmittal, moratorium, remittance and payment reports: a page header
''' with the title, captioned header fields and one caption per detail column; a group header per
''' value of one column (a transmittal, a batch, a vendor) with that group's fields; a detail line
''' with one text box per column, bound by DataField to a column of the data the report is given;
''' and, where the report has groups or totals, the totals of the amount columns with the count of
''' lines, per group and for the report.
''' </summary>
Public Class PlainTransmittalReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter
    Friend lblTitle As DataDynamics.ActiveReports.Label
    Private _nHeaderTop As Single = 0.2!
    Private _nGroupTop As Single = 0.0!
    Private _nDetailLeft As Single = 0.0!
    Private _oCaptions As New List(Of DataDynamics.ActiveReports.Label)
    Private _sTotalFields As New List(Of String)
    Private _oGroupTotals As New List(Of DataDynamics.ActiveReports.TextBox)
    Private _oReportTotals As New List(Of DataDynamics.ActiveReports.TextBox)
    Private _nGroupSums() As Decimal = New Decimal() {}
    Private _nReportSums() As Decimal = New Decimal() {}
    Private _nGroupCount As Integer
    Private _nReportCount As Integer
    Private _txtGroupCount As DataDynamics.ActiveReports.TextBox
    Private _txtReportCount As DataDynamics.ActiveReports.TextBox

    Public Sub New(ByVal sTitle As String)
        MyBase.New()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.ReportFooter = New DataDynamics.ActiveReports.ReportFooter
        Me.lblTitle = NewLabel("lblTitle", sTitle, 0.0!, 0.0!, 7.5!)
        Me.PageHeader.Controls.Add(Me.lblTitle)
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

    ''' <summary>
    ''' A captioned text box on its own line of the page header; the caller fills in its text.
    ''' </summary>
    Protected Function HeaderField(ByVal sName As String, ByVal sCaption As String) As DataDynamics.ActiveReports.TextBox
        HeaderField = NewField(Me.PageHeader, sName, sCaption, _nHeaderTop, "")
        _nHeaderTop += 0.2!
    End Function

    ''' <summary>
    ''' Starts a new group whenever the value of sDataField changes; the group header shows the
    ''' given fields of the group's first line, and the group footer its totals and count.
    ''' </summary>
    Protected Sub GroupBy(ByVal sDataField As String, ByVal ParamArray sFieldsAndCaptions() As String)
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
    ''' caption line. A total column is summed per group and for the report.
    ''' </summary>
    Protected Function DetailField(ByVal sDataField As String, ByVal sCaption As String, ByVal nWidth As Single, Optional ByVal sOutputFormat As String = "", Optional ByVal bTotal As Boolean = False) As DataDynamics.ActiveReports.TextBox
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
        If bTotal Then
            If _txtReportCount Is Nothing Then _txtReportCount = NewTotal(Me.ReportFooter, "txtReportCount", "Count")
            _sTotalFields.Add(sDataField)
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

    Private Function NewTotal(ByVal oSection As DataDynamics.ActiveReports.Section, ByVal sName As String, ByVal sCaption As String) As DataDynamics.ActiveReports.TextBox
        NewTotal = NewField(oSection, sName, IIf(sName.EndsWith("Count"), sCaption & ":", "Total " & sCaption & ":"), oSection.Height, "")
        oSection.Height += 0.2!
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
    ''' The column captions go below the header fields; a report that prints no detail lines
    ''' prints no captions.
    ''' </summary>
    Private Sub PlainTransmittalReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        For Each oCaption As DataDynamics.ActiveReports.Label In _oCaptions
            oCaption.Top = _nHeaderTop
            oCaption.Visible = Me.Detail.Visible
        Next
        Me.PageHeader.Height = _nHeaderTop + 0.2!
        _nReportCount = 0
        ReDim _nReportSums(_sTotalFields.Count - 1)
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
            _oGroupTotals(i).Text = Format(_nGroupSums(i), "c")
        Next
    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        If _txtReportCount Is Nothing Then Exit Sub
        _txtReportCount.Text = CStr(_nReportCount)
        For i As Integer = 0 To _oReportTotals.Count - 1
            _oReportTotals(i).Text = Format(_nReportSums(i), "c")
        Next
    End Sub

End Class
