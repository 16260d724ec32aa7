' Collects options for a multi-FP statistics or quarterly report and passes them to ClientReports
' for printing. The report name given to the constructor picks the help topic and, on load,
' decides whether the date pickers are shown. For the quarterly report, CalculateDates derives the
' start and end dates from the chosen program year and quarter, and this is redone when the year,
' the quarter or the run button is clicked. Otherwise the pickers' ValueChanged handlers keep
' dStartdt and dEnddt in step.
Imports DrateRex.RIAABase.CommonLibrary.RIAAException
Imports DrateRex.BL.Security
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.AlleRix

Public Class MultiFPQuarterStatOptFrm
    Inherits RIAAFormBase
    ''' <summary>
    ''' Identity of the current thread's principal, read once when the form is created; it supplies
    ''' the agency fiscal start used as the default start date.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Private oReportName As String
    Private oClientReports As New ClientReports
    Private oParentForm As Form
    ''' <summary>
    ''' Report period bounds handed to the print call, set either by the date pickers or by
    ''' CalculateDates.
    ''' </summary>
    Private dStartdt As Date
    Private dEnddt As Date
    Private dQuarterDate As Date
    Dim oAgency As New Agency(True)
    Private oProgramYears As New ProgramYears

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Sub New(ByVal oform As Form, ByVal oRptName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        oReportName = oRptName
        oParentForm = oform
        ' Report names other than the two listed fall back to the general preview help topic.
        Select Case oRptName
            Case "StatisticsReport"
                HelpKeyword = "Client Reports.htm"
            Case "Quarterly"
                HelpKeyword = "State Reports.htm"
            Case Else
                HelpKeyword = "Overview to Previewing and Printing a form.htm"
        End Select
    End Sub
    Private Sub QuarterStatOptFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindField(Me.cboProgramYear, "DataSource", oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        cboProgramYear.SelectedValue = oAgency.CurrentProgramYear
        cboStartDt.Text = oUser.ActAsAgencyDteFiscalStart
        ' Seeds the period from the pickers so that a non-quarterly report has dates even if
        ' neither picker is touched.
        dStartdt = cboStartDt.Text
        dEnddt = cboEndDt.Text
        If oReportName = "Quarterly" Then
            cboStartDt.Visible = False
            lblStartDt.Visible = False
            cboEndDt.Visible = False
            lblEndDt.Visible = False
            lblQtrly.Visible = True
            lblStatistics.Visible = False
            CalculateDates()
        Else
            lblStatistics.Visible = True
            lblQtrly.Visible = False
        End If
    End Sub

    Private Sub spnQuarter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spnQuarter.Click
        If oReportName = "Quarterly" Then
            CalculateDates()
        End If
    End Sub
    ''' <summary>
    ''' Builds a cumulative period that ends on the day before the start of quarter N after the
    ''' program year start. For example, if the start is 2009-07-01 and the quarter is 2, the end is
    ''' 2009-12-31. A spinner text outside 1 to 4 matches no case, so dStartdt stays at the program
    ''' year start and dEnddt keeps its old value.
    ''' </summary>
    Private Sub CalculateDates()
        dStartdt = oProgramYears.StartDateofProgramYear(cboProgramYear.SelectedValue)
        Select Case spnQuarter.Text
            Case 1
                dQuarterDate = DateAdd(DateInterval.Quarter, 1, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
                ' Quarter 1 has an open start.
                dStartdt = #1/1/1900#
            Case 2
                dQuarterDate = DateAdd(DateInterval.Quarter, 2, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
                ' From program year 2008 on, quarters 2 and 3 start on January 1 of the calendar
                ' year in which the program year starts, which is 2009-01-01 in the example above.
                If cboProgramYear.SelectedValue >= 2008 Then
                    dStartdt = dStartdt.Year.ToString & "/1/1"
                End If
            Case 3
                dQuarterDate = DateAdd(DateInterval.Quarter, 3, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
                If cboProgramYear.SelectedValue >= 2008 Then
                    dStartdt = dStartdt.Year.ToString & "/1/1"
                End If
            Case 4
                dQuarterDate = DateAdd(DateInterval.Quarter, 4, dStartdt)
                ' Quarter 4 spans every date between the two fixed bounds.
                dEnddt = #1/1/2100#
                dStartdt = #1/1/1900#
        End Select
    End Sub
    Private Sub cmdRunRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click

        ' Recomputes the dates just before printing so they match the current year and quarter
        ' even if no change event fired.
        If oReportName = "Quarterly" Then
            CalculateDates()
        End If
        Try
            Working()
            oClientReports.PrintMultiFPStatisticsReport(oParentForm, oReportName, dStartdt, dEnddt, cboProgramYear.SelectedValue, txtDistributeAC.Text, txtDistributeFan.Text, txtDonateAC.Text, txtDonateFan.Text, txtInvRemainAC.Text, txtInvRemainFan.Text, txtPurchAC.Text, txtPurchFan.Text, spnQuarter.Text)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try
        ' Runs after both a successful print and a caught error.
        NotWorking()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cboStartDt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartDt.ValueChanged
        dStartdt = cboStartDt.Value
    End Sub

    Private Sub cboEndDt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEndDt.ValueChanged
        dEnddt = cboEndDt.Value
    End Sub

    Private Sub spnQuarter_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles spnQuarter.ValueChanged
        If oReportName = "Quarterly" Then
            CalculateDates()
        End If
    End Sub

    Private Sub cboProgramYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProgramYear.Click
        If oReportName = "Quarterly" Then
            CalculateDates()
        End If
    End Sub
End Class
