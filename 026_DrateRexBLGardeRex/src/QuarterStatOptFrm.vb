' Collects options for a statistics or quarterly report and passes them to ClientReports for
' printing. The constructor stores the report name and parent form and picks a help topic. Load
' fills the program year and funding program lists, then sets up one of two layouts. Quarterly
' mode shows the quarter spinner and derives the dates from the program year. Otherwise the form
' shows start and end date pickers and disables the count boxes. The dStartdt and dEnddt fields
' are shared state, written by the picker handlers or by CalculateDates, and the run button reads
' them when it prints.
Option Explicit On

Imports DrateRex.BL.WelleFen.RIAAFormBase
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.Security

#Region " Change History"

'************ NOTICE *****************
'****All changes must documented ******
'*********** Change History **********
' 11/24/2008        Changes for Quarterly Report
'                   Allow user to select quarter report to be ran
'                   
#End Region

Public Class QuarterStatOptFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    ''' <summary>
    ''' Only the exact value "Quarterly" switches the form into quarter mode; every other name,
    ''' "StatisticsReport" included, gets the date-picker layout.
    ''' </summary>
    Private oReportName As String
    Private oClientReports As New ClientReports
    Private oParentForm As System.Windows.Forms.Form
    ''' <summary>
    ''' Both dates start at the current moment so the pickers show today until Load or
    ''' CalculateDates replaces them.
    ''' </summary>
    Private dStartdt As Date = Date.Now
    Private dEnddt As Date = Date.Now
    ''' <summary>
    ''' Holds the first day after the selected quarter, used only to derive dEnddt by stepping back
    ''' one day.
    ''' </summary>
    Private dQuarterDate As Date
    Private oAgency As New Agency(True)
    Private oProgramYears As New ProgramYears
    Private oMasterFundingPrograms As New MasterFundingProgram
    ''' <summary>
    ''' This implicit cast throws when the form is built if the thread identity is not a
    ''' RIAAIdentity.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' With this constructor oReportName stays Nothing, so Load takes the non-quarterly branch.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Sub New(ByVal oform As System.Windows.Forms.Form, ByVal oRptName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        oReportName = oRptName
        oParentForm = oform

        Select Case oRptName
            Case "StatisticsReport"
                Me.HelpKeyword = "Client Reports.htm"
            Case "Quarterly"
                Me.HelpKeyword = "State Reports.htm"
            Case Else
                Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        End Select

        ' The pickers are seeded from the fields here, and afterwards the ValueChanged handlers
        ' copy user edits back into the fields.
        cboStartDt.Value = dStartdt
        cboEndDt.Value = dEnddt

    End Sub

    Private Sub QuarterStatOptFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BindField(Me.cboProgramYear, "DataSource", Me.oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        cboProgramYear.SelectedValue = oAgency.CurrentProgramYear

        Me.BindField(cboFundingProgram, "DataSource", oMasterFundingPrograms, "MasterFunds")
        cboFundingProgram.DisplayMember = "Description"
        cboFundingProgram.ValueMember = "EAPMasterFundingProgramKey"
        cboFundingProgram.SelectedIndex = -1

        ' The start picker is overwritten with the acting agency's fiscal start, and both fields
        ' are re-read from the pickers' text. In quarterly mode CalculateDates then replaces both.
        cboStartDt.Text = oUser.ActAsAgencyDteFiscalStart
        dStartdt = CDate(cboStartDt.Text)
        dEnddt = CDate(cboEndDt.Text)

        If oReportName = "Quarterly" Then
            lblStatistics.Visible = False
            lblQuarter.Visible = True
            spnQuarter.Visible = True
            lblQtrly.Visible = True
            lblEndDt.Visible = False
            lblStartDt.Visible = False
            cboStartDt.Visible = False
            cboEndDt.Visible = False
            ' CalculateDates reads cboProgramYear.SelectedValue, so it must run after the year is
            ' selected above.
            Call CalculateDates()
        Else
            Label1.Enabled = False
            lblDonate.Enabled = False
            lblDistribute.Enabled = False
            lblInvRemaining.Enabled = False
            lblPurchase.Enabled = False
            txtDistributeAC.Enabled = False
            txtDistributeFan.Enabled = False
            txtDonateAC.Enabled = False
            txtDonateFan.Enabled = False
            txtInvRemainFan.Enabled = False
            txtInvRemainAC.Enabled = False
            txtPurchAC.Enabled = False
            txtPurchFan.Enabled = False
            Label6.Enabled = False
            Label7.Enabled = False
            lblStatistics.Visible = True
            lblQuarter.Visible = False
            spnQuarter.Visible = False
            lblQtrly.Visible = False
            cboStartDt.Visible = True
            cboEndDt.Visible = True
            lblEndDt.Visible = True
            lblStartDt.Visible = True
        End If

    End Sub

    Private Sub spnQuarter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spnQuarter.Click
        If oReportName = "Quarterly" Then
            Call CalculateDates()
        End If
    End Sub

    Private Sub CalculateDates()
        ' The start is always the program year start, so the range is cumulative. For example, if
        ' the start is 10/01/2008, quarter 1 ends 12/31/2008, quarter 2 ends 03/31/2009 and
        ' quarter 4 ends 09/30/2009.
        Me.dStartdt = Me.oProgramYears.StartDateofProgramYear(CInt(Me.cboProgramYear.SelectedValue))

        ' The spinner text is compared numerically. A value outside 1 to 4 matches no case and
        ' leaves dEnddt as it was.
        Select Case spnQuarter.Text
            Case 1
                dQuarterDate = DateAdd(DateInterval.Quarter, 1, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
            Case 2
                dQuarterDate = DateAdd(DateInterval.Quarter, 2, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
                'For the new Program Year start date change
                If cboProgramYear.SelectedValue >= 2008 Then
                    ' For program years 2008 and later, quarters 2 and 3 move the start to July 1
                    ' of the start date's calendar year, so 10/01/2008 becomes 07/01/2008. CDate
                    ' parses this string using the current culture's date order.
                    dStartdt = CDate("07/01/" & dStartdt.Year.ToString)
                End If
            Case 3
                dQuarterDate = DateAdd(DateInterval.Quarter, 3, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
                'For the new Program Year start date change
                If cboProgramYear.SelectedValue >= 2008 Then
                    dStartdt = CDate("07/01/" & dStartdt.Year.ToString)
                End If
            Case 4
                dQuarterDate = DateAdd(DateInterval.Quarter, 4, dStartdt)
                dEnddt = DateAdd(DateInterval.Day, -1, dQuarterDate)
        End Select

    End Sub

    Private Sub cmdRunRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click
        If oReportName = "Quarterly" Then
            ' The dates are recalculated right before printing so the range matches the current
            ' year and quarter even if no event refreshed it.
            Call CalculateDates()
        End If

        Try
            Me.Working()
            'Call the Statistics Report

            If cboFundingProgram.SelectedIndex < 1 Then
                ' Both -1 (nothing selected) and 0 (the first funding program) take this ungrouped
                ' path. CInt throws on blank or non-numeric count text, and the Catch below shows
                ' that message instead of printing.
                Me.oClientReports.PrintStatisticsReport(Me.oParentForm, Me.oReportName, Me.dStartdt, Me.dEnddt, CInt(cboProgramYear.SelectedValue), CInt(txtDistributeAC.Text), CInt(txtDistributeFan.Text), CInt(txtDonateAC.Text), CInt(txtDonateFan.Text), CInt(txtInvRemainAC.Text), CInt(txtInvRemainFan.Text), CInt(txtPurchAC.Text), CInt(txtPurchFan.Text), CInt(spnQuarter.Text))
            Else
                'Call the Statistics Report grouped by Program
                Me.oClientReports.PrintStatReport(Me.oParentForm, Me.oReportName, Me.dStartdt, Me.dEnddt, CInt(cboProgramYear.SelectedValue), CInt(txtDistributeAC.Text), CInt(txtDistributeFan.Text), CInt(txtDonateAC.Text), CInt(txtDonateFan.Text), CInt(txtInvRemainAC.Text), CInt(txtInvRemainFan.Text), CInt(txtPurchAC.Text), CInt(txtPurchFan.Text), CInt(spnQuarter.Text), CInt(cboFundingProgram.SelectedValue))
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                 MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        End Try
        ' NotWorking sits after the Try block, so it runs both after a successful print and after
        ' a caught exception.
        Me.NotWorking()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cboStartDt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStartDt.ValueChanged
        ' Keeps the start field in step with the picker when the user edits it in statistics mode.
        dStartdt = CDate(cboStartDt.Value)
    End Sub

    Private Sub cboEndDt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEndDt.ValueChanged
        ' Keeps the end field in step with the end picker.
        dEnddt = CDate(cboEndDt.Value)
    End Sub

    Private Sub spnQuarter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spnQuarter.ValueChanged
        ' Changing the quarter recomputes the range in quarterly mode; in the other mode the
        ' spinner is hidden and its value is only passed through.
        If oReportName = "Quarterly" Then
            Call CalculateDates()
        End If
    End Sub

    Private Sub cboProgramYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProgramYear.Click
        ' The range is recomputed on a click of the year box in quarterly mode; cmdRunRpt_Click
        ' also recalculates before printing.
        If oReportName = "Quarterly" Then
            Call CalculateDates()
        End If
    End Sub
End Class
