''' <summary>
''' The EAP Exception Report: ExceptionReportFrm fills the header fields and binds the rows of
''' getMissingClaimByType, one line per row.
''' </summary>
Public Class rptExceptionsReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend Agency As DataDynamics.ActiveReports.TextBox = HeaderField("Agency", "Agency:")
    Friend FundingProgram As DataDynamics.ActiveReports.TextBox = HeaderField("FundingProgram", "Funding Program:")
    Friend MissingProgram As DataDynamics.ActiveReports.TextBox = HeaderField("MissingProgram", "Missing Program:")
    Friend ReportDate As DataDynamics.ActiveReports.TextBox = HeaderField("ReportDate", "Report Date:")
    Friend ProgramYear As DataDynamics.ActiveReports.TextBox = HeaderField("ProgramYear", "Program Year:")

    Public Sub New()
        MyBase.New("EAP Exception Report")
    End Sub

End Class
