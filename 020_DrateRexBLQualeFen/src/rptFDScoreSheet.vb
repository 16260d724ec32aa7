''' <summary>
''' The family development matrix score sheet: for each life area, the threshold and points of up
''' to four assessments side by side (columns 2 to 5, headed by the caller), and the totals of each
''' assessment, which the form puts in the first row (Totals2 to Totals5).
''' </summary>
Public Class rptFDScoreSheet
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend txtAgencyName As DataDynamics.ActiveReports.TextBox
    Friend txtName As DataDynamics.ActiveReports.TextBox
    Friend txtReportDate As DataDynamics.ActiveReports.TextBox
    Friend txtColumn2 As DataDynamics.ActiveReports.TextBox
    Friend txtColumn3 As DataDynamics.ActiveReports.TextBox
    Friend txtColumn4 As DataDynamics.ActiveReports.TextBox
    Friend txtColumn5 As DataDynamics.ActiveReports.TextBox
    Private txtTotals(3) As DataDynamics.ActiveReports.TextBox

    Public Sub New()
        MyBase.New("Family Development Matrix Score Sheet")
        txtAgencyName = HeaderField("txtAgencyName", "Agency")
        txtName = HeaderField("txtName", "Head of Household")
        txtReportDate = HeaderField("txtReportDate", "Report Date")
        txtColumn2 = HeaderField("txtColumn2", "Assessment 1")
        txtColumn3 = HeaderField("txtColumn3", "Assessment 2")
        txtColumn4 = HeaderField("txtColumn4", "Assessment 3")
        txtColumn5 = HeaderField("txtColumn5", "Assessment 4")
        DetailField("MatrixLifeAreaDescription", "Life Area", 1.5!)
        DetailField("ThresholdDescription", "1", 1.1!)
        DetailField("Points", "", 0.4!)
        DetailField("ThresholdDescription3", "2", 1.1!)
        DetailField("Points2", "", 0.4!)
        DetailField("ThresholdDescription4", "3", 1.1!)
        DetailField("Points3", "", 0.4!)
        DetailField("ThresholdDescription5", "4", 1.1!)
        DetailField("Points4", "", 0.4!)
        For i As Integer = 0 To 3
            txtTotals(i) = FooterField("txtTotals" & (i + 2).ToString, "Total Assessment " & (i + 1).ToString)
        Next
    End Sub

    Private Sub rptFDScoreSheet_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Dim dt As DataTable = TryCast(Me.DataSource, DataTable)
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            For i As Integer = 0 To 3
                If dt.Columns.Contains("Totals" & (i + 2).ToString) Then txtTotals(i).Value = dt.Rows(0)("Totals" & (i + 2).ToString)
            Next
        End If
    End Sub

End Class
