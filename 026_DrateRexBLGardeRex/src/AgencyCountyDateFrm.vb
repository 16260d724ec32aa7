' Collects a program year, a date range and a set of checked counties, then prints a
' clients-by-county report. Load builds the Agency, ProgramYears and ClientReports objects, binds
' the controls to ClientReports properties and fills the county list, so Load must run before the
' run button is clicked. The run handler turns the checked counties into a key list and hands the
' printing to ClientReports.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.EVDELINAgency

Public Class AgencyCountyDateFrm
    Inherits RIAAFormBase

    Private oClientReports As RIAAReportLogic.ClientReports
    Private oAgency As DrateRex.BL.AlleRix.Agency
    Private oProgramYears As DrateRex.BL.AlleRix.ProgramYears
    Private ThisUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity

    Public Sub New()
        InitializeComponent()
        ' Only the "EvvaRex" license changes the title, and only where the title contains
        ' "County".
        Me.Text = IIf(ThisUser.UserLicense.Equals("EvvaRex"), Replace(Me.Text, "County", "Community"), Me.Text)

    End Sub

    Private Sub AgencyCountyDateFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        oAgency = New Agency(True)

        '########### LOAD PROGRAM YEAR AND SET DEFAULT TO CURRENT YEAR #############
        oProgramYears = New DrateRex.BL.AlleRix.ProgramYears
        BindField(cboProgramYear, "DataSource", oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        ' The combo box defaults to the agency's current program year.
        cboProgramYear.SelectedValue = oAgency.CurrentProgramYear

        '########### LOAD THE ClientReports CLASS WITH VALUES #############
        oClientReports = New DrateRex.BL.RIAAReportLogic.ClientReports()
        ' Set before the binding below so that the model and the combo box start with the same
        ' year.
        oClientReports.ProgramYear = oAgency.CurrentProgramYear

        '########### BINDFIELDS CONTROL VALUES TO ClientReports CLASS VARIABLES #############
        BindField(cboStartDt, "value", oClientReports, "FromDate")
        BindField(cboEndDt, "value", oClientReports, "ToDate")
        BindField(cboProgramYear, "selectedvalue", oClientReports, "ProgramYear")

        '########### LOAD THE CHECKED LISTBOX #############
        oClientReports.LoadListBox(clbAgencyCounties)

    End Sub

    Private Sub cmdRunRpt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click
        Try
            ' NotWorking is in the Finally block, so it runs even when the report fails.
            Working()
            oClientReports.Counties = GetChkdCounties()
            oClientReports.PrintClientsByCountyReport(Me.ParentForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                          MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, _
                          MessageBoxOptions.DefaultDesktopOnly)
        Finally
            NotWorking()
        End Try

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()

    End Sub

    Private Function GetChkdCounties() As String
        Dim recs As String = ""
        Dim rec
        For Each rec In clbAgencyCounties.CheckedItems
            ' Each checked item is read by its "CountyKey" column; for keys 5 and 12 this builds
            ' ",5,12".
            recs &= "," & rec("CountyKey")
        Next
        ' Trimming turns ",5,12" into "5,12"; with nothing checked the result is an empty string.
        Return recs.Trim(",")
    End Function


End Class
