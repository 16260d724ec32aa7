''' <summary>
''' The plain layout of the list and label reports: a page header with the report's title, the
''' agency, a criteria line and one caption per column, and a detail line with one text box bound
''' to each column of the data the report is given. The columns are read from DataSource (a
''' DataTable, a DataView, or a DataSet with DataMember) when the report runs, so the report lists
''' whatever columns the web method returns.
''' </summary>
Public Class PlainReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Friend WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Friend WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend lblTitle As DataDynamics.ActiveReports.Label
    Friend lblAgency As DataDynamics.ActiveReports.Label
    Friend lblCriteria As DataDynamics.ActiveReports.Label
    Private _bIsLabels As Boolean
    Private _nHeaderTop As Single = 0.6!
    Private _bColumnsBuilt As Boolean

    ''' <summary>
    ''' Labels print no column captions, only the values of each record.
    ''' </summary>
    Public Sub New(ByVal sTitle As String, Optional ByVal bIsLabels As Boolean = False)
        MyBase.New()
        _bIsLabels = bIsLabels
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblTitle = NewLabel("lblTitle", sTitle, 0.0!)
        Me.lblAgency = NewLabel("lblAgency", "", 0.2!)
        Me.lblCriteria = NewLabel("lblCriteria", "", 0.4!)
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblAgency, Me.lblCriteria})
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Height = 0.8!
        Me.Detail.Name = "Detail"
        Me.Detail.Height = 0.2!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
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
    ''' Adds a captioned text box to the page header, one per line below the criteria line, for
    ''' the values a caller fills in before Run (agency, funding program, dates ...).
    ''' </summary>
    Protected Function HeaderField(ByVal sName As String, ByVal sCaption As String) As DataDynamics.ActiveReports.TextBox
        Dim oCaption As DataDynamics.ActiveReports.Label = NewLabel("lbl" & sName, sCaption, _nHeaderTop)
        Dim oField As New DataDynamics.ActiveReports.TextBox
        oCaption.Width = 1.5!
        oField.Name = sName
        oField.Left = 1.5!
        oField.Top = _nHeaderTop
        oField.Width = 6.0!
        oField.Height = 0.2!
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {oCaption, oField})
        _nHeaderTop += 0.2!
        Me.PageHeader.Height = _nHeaderTop + 0.2!
        Return oField
    End Function

    ''' <summary>
    ''' Builds the captions and the bound detail fields once, from the columns of the data.
    ''' </summary>
    Private Sub PlainReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Dim oTable As DataTable = DataTableOf(Me.DataSource, Me.DataMember)
        Dim nCol As Integer
        Dim nWidth As Single
        Dim oColumn As DataColumn

        If _bColumnsBuilt OrElse oTable Is Nothing OrElse oTable.Columns.Count = 0 Then Exit Sub
        _bColumnsBuilt = True
        nWidth = Me.PrintWidth / oTable.Columns.Count

        For nCol = 0 To oTable.Columns.Count - 1
            oColumn = oTable.Columns(nCol)
            If Not _bIsLabels Then
                Dim oCaption As DataDynamics.ActiveReports.Label = NewLabel("lbl" & oColumn.ColumnName, oColumn.ColumnName, _nHeaderTop)
                oCaption.Left = nCol * nWidth
                oCaption.Width = nWidth
                Me.PageHeader.Controls.Add(oCaption)
            End If
            Dim oField As New DataDynamics.ActiveReports.TextBox
            oField.Name = "txt" & oColumn.ColumnName
            oField.DataField = oColumn.ColumnName
            ' Labels print one value a line; lists print one record a line.
            If _bIsLabels Then
                oField.Top = nCol * 0.2!
                oField.Width = Me.PrintWidth
            Else
                oField.Left = nCol * nWidth
                oField.Width = nWidth
            End If
            oField.Height = 0.2!
            Me.Detail.Controls.Add(oField)
        Next

        If _bIsLabels Then
            Me.Detail.Height = (oTable.Columns.Count + 1) * 0.2!
        Else
            Me.PageHeader.Height = _nHeaderTop + 0.2!
        End If
    End Sub

    Private Function NewLabel(ByVal sName As String, ByVal sText As String, ByVal nTop As Single) As DataDynamics.ActiveReports.Label
        Dim oLabel As New DataDynamics.ActiveReports.Label
        oLabel.Name = sName
        oLabel.Text = sText
        oLabel.Top = nTop
        oLabel.Left = 0.0!
        oLabel.Width = 7.5!
        oLabel.Height = 0.2!
        Return oLabel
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

End Class
