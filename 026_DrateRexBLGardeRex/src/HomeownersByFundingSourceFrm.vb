' Collects funding sources and a program year, then hands them to the report service, which prints
' the homeowners-by-funding-source report with the MDI parent as owner. The constructor adds the
' program-year label and combo box at runtime, and the OK handler later finds that combo again by
' its control name. The funding-source choice comes from the inherited GetFundingSourcesString,
' and the inherited location-grouping checkbox is hidden on this form.
Option Explicit On 
Option Strict On

#Region " Imports "

Imports DrateRex.BL
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAAReportLogic

#End Region

Public Class HomeownersByFundingSourceFrm
   Inherits NotifLettersFrm

#Region "Constructors"
Public Sub New()
MyBase.New()
		Me.Text = "Homeowners By Funding Source"
		chkGroupByLoc.Visible = False

		Dim oProgamYears As AlleRix.ProgramYears
		Dim lblYear As New Label
		lblYear.Location = New Point(8, 263)
		lblYear.Name = "lblFundingYear"
		lblYear.Text = "Program Year"
		Dim cboProgramYear As New ComboBox
		cboProgramYear.Location = New Point(120, 263)

		' The OK handler finds this combo by this exact name, so renaming it makes that lookup
		' fail and report generation end in the error message.
		cboProgramYear.Name = "cboProgramYear"

		oProgamYears = New AlleRix.ProgramYears
		cboProgramYear.DataSource = oProgamYears.YearsList
		cboProgramYear.DisplayMember = "ProgramYear"
		cboProgramYear.ValueMember = "ProgramYear"
		cboProgramYear.Text = "Select a Program Year"
		Me.Controls.Add(cboProgramYear)
		Me.Controls.Add(lblYear)

	End Sub


#End Region

#Region "Overrides"
	Public Overrides Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Try
			Dim oReportService As New ApplicantReports
			Dim cboProgramYear As ComboBox
			Dim sSourceString As String
			Dim sProgramYear As String

			sSourceString = GetFundingSourcesString()
			If sSourceString <> "" Then
				' Only a non-empty string reaches this line, so Length - 1 is never negative; the
				' base form's string loses its final character before it is passed on.
				sSourceString = sSourceString.Remove(sSourceString.Length - 1, 1)
			Else
         MessageBox.Show("You must select Fund Sources to generate report.", "Homeowners By Funding Source", MessageBoxButtons.OK, MessageBoxIcon.Error)
				' Exit Sub still runs the Finally block but skips Me.Close, so the form stays open
				' for the user to correct the selection.
				Exit Sub
			End If
       cboProgramYear = CType(Me.Controls("cboProgramYear"), ComboBox)
       ' Convert.ToString turns a missing selection (Nothing) into an empty string, so the Trim
       ' check below catches it.
       sProgramYear = Convert.ToString(cboProgramYear.SelectedValue)
       If sProgramYear.Trim = "" Then
         MessageBox.Show("You must select the Program Year to generate report.", "Homeowners By Funding Source", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Exit Sub
       End If
       oReportService.PrintHomeownersByFundingSourceReport(Me.MdiParent, sSourceString, sProgramYear)

     Catch ex As Exception
       Dim oException As New RIAAException(ex)
       MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
     Finally
       Me.NotWorking()
     End Try
     ' Reached after a successful print or a caught exception, so the form closes in both cases.
     Me.Close()
   End Sub
#End Region

End Class
