Option Explicit On

Imports DrateRex.BL
Imports DrateRex.BL.CaltaTro
Imports DrateRex.BL.GardeRex
Imports DrateRex.BL.MileRio

Partial Public Class MainForm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Private Property _oQueuedApplications() As App.QueuedApplications


    ''' <summary>
    ''' Lays the agency combo over the first status bar panel and pins the message icon near the
    ''' bar's right edge. Rerun on every resize because the bar's size changes with the form.
    ''' </summary>
    Private Sub MainForm_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.cboAgency.Top = oStatusBar.Top + 2
        Me.cboAgency.Left = oStatusBar.Left + 1
        Me.cboAgency.Width = oAppStatus.Width - 3
        Me.cboAgency.DropDownWidth = Me.cboAgency.Width

        If Me.cboAgency.ActiveRow IsNot Nothing Then
            Me.cboAgency.ActiveRow.Band.Columns("AgencyName").Width = Me.cboAgency.Width
        End If

        ' Without BringToFront the status bar draws over the combo and hides it.
        Me.cboAgency.BringToFront()

        Me.imgMessageButton.Top = oStatusBar.Top + 3
        Me.imgMessageButton.Left = oStatusBar.Width - Me.imgMessageButton.Width - 18
        Me.imgMessageButton.BringToFront()
    End Sub

    Private Sub cmdRefreshQueue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshQueue.Click
        ' Emptied first so the reload starts from an empty list.
        _oQueuedApplications.Clear()
        _oQueuedApplications.LoadExsingQueue()
    End Sub

    ''' <summary>
    ''' Agencies are listed by name, while the combo's value is the agency key. Only state users may
    ''' switch agency; everyone else sees their own agency disabled.
    ''' </summary>
    Private Sub SetupAgencyCombo()
        Dim oView As New DataView(_oAgency.ObjectData)
        oView.Sort = "AgencyName"
        Me.cboAgency.DataSource = oView
        Me.cboAgency.DisplayMember = "AgencyName"
        Me.cboAgency.ValueMember = "AgencyKey"

        ' Setting Value here can raise ValueChanged, which writes ActAsAgencyKey back to the user.
        Me.cboAgency.Value = oUser.ActAsAgencyKey


        Me.cboAgency.Enabled = oUser.IsState

    End Sub

    Private Sub ChangeUserAgency()
        ' While bIsLoading is set this does nothing, so startup does not rerun the download.
        If Not bIsLoading Then
            Dim oView As New DataView(_oAgency.ObjectData)
            ' The key is an Integer, so it goes into the filter unquoted.
            oView.RowFilter = "AgencyKey = " & oUser.ActAsAgencyKey
            ' If no row matches, the user's agency name, number and adder keep their old values,
            ' but the download below still runs.
            If oView.Count > 0 Then
                ' IIf evaluates both branches, so the row is read twice. A null column becomes ""
                ' or 0 before conversion.
                oUser.ActAsAgencyName = CStr(IIf(IsDBNull(oView(0).Row("AgencyName")), "", oView(0).Row("AgencyName")))
                oUser.AAANumber = CStr(IIf(IsDBNull(oView(0).Row("AAANmbr")), "", oView(0).Row("AAANmbr")))
                oUser.MatrixAdder = CDbl(IIf(IsDBNull(oView(0).Row("MatrixAdder")), 0, oView(0).Row("MatrixAdder")))
                Me.SetUserActAsAgencyDteFiscalStart(oUser)
            End If

            Try

                oUser.ChangeAppStatus(Me, "Downloading new agency data.")

                DrateRexData.DataDownload.DownloadAll(False)


            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs on failure as well, so the status text is always cleared.
                oUser.ChangeAppStatus(Me, "")

            End Try

        End If
    End Sub

    Private Sub cboAgency_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAgency.ValueChanged
        ' CInt(Nothing) gives 0, so an empty combo sets the key to 0.
        oUser.ActAsAgencyKey = CInt(Me.cboAgency.Value)
    End Sub

    Private Sub cboAgency_BeforeDropDown(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboAgency.BeforeDropDown
        Dim oPing As New CymeNia.Ping

        ' Both checks run, so an offline user with open windows sees two messages. Either one
        ' cancels the drop-down.
        If Me.MdiChildren.Length > 0 Then
            MessageBox.Show("You must close all open windows before changing agencies.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
        If CymeNia.Ping.IsOnline = False Then
            MessageBox.Show("You must be online to switch agencies.  Please connect to the internet and try again.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
    End Sub

    Private Sub SetupMessagesButton()
        Dim oMessages As New RIAAUser.Messages
        Me.imgMessageButton.Visible = oMessages.HasActiveMessages
    End Sub

    Private Sub imgMessageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMessageButton.Click
        Me.Working()
        SysUtils.ShowViewMessagesFrm(Me)
        ' Hidden once the messages have been viewed. SetupMessagesButton decides again the next
        ' time it runs.
        Me.imgMessageButton.Visible = False
        Me.NotWorking()
    End Sub

    Private Sub CheckBarcodeFontInstalled()
        Dim sSystemFontFolder As String = ""
        Dim sSourceFontFolder As String
        sSourceFontFolder = Normetra.Utils.FileSystem.ApplicationPath
        Dim sFontFilename As String
        sFontFilename = ""


        Dim sWinFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)

        If oUser.ApplicationSettings("barcodefilename") Is Nothing Then
            ' Used when the "barcodefilename" setting is missing.
            sFontFilename = "FRE3OF9X.TTF"
        Else
            sFontFilename = oUser.ApplicationSettings("barcodefilename")
        End If

        ' Cuts the System folder at "system" to get the Windows folder, e.g. "C:\Windows\system32"
        ' gives "C:\Windows\" and then "C:\Windows\Fonts\". The match is case-sensitive. With no
        ' match, the path becomes the relative "Fonts\".
        If sWinFolder.IndexOf("system") >= 0 Then
            sSystemFontFolder = sWinFolder.Remove(sWinFolder.IndexOf("system"), sWinFolder.Length - sWinFolder.IndexOf("system"))
        End If

        sSystemFontFolder &= "Fonts\"
        ' Stops if there is no fonts folder, the font is already installed, or there is no copy
        ' beside the application. ApplicationPath must end with a separator for the concatenation.
        If IO.Directory.Exists(sSystemFontFolder) = False Then Exit Sub
        If IO.File.Exists(sSystemFontFolder & sFontFilename) = True Then Exit Sub
        If IO.File.Exists(sSourceFontFolder & sFontFilename) = False Then Exit Sub
        Try
            ' Copy failures are swallowed, so a missing font is never reported.
            IO.File.Copy(sSourceFontFolder & sFontFilename, sSystemFontFolder & sFontFilename)
        Catch ex As Exception
        End Try
    End Sub


#Region "ReportMenuEvents"
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim oParent As System.Windows.Forms.Form = Me
        ReportFrms.ShowBegEndDtSelFrm(oParent, "rptClaimsByDateRange")
    End Sub

#End Region

#Region "ClosingEvents"
    Private Sub MainForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' A menu exit closes without asking. Any other close needs a Yes.
        If bMenuExit = True Then
            e.Cancel = False
        Else
            If MessageBox.Show("This will shut down the RIAA program - are you sure this is what you want to do?", _
                    "Closing Program", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

#Region "System Utilities Menu"
    Private Sub mnuSystemUtilitiesMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesMonitor.Click

    End Sub

    Private Sub mnuTestMonitorRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTestMonitorRpt.Click
        Dim oReport As New CaltaTro.Reports
        oReport.PrintMonitorSessionApplicationListReport(Me, 217)

    End Sub

    Private Sub mnuTestMonitorLetterRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTestMonitorLetterRpt.Click
        Dim oReport As New CaltaTro.Reports
        oReport.PrintMonitorSessionSummaryLetterReport(Me, 217)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        SysUtils.ShowMonitorFrm(Me)
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        SysUtils.ShowMonitorQuestionsFrm(Me)
    End Sub

    Private Sub mnuSystemUtilitiesAuditSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesAuditSetup.Click
        SysUtils.ShowAuditAdminFrm(Me)
    End Sub

    Private Sub mnuSystemUtilitiesAuditPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemUtilitiesAuditPerform.Click
        SysUtils.ShowAuditingFrm(Me)
    End Sub
#End Region


#Region "Program Reports"
    Private Sub mnuWaterReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWaterReport.Click
        Dim oParent As System.Windows.Forms.Form = Me
        ReportFrms.ShowBegEndDtSelFrm(oParent, "rptWaterProgramReport")
    End Sub

    Private Sub MnuWaterSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuWaterSummary.Click
        Dim oParent As System.Windows.Forms.Form = Me
        ReportFrms.ShowBegEndDtSelFrm(oParent, "rptWaterProgramSummaryReport")
    End Sub

    Private Sub MnuWaterTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuWaterTotals.Click
        Dim oParent As System.Windows.Forms.Form = Me
        ReportFrms.ShowBegEndDtSelFrm(oParent, "rptWaterProgramTotalsReport")
    End Sub

    Private Sub mnuClientProgramsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientProgramsReport.Click
        Dim oParent As System.Windows.Forms.Form = Me
        ReportFrms.ShowBegEndDtSelFrm(oParent, "rptClientProgramsReport")
    End Sub

    Private Sub SetUserActAsAgencyDteFiscalStart(ByVal oObj As Object)
        Dim oProgYears As New RIAAAgency.ProgramYears
        oUser.ActAsAgencyDteFiscalStart = CDate(IIf(IsDBNull(oProgYears.StartDateofProgramYear(_oAgency.CurrentProgramYear)), 0, oProgYears.StartDateofProgramYear(_oAgency.CurrentProgramYear)))
    End Sub
#End Region


#Region "Claims"
    Private Sub mnuClaimsManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClaimsManagement.Click
        SysUtils.ShowClaimsManagementFrm(Me)
    End Sub

    Private Sub mnuBatchClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchClaims.Click
        SysUtils.ShowBatchClaimsFrm(Me)
    End Sub

    Private Sub mnuBatchClaimReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBatchClaimReport.Click

        SysUtils.ShowBatchClaimsReportFrm(Me, "", "")

    End Sub
#End Region

#Region "Version"
    Private Sub GetLocalInfo()
        Dim query As System.Management.ManagementObjectSearcher
        Dim sb As New Text.StringBuilder
        Dim net As String
        Dim os As String = ""
        net = ""
        Dim info, info2 As Management.ManagementObject
        Try
            query = New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")
            For Each info In query.Get()
                ' Only the last operating system row is kept.
                os = info("Caption") + " - " + info("Version")
            Next
            query = New Management.ManagementObjectSearcher("root\CIMV2", "SELECT  * FROM Win32_Product Where Caption LIKE 'Microsoft .NET Framework %'")
            For Each info2 In query.Get()
                ' Every installed .NET Framework product is joined into one list, e.g. "A - 4.0,B
                ' - 4.5," trimmed to "A - 4.0,B - 4.5".
                net = net + info2("Name") + " - " + info2("Version") + ","
            Next
            net = net.TrimEnd(","c)
            SvcPrxy.UpdateUserSystemVersions(oUser.UserKey, os, net)
        Catch e As Management.ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & e.Message)
        End Try
    End Sub

    Public Delegate Sub LabelTheQueueCallback()

#End Region


#Region "Claims"
    Private Sub MenuItem14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramStatisticsMI.Click

    End Sub

    Private Sub CFLReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFLReportMI.Click
        Try
            Dim oFrm As New GardeRex.MasterVendorDatePullFrm
            ' No MdiParent, so this report opens as its own top-level window instead of inside the
            ' main form.
            oFrm.Show()
        Catch ex As Exception
            ' DefaultDesktopOnly shows the message on the default desktop rather than over this
            ' form.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub

    Private Sub StHouseholdReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StHouseReport.Click
        Try
            Dim oFrm As New GardeRex.StatewideHousholdServed
            oFrm.MdiParent = Me
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub

    Private Sub ExceptionReportMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExceptionReportMI.Click
        Try
            Dim oFrm As New GardeRex.ExceptionReportFrm

            oFrm.MdiParent = Me
            oFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Private Sub IneligibleClientsMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IneligibleClientsMI.Click
        SuppData.ShowIneligibleClientsFrm(Me)
    End Sub

    Private Sub HomeownersMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeownersMI.Click
        ReportFrms.ShowHomeownersByFundingSourceForm(Me)
    End Sub

    Private Sub AwardBalancesMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AwardBalancesMI.Click
        ReportFrms.ShowAwardBalancesFrm(Me)
    End Sub

    Private Sub mnuDMSLineItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDMSLineItems.Click
        SuppData.ShowLineItemMgmtFrm(Me)
    End Sub

    Private Sub mnuSecondaryBenefitReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSecondaryBenefitReport.Click
        ReportFrms.ShowBenefitsFrm(Me, "rptSecondaryBenefitReport")
    End Sub

    Private Sub mnuBenefitsbyPovertyReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBenefitsByPovertyReport.Click
        ReportFrms.ShowBenefitsFrm(Me, "rptBenefitsbyPovertyReport")
    End Sub

#End Region


End Class
