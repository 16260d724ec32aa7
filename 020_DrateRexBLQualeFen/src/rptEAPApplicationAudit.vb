''' <summary>
''' The audit of an application: the client and the auditors from the AuditReportHeader row, then
''' each audit question with its number and the agency's answer and comment. State users (bState)
''' also get the state's answer and comment.
''' </summary>
Public Class rptEAPApplicationAudit
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal dsAudit As AuditDS, ByVal bState As Boolean)
        MyBase.New("Application Audit")
        If dsAudit.AuditReportHeader.Rows.Count > 0 Then
            Dim drHeader As DataRow = dsAudit.AuditReportHeader.Rows(dsAudit.AuditReportHeader.Rows.Count - 1)
            HeaderField("txtClientName", "Client").Text = drHeader("ClientName") & ""
            HeaderField("txtAgencyAuditor", "Agency Auditor").Text = drHeader("AgencyAuditor") & ""
            HeaderField("txtStateAuditor", "State Auditor").Text = drHeader("StateAuditor") & ""
        End If
        DetailField("QuestionNumber", "", 0.4!)
        DetailField("QuestionText", "Question", 3.1!)
        DetailField("AgencyAnswer", "Agency", 1.0!)
        DetailField("AgencyComment", "Agency Comment", 1.0!)
        If bState Then
            DetailField("StateAnswer", "State", 1.0!)
            DetailField("StateComment", "State Comment", 1.0!)
        End If
        Me.DataSource = dsAudit
        Me.DataMember = "Questions"
    End Sub

End Class
