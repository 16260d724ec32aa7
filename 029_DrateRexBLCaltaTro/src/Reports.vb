' Builds and displays monitoring-session and batch-claim reports. Each public method sets a status
' message through oUser, gets data from RIAAWServiceProxy, binds it to a report object, runs the
' report and shows its document through ReportViewer. The status message is cleared in Finally.
' Monitoring data arrives as compressed bytes and is decompressed first, while batch claims arrive
' as a DataTable. PrintBatchClaimsByIdReport can pass that same table on to PrintBatchClaimLabels.
Imports Normetra.Utils
Imports DrateRex.BL.Security
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.CymeNia

Public Class Reports

    Inherits Base

#Region " Public Methods "

    ''' <summary>
    ''' Shows two reports for one session, applications first and then transmittals. The transmittal
    ''' data is requested only after the first ViewReport call returns, and any exception before
    ''' that point skips the second report.
    ''' </summary>
    Public Sub PrintMonitorSessionApplicationListReport(ByRef oParent As System.Windows.Forms.Form,
                                                        ByVal nSessionKey As Integer)
        Dim contents() As Byte
        Dim ds As New DataTable
        Dim rptMonitoringApplicationList As New rptMonitoringListforAgency
        Dim rptMonitoringTransmittalList As New rptMonitoringListofTransmittals
        Try
            oUser.ChangeAppStatus(Me, "Generating Monitoring Session Application List Report")
            contents = RIAAWServiceProxy.GetMonitorSessionListofApplicationsRpt(nSessionKey)
            ds = Compression.DecompressDataTable(contents, "")
            rptMonitoringApplicationList.DataSource = ds
            rptMonitoringApplicationList.Run()

            ReportViewer.ViewReport(oParent, rptMonitoringApplicationList.Document)

            oUser.ChangeAppStatus(Me, "Generating Monitoring Session Transmittal List Report")
            contents = RIAAWServiceProxy.GetMonitorSessionListofTransmittalsRpt(nSessionKey)
            ds = Compression.DecompressDataTable(contents, "")
            rptMonitoringTransmittalList.DataSource = ds
            rptMonitoringTransmittalList.Run()

            ReportViewer.ViewReport(oParent, rptMonitoringTransmittalList.Document)

        Catch ae As Exception
            Throw ae
        Finally
            ' Runs whether generation succeeds or fails, so the status message never stays on
            ' screen after the method exits.
            oUser.ChangeAppStatus(Me, "")
        End Try

    End Sub

    Public Sub PrintMonitorSessionSummaryLetterReport(ByRef oParent As System.Windows.Forms.Form, ByVal nSessionKey As Integer)
        Dim contents() As Byte
        Dim ds As New DataTable
        Dim rptMonitoringSummaryLetter As rptMonitoringSummaryLetter
        Dim ds1 As DataSet
        Try
            oUser.ChangeAppStatus(Me, "Generating Monitoring Session Summary Letter Report")
            contents = RIAAWServiceProxy.GetMonitorSessionSummaryLetterRpt(nSessionKey)

            rptMonitoringSummaryLetter = New rptMonitoringSummaryLetter

            ' The decompressed set must hold at least three tables in the order header, overall
            ' program, findings. Renaming them by position supplies the names that the relations
            ' and DataMember below look up.
            ds1 = Compression.DecompressDataSet(contents)

            ds1.Tables(0).TableName = "HeaderInfo"
            ds1.Tables(1).TableName = "OverAllProgram"
            ds1.Tables(2).TableName = "Findings"

            'create the relation between the Header Info and OverAllProgram
            ds1.Relations.Add("Header_OverAll", ds1.Tables.Item("HeaderInfo").Columns.Item("SessionKey"), ds1.Tables.Item("OverAllProgram").Columns.Item("SessionKey"))
            ' Relations.Add creates constraints by default. SessionKey values must therefore be
            ' unique in HeaderInfo and CategoryKey values unique in OverAllProgram, and every
            ' child key must exist in its parent, or the call throws.
            ds1.Relations.Add("OverAll_Findings", ds1.Tables.Item("OverAllProgram").Columns.Item("CategoryKey"), ds1.Tables.Item("Findings").Columns.Item("CategoryKey"))

            rptMonitoringSummaryLetter.DataSource = ds1
            ' The report walks the header rows and reaches program and findings rows through the
            ' two relations.
            rptMonitoringSummaryLetter.DataMember = "HeaderInfo"
            rptMonitoringSummaryLetter.Run()

            ReportViewer.ViewReport(oParent, rptMonitoringSummaryLetter.Document)

        Catch ae As Exception
            Throw ae
        Finally
            oUser.ChangeAppStatus(Me, "")
        End Try

    End Sub

    Public Sub PrintBatchClaimsByIdReport(ByRef oParent As System.Windows.Forms.Form, ByVal BatchId As String, ByVal bPrintLabels As Boolean, ByVal bOrderByZip As Boolean)

        Dim ds As New DataTable
        Dim rptBatchClaims As New rptBatchClaimsById
        Try
            oUser.ChangeAppStatus(Me, "Generating Batch Claims By BatchId Report")

            ds = RIAAWServiceProxy.GetBatchClaimsByBatchId(BatchId)

            rptBatchClaims.DataSource = ds
            rptBatchClaims.Run()

            ReportViewer.ViewReport(oParent, rptBatchClaims.Document)

            ' Labels are built from the table already fetched, so no second service call is made.
            If bPrintLabels Then
                PrintBatchClaimLabels(oParent, ds, bOrderByZip)
            End If

        Catch ae As Exception
            Throw ae
        Finally
            oUser.ChangeAppStatus(Me, "")
        End Try

    End Sub

    Public Sub PrintBatchClaimLabels(ByRef oParent As System.Windows.Forms.Form, ByVal BatchClaimsDT As System.Data.DataTable, ByVal bOrderByZipCode As Boolean)
        Dim rptAllClientsLabels1 As New RIAAReportLogic.rptAllClientsLabels
        Try
            oUser.ChangeAppStatus(Me, "Generating All Clients Labels")
            ' Sorting the view changes only the order the report reads rows in. The underlying
            ' table is left as it is.
            Dim ClientLabelDV As New DataView(BatchClaimsDT)

            If bOrderByZipCode Then
                ClientLabelDV.Sort = "ZipCode"
            End If

            ' An empty batch raises an error instead of showing a blank label report. When called
            ' from PrintBatchClaimsByIdReport, the claims report has already been shown before
            ' this error propagates.
            If ClientLabelDV.Count > 0 Then
                rptAllClientsLabels1.DataSource = ClientLabelDV
                rptAllClientsLabels1.Run()

                ZennoLio.ReportViewer.ViewReport(oParent, rptAllClientsLabels1.Document)

            Else
                Throw New Exception("There are no labels for selected criteria")
            End If

        Catch ae As Exception
            Throw ae
        Finally
            oUser.ChangeAppStatus(Me, "")
        End Try

    End Sub

#End Region

End Class
