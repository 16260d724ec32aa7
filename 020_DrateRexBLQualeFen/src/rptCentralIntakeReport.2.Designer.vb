Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
