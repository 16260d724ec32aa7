' The report classes of the monitoring session and batch claims jobs, each the plain layout of
' ZennoLio's PlainReport under its own title: one line per record of the data the report
' is given, one text box bound to each of its columns.

''' <summary>
''' The applications of a monitoring session (GetMonitorSessionListofApplicationsRpt).
''' </summary>
Public Class rptMonitoringListforAgency
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Monitoring Session - List of Applications")
    End Sub
End Class

''' <summary>
''' The transmittals of a monitoring session (GetMonitorSessionListofTransmittalsRpt).
''' </summary>
Public Class rptMonitoringListofTransmittals
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Monitoring Session - List of Transmittals")
    End Sub
End Class

''' <summary>
''' The claims of a batch of claims (GetBatchClaimsByBatchId).
''' </summary>
Public Class rptBatchClaimsById
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Batch Claims")
    End Sub
End Class

''' <summary>
''' The summary letter of a monitoring session: each HeaderInfo record's values, then below it the
''' overall program lines of the session (relation Header_OverAll) and under each of them its
''' findings (relation OverAll_Findings), as Reports.PrintMonitorSessionSummaryLetterReport relates
''' the three tables.
''' </summary>
Public Class rptMonitoringSummaryLetter
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Private _txtProgram As New DataDynamics.ActiveReports.TextBox

    Public Sub New()
        MyBase.New("Monitoring Session - Summary Letter")
        _txtProgram.Name = "txtProgram"
        _txtProgram.Top = 0.2!
        _txtProgram.Width = 7.5!
        _txtProgram.Height = 0.2!
        _txtProgram.CanGrow = True
        _txtProgram.MultiLine = True
        Me.Sections("Detail").Controls.Add(_txtProgram)
        Me.Sections("Detail").Height = 0.4!
    End Sub

    ''' <summary>
    ''' The lines of the current header record's overall program and findings.
    ''' </summary>
    Private Sub rptMonitoringSummaryLetter_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        Dim oText As New System.Text.StringBuilder
        Dim oData As DataSet = TryCast(Me.DataSource, DataSet)
        If Not oData Is Nothing AndAlso oData.Relations.Contains("Header_OverAll") Then
            For Each drHeader As DataRow In oData.Tables("HeaderInfo").Select("SessionKey = " & CInt(Me.Fields("SessionKey").Value))
                For Each drProgram As DataRow In drHeader.GetChildRows("Header_OverAll")
                    oText.AppendLine(RowText(drProgram))
                    If oData.Relations.Contains("OverAll_Findings") Then
                        For Each drFinding As DataRow In drProgram.GetChildRows("OverAll_Findings")
                            oText.AppendLine("    " & RowText(drFinding))
                        Next
                    End If
                Next
            Next
        End If
        _txtProgram.Text = oText.ToString.TrimEnd
    End Sub

    ''' <summary>
    ''' The values of a row's columns other than its keys.
    ''' </summary>
    Private Shared Function RowText(ByVal oRow As DataRow) As String
        Dim sValues As New List(Of String)
        For Each oColumn As DataColumn In oRow.Table.Columns
            If Not oColumn.ColumnName.EndsWith("Key") AndAlso Not IsDBNull(oRow(oColumn)) Then sValues.Add(CStr(oRow(oColumn)))
        Next
        Return String.Join("  ", sValues.ToArray)
    End Function

End Class
