' Shows a local report in a viewer form, built from a report definition, a DataSet and optional
' parameters. ShowReport wraps a definition string in a StringReader and substitutes an empty
' parameter list when none is given. It then builds the form through the private constructor,
' which loads the definition, binds the data tables and sets the parameters; the Load event then
' renders the report. In dialog mode the call blocks until the form closes and then disposes it;
' otherwise the form is shown non-modally.
Imports System.Collections.Generic
Imports Microsoft.Reporting.WinForms
Imports System.IO
Namespace SSRS
Public Class ReportViewer
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
    ''' <summary>
    ''' Private, so forms come only from ShowReport, which ensures ReportParameters is never Nothing
    ''' here.
    ''' </summary>
    Private Sub New(ByVal ReportTitle As String, ByVal ReportData As DataSet, ByVal ReportParameters As List(Of ReportParameter), ByVal sr As TextReader)
        Me.InitializeComponent()
        ' A blank or whitespace-only title keeps the designer's caption.
        If (ReportTitle.Trim <> "") Then
            Me.Text = ReportTitle
        End If

        'Load report defn from xml string
        rptView.LocalReport.LoadReportDefinition(sr)

        'Bind the report to the data
        Dim DataSourceNames As IList(Of String) = rptView.LocalReport.GetDataSourceNames
        ' Each data source name declared in the definition is looked up as a table name in
        ' ReportData, so the DataSet's table names must match those names.
        For Each strSourceName As String In DataSourceNames
            rptView.LocalReport.DataSources.Add(New ReportDataSource(strSourceName, ReportData.Tables(strSourceName)))
        Next

        'Setup the report params 
        For Each p As ReportParameter In ReportParameters
            rptView.LocalReport.SetParameters(ReportParameters)
        Next

    End Sub

    ''' <summary>
    ''' Rendering waits for Load, by which time the constructor has bound all data and parameters.
    ''' </summary>
    Private Sub ReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.rptView.RefreshReport()
    End Sub

    Public Shared Sub ShowReport(ByVal ReportTitle As String, ByVal ReportDefinition As String, ByVal ReportData As DataSet, Optional ByVal ReportParameters As List(Of ReportParameter) = Nothing, Optional ByVal ShowDialog As Boolean = False)
        ' The reader can be disposed as soon as the call returns, even for a non-modal form,
        ' because the constructor has already read the definition from it.
        Using sr As StringReader = New StringReader(ReportDefinition)
            ShowReport(ReportTitle, sr, ReportData, ReportParameters, ShowDialog)
        End Using
    End Sub


    Public Shared Sub ShowReport(ByVal ReportTitle As String, ByVal ReportReader As TextReader, ByVal ReportData As DataSet, Optional ByVal ReportParameters As List(Of ReportParameter) = Nothing, Optional ByVal ShowDialog As Boolean = False)
        If ReportParameters Is Nothing Then
            ReportParameters = New List(Of ReportParameter)
        End If

        If ShowDialog Then
            Using oReportViewer As ReportViewer = New ReportViewer(ReportTitle, ReportData, ReportParameters, ReportReader)
                oReportViewer.ShowDialog()
            End Using
        Else
            Dim oReportViewer As New ReportViewer(ReportTitle, ReportData, ReportParameters, ReportReader)
            oReportViewer.Show()
        End If
    End Sub
End Class
End Namespace
