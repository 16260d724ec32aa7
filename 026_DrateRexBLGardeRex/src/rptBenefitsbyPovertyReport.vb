''' <summary>
''' The Benefits by Poverty Report: BenefitsFrm fills the header fields and binds the rows of
''' getBenefitsByPoverty, one line per row.
''' </summary>
Public Class rptBenefitsbyPovertyReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend Agency As DataDynamics.ActiveReports.TextBox = HeaderField("Agency", "Agency:")
    Friend FundingProgram As DataDynamics.ActiveReports.TextBox = HeaderField("FundingProgram", "Funding Program:")
    Friend ReportDate As DataDynamics.ActiveReports.TextBox = HeaderField("ReportDate", "Report Date:")
    Friend StartDate As DataDynamics.ActiveReports.TextBox = HeaderField("StartDate", "Start Date:")
    Friend EndDate As DataDynamics.ActiveReports.TextBox = HeaderField("EndDate", "End Date:")

    Public Sub New()
        MyBase.New("Benefits by Poverty Report")
    End Sub

End Class
