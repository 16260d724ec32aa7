Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Reports
''' <summary>
'''     this class will expect a report object, dataset object, export type [see enum ExportReportType]
'''     and a file object (file path and name).
'''     We will populate the report and dataset and export the report to the location specified 
'''     by the file object.
''' </summary>

Friend Class ReportDisplay

#Region "Export Report"
    'Exports report to disk. Once disk objects are dropped use this to 
    'to pring to pdf/crystal format/excel/html/doc/rtf
    Sub ExportReport(ByRef objReport As ReportDocument, ByRef objDataSet As DataSet, ByVal objExportType As ExportReportType, ByVal objExportFile As String)

        ' The data source is set before the export options so the export renders this dataset.
        Try
            'populate report with dataset
            objReport.SetDataSource(objDataSet)

            Dim objDiskFileDestination As New DiskFileDestinationOptions

            ''Set export type to disk
            objReport.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            ' Format comes from GetReportType; values it does not list export as NoFormat.
            objReport.ExportOptions.ExportFormatType = GetReportType(objExportType)
            ' The path is used exactly as given; no extension is added, so build it with
            ' GetReportTypeExtension.
            objDiskFileDestination.DiskFileName = objExportFile
            objReport.ExportOptions.DestinationOptions = objDiskFileDestination
            objReport.Export()
        Catch exReporting As Exception
            Throw exReporting
        End Try

    End Sub

    'Exports report with a subreport to disk. Once disk objects are dropped use this to 
    'to pring to pdf/crystal format/excel/html/doc/rtf
    Sub ExportReportWSub(ByRef objReport As ReportDocument, ByRef objDataSet As Object, ByVal strSubReportName As String, ByVal objSubDataset As Object, ByVal objExportType As ExportReportType, ByVal objExportFile As String)

        Dim objSubReport As ReportDocument = Nothing
        Dim objDiskFileDestination As DiskFileDestinationOptions

        Try
            ' strSubReportName must name a subreport inside objReport.
            objSubReport = objReport.OpenSubreport(strSubReportName)
            ' Only the subreport's first table is bound to objSubDataset.
            objSubReport.Database.Tables(0).SetDataSource(objSubDataset)

            'populate report with dataset
            objReport.Database.Tables(0).SetDataSource(objDataSet)

            objDiskFileDestination = New DiskFileDestinationOptions

            ''Set export type to disk
            objReport.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            ' Same export settings as ExportReport; the subreport exports as part of the main
            ' report.
            objReport.ExportOptions.ExportFormatType = GetReportType(objExportType)
            objDiskFileDestination.DiskFileName = objExportFile
            objReport.ExportOptions.DestinationOptions = objDiskFileDestination
            objReport.Export()

        Catch exReporting As Exception
            Throw exReporting
        Finally
            If objSubReport IsNot Nothing Then objSubReport.Close()
        End Try

    End Sub

    'Returns ExportFormatType by passed in report enum
    ' ** used to determine report output
    Private Function GetReportType(ByRef x As ExportReportType) As ExportFormatType
        ' Maps our enum to Crystal's format; MSWord becomes WordForWindows and PDF becomes
        ' PortableDocFormat.
        Select Case x
            Case ExportReportType.CrystalReport
                Return ExportFormatType.CrystalReport
            Case ExportReportType.Excel
                Return ExportFormatType.Excel
            Case ExportReportType.HTML32
                Return ExportFormatType.HTML32
            Case ExportReportType.HTML40
                Return ExportFormatType.HTML40
            Case ExportReportType.MSWord
                Return ExportFormatType.WordForWindows
            Case ExportReportType.NoFormat
                Return ExportFormatType.NoFormat
            Case ExportReportType.PDF
                Return ExportFormatType.PortableDocFormat
            Case ExportReportType.RichText
                Return ExportFormatType.RichText
            ' ExportReportType is a Short, so a cast value outside the listed members lands here.
            Case Else
                Return ExportFormatType.NoFormat
        End Select
    End Function

    'returns the report extension based on passed in report type
    Public Function GetReportTypeExtension(ByRef x As ExportReportType) As String
        ' Returns the extension with its leading dot, for example ".pdf". HTML32 and HTML40 both
        ' give ".html", and NoFormat or an unknown value gives an empty string, so the file name
        ' gets no extension.
        Select Case x
            Case ExportReportType.CrystalReport
                Return ".rpt"
            Case ExportReportType.Excel
                Return ".xls"
            Case ExportReportType.HTML32
                Return ".html"
            Case ExportReportType.HTML40
                Return ".html"
            Case ExportReportType.MSWord
                Return ".doc"
            Case ExportReportType.NoFormat
                Return ""
            Case ExportReportType.PDF
                Return ".pdf"
            Case ExportReportType.RichText
                Return ".rtf"

            Case Else
                Return ""
        End Select
    End Function

#End Region 'Export Report

End Class

End Namespace
