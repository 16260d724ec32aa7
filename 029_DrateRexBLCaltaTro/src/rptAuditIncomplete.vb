''' <summary>
''' The applications pulled for audit and not yet completed, by head of household: the agency's
''' (bState False) or the state's pulls, each with its key, county, application date, the date it
''' was pulled, the auditor and the findings so far. AuditingFrm hands in the rows it selected.
''' </summary>
Public Class rptAuditIncomplete
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal dtApplications As DataTable, ByVal bState As Boolean)
        MyBase.New("Incomplete Application Audits - " & IIf(bState, "State", "Agency"))
        Dim sSide As String = IIf(bState, "State", "Agency")
        DetailField("HOHName", "Head of Household", 2.0!)
        DetailField("ApplicationKey", "Application", 0.9!)
        DetailField("CountyName", "County", 1.1!)
        DetailField("dteApplication", "Applied", 0.8!, "d")
        DetailField("Date" & sSide & "Pulled", "Pulled", 0.8!, "d")
        DetailField(sSide & "User", "Auditor", 1.2!)
        DetailField(sSide & "FindingsCount", "Findings", 0.7!)
        Me.DataSource = dtApplications
    End Sub

End Class
