''' <summary>
''' A family development matrix assessment: its date, head of household, agency and report date
''' (filled in by the caller), then one line per life area of the assessment table handed in as
''' DataSource (group, life area, threshold, points, note).
''' </summary>
Public Class rptFamDevMatrix
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend txtAssessmentDate As DataDynamics.ActiveReports.TextBox
    Friend txtHOH As DataDynamics.ActiveReports.TextBox
    Friend txtAgencyName As DataDynamics.ActiveReports.TextBox
    Friend txtReportDate As DataDynamics.ActiveReports.TextBox
    Private _LifeAreaTable As DataTable

    Public Sub New()
        MyBase.New("Family Development Matrix")
        txtAssessmentDate = HeaderField("txtAssessmentDate", "Assessment Date")
        txtHOH = HeaderField("txtHOH", "Head of Household")
        txtAgencyName = HeaderField("txtAgencyName", "Agency")
        txtReportDate = HeaderField("txtReportDate", "Report Date")
        DetailField("MatrixGroupDescription", "Group", 1.3!)
        DetailField("MatrixLifeAreaDescription", "Life Area", 1.5!)
        DetailField("ThresholdDescription", "Threshold", 1.5!)
        DetailField("Points", "Points", 0.5!)
        DetailField("Note", "Note", 2.7!)
    End Sub

    ''' <summary>
    ''' The assessment's life areas, kept with the report.
    ''' </summary>
    Public Property LifeAreaTable() As DataTable
        Get
            Return _LifeAreaTable
        End Get
        Set(ByVal Value As DataTable)
            _LifeAreaTable = Value
        End Set
    End Property

End Class
