''' <summary>
''' A family development action plan: the plan's date, head of household, agency, life area and
''' beginning and goal thresholds (filled in by the caller), then one line per goal of the goals
''' table handed in as DataSource. The notes (gridTable) print in rptFDActionPlanSubReport.
''' </summary>
Public Class rptFDActionPlan
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend txtActionPlanDate As DataDynamics.ActiveReports.TextBox
    Friend txtHOH As DataDynamics.ActiveReports.TextBox
    Friend txtAgencyName As DataDynamics.ActiveReports.TextBox
    Friend txtReportDate As DataDynamics.ActiveReports.TextBox
    Friend txtLifeArea As DataDynamics.ActiveReports.TextBox
    Friend txtBegThreshold As DataDynamics.ActiveReports.TextBox
    Friend txtGoalThreshold As DataDynamics.ActiveReports.TextBox
    Private _gridTable As DataTable

    Public Sub New()
        MyBase.New("Family Development Action Plan")
        txtActionPlanDate = HeaderField("txtActionPlanDate", "Action Plan Date")
        txtHOH = HeaderField("txtHOH", "Head of Household")
        txtAgencyName = HeaderField("txtAgencyName", "Agency")
        txtReportDate = HeaderField("txtReportDate", "Report Date")
        txtLifeArea = HeaderField("txtLifeArea", "Life Area")
        txtBegThreshold = HeaderField("txtBegThreshold", "Beginning Threshold")
        txtGoalThreshold = HeaderField("txtGoalThreshold", "Goal Threshold")
        DetailField("GoalLetter", "Goal", 0.5!)
        DetailField("GoalNarrative", "Narrative", 3.5!)
        DetailField("GoalDuration", "Duration", 1.1!)
        DetailField("TargetDate", "Target Date", 1.2!, "d")
        DetailField("CompletedDate", "Completed", 1.2!, "d")
    End Sub

    ''' <summary>
    ''' The plan's notes, kept with the plan.
    ''' </summary>
    Public Property gridTable() As DataTable
        Get
            Return _gridTable
        End Get
        Set(ByVal Value As DataTable)
            _gridTable = Value
        End Set
    End Property

End Class
