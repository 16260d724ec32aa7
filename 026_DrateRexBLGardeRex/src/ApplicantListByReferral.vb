' Shows a form where the user picks a referral type and program year, then prints the
' applicant-list-by-referral report. The load handler fills both combo boxes and binds the program
' year combo to the shared ApplicantReports object. The preview button checks that a referral is
' selected, copies the referral, sort order and key onto that object, and asks it to print. Errors
' are shown in a message box.
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.AlleRix

Public Class ApplicantListByReferral
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Private oClientReports As ClientReports
    Private oApplicantReports As ApplicantReports
    Private oAgency As Agency
    Private oProgramYears As ProgramYears
    Private oReportName As String
    Private oParentForm As Form


    Public Sub New()

        InitializeComponent()

    End Sub

    Public Sub New(ByVal oForm As Form, ByVal oRptName As String)
        MyBase.New()

        InitializeComponent()

        Me.oReportName = oRptName
        Me.oParentForm = oForm

        ' The report name chooses the help topic, and for "rptApplicantProviderList" it also sets
        ' the window caption.
        Select Case oRptName
            Case "rptApplicantListByVendor"
                Me.HelpKeyword = "Client Reports.htm"
            Case "rptApplicantProviderList"
                Me.Text = "Applicant Provider List"
                Me.HelpKeyword = "Client Reports.htm"
            Case Else
                Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        End Select
    End Sub


    Private Sub ApplicantListByReferral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        oApplicantReports = New ApplicantReports

        ' Each referral item shows CodeDescription, and its CodeKey becomes the SelectedValue that
        ' is later sent to the report.
        Me.cboReferralDropDown.DataSource = oApplicantReports.GetReferralTypes
        Me.cboReferralDropDown.ValueMember = "CodeKey"
        Me.cboReferralDropDown.DisplayMember = "CodeDescription"

        oClientReports = New ClientReports
        oAgency = New Agency(True)
        oProgramYears = New ProgramYears
        Me.BindField(Me.cboProgramYear, "DataSource", oProgramYears, "YearsList")
        Me.cboProgramYear.DisplayMember = "ProgramYear"
        Me.cboProgramYear.ValueMember = "ProgramYear"
        ' The combo is set to the agency's current year and the same value is put on
        ' oApplicantReports before binding, so both start equal.
        Me.cboProgramYear.SelectedValue = oAgency.CurrentProgramYear
        oApplicantReports.ProgramYear = oAgency.CurrentProgramYear
        Me.BindField(Me.cboProgramYear, "selectedvalue", oApplicantReports, "ProgramYear")

    End Sub

    Private Sub cmdPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewPrint.Click
        Try
            ' A SelectedIndex of -1 means no referral is chosen. The thrown message reaches the
            ' user through the Catch block's message box.
            If Me.cboReferralDropDown.SelectedIndex = -1 Then
                Throw New Exception("You must select a referral for this report.")
            End If


            Me.Working()

            oApplicantReports.ReferralDesc = Me.cboReferralDropDown.Text

            ' If the applicant-name option is checked the sort is "name"; in every other case it
            ' is "matrix".
            If Me.rbApplicantName.Checked = True Then
                oApplicantReports.SortOrder = "name"
            Else
                oApplicantReports.SortOrder = "matrix"
            End If

            oApplicantReports.ReferralKey = CInt(Me.cboReferralDropDown.SelectedValue)
            oApplicantReports.PrintApplicantListByReferralReport(Me.ParentForm)
            Exit Try
        Catch oEx As Exception
            MessageBox.Show(Me, oEx.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            ' NotWorking runs on every path, even when validation throws before Working is called.
            Me.NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
