''' <summary>
''' The Secondary Benefit Report: BenefitsFrm fills the header fields and binds the rows of
''' getSecondaryBenefit, one line per row.
''' </summary>
Public Class rptSecondaryBenefitReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend Agency As DataDynamics.ActiveReports.TextBox = HeaderField("Agency", "Agency:")
    Friend FundingProgram As DataDynamics.ActiveReports.TextBox = HeaderField("FundingProgram", "Funding Program:")
    Friend ReportDate As DataDynamics.ActiveReports.TextBox = HeaderField("ReportDate", "Report Date:")
    Friend StartDate As DataDynamics.ActiveReports.TextBox = HeaderField("StartDate", "Start Date:")
    Friend EndDate As DataDynamics.ActiveReports.TextBox = HeaderField("EndDate", "End Date:")
    Friend DateDifference As DataDynamics.ActiveReports.TextBox = HeaderField("DateDifference", "Date Difference:")

    Public Sub New()
        MyBase.New("Secondary Benefit Report")
    End Sub

End Class
