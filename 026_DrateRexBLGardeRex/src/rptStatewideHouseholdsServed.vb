''' <summary>
''' The Statewide Households Served report: StatewideHousholdServed fills the header fields,
''' binds the first table of getStatewideHouseholdReport, one line per row, and hands over the
''' whole DataSet in oMyData.
''' </summary>
Public Class rptStatewideHouseholdsServed
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public oMyData As DataSet
    Friend ReportDate As DataDynamics.ActiveReports.TextBox = HeaderField("ReportDate", "Report Date:")
    Friend ProgramYear As DataDynamics.ActiveReports.TextBox = HeaderField("ProgramYear", "Program Year:")
    Friend txtStartDate As DataDynamics.ActiveReports.TextBox = HeaderField("txtStartDate", "Start Date:")
    Friend txtEndDate As DataDynamics.ActiveReports.TextBox = HeaderField("txtEndDate", "End Date:")

    Public Sub New()
        MyBase.New("Statewide Households Served")
    End Sub

End Class
