' Collects a funding program, a date range and a whole number, then builds one of two benefit
' reports and shows it in the report viewer. The report name given to the constructor sets the
' window title and the number's label, and is checked again at click time to choose which proxy
' call and report type to use. The constructor fills the funding dropdown and defaults the dates
' before any click. The current identity in oUser supplies the agency key and name, and receives
' the status text shown while a report runs.
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.ZennoLio
Public Class BenefitsFrm
    ''' <summary>
    ''' DirectCast throws while the form is constructed if the thread's identity is not a
    ''' RIAAIdentity.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = DirectCast(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    Private ReportDT As DataTable
    Private oFundingPrograms As FundingSource
    Private oDT As DataTable
    Private oDs As DataSet
    Private _ReportName As String
    Public Sub New(ByVal oform As Form, ByVal ReportName As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ReportName = ReportName
        ' Only these two names are matched; any other name keeps the designer's title and label,
        ' and Run then validates input but builds no report.
        Select Case _ReportName
            Case "rptSecondaryBenefitReport"
                Me.Text = "Secondary Benefit Report"
                lblVariable.Text = "Date Difference"
            Case "rptBenefitsbyPovertyReport"
                Me.Text = "Benefits by Poverty Report"
                lblVariable.Text = "Poverty Percentage"
        End Select
        oDT = RIAAWServiceProxy.GetEapFundPrograms()

        ddlFundingProgram.DataSource = oDT
        ddlFundingProgram.DataBind()
        ' Hiding the first column and the headers leaves the dropdown showing only the remaining
        ' columns' text.
        ddlFundingProgram.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ddlFundingProgram.DisplayLayout.Bands(0).ColHeadersVisible = False
        ' Value then returns the EAPFPKey of the chosen row, which the click handler converts with
        ' CInt.
        ddlFundingProgram.ValueMember = "EAPFPKey"
        ddlFundingProgram.DisplayMember = "FundDescription"

        cboEndDt.Value = Date.Today
        ' The start date defaults to 30 days before the end date, so the window covers today plus
        ' the previous 30 days.
        cboStartDt.Value = DateAdd(DateInterval.Day, -30, Date.Today)

    End Sub
    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click
        Dim LoBAgyKey As Integer
        Dim EAPFPKey As Integer
        Dim nVariable As Integer
        ' This local shadows the ReportDT field, so the field is not set by running a report.
        Dim ReportDT As DataTable
        Dim ProductionDate As String

        'Perform data validations.
        If ddlFundingProgram.Text = "" Then
            MsgBox("Please select a funding program.", MsgBoxStyle.OkOnly, "Missing Funding Program")
            Exit Sub
        ElseIf cboStartDt.Text = "" OrElse cboEndDt.Text = "" Then
            MsgBox("Please select a start and end date.", MsgBoxStyle.OkOnly, "Missing Date(s)")
            Exit Sub
        ElseIf txtVariable.Text = "" Then
            MsgBox(String.Format("Please input the {0}", Me.lblVariable.Text), MsgBoxStyle.OkOnly, String.Format("Missing {0}", Me.lblVariable.Text))
            Exit Sub
        ElseIf Not Integer.TryParse(txtVariable.Text, nVariable) Then
            MsgBox(String.Format("Please input a whole number for the {0}", Me.lblVariable.Text), MsgBoxStyle.OkOnly, String.Format("Invalid {0}", Me.lblVariable.Text))
            Exit Sub
        Else
            LoBAgyKey = oUser.ActAsAgencyKey
            EAPFPKey = CInt(Me.ddlFundingProgram.Value)
            ' The date is formatted once, so the header shows when the report was produced,
            ' independent of the selected range.
            ProductionDate = String.Format("{0:MM/dd/yyyy}", DateTime.Now)

            If _ReportName = "rptSecondaryBenefitReport" Then
                Try
                    ' On error the catch ends the busy state and rethrows, skipping the NotWorking
                    ' call at the end; the Finally clears the status text on both paths.
                    Working()

                    oUser.ChangeAppStatus(Me, "Generating Secondary Benefit Report . . . ")
                    ' The number was parsed above; CDate parses the combo text with the current
                    ' culture.
                    ReportDT = RIAAReportProxy.getSecondaryBenefit(LoBAgyKey, EAPFPKey, nVariable, CDate(Me.cboStartDt.Text), CDate(Me.cboEndDt.Text))

                    Dim Rpt As New rptSecondaryBenefitReport

                    'clear all fields from the report before binding
                    Rpt.Fields.Clear()

                    Rpt.Agency.Text = oUser.ActAsAgencyName.ToString().Trim()
                    Rpt.FundingProgram.Text = Me.ddlFundingProgram.Text.Trim()
                    Rpt.ReportDate.Text = ProductionDate
                    Rpt.StartDate.Text = Me.cboStartDt.Text
                    Rpt.EndDate.Text = Me.cboEndDt.Text
                    ' Only this report shows the entered number in its header; the poverty branch
                    ' passes it only to the data call.
                    Rpt.DateDifference.Text = Me.txtVariable.Text

                    Rpt.DataSource = ReportDT
                    Rpt.Run()

                    ReportViewer.ViewReport(Rpt.Document)
                Catch ex As Exception
                    NotWorking()
                    Throw
                Finally
                    oUser.ChangeAppStatus(Me, "")

                End Try


            ElseIf _ReportName = "rptBenefitsbyPovertyReport" Then
                Try
                    Working()

                    oUser.ChangeAppStatus(Me, "Generating Benefits by Poverty Report . . . ")

                    ' The poverty percentage goes to the proxy as the parsed integer, so 150 is
                    ' sent as 150.
                    ReportDT = RIAAReportProxy.getBenefitsByPoverty(LoBAgyKey, EAPFPKey, nVariable, CDate(Me.cboStartDt.Text), CDate(Me.cboEndDt.Text))

                    Dim Rpt As New rptBenefitsbyPovertyReport

                    'clear all fields from the report before binding
                    Rpt.Fields.Clear()

                    Rpt.Agency.Text = oUser.ActAsAgencyName.ToString().Trim()
                    Rpt.FundingProgram.Text = Me.ddlFundingProgram.Text.Trim()
                    Rpt.ReportDate.Text = ProductionDate
                    Rpt.StartDate.Text = Me.cboStartDt.Text
                    Rpt.EndDate.Text = Me.cboEndDt.Text

                    Rpt.DataSource = ReportDT
                    Rpt.Run()

                    ReportViewer.ViewReport(Rpt.Document)
                Catch ex As Exception
                    NotWorking()
                    Throw
                Finally
                    oUser.ChangeAppStatus(Me, "")

                End Try
            End If
        End If

        ' Reached after a report has been shown, or when the report name matched neither branch,
        ' ending the busy state that a branch began.
        NotWorking()


    End Sub
End Class
